' Validates the incident entry form in one pass. Each problem is shown on its control through
' ErrorProvider1 for errors or WarningProvider1 for warnings, and the message is cleared with an
' empty string when the check passes. The checks are grouped into separate Try blocks, nearly all
' with an empty Catch, so an exception stops only the rest of its own block and leaves the marks
' on the controls it did not reach as they were. Many checks are skipped when
' Transaction_TypeTextBox holds "3", and section checks run only while the matching ...TabActive
' flag is True. The dispatch, enroute, onscene and close keys are rebuilt midway and must be set
' before the time-order checks that read them.
Imports Data_Demon.Classes
Imports Google.Protobuf.WellKnownTypes
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.draw
Imports iTextSharp.text.pdf.events
Imports System.Windows.Forms
Imports System.Windows.Forms.AxHost
Imports System.Windows.Forms.LinkLabel

Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every check sets or clears its own control's message on every run, so calling this again
    ''' after any edit refreshes all marks without a separate reset step.
    ''' </summary>
    Private Sub RunErrorCheck()
        ' One Try covers all the single-field checks below, so an exception partway through skips
        ' the remaining fields in this block and leaves their previous marks in place.
        Try
            ' The incident number must be exactly 7 characters and fall between "0700000" and
            ' "3599999" by string comparison. For seven digits this matches numeric order:
            ' "0812345" passes, while "3600000" and "0699999" fail. VB's Or evaluates all three
            ' tests, not just the first true one.
            If (IncidentNFIRSTextBox.TextLength <> 7) Or IncidentNFIRSTextBox.Text < "0700000" Or IncidentNFIRSTextBox.Text > "3599999" Then
                ErrorProvider1.SetError(IncidentNFIRSTextBox, "Invalid incident number")
            Else
                ErrorProvider1.SetError(IncidentNFIRSTextBox, "")
            End If
            ' Most address and incident fields below are required only when the transaction type
            ' is not "3". With "3" the check always clears the mark.
            If LocNumberPostTextBox.Text = "" And Transaction_TypeTextBox.Text <> "3" Then
                ErrorProvider1.SetError(LocNumberPostTextBox, "Number can not be blank")
            Else
                ErrorProvider1.SetError(LocNumberPostTextBox, "")
            End If
            ' DirectionTextBox is compared as text, so a blank direction ("" < "6") makes the
            ' street name required. A direction of "6" or any text sorting after it lifts that
            ' requirement.
            If DirectionTextBox.Text < "6" And Street_NameComboBox.Text = "" And Transaction_TypeTextBox.Text <> "3" Then
                ErrorProvider1.SetError(Street_NameComboBox, "Street name can not be blank")
            Else
                ErrorProvider1.SetError(Street_NameComboBox, "")
            End If
            If CityComboBox.Text = "" And Transaction_TypeTextBox.Text <> "3" Then
                ErrorProvider1.SetError(CityComboBox, "Town/city can not be blank")
            Else
                ErrorProvider1.SetError(CityComboBox, "")
            End If
            If StateComboBox.Text.Length < 2 And Transaction_TypeTextBox.Text <> "3" Then
                ErrorProvider1.SetError(StateComboBox, "Invalid state")
            Else
                ErrorProvider1.SetError(StateComboBox, "")
            End If
            If ZipCodeComboBox.Text.Length <> 5 And Transaction_TypeTextBox.Text <> "3" Then
                ErrorProvider1.SetError(ZipCodeComboBox, "Invalid zipcode")
            Else
                ErrorProvider1.SetError(ZipCodeComboBox, "")
            End If
            If Cross_StreetComboBox.Text = "" And Transaction_TypeTextBox.Text <> "3" Then
                ErrorProvider1.SetError(Cross_StreetComboBox, "Cross street/direction can not be blank")
            Else
                ErrorProvider1.SetError(Cross_StreetComboBox, "")
            End If
            ' And binds tighter than Or, so this reads as (type not "3" and blank) or (type not
            ' "3" and the "000 No calls reported this month" item). Either case is reported as a
            ' blank incident type.
            If Transaction_TypeTextBox.Text <> "3" And IncidentTypeComboBox.Text = "" Or Transaction_TypeTextBox.Text <> "3" And IncidentTypeComboBox.Text = "000 No calls reported this month" Then
                ErrorProvider1.SetError(IncidentTypeComboBox, "Incident type can not be blank")
            Else
                ErrorProvider1.SetError(IncidentTypeComboBox, "")
            End If
            ' This mark can be overwritten by the "611" check further down, which runs later and
            ' so decides the final message for this control.
            If Transaction_TypeTextBox.Text <> "3" And Primary_Action_TakenComboBox.Text = "" Then
                ErrorProvider1.SetError(Primary_Action_TakenComboBox, "Primary action taken can not be blank")
            Else
                ErrorProvider1.SetError(Primary_Action_TakenComboBox, "")
            End If
            If Transaction_TypeTextBox.Text <> "3" And OfficeInChargeComboBox.Text = "" Then
                ErrorProvider1.SetError(OfficeInChargeComboBox, "Officer in charge can not be blank")
            Else
                ErrorProvider1.SetError(OfficeInChargeComboBox, "")
            End If
            ' The reporting member is required for every transaction type, including "3".
            If MemberMakingReportComboBox.Text = "" Then
                ErrorProvider1.SetError(MemberMakingReportComboBox, "Member making reprot can not be blank")
            Else
                ErrorProvider1.SetError(MemberMakingReportComboBox, "")
            End If
            ' The mutual aid department and state are checked by length only and apply regardless
            ' of transaction type. Any text of 5 or more characters, or 2 or more for the state,
            ' passes.
            If Thier_FDID_NumberComboBox.Text.Length < 5 Then
                ErrorProvider1.SetError(Thier_FDID_NumberComboBox, "Invalid Mutual aid department")
            Else
                ErrorProvider1.SetError(Thier_FDID_NumberComboBox, "")
            End If
            If Mutual_Aid_StateComboBox.Text.Length < 2 Then
                ErrorProvider1.SetError(Mutual_Aid_StateComboBox, "Invalid Mutual aid state")
            Else
                ErrorProvider1.SetError(Mutual_Aid_StateComboBox, "")
            End If
            ' The fire-cause fields are required only while AllFiresTabActive is True. When it is
            ' False every one of them is cleared, even if blank.
            If Area_of_Fire_OriginComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Area_of_Fire_OriginComboBox, "Area of fire origin can not be blank")
            Else
                ErrorProvider1.SetError(Area_of_Fire_OriginComboBox, "")
            End If
            If Heat_SourceComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Heat_SourceComboBox, "Heat source can not be blank")
            Else
                ErrorProvider1.SetError(Heat_SourceComboBox, "")
            End If
            If Item_First_IgnitedComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Item_First_IgnitedComboBox, "Item first ignited can not be blank")
            Else
                ErrorProvider1.SetError(Item_First_IgnitedComboBox, "")
            End If
            If Type_of_Material_First_IgnitedComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Type_of_Material_First_IgnitedComboBox, "Type of material first ignited can not be blank")
            Else
                ErrorProvider1.SetError(Type_of_Material_First_IgnitedComboBox, "")
            End If
            If Contributing_FactorsComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Contributing_FactorsComboBox, "Contributing factors can not be blank")
            Else
                ErrorProvider1.SetError(Contributing_FactorsComboBox, "")
            End If
            If Fire_Suppression_FactorsComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Fire_Suppression_FactorsComboBox, "Fire suppression factors can not be blank")
            Else
                ErrorProvider1.SetError(Fire_Suppression_FactorsComboBox, "")
            End If
            If Cause_of_IgnitionComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Cause_of_IgnitionComboBox, "Cause of ignition can not be blank")
            Else
                ErrorProvider1.SetError(Cause_of_IgnitionComboBox, "")
            End If
            If Human_FactorsComboBox.Text = "" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(Human_FactorsComboBox, "Human Factors can not be blank")
            Else
                ErrorProvider1.SetError(Human_FactorsComboBox, "")
            End If
            ' Age and gender are required only when a human factor other than the exact item "N
            ' None" is chosen. A blank human factor still requires them, alongside its own
            ' blank-field error.
            If AgeNumericUpDown.Value < 1 And Human_FactorsComboBox.Text <> "N None" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(AgeNumericUpDown, "Age can not be less than 1")
            Else
                ErrorProvider1.SetError(AgeNumericUpDown, "")
            End If
            If GenderComboBox.Text = "" And Human_FactorsComboBox.Text <> "N None" And AllFiresTabActive = True Then
                ErrorProvider1.SetError(GenderComboBox, "Gender can not be blank")
            Else
                ErrorProvider1.SetError(GenderComboBox, "")
            End If
            ' The equipment checks depend on EquipmentInvolvedTabActive. Power source and
            ' portability are excused only by the exact text "NNN None", so a blank equipment
            ' choice still demands both.
            If Equipment_InvolvedComboBox.Text = "" And EquipmentInvolvedTabActive = True Then
                ErrorProvider1.SetError(Equipment_InvolvedComboBox, "Equipment involved in ignition can not be blank")
            Else
                ErrorProvider1.SetError(Equipment_InvolvedComboBox, "")
            End If
            If Equipment_InvolvedComboBox.Text <> "NNN None" And Equipment_Power_SourceComboBox.Text = "" And EquipmentInvolvedTabActive = True Then
                ErrorProvider1.SetError(Equipment_Power_SourceComboBox, "Power source can not be blank")
            Else
                ErrorProvider1.SetError(Equipment_Power_SourceComboBox, "")
            End If
            If Equipment_InvolvedComboBox.Text <> "NNN None" And Equipment_PortabilityComboBox.Text = "" And EquipmentInvolvedTabActive = True Then
                ErrorProvider1.SetError(Equipment_PortabilityComboBox, "Equipment portability can not be blank")
            Else
                ErrorProvider1.SetError(Equipment_PortabilityComboBox, "")
            End If
            ' Mobile property type is required whenever the equipment section is active, with no
            ' "None" exemption.
            If Mobile_Property_TypeComboBox.Text = "" And EquipmentInvolvedTabActive = True Then
                ErrorProvider1.SetError(Mobile_Property_TypeComboBox, "Mobile property type can not be blank")
            Else
                ErrorProvider1.SetError(Mobile_Property_TypeComboBox, "")
            End If



            ' The structure fields below are required only while StructureFiresTabActive is True.
            ' Building length and width must each be at least 1 foot.
            If Structure_TypeComboBox.Text = "" And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Structure_TypeComboBox, "Structure type can not be blank")
            Else
                ErrorProvider1.SetError(Structure_TypeComboBox, "")
            End If
            If Building_StatusComboBox.Text = "" And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Building_StatusComboBox, "Building status can not be blank")
            Else
                ErrorProvider1.SetError(Building_StatusComboBox, "")
            End If
            If Fire_SpreadComboBox.Text = "" And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Fire_SpreadComboBox, "Fire spread can not be blank")
            Else
                ErrorProvider1.SetError(Fire_SpreadComboBox, "")
            End If
            If Building_Lenght_FeetNumericUpDown.Value < 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Building_Lenght_FeetNumericUpDown, "Building length can not be less than 1")
            Else
                ErrorProvider1.SetError(Building_Lenght_FeetNumericUpDown, "")
            End If
            If Building_Width_FeetNumericUpDown.Value < 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Building_Width_FeetNumericUpDown, "Building width can not be less than 1")
            Else
                ErrorProvider1.SetError(Building_Width_FeetNumericUpDown, "")
            End If


        Catch
        End Try

        ' Separate block so a failure converting the floor counts does not undo the field marks
        ' set above. An exception here skips every story and damage check that follows in this
        ' block.
        Try
            Dim Pre_Incident_Value As Integer
            Dim Story_Value As Integer

            ' Convert.ToInt32 on the Decimal sum rounds to the nearest integer. A sum beyond
            ' Integer range throws, which the empty Catch absorbs.
            Pre_Incident_Value = Convert.ToInt32(Number_of_Floors_with_Minor_DamageNumericUpDown.Value +
                         Number_of_Floors_with_Significant_DamageNumericUpDown.Value +
                         Number_of_Floors_with_Heavy_DamageNumericUpDown.Value +
                         Number_of_Floors_with_Extreme_DamageNumericUpDown.Value)

            ' The total number of stories is above grade plus below grade. Later checks compare
            ' the damaged floor count against this total.
            Story_Value = Convert.ToInt32(Stories_Above_GradeNumericUpDown.Value + Stories_Below_GradeNumericUpDown.Value)

            ' Both story controls get the same message because only their sum is tested. For
            ' example, 0 above and 0 below fails, but 0 above and 1 below passes.
            If Story_Value < 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Stories_Above_GradeNumericUpDown, "Stories above and below grade can not be less than 1")
                ErrorProvider1.SetError(Stories_Below_GradeNumericUpDown, "Stories above and below grade can not be less than 1")
            Else
                ErrorProvider1.SetError(Stories_Above_GradeNumericUpDown, "")
                ErrorProvider1.SetError(Stories_Below_GradeNumericUpDown, "")
            End If

            ' Floor numbers run upward from 1 above grade and downward from -1 below, with 0 never
            ' valid. With 3 stories above and 1 below, the accepted floors are -1, 1, 2 and 3. A
            ' value of 4 hits the above-grade message and -2 hits the below-grade one.
            If Story_of_Fire_OriginNumericUpDown.Value = 0 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Story_of_Fire_OriginNumericUpDown, "Floor of fire origin can not be zero")
            ElseIf Story_of_Fire_OriginNumericUpDown.Value > Stories_Above_GradeNumericUpDown.Value And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Story_of_Fire_OriginNumericUpDown, "Floor of fire origin can not be greater than the floors above grade")
            ElseIf Story_of_Fire_OriginNumericUpDown.Value < -Stories_Below_GradeNumericUpDown.Value And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(Story_of_Fire_OriginNumericUpDown, "Floor of fire origin can not be greater than the floors below grade")
            Else
                ErrorProvider1.SetError(Story_of_Fire_OriginNumericUpDown, "")
            End If

            ' The ElseIf chain reports only the first rule that fails, on the shared floor-damage
            ' label. For example, with 2 total stories and 3 damaged floors, the count error shows
            ' even if the fire spread rule would also fail.
            If Pre_Incident_Value < 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(lblNumberOfFloorsWithDamage, "Floors with damage can not be less than 1")
            ElseIf Pre_Incident_Value > Story_Value And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(lblNumberOfFloorsWithDamage, "Floors with damage can not be greater the the number of total floors")
            ElseIf Fire_SpreadComboBox.Text = "1 Confined to object of origin" And Pre_Incident_Value > 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(lblNumberOfFloorsWithDamage, "Fire confined to object of origin. Floors with damage can not be greater 1")
            ElseIf Fire_SpreadComboBox.Text = "2 Confined to room of origin" And Pre_Incident_Value > 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(lblNumberOfFloorsWithDamage, "Fire confined to room of origin. Floors with damage can not be greater 1")
            ElseIf Fire_SpreadComboBox.Text = "3 Confined to floor of origin" And Pre_Incident_Value > 1 And StructureFiresTabActive = True Then
                ErrorProvider1.SetError(lblNumberOfFloorsWithDamage, "Fire confined to floor of origin. Floors with damage can not be greater 1")
            Else
                ErrorProvider1.SetError(lblNumberOfFloorsWithDamage, "")
            End If


        Catch
        End Try

        ' Losses may not exceed their pre-incident values, checked only while
        ' PropertyLossTabActive is True. Equal values pass, for example a loss of 500 against a
        ' value of 500.
        Try
            If Property_LossNumericUpDown.Value > Pre_Incident_Property_ValueNumericUpDown.Value And PropertyLossTabActive = True Then
                ErrorProvider1.SetError(Property_LossNumericUpDown, "Property loss can not be greater than the pre-incident property value")
            Else
                ErrorProvider1.SetError(Property_LossNumericUpDown, "")
            End If
            If Content_LossNumericUpDown.Value > Pre_Incident_Content_ValueNumericUpDown.Value And PropertyLossTabActive = True Then
                ErrorProvider1.SetError(Content_LossNumericUpDown, "Content loss can not be greater than the pre-incident content value")
            Else
                ErrorProvider1.SetError(Content_LossNumericUpDown, "")
            End If
        Catch
        End Try

        ' Runs after the required-field pass, so for incident type "611" it replaces whatever that
        ' pass put on the primary action control. A blank action then shows "must be 93" instead
        ' of "can not be blank". For any other incident type this block changes nothing.
        Try
            If IncidentTypeComboBox.Text = "611 Dispatched & cancelled en route" Then
                If Primary_Action_TakenComboBox.Text <> "93 Cancelled en route" Then
                    ErrorProvider1.SetError(Primary_Action_TakenComboBox, "Primary action taken must be 93 cancelled enroute ")
                Else
                    ErrorProvider1.SetError(Primary_Action_TakenComboBox, "")
                End If
            End If
        Catch
        End Try

        Try
            ' Each key is the date as yyyyMMdd followed by characters 1-2 and 4-5 of the time
            ' text, which assumes a "HH:mm" layout. "14:05" appends "1405", giving a fixed
            ' 12-character key that sorts in time order. Each key has its own Try, so a failed
            ' build keeps the previous value.
            Me.DispatchDateTime = Format(DispatchDate.Value, "yyyyMMdd") & Mid(DispatchTime.Text, 1, 2) & Mid(DispatchTime.Text, 4, 2)
        Catch
        End Try
        Try
            Me.EnrouteDateTime = Format(EnrouteDate.Value, "yyyyMMdd") & Mid(EnrouteTime.Text, 1, 2) & Mid(EnrouteTime.Text, 4, 2)
        Catch
        End Try
        Try
            Me.OnsceneDateTime = Format(OnSceneDate.Value, "yyyyMMdd") & Mid(OnSceneTime.Text, 1, 2) & Mid(OnSceneTime.Text, 4, 2)
        Catch
        End Try
        Try
            Me.CloseDateTime = Format(CloseDate.Value, "yyyyMMdd") & Mid(CloseTime.Text, 1, 2) & Mid(CloseTime.Text, 4, 2)
        Catch
        End Try


        Try
            ' A time shorter than 5 characters cannot hold "HH:mm" and is reported as invalid
            ' before any ordering check reads its key.
            If Transaction_TypeTextBox.Text <> "3" And DispatchTime.Text.Length < 5 Then
                ErrorProvider1.SetError(DispatchTime, "Invalid dispatch time")
            Else
                ErrorProvider1.SetError(DispatchTime, "")
            End If

            ' Enroute and onscene times are not needed for transaction type "3" or for a "611"
            ' incident, so their marks are cleared outright.
            If Transaction_TypeTextBox.Text = "3" Or IncidentTypeComboBox.Text = "611 Dispatched & cancelled en route" Then
                ErrorProvider1.SetError(EnrouteTime, "")
            Else
                If EnrouteTime.Text.Length < 5 Then
                    ErrorProvider1.SetError(EnrouteTime, "Invalid enroute time")
                Else
                    ' Order checks compare the keys built above, so they see the dates and times
                    ' as they stand now. A strictly earlier enroute key fails, while an equal one
                    ' passes.
                    If (DispatchDateTime > EnrouteDateTime) Then
                        ErrorProvider1.SetError(EnrouteTime, "Enroute time must be greater than dispatch time")
                    Else
                        ErrorProvider1.SetError(EnrouteTime, "")
                    End If
                End If
            End If

            If Transaction_TypeTextBox.Text = "3" Or IncidentTypeComboBox.Text = "611 Dispatched & cancelled en route" Then
                ErrorProvider1.SetError(OnSceneTime, "")
                ' Authorization_Date is only ever cleared in this method, never given an error. It
                ' is cleared when the onscene time is exempt or passes all its checks.
                ErrorProvider1.SetError(Authorization_Date, "")

            Else
                If OnSceneTime.Text.Length < 5 Then
                    ErrorProvider1.SetError(OnSceneTime, "Invalid onscene time")
                Else
                    ' The onscene time is checked first against dispatch and then against enroute,
                    ' and only the first failure is shown.
                    If (DispatchDateTime > OnsceneDateTime) Then
                        ErrorProvider1.SetError(OnSceneTime, "Onscene time must be greater than dispatch time")
                    ElseIf (EnrouteDateTime > OnsceneDateTime) Then
                        ErrorProvider1.SetError(OnSceneTime, "Onscene time must be greater than enroute time")

                    Else
                        ErrorProvider1.SetError(OnSceneTime, "")
                        ErrorProvider1.SetError(Authorization_Date, "")

                    End If
                End If
            End If

            ' With transaction type "3", a short close time skips the invalid-time message but
            ' still falls into the order comparisons in the Else branch, against whatever keys
            ' were last built.
            If Transaction_TypeTextBox.Text <> "3" And CloseTime.Text.Length < 5 Then
                ErrorProvider1.SetError(CloseTime, "Invalid close time")
            Else

                If (DispatchDateTime > CloseDateTime) Then
                    ErrorProvider1.SetError(CloseTime, "Close time must be greater than dispatch time")
                ElseIf (EnrouteDateTime > CloseDateTime) Then
                    ErrorProvider1.SetError(CloseTime, "Close time must be greater than enroute time")
                ElseIf (OnsceneDateTime > CloseDateTime) Then
                    ErrorProvider1.SetError(CloseTime, "Close time must be greater than onscene time")

                Else

                    ErrorProvider1.SetError(CloseTime, "")
                End If
            End If

        Catch
        End Try
        ' Warnings use WarningProvider1, so they sit apart from the ErrorProvider1 marks. A zero
        ' loss or value on an active property loss tab raises a warning rather than an error.
        Try
            If Property_LossNumericUpDown.Value < 1 And PropertyLossTabActive = True Then
                WarningProvider1.SetError(Property_LossNumericUpDown, "WARNING property loss = 0  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(Property_LossNumericUpDown, "")
            End If

            If Content_LossNumericUpDown.Value < 1 And PropertyLossTabActive = True Then
                WarningProvider1.SetError(Content_LossNumericUpDown, "WARNING content loss = 0  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(Content_LossNumericUpDown, "")
            End If

            If Pre_Incident_Property_ValueNumericUpDown.Value < 1 And PropertyLossTabActive = True Then
                WarningProvider1.SetError(Pre_Incident_Property_ValueNumericUpDown, "WARNING property value = 0  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(Pre_Incident_Property_ValueNumericUpDown, "")
            End If

            If Pre_Incident_Content_ValueNumericUpDown.Value < 1 And PropertyLossTabActive = True Then
                WarningProvider1.SetError(Pre_Incident_Content_ValueNumericUpDown, "WARNING content value = 0  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(Pre_Incident_Content_ValueNumericUpDown, "")
            End If

            ' The apparatus total is the rounded sum of suppression, EMS and other counts. Only a
            ' total below 1 warns, so any single nonzero count clears it.
            If Convert.ToInt32(Apparatus_SupressionNumericUpDown.Value + Apparatus_EMSNumericUpDown.Value + Apparatus_OtherNumericUpDown.Value) < 1 Then
                WarningProvider1.SetError(LabelResorceApperatus, "WARNING apparatus is less than 1  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(LabelResorceApperatus, "")
            End If


            Dim totalPeronnel As Integer = Convert.ToInt32(Personel_SupressionNumericUpDown.Value +
            Personel_EMSNumericUpDown.Value +
            Personel_OtherNumericUpDown.Value)

            If totalPeronnel < 1 Then
                WarningProvider1.SetError(LabelResourcePersonnel, "WARNING personnel is less than 1  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(LabelResourcePersonnel, "")
            End If

            ' CInt on the label text throws if the label is not numeric, for example blank. The
            ' empty Catch then also skips the LOSAP check below, leaving its previous mark.
            If totalPeronnel <> CInt(TotalPersonnelValueLabel.Text) Then
                WarningProvider1.SetError(TotalPersonnelValueLabel, "WARNING total personnel does not add up to incident attendance")
            Else
                WarningProvider1.SetError(TotalPersonnelValueLabel, "")
            End If


            ' FindStringExact returns -1 when the trimmed text matches no list item, which flags
            ' free text typed into the combo box.
            If LOSAP_Call_TypeComboBox.FindStringExact(LOSAP_Call_TypeComboBox.Text.Trim) = -1 Then
                WarningProvider1.SetError(LOSAP_Call_TypeComboBox, "Your selection is limited to the list items")
            Else
                WarningProvider1.SetError(LOSAP_Call_TypeComboBox, "")

            End If


        Catch
        End Try

        Try
            ' Minutes are counted from the dispatch day of the month. Only the date difference is
            ' added for the onscene side, so the day base cancels out and only elapsed minutes
            ' matter. For example, dispatch at 23:50 and onscene at 00:15 the next day gives
            ' (d+1)*1440+15 minus d*1440+1430, which is 25 minutes. That is over 20, so it warns.
            Dim Days As Integer = Format(DispatchDate.Value, "dd")
            ' The two-character pieces of the time text are converted to Integer implicitly, so an
            ' empty or non-numeric time throws here and drops to the Catch.
            Dim Hours As Integer = Mid(DispatchTime.Text, 1, 2)
            Dim Minutes As Integer = Mid(DispatchTime.Text, 4, 2)
            Dim DispatachMinutes As Integer

            DispatachMinutes = (Days * 1440) + (Hours * 60) + Minutes
            Days += (OnSceneDate.Value.Date - DispatchDate.Value.Date).Days
            Hours = Mid(OnSceneTime.Text, 1, 2)
            Minutes = Mid(OnSceneTime.Text, 4, 2)

            If ((Days * 1440) + (Hours * 60) + Minutes) - DispatachMinutes > 20 Then
                WarningProvider1.SetError(OnSceneTime, "WARNING onscene time is greater than 20 minutes  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(OnSceneTime, "")
            End If

        Catch
            ' Unlike the other handlers, this Catch clears the onscene warning, so an unreadable
            ' date or time leaves no stale response-time warning.
            WarningProvider1.SetError(OnSceneTime, "")
        End Try

        Try

            ' Uses the same minute arithmetic as the onscene check, applied to the close date and
            ' time. More than 1440 minutes, or 24 hours, after dispatch warns. An exactly 24-hour
            ' incident does not warn.
            Dim Days As Integer = Format(DispatchDate.Value, "dd")
            Dim Hours As Integer = Mid(DispatchTime.Text, 1, 2)
            Dim Minutes As Integer = Mid(DispatchTime.Text, 4, 2)
            Dim DispatachMinutes As Integer

            DispatachMinutes = (Days * 1440) + (Hours * 60) + Minutes
            Days += (CloseDate.Value.Date - DispatchDate.Value.Date).Days
            Hours = Mid(CloseTime.Text, 1, 2)
            Minutes = Mid(CloseTime.Text, 4, 2)
            ' The Catch here is empty, so if parsing fails the close-time warning from an earlier
            ' run stays in place.
            If ((Days * 1440) + (Hours * 60) + Minutes) - DispatachMinutes > 1440 Then
                WarningProvider1.SetError(CloseTime, "WARNING incident duration is greater than 24 hours  (You can send incidents with warnings)")
            Else
                WarningProvider1.SetError(CloseTime, "")
            End If

        Catch
        End Try




    End Sub



End Class

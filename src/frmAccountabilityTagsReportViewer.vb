' Loads one member's record and renders it as an accountability tag in a local report. The load
' handler first picks a photo URI, then reads the member row from MySQL into local strings,
' reformatting the phone, hire year and badge colour. Each value is then pushed into the report as
' a named parameter before the report is refreshed. The customer and member IDs come from other
' forms, so those forms must have set them before this form loads.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frmAccountabilityTagsReportViewer
    ''' <summary>
    ''' These fields are copied from the login and member forms when the form is constructed, not
    ''' when it loads.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ApplicationPath As String = Application.StartupPath
    Friend PhotoFilePath As String = ApplicationPath & "\Photos\"
    Friend PhotoPath As String = String.Empty
    ''' <summary>
    ''' Load reads frmMembers.GlobalMemberID directly instead of this field, so the query uses the
    ''' value current at load time.
    ''' </summary>
    Friend GlobalMemberID As String = frmMembers.GlobalMemberID

    Private Sub frmAccountabilityTagsReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' With customer "12" and member "7" the file looked for is
            ' "<startup>\Photos\pic12_MID7.jpg".
            Dim PhotoFileName As String = PhotoFilePath & "pic" & GlobalCustomerID & "_MID" & frmMembers.GlobalMemberID & ".jpg"

            If System.IO.File.Exists(PhotoFileName) Then
                PhotoPath = "file:///" & PhotoFileName
            Else
                ' Falls back to a stock image in the application folder; if neither file exists
                ' PhotoPath stays empty and the report gets an empty image path.
                Dim PhotoFile As String = ApplicationPath & "\MaltCross.jpg"
                If System.IO.File.Exists(PhotoFile) Then
                    PhotoPath = "file:///" & PhotoFile
                End If
            End If

            ReportViewer1.LocalReport.EnableExternalImages = True

            Dim StationParameter As ReportParameter
            ' The station name is taken from the label currently shown on the main menu form.
            StationParameter = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})

            ' All values start empty, so if no row matches the report still renders with blank
            ' fields.
            Dim IDNumber As String = String.Empty
            Dim FullName As String = String.Empty
            Dim Rank As String = String.Empty
            Dim StateEMSIDNo As String = String.Empty
            Dim StateFireIDNo As String = String.Empty
            Dim HAZMATLevel As String = String.Empty
            Dim EmergencyContact As String = String.Empty
            Dim EmergencyPhone As String = String.Empty
            Dim FormattedEmergencyPhone As String = String.Empty
            Dim DOB As String = String.Empty
            Dim Hired As String = String.Empty
            Dim BadgeColor As String = String.Empty
            Dim Physician As String = String.Empty
            Dim MedicalHistory As String = String.Empty
            Dim Allergies As String = String.Empty
            Dim Medications As String = String.Empty
            Dim BlueLightApproved As Boolean = False
            Dim BadgeColorCode As String = String.Empty

            Using DbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            DbConnection.Open()
            Dim SQL As String
            ' Filtering on both customer and member IDs keeps one customer's members out of
            ' another customer's query.
            SQL = "SELECT * FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND MemberID = @MemberID"
            Using DbCommand As MySqlCommand = New MySqlCommand(SQL, DbConnection)
            DbCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DbCommand.Parameters.AddWithValue("@MemberID", frmMembers.GlobalMemberID)
            ' CloseConnection makes closing the reader also close the connection.
            Using DbDataReader As MySqlDataReader = DbCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If DbDataReader.HasRows Then
                ' If more than one row matched, each pass overwrites the values, so the last row
                ' read is what the report shows.
                Do While DbDataReader.Read
                    IDNumber = Convert.ToString(DbDataReader("IDNumber"))
                    FullName = Convert.ToString(DbDataReader("FirstName") & " " & DbDataReader("MI") & " " & DbDataReader("LastName"))
                    Rank = Convert.ToString(DbDataReader("Rank"))
                    StateFireIDNo = Convert.ToString(DbDataReader("StateFireIDNumber"))
                    StateEMSIDNo = Convert.ToString(DbDataReader("StateEMSIDNumber"))
                    HAZMATLevel = Convert.ToString(DbDataReader("HAZMATLevel"))
                    EmergencyContact = Convert.ToString(DbDataReader("EmergencyContact"))
                    EmergencyPhone = Convert.ToString(DbDataReader("EmergencyPhone"))
                    Physician = Convert.ToString(DbDataReader("Physician"))
                    MedicalHistory = Convert.ToString(DbDataReader("MedicalHistory"))
                    Allergies = Convert.ToString(DbDataReader("Allergies"))
                    Medications = Convert.ToString(DbDataReader("Medications"))
                    BlueLightApproved = CBool(DbDataReader("BlueLightApproved"))
                    BadgeColor = Convert.ToString(DbDataReader("BadgeColor"))
                    Try
                        ' Only the four-digit year is kept, e.g. a hire date in 2009 becomes
                        ' "2009". A null or unparseable date lands in the Catch, and Hired stays
                        ' empty.
                        Hired = CDate(DbDataReader("HireDate")).ToString("yyyy")
                    Catch
                        MessageBox.Show("Hire Date can not be blank", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    Try
                        ' The birth date is passed in its default string form, with no date
                        ' formatting applied.
                        DOB = Convert.ToString(DbDataReader("DateOfBirth"))
                    Catch
                        MessageBox.Show("Birth Date can not be blank", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    Try
                        ' Only exactly ten characters are reformatted: "5551234567" becomes "(555)
                        ' 123-4567". Any other length, such as "555-1234", is passed through as
                        ' stored.
                        If EmergencyPhone.Length = 10 Then
                            FormattedEmergencyPhone = "(" & EmergencyPhone.Substring(0, 3) & ") " & EmergencyPhone.Substring(3, 3) & "-" & EmergencyPhone.Substring(6, 4)
                        Else
                            FormattedEmergencyPhone = EmergencyPhone
                        End If
                    Catch
                    End Try

                    Try
                        ' Red is the default, so an empty or unlisted colour name still gets a
                        ' colour. Matching is case-insensitive through ToUpper, so "blue" maps to
                        ' "#004080".
                        BadgeColorCode = "#CA0000"
                        If BadgeColor.ToUpper = "RED" Then BadgeColorCode = "#CA0000"
                        If BadgeColor.ToUpper = "BLUE" Then BadgeColorCode = "#004080"
                        If BadgeColor.ToUpper = "GREEN" Then BadgeColorCode = "#008040"
                        If BadgeColor.ToUpper = "ORANGE" Then BadgeColorCode = "#FF9520"
                        If BadgeColor.ToUpper = "BLACK" Then BadgeColorCode = "#000000"
                        If BadgeColor.ToUpper = "PINK" Then BadgeColorCode = "#FF69B4"
                    Catch
                    End Try


                Loop
            End If
            DbDataReader.Close()
            DbConnection.Close()
            DbCommand.Dispose()
            DbConnection.Dispose()
            End Using
            End Using
            End Using


            ' Each parameter name must match a parameter defined in the report, or SetParameters
            ' throws and the outer Catch stops the rest of the load.
            Dim IDParameter As ReportParameter
            IDParameter = New ReportParameter("IDParameter", IDNumber)
            Dim MemberParameter As ReportParameter
            MemberParameter = New ReportParameter("MemberParameter", FullName)
            Dim RankParameter As ReportParameter
            RankParameter = New ReportParameter("RankParameter", Rank)
            Dim FireIDParameter As ReportParameter
            FireIDParameter = New ReportParameter("FireIdParameter", StateFireIDNo)
            Dim EmsIDParameter As ReportParameter
            EmsIDParameter = New ReportParameter("EmsIdParameter", StateEMSIDNo)
            Dim HazMatParameter As ReportParameter
            HazMatParameter = New ReportParameter("HazMatParameter", HAZMATLevel)
            Dim EmergencyContactParameter As ReportParameter
            EmergencyContactParameter = New ReportParameter("EmergencyContactParameter", EmergencyContact)
            Dim EmergencyPhoneParameter As ReportParameter
            EmergencyPhoneParameter = New ReportParameter("EmergencyPhoneParameter", FormattedEmergencyPhone)
            Dim PhysicianParameter As ReportParameter
            PhysicianParameter = New ReportParameter("PhysicianParameter", Physician)
            Dim HistoryParameter As ReportParameter
            HistoryParameter = New ReportParameter("HistoryParameter", MedicalHistory)
            Dim AllergiesParameter As ReportParameter
            AllergiesParameter = New ReportParameter("AllergiesParameter", Allergies)
            Dim MedicationsParameter As ReportParameter
            MedicationsParameter = New ReportParameter("MedicationsParameter", Medications)
            Dim DOBParameter As ReportParameter
            DOBParameter = New ReportParameter("DOBParameter", DOB)
            Dim MemberSinceParameter As ReportParameter
            MemberSinceParameter = New ReportParameter("MemberSinceParameter", Hired)
            Dim ColorParameter As ReportParameter
            ColorParameter = New ReportParameter("ColorParameter", BadgeColorCode)

            Dim PhotoParameter As ReportParameter
            ' The third argument marks the parameter as visible. The value is the file URI chosen
            ' at the start of the handler.
            PhotoParameter = New ReportParameter("PhotoParameter", PhotoPath, True)

            Dim BlueLightParameter As ReportParameter
            ' CStr turns the Boolean into "True" or "False", which is the text the report
            ' receives.
            BlueLightParameter = New ReportParameter("BlueLightParameter", CStr(BlueLightApproved))

            ' Parameters are set one call at a time. A failure partway leaves the earlier ones
            ' applied and skips the refresh.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {IDParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MemberParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {RankParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {FireIDParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EmsIDParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {HazMatParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EmergencyContactParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EmergencyPhoneParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {PhysicianParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MedicationsParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {AllergiesParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {HistoryParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {DOBParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MemberSinceParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ColorParameter})

            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {PhotoParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {BlueLightParameter})

            ' The report is redrawn only after every parameter has been set.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Any error here, including a failed connection or query, shows its message and leaves
            ' the report unrefreshed.
            MessageBox.Show(ex.Message, "Loading Member Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class

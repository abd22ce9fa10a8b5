''' <summary>
''' Lets the user search the entries of one combo box on frmIncidents and put a chosen entry into
''' it. The key read from frmIncidents.SelectedComboBox picks the target box when the form loads.
''' Each key-up refills the result list from that box's items, and picking a result writes it back
''' as the box's text and closes the form. On close, frmIncidents is re-enabled, its key is cleared
''' and it is shown again.
''' </summary>
Public Class frmFindNfirs
    ''' <summary>
    ''' Copied once when this instance is created, so a key set on frmIncidents afterwards is not
    ''' seen here.
    ''' </summary>
    Friend SelectedComboBox As String = frmIncidents.SelectedComboBox
    Friend myComboBox As ComboBox = Nothing

    Private Sub frmFindNfirs_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            Me.Cursor = Cursors.WaitCursor

            ' With an empty key the target stays Nothing, the search handler throws on every
            ' key-up, and its empty Catch leaves the list blank.
            If SelectedComboBox = "" Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Keys match exactly and case-sensitively, and an unknown key also leaves myComboBox
            ' Nothing.
            If SelectedComboBox = "IncidentType" Then
                myComboBox = frmIncidents.IncidentTypeComboBox
            End If
            If SelectedComboBox = "PriActionTaken" Then
                myComboBox = frmIncidents.Primary_Action_TakenComboBox
            End If
            If SelectedComboBox = "SecActionTaken" Then
                myComboBox = frmIncidents.Additional_Action_Taken1ComboBox
            End If
            If SelectedComboBox = "FireOrigin" Then
                myComboBox = frmIncidents.Area_of_Fire_OriginComboBox
            End If
            If SelectedComboBox = "HeatSource" Then
                myComboBox = frmIncidents.Heat_SourceComboBox
            End If
            If SelectedComboBox = "ItemIgnited" Then
                myComboBox = frmIncidents.Item_First_IgnitedComboBox
            End If
            If SelectedComboBox = "MatIgnited" Then
                myComboBox = frmIncidents.Type_of_Material_First_IgnitedComboBox
            End If
            If SelectedComboBox = "ContributingFactor" Then
                myComboBox = frmIncidents.Contributing_FactorsComboBox
            End If
            If SelectedComboBox = "SuppressionFactor" Then
                myComboBox = frmIncidents.Fire_Suppression_FactorsComboBox
            End If
            If SelectedComboBox = "PropertyUse" Then
                myComboBox = frmIncidents.Property_UseComboBox
            End If
            If SelectedComboBox = "EquipmentInvolved" Then
                myComboBox = frmIncidents.Equipment_InvolvedComboBox
            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub SearchCriteriaTextBox_keyup(sender As Object, e As EventArgs) Handles SearchCriteriaTextBox.KeyUp
        Try
            Dim str As String = String.Empty

            ResultListBox.Items.Clear()

            For i As Integer = 0 To myComboBox.Items.Count - 1

                str = myComboBox.Items(i).ToString

                ' This is a case-insensitive substring test, so "fire" matches "Fire spread", and
                ' an empty search text lists every item.
                If str.ToLower.Contains(SearchCriteriaTextBox.Text.ToLower) Then
                    ResultListBox.Items.Add(str)
                End If

            Next
        Catch
        End Try
    End Sub

    Private Sub ResultListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ResultListBox.SelectedIndexChanged
        Try

            ' If SelectedItem is Nothing this throws, and the empty Catch skips the close.
            myComboBox.Text = ResultListBox.SelectedItem.ToString
            Me.Close()

        Catch
        End Try
    End Sub

    Private Sub frmActionTakenTree_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Only touches frmIncidents if its window already exists.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                ' A new instance of this form created before frmIncidents sets the key again gets
                ' an empty key and leaves its load early.
                frmIncidents.SelectedComboBox = String.Empty
                frmIncidents.Show()
            End If
            MyBase.Dispose()
        Catch
        End Try
    End Sub

End Class

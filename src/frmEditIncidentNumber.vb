''' <summary>
''' Lets the user replace the incident number shown on frmIncidents, either with one more than that
''' form's highest number or with a value entered in a numeric control. Both fields read
''' frmIncidents when this form instance is created, so they hold the values from that moment. The
''' load handler shows a yes/no/cancel question, and No swaps it for the numeric control and a Save
''' button. Yes and Save each write the number into frmIncidents' text box, commit it through the
''' binding source and write the dataset to the database before closing.
''' </summary>
Public Class frmEditIncidentNumber

    ''' <summary>
    ''' Computed once, at creation: if frmIncidents.MaxIncidentNumber is 1000041, the offered number
    ''' is 1000042.
    ''' </summary>
    Friend MaxIncidentNumber As Integer = (frmIncidents.MaxIncidentNumber + 1)
    ''' <summary>
    ''' Kept as text, so NoButton parses it before putting it into the numeric control.
    ''' </summary>
    Friend IncidentNumber As String = frmIncidents.IncidentNFIRSTextBox.Text

    Private Sub frmEditIncidentNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            CancelButton1.Visible = True
            NoButton.Visible = True
            YesButton.Visible = True
            SaveButton.Visible = False
            IncidentNumberNumericUpDown.Visible = False
            YesButton.Select()
            lblMaxIncidentQuestion.Visible = True
            lblMaxIncidentQuestion.Text = "Would you like to change the incident number to " + MaxIncidentNumber.ToString + " ?" + vbNewLine + "Select EDIT to manually edit the incident number."
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Editing Incident Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub YesButton_Click(sender As Object, e As EventArgs) Handles YesButton.Click

        Try

            ' Saves only when frmIncidents has a window handle; otherwise nothing is written and
            ' this form stays open.
            If frmIncidents.IsHandleCreated = True Then
                Cursor = Cursors.WaitCursor

                frmIncidents.IncidentNFIRSTextBox.Text = MaxIncidentNumber.ToString

                ' Validate and EndEdit move the text box value into the bound row before UpdateAll
                ' writes the dataset, so the new number reaches the database.
                frmIncidents.Validate()
                frmIncidents.IncidentsBindingSource.EndEdit()
                frmIncidents.IncidentsBindingSource.EndEdit()
                frmIncidents.TableAdapterManager.UpdateAll(frmIncidents.DataDemonDataSet)

                Close()
            End If
        Catch ex As Exception
            ' The cursor is reset only on failure, because on success the form closes.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Incident Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub NoButton_Click(sender As Object, e As EventArgs) Handles NoButton.Click

        Try
            lblMaxIncidentQuestion.Text = "Change incident number to: "
            IncidentNumberNumericUpDown.Visible = True
            NoButton.Visible = False
            YesButton.Visible = False
            SaveButton.Visible = True
            Dim intValue As Integer
            ' If the stored text is not a whole number, the control keeps its current value and
            ' does not take focus.
            If Integer.TryParse(IncidentNumber, intValue) Then
                ' The control only accepts 1000000 to 3599999, so a stored number outside that
                ' range throws here and ends up in the message box below.
                IncidentNumberNumericUpDown.Value = CInt(IncidentNumber)
                IncidentNumberNumericUpDown.Select()
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Incident Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        Try

            If frmIncidents.IsHandleCreated = True Then
                Cursor = Cursors.WaitCursor

                frmIncidents.IncidentNFIRSTextBox.Text = IncidentNumberNumericUpDown.Value.ToString

                frmIncidents.Validate()
                frmIncidents.IncidentsBindingSource.EndEdit()
                frmIncidents.IncidentsBindingSource.EndEdit()
                frmIncidents.TableAdapterManager.UpdateAll(frmIncidents.DataDemonDataSet)

                Close()
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Incident Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub IncidentNumberNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles IncidentNumberNumericUpDown.ValueChanged
        ' Focus moves to Save after each value change; in NoButton the later Select call takes
        ' focus back to the control.
        SaveButton.Select()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton1.Click
        Close()
    End Sub

    Private Sub frmEditIncidentNumber_Close(sender As Object, e As EventArgs) Handles MyClass.FormClosed
        Try
            ' Disposes the form once it has closed, and any error from disposal is ignored.
            MyBase.Dispose()
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' Department and station settings kept in this customer's FireStation row (FDID, State, the
''' station details and the incident importer's settings). Opens the e-mail, LOSAP and NERIS
''' department setup forms.
''' </summary>
Public Class frmStation
    ''' <summary>
    ''' Loads this customer's FireStation row when the form opens, and saves it through
    ''' TableAdapterManager only when the edit flag allows. All three Friend fields are copied from
    ''' frmLogin when the form instance is created. StationButtonEdit both sets which controls are
    ''' visible in Load and guards the save. A save runs Validate, EndEdit and UpdateAll in that
    ''' order and cancels the pending edit if it fails. Closing cancels any unsaved edit before the
    ''' form is disposed.
    ''' </summary>
    Friend StationButtonEdit As Boolean = frmLogin.StationButtonEnabled
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmStation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Read-only mode hides Save and the setup forms, which save on their own.
            If StationButtonEdit = False Then
                StationLabel.Text = "Station (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                MailSetupButton.Visible = False
                LosapSetupButton.Visible = False
                NerisEntityButton.Visible = False
            Else
                StationLabel.Text = "Station"
                PicSave.Visible = True
                lblSave.Visible = True
                MailSetupButton.Visible = True
                LosapSetupButton.Visible = True
                NerisEntityButton.Visible = True
            End If
            ' CInt converts the customer ID text, so a non-numeric value throws here. It is then
            ' shown as a Load Error, after the visibility settings above have already been
            ' applied.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click, lblSave.Click
        Try
            If StationButtonEdit = True Then
                Me.Cursor = Cursors.WaitCursor
                ' Validate and then EndEdit push the focused control's pending value into the
                ' bound row before UpdateAll writes the dataset. Without them, the last typed
                ' value could be left out of the save.
                Me.Validate()
                Me.FireStationBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                Me.Cursor = Cursors.Default
                ' The beep is the only sign of a successful save.
                Beep()
            End If
        Catch ex As Exception
            ' The nested Try keeps a second failure, while cancelling the edit or showing the
            ' message, from escaping the handler.
            Try
                Me.FireStationBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub MailSetupButton_Click(sender As Object, e As EventArgs) Handles MailSetupButton.Click
        frmMailSetup.ShowDialog()
    End Sub

    Private Sub LosapSetupButton_Click(sender As Object, e As EventArgs) Handles LosapSetupButton.Click
        frmLosapSetup.ShowDialog()
    End Sub

    Private Sub NerisEntityButton_Click(sender As Object, e As EventArgs) Handles NerisEntityButton.Click
        frmNERIS_Entity.ShowDialog()
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub frmStation_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Edits not saved through PicSave are discarded when the form closes.
            FireStationBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub

End Class

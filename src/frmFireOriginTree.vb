''' <summary>
''' Lets the user pick a fire origin area from a tree. Choosing a blue node copies its text into the
''' incidents form's Area_of_Fire_OriginComboBox and closes this form. Closing then re-enables and
''' shows the incidents form, if its handle exists.
''' </summary>
Public Class frmFireOriginTree

    Private Sub frmFireOriginTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Setting SelectedNode here raises AfterSelect, so Node0's color decides whether the
            ' form stays open.
            FireOriginTreeView.SelectedNode = FireOriginTreeView.Nodes("Node0")
            FireOriginTreeView.CollapseAll()

        Catch
        End Try
    End Sub

    Private Sub FireOriginTree_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles FireOriginTreeView.AfterSelect
        Try
            ' Nodes of any other color leave the form open.
            If FireOriginTreeView.SelectedNode.ForeColor = Color.Blue Then
                My.Forms.frmIncidents.Area_of_Fire_OriginComboBox.Text = FireOriginTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmFireOriginTree_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            If My.Forms.frmIncidents.IsHandleCreated = True Then
                My.Forms.frmIncidents.Enabled = True
                My.Forms.frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub

End Class

Public Class frmIncidentTypeTree

    Private Sub frmIncidentTypeTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Key lookup searches top-level nodes only, so this finds "Fire", not the nested node
            ' sharing the key. Groups aren't blue, so the AfterSelect raised here won't close the
            ' form.
            IncidentTypeTreeView.SelectedNode = IncidentTypeTreeView.Nodes("Node0") ' Fire
            IncidentTypeTreeView.CollapseAll()
        Catch
        End Try
    End Sub

    Private Sub IncidentTypeTreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles IncidentTypeTreeView.AfterSelect
        Try
            'Detect the blue font, otherwise branches show incidet type groups and we don't want that.
            If IncidentTypeTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.IncidentTypeComboBox.Text = IncidentTypeTreeView.SelectedNode.Text
                Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmIncidentTypeTree_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            If frmIncidents.IsHandleCreated Then ' if it hasn't been initialized yet(i.e. is open), then it returns false
                ' Runs on every close, so cancelling also restores the form.
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub
End Class

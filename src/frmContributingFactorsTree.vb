''' <summary>
''' A picker dialog for contributing factors: on load it selects the root node and collapses the
''' tree. Picking a blue node copies that node's text into the incidents form's combo box and closes
''' the dialog, and closing re-enables and shows the incidents form.
''' </summary>
Public Class frmContributingFactorsTree
    Private Sub frmContributingFactorsTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ContributingFactorsTreeView.SelectedNode = ContributingFactorsTreeView.Nodes("Node0")
            ContributingFactorsTreeView.CollapseAll()
        Catch
        End Try

    End Sub

    Private Sub frmContributingFactorsTree_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles ContributingFactorsTreeView.AfterSelect
        Try
            ' Only blue nodes count as choices, so selecting any other node leaves the dialog
            ' open.
            If ContributingFactorsTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.Contributing_FactorsComboBox.Text = ContributingFactorsTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmContributingFactorsTree_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' The incidents form is restored only if its window already exists.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try

    End Sub
End Class

Public Class frmActionTakenTreePrimary

#Region "Form Events and Initialization"

    Private Sub frmActionTakenTreePrimary_Load(sender As Object,
                                               e As EventArgs) Handles MyBase.Load
        'set initial selected action taken to Node0 and collapse all action types
        Try
            ' Setting SelectedNode raises AfterSelect; Node0 has no blue ForeColor, so the dialog
            ' stays open.
            Me.ActionTakenTreeView.SelectedNode = ActionTakenTreeView.Nodes("Node0")
            Me.ActionTakenTreeView.CollapseAll()
        Catch
        End Try
    End Sub

    Private Sub ActionTakenTree_AfterSelect(sender As Object,
                                            e As TreeViewEventArgs) Handles ActionTakenTreeView.AfterSelect
        ' Blue ForeColor alone marks a selectable code; other nodes leave the incident form
        ' unchanged.
        Try
            'if the node selected is a valid value (not an action category) set the action taken text to the selected node
            If ActionTakenTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.Primary_Action_TakenComboBox.Text = ActionTakenTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmActionTakenTree_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            'on form closing re-enable incident form
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub
#End Region

End Class

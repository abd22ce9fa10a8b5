''' <summary>
''' Lets the user pick an action from a tree: choosing a node drawn in blue writes its text into
''' frmIncidents' Additional_Action_Taken1ComboBox and closes this form, and closing re-enables and
''' shows frmIncidents when its handle exists.
''' </summary>
Public Class frmActionTakenTreeSecondary

    Private Sub frmActionTakenTreeSecondary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ActionTakenTreeView.SelectedNode = ActionTakenTreeView.Nodes.Item("Node0")
            ActionTakenTreeView.CollapseAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ActionTakenTreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ActionTakenTreeView.AfterSelect
        Try
            ' Colour alone decides which nodes are choices; picking a node of any other colour
            ' just leaves the form open.
            If ActionTakenTreeView.SelectedNode.ForeColor = System.Drawing.Color.Blue Then
                frmIncidents.Additional_Action_Taken1ComboBox.Text = ActionTakenTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch

        End Try
    End Sub

    Private Sub frmActionTakenTree_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Try
            ' When frmIncidents has no window handle yet, it is neither enabled nor shown here.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch

        End Try
    End Sub
End Class

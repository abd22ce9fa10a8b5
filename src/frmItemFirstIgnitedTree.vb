''' <summary>
''' Lets the user pick an item-first-ignited value from a tree. Loading selects the node keyed Node0
''' and collapses the tree. Choosing a blue node copies its text into frmIncidents' combo box and
''' closes the form. Closing re-enables and shows frmIncidents, then disposes this form.
''' </summary>
Public Class frmItemFirstIgnitedTree

    Private Sub frmItemFirstIgnitedTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ItemFirstIgnitedTreeView.SelectedNode = ItemFirstIgnitedTreeView.Nodes("Node0")
            ItemFirstIgnitedTreeView.CollapseAll()
        Catch
        End Try
    End Sub

    Private Sub frmItemFirstIgnitedTree_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ItemFirstIgnitedTreeView.AfterSelect
        Try
            ' Only blue nodes count as values; selecting a node of any other colour leaves the
            ' form open.
            If ItemFirstIgnitedTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.Item_First_IgnitedComboBox.Text = ItemFirstIgnitedTreeView.SelectedNode.Text()
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmItemFirstIgnitedTree_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Try
            ' frmIncidents is only re-enabled and shown when its window handle already exists.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub

End Class

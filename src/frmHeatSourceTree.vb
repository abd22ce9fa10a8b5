''' <summary>
''' Lets the user pick a heat source from a tree: selecting a blue node copies its text into
''' frmIncidents' heat source combo box and closes this form, and closing re-enables and shows
''' frmIncidents.
''' </summary>
Public Class frmHeatSourceTree

    Private Sub frmHeatSourceTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opens with the node keyed "Node0" selected and the tree collapsed; any error here is
            ' ignored.
            HeatSourceTreeView.SelectedNode = HeatSourceTreeView.Nodes("Node0")
            HeatSourceTreeView.CollapseAll()
        Catch
        End Try
    End Sub

    Private Sub HeatSourceTreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles HeatSourceTreeView.AfterSelect
        Try
            ' Only blue nodes count as choices; selecting any other node leaves the form open.
            If HeatSourceTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.Heat_SourceComboBox.Text = HeatSourceTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmHeatSourceTree_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Re-enables and shows frmIncidents only if its window handle already exists.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub
End Class

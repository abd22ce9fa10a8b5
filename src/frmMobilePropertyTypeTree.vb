''' <summary>
''' Tree picker for the mobile property type on frmIncidents. It opens with the tree collapsed and
''' node "Node0" selected. Picking a node copies its text into frmIncidents and closes the picker,
''' and closing re-enables frmIncidents. Every handler discards any exception it raises.
''' </summary>
Public Class frmMobilePropertyTypeTree
    Private Sub frmMobilePropertyTypeTree_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            MobilePropertyTypeTreeView.SelectedNode = MobilePropertyTypeTreeView.Nodes("Node0")
            MobilePropertyTypeTreeView.CollapseAll()
        Catch
        End Try
    End Sub

    Private Sub FireOriginTree_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles MobilePropertyTypeTreeView.AfterSelect
        Try
            ' Only nodes drawn in blue count as a choice. Selecting a node in any other colour
            ' leaves the dialog open.
            If MobilePropertyTypeTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.Mobile_Property_TypeComboBox.Text = MobilePropertyTypeTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmFireSuppressionFactorsTree_Closed(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        Try
            ' frmIncidents is re-enabled and shown only if its window already exists.
            If frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub
End Class

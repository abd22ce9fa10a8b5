' Tree picker: on opening, the tree is collapsed with Node0 selected; picking a blue node copies
' its text into frmIncidents' material combo box and closes the form, and closing re-enables and
' shows frmIncidents, then disposes this form.
Imports System.Windows.Forms

Public Class frmTypeOfMaterialFirstIgnitedTree

    Private Sub frmTypeOfMaterialFirstIgnitedTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            TypeOfMaterialFirstIgnitedTreeView.SelectedNode = TypeOfMaterialFirstIgnitedTreeView.Nodes("Node0")
            TypeOfMaterialFirstIgnitedTreeView.CollapseAll()
        Catch
        End Try
    End Sub

    Private Sub frmTypeOfMaterialFirstIgnitedTree_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TypeOfMaterialFirstIgnitedTreeView.AfterSelect
        Try
            ' Only blue nodes are accepted as choices; selecting any other node leaves the form
            ' open.
            If TypeOfMaterialFirstIgnitedTreeView.SelectedNode.ForeColor = Color.Blue Then
                frmIncidents.Type_of_Material_First_IgnitedComboBox.Text = TypeOfMaterialFirstIgnitedTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmTypeOfMaterialFirstIgnitedTree_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' If frmIncidents has no window handle yet, it is neither enabled nor shown from here.
            If frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub

End Class

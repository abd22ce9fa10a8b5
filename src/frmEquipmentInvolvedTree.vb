''' <summary>
''' A picker dialog for the incidents form: loading selects the node keyed "Node0" and collapses the
''' tree, and choosing a blue node copies its text into frmIncidents' equipment box and closes.
''' Closing re-enables and shows frmIncidents, then disposes this form. Each handler discards its
''' own errors.
''' </summary>
Public Class frmEquipmentInvolvedTree

    Private Sub frmEquipmentInvolvedTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            EquipmentInvolvedTreeView.SelectedNode = EquipmentInvolvedTreeView.Nodes("Node0")
            EquipmentInvolvedTreeView.CollapseAll()

        Catch
        End Try
    End Sub

    Private Sub FireOriginTree_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles EquipmentInvolvedTreeView.AfterSelect
        Try
            ' Only blue nodes count as a choice; selecting a node of any other color leaves the
            ' dialog open.
            If (EquipmentInvolvedTreeView.SelectedNode.ForeColor = Color.Blue) Then
                frmIncidents.Equipment_InvolvedComboBox.Text = EquipmentInvolvedTreeView.SelectedNode.Text
                Me.Close()
            End If
        Catch
        End Try
    End Sub

    Private Sub frmFireSuppressionFactorsTree_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' The incidents form is enabled and shown only if its window handle already exists.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Dispose()

        Catch
        End Try
    End Sub


End Class

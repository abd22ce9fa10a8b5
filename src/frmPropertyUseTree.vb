''' <summary>
''' Picks a property use from a tree for frmIncidents' Property_UseComboBox. Selecting a blue node
''' copies its text there and closes this form; closing then re-enables and shows frmIncidents and
''' disposes this form.
''' </summary>
Public Class frmPropertyUseTree

    Private Sub frmPropertyUseTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            PropertyUseTreeView.SelectedNode = PropertyUseTreeView.Nodes.Item("Node3")
            PropertyUseTreeView.CollapseAll()

        Catch
        End Try
    End Sub

    Private Sub PropertyUseTreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles PropertyUseTreeView.AfterSelect


        Try
            ' Only blue nodes count as choices; selecting any other node leaves the form open.
            If PropertyUseTreeView.SelectedNode.ForeColor() = Color.Blue Then

                frmIncidents.Property_UseComboBox.Text = PropertyUseTreeView.SelectedNode.Text
                Me.Close()

            End If
        Catch
        End Try

    End Sub

    Private Sub frmIncidentTypeTree_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            Me.Dispose()
        Catch
        End Try
    End Sub

End Class

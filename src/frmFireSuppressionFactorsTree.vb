Public Class frmFireSuppressionFactorsTree
    Private Sub frmFireSuppressionFactorsTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            '' set focus on root 
            FireSuppressionFactorsTreeView.SelectedNode = FireSuppressionFactorsTreeView.Nodes("Node0")

            '' Collapse the tree
            FireSuppressionFactorsTreeView.CollapseAll()

        Catch
        End Try

    End Sub

    Private Sub FireOriginTree_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles FireSuppressionFactorsTreeView.AfterSelect

        Try

            '' Only put the Category of solo items in the code.
            '' otherwise the headings will be entered as well.

            If FireSuppressionFactorsTreeView.SelectedNode.ForeColor = Color.Blue Then
                ' Only code entries are blue. Category headings keep the default color, so
                ' selecting one, including Node0 on load, neither fills the field nor closes the
                ' picker.
                frmIncidents.Fire_Suppression_FactorsComboBox.Text = FireSuppressionFactorsTreeView.SelectedNode.Text
                Me.Close()
            End If

        Catch
        End Try
    End Sub

    Private Sub frmFireSuppressionFactorsTree_Closed(sender As System.Object, e As EventArgs) Handles Me.FormClosed
        Try

            '' MainForm stuff
            If frmIncidents.IsHandleCreated Then
                ' Skipped when the incident form has no window handle, so closing this picker
                ' never shows one that was not already created.
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If

            Dispose()

        Catch
        End Try
    End Sub

End Class

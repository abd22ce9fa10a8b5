''' <summary>
''' A pick-list dialog that loads type/description rows and hands the one the user double-clicks
''' back to whichever form opened it. On load it fills the grid with a filter taken from
''' frmNERIS_EditUnits when that form has a window handle, otherwise from frmNERIS_Entity, and sizes
''' itself to fit the rows. On double-click, frmNERIS_Entity.ControlsName chooses the outcome: three
''' names insert a relation row and reload the matching grid on frmNERIS_Entity, while
''' NERIS_UnitDataGridView copies the values into frmNERIS_EditUnits and closes the dialog. Both
''' forms must have their ControlsTag, ControlsName and ID fields set before this dialog opens.
''' </summary>
Public Class frmNERIS_SelectionList
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Read once when the form is built and passed as the first argument to every insert below.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmNERIS_SelectionList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim TimeOfCall = Now
            Dim CallDateString = TimeOfCall.ToString("MM'/'dd'/'yyyy")
            ' A created handle on frmNERIS_EditUnits is the signal that the unit editor opened
            ' this list, so its tag filters the type list instead of frmNERIS_Entity's tag.
            If frmNERIS_EditUnits.IsHandleCreated = True Then
                Dim unitType = frmNERIS_EditUnits.ControlsTag
                Me.NERIS_TypeListTableAdapter.Fill(Me.DataDemonDataSet.NERIS_TypeList, unitType)
            Else
                Dim controlsTag = frmNERIS_Entity.ControlsTag
                Me.NERIS_TypeListTableAdapter.Fill(Me.DataDemonDataSet.NERIS_TypeList, controlsTag)
            End If

            ' Starts at 5 pixels of padding and adds each row's height so the grid shows every row
            ' without scrolling, e.g. 10 rows of 22 px give 225.
            Dim panelHeight As Int32 = 5
            For Each row As DataGridViewRow In NERIS_TypeListDataGridView.Rows
                panelHeight += row.Height
            Next

            NERIS_TypeListDataGridView.Height = panelHeight
            ' Adds 150 for the header and label, so 225 becomes 375. A list of 40 such rows would
            ' give 1035, which is capped at 800.
            Dim FormHeight = panelHeight + 150 'column head and label
            If FormHeight > 800 Then FormHeight = 800
            Me.Size = New Size(860, FormHeight)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NERIS_TypeListDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles NERIS_TypeListDataGridView.CellDoubleClick
        ' A double-click on the column header reports RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim controlsName = frmNERIS_Entity.ControlsName
            Dim stationId = frmNERIS_Entity.StationId
            Dim neris_id As String = frmNERIS_Entity.Neris_idTextBox.Text
            Dim deptNUID As String = frmNERIS_Entity.Dept_nuidTextBox.Text

            'get the values we are using to update from the current row of the datagridview
            Dim useCurrentRow As Integer = NERIS_TypeListDataGridView.CurrentRow.Index
            ' Column 0 holds the type code and column 1 its description.
            Dim type As String = NERIS_TypeListDataGridView.Item(0, useCurrentRow).Value
            Dim description As String = NERIS_TypeListDataGridView.Item(1, useCurrentRow).Value
            Select Case controlsName
                Case "FIRE_servDataGridView"
                    NERIS_rel_dept_fd_servTableAdapter.InsertNewItem(GlobalCustomerID, neris_id, deptNUID, type, description)
                    frmNERIS_Entity.Load_fd_serv()
            End Select
            Select Case controlsName
                Case "EMS_servDataGridView"
                    NERIS_rel_dept_ems_servTableAdapter.InsertNewItem(GlobalCustomerID, deptNUID, neris_id, type, description)
                    frmNERIS_Entity.Load_ems_serv()
            End Select
            Select Case controlsName
                Case "Investigation_servDataGridView"
                    NERIS_rev_dept_invest_servTableAdapter.InsertNewItem(GlobalCustomerID, neris_id, deptNUID, type, description)
                    frmNERIS_Entity.Load_invest_serv()
            End Select
            'popup sends unit_type and unit_description
            Select Case controlsName
                ' This choice inserts nothing and closes the dialog. The other three leave it open
                ' so more items can be added.
                Case "NERIS_UnitDataGridView"
                    If frmNERIS_EditUnits.IsHandleCreated = True Then
                        frmNERIS_EditUnits.Unit_typeTextBox.Text = type
                        frmNERIS_EditUnits.Unit_descriptionTextBox.Text = description
                        frmNERIS_EditUnits.Refresh()
                    End If
                    Me.Close()
            End Select

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Update Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

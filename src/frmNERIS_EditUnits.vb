''' <summary>
''' Edits one existing NERIS unit row for the logged-in customer, or adds a new one. On load it
''' copies the station, add flag and unit id from frmNERIS_Entity. It then either fills the dataset
''' with the unit matching the customer and unit id, or starts a new bound row with blank fields and
''' the customer and station preset. Saving stamps the customer and station again, commits the row
''' and writes all dataset changes through the table adapter manager. It then has frmNERIS_Entity
''' reload its unit list and closes this form.
''' </summary>
Public Class frmNERIS_EditUnits
    Inherits System.Windows.Forms.Form

    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend AddUnit As Boolean = False
    Friend StationId As String = String.Empty
    Friend UnitId As String = String.Empty
    Friend ControlsName As String = "frmNERIS_EditUnits"
    Friend ControlsTag As String = "Unit"

    Private Sub frmNERIS_EditUnits_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor
            ' These values are read once at load, so frmNERIS_Entity must set StationId, AddUnit
            ' and UnitId before this form opens.
            StationId = frmNERIS_Entity.StationId
            AddUnit = frmNERIS_Entity.AddUnit
            UnitId = frmNERIS_Entity.UnitId
            If AddUnit = False Then
                Me.NERIS_UnitTableAdapter.FillByUnitId(Me.DataDemonDataSet.NERIS_Unit, GlobalCustomerID, UnitId)
            Else
                AddNewUnit()
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AddNewUnit()
        Try
            Cursor = Cursors.WaitCursor
            Dim Neris_id = frmNERIS_Entity.Neris_idTextBox.Text
            Dim Dept_nuid = frmNERIS_Entity.Dept_nuidTextBox.Text
            Dim CurrentDate As String = Now.ToString("MM'/'dd'/'yyyy")

            ' AddNew runs first, which makes the new row current, so the cleared and preset text
            ' boxes that follow apply to that row.
            NERIS_UnitBindingSource.AddNew()
            Unit_nameTextBox.Text = String.Empty
            Unit_typeTextBox.Text = String.Empty
            Unit_descriptionTextBox.Text = String.Empty
            Cad_designation_1TextBox.Text = String.Empty
            Cad_designation_2TextBox.Text = String.Empty
            Customers_CustomerIDTextBox.Text = frmLogin.GlobalCustomerID
            Station_nuidTextBox.Text = frmNERIS_Entity.StationId
            Refresh()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Add Unit Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SelectButton_Click(sender As Object, e As EventArgs) Handles SelectButton.Click
        ControlsName = "frmNERIS_EditUnits"
        ControlsTag = "Unit"
        frmNERIS_SelectionList.ShowDialog()
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click, lblSave.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Customer and station are set again just before saving, so the saved row carries the
            ' current login and station.
            Customers_CustomerIDTextBox.Text = frmLogin.GlobalCustomerID
            Station_nuidTextBox.Text = frmNERIS_Entity.StationId
            Refresh()
            ' Validate and EndEdit push pending text-box edits into the row before UpdateAll
            ' writes it.
            Me.Validate()
            Me.NERIS_UnitBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            frmNERIS_Entity.Load_Units()
            Cursor = Cursors.Default
            ' Close is reached only when the save succeeds, so after an error the form stays open
            ' with its edits.
            Close()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message,
                        "Save Error",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Disposing after close means the next use of the default instance builds a fresh form and
        ' runs Load again.
        Dispose()
    End Sub

End Class

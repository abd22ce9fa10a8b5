Imports System.ComponentModel

''' <summary>
''' Mono's WinForms binds otherwise than .NET's. Each form that binds calls Join(Me) first in its Load, so that its
''' bindings and binding sources act as on .NET: a bound control that is not visible gets its handle (Mono's Binding
''' neither reads nor writes a control without one); each binding writes on property change (Mono's EndEdit and
''' Validate take nothing from the bound controls); a row that AddNew adds becomes current (Mono's stays on the row
''' shown before when a grid shares the source); a DBNull shows as .NET shows it (a check box unchecked, other
''' values left as they are). Mono's Binding also drops the formattingEnabled argument of its constructor, so a value
''' it can't parse (an empty key box) threw instead of being left out; and a value typed into a grid cell reaches its
''' row as it is typed (.NET's Validate ends the grid's edit, Mono's does nothing).
''' </summary>
Module BindingsAsOnDotNet
    Public Sub Join(root As Control)
        For Each c As Control In root.Controls
            If TypeOf c Is DataGridView Then
                RemoveHandler CType(c, DataGridView).EditingControlShowing, AddressOf CommitTyping
                AddHandler CType(c, DataGridView).EditingControlShowing, AddressOf CommitTyping
            End If
            For Each b As Binding In c.DataBindings
                Dim handle = c.Handle
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                b.FormattingEnabled = True
                RemoveHandler b.Format, AddressOf ShowNull
                AddHandler b.Format, AddressOf ShowNull
                Dim bs = TryCast(b.DataSource, BindingSource)
                If bs IsNot Nothing Then
                    RemoveHandler bs.ListChanged, AddressOf NewRowCurrent
                    AddHandler bs.ListChanged, AddressOf NewRowCurrent
                End If
            Next
            Join(c)
        Next
    End Sub

    Private Sub CommitTyping(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
        RemoveHandler e.Control.TextChanged, AddressOf CommitCell
        AddHandler e.Control.TextChanged, AddressOf CommitCell
    End Sub

    Private Sub CommitCell(sender As Object, e As EventArgs)
        Dim grid = CType(sender, IDataGridViewEditingControl).EditingControlDataGridView
        If grid IsNot Nothing AndAlso grid.IsCurrentCellInEditMode Then grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub NewRowCurrent(sender As Object, e As ListChangedEventArgs)
        Dim bs = CType(sender, BindingSource)
        If e.ListChangedType = ListChangedType.ItemAdded AndAlso TypeOf bs(e.NewIndex) Is DataRowView AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then bs.Position = e.NewIndex
    End Sub

    Private Sub ShowNull(sender As Object, e As ConvertEventArgs)
        Dim b = CType(sender, Binding)
        If IsDBNull(e.Value) AndAlso b.NullValue Is Nothing AndAlso e.DesiredType.IsValueType Then
            e.Value = If(e.DesiredType Is GetType(Boolean), False, CallByName(b.Control, b.PropertyName, CallType.Get))
        End If
    End Sub
End Module

Imports System.ComponentModel

''' <summary>
''' Mono's WinForms binds otherwise than .NET's. Each form that binds calls Join(Me) first in its Load, so that its
''' bindings and binding sources act as on .NET: a bound control that is not visible gets its handle (Mono's Binding
''' neither reads nor writes a control without one); each binding writes on property change (Mono's EndEdit and
''' Validate take nothing from the bound controls); a row that AddNew adds becomes current (Mono's stays on the row
''' shown before when a grid shares the source); a DBNull shows as .NET shows it (a check box unchecked, other
''' values left as they are); a value that code or a save puts into the current row (the id the database gave it)
''' shows in its bound controls (Mono's shows it only once the position moves); a grid on a relation's rows maps its
''' columns once those rows are there (Mono's maps them only when it binds, before the parent has a current row).
''' </summary>
Module BindingsAsOnDotNet
    Public Sub Join(root As Control)
        For Each c As Control In root.Controls
            For Each b As Binding In c.DataBindings
                Dim handle = c.Handle
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                RemoveHandler b.Format, AddressOf ShowNull
                AddHandler b.Format, AddressOf ShowNull
                Dim bs = TryCast(b.DataSource, BindingSource)
                If bs IsNot Nothing Then
                    RemoveHandler bs.ListChanged, AddressOf NewRowCurrent
                    AddHandler bs.ListChanged, AddressOf NewRowCurrent
                End If
            Next
            Dim grid = TryCast(c, DataGridView)
            If grid IsNot Nothing AndAlso TypeOf grid.DataSource Is BindingSource AndAlso TypeOf CType(grid.DataSource, BindingSource).DataSource Is BindingSource Then
                AddHandler CType(grid.DataSource, BindingSource).ListChanged,
                    Sub(s, e)
                        If e.ListChangedType = ListChangedType.Reset Then grid.DataSource = Nothing : grid.DataSource = s
                    End Sub
            End If
            Join(c)
        Next
    End Sub

    Private Sub NewRowCurrent(sender As Object, e As ListChangedEventArgs)
        Dim bs = CType(sender, BindingSource)
        If e.ListChangedType = ListChangedType.ItemAdded AndAlso TypeOf bs(e.NewIndex) Is DataRowView AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then bs.Position = e.NewIndex
        'a change to the current row shows in the controls that are not being typed in, as .NET's CurrencyManager pushes it
        If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex = bs.Position Then
            For Each b As Binding In bs.CurrencyManager.Bindings
                If b.Control Is Nothing OrElse Not b.Control.ContainsFocus Then b.ReadValue()
            Next
        End If
    End Sub

    Private Sub ShowNull(sender As Object, e As ConvertEventArgs)
        Dim b = CType(sender, Binding)
        If IsDBNull(e.Value) AndAlso b.NullValue Is Nothing AndAlso e.DesiredType.IsValueType Then
            e.Value = If(e.DesiredType Is GetType(Boolean), False, CallByName(b.Control, b.PropertyName, CallType.Get))
        End If
    End Sub
End Module

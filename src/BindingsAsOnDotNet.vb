Imports System.ComponentModel

''' <summary>
''' Mono's WinForms binds otherwise than .NET's. Each form that binds calls Join(Me) first in its Load, so that its
''' bindings and binding sources act as on .NET: each binding formats as it was made to (every one here is made with
''' formattingEnabled True, which Mono's Binding constructor drops, and a value it can't show or take then stops the
''' bindings after it from showing the record); a bound control that is not visible gets its handle (Mono's Binding
''' neither reads nor writes a control without one); each binding writes on property change (Mono's EndEdit and
''' Validate take nothing from the bound controls), but not what its own showing changes; a row that AddNew adds
''' becomes current (Mono's stays on the row shown before when a grid shares the source); a DBNull shows as .NET shows
''' it (a check box unchecked, other values left as they are); a combo box raises TextChanged as .NET's does; a grid
''' cell writes what is typed into it as it is typed, and a refill of its table ends its edit (Mono's Validate, with
''' which a Save ends a grid's edit on .NET, does nothing).
''' </summary>
Module BindingsAsOnDotNet
    Public Sub Join(root As Control)
        For Each c As Control In root.Controls
            If TypeOf c Is DataGridView Then
                Dim grid = CType(c, DataGridView)
                RemoveHandler grid.EditingControlShowing, AddressOf CellTypedWrites
                AddHandler grid.EditingControlShowing, AddressOf CellTypedWrites
                'a refill ends the edit first, as the Validate before it does on .NET (Mono's grid writes it into a row gone)
                Dim view = TryCast(TryCast(grid.DataSource, BindingSource)?.List, DataView)
                If view IsNot Nothing Then AddHandler view.Table.TableClearing, Sub() grid.EndEdit()
            End If
            For Each b As Binding In c.DataBindings
                Dim handle = c.Handle
                b.FormattingEnabled = True
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                RemoveHandler c.TextChanged, AddressOf KeepShownText
                If TypeOf c Is ComboBox Then AddHandler c.TextChanged, AddressOf KeepShownText
                RemoveHandler b.Format, AddressOf ShowNull
                AddHandler b.Format, AddressOf ShowNull
                RemoveHandler b.Format, AddressOf Showing
                AddHandler b.Format, AddressOf Showing
                RemoveHandler b.BindingComplete, AddressOf Shown
                AddHandler b.BindingComplete, AddressOf Shown
                Dim bs = TryCast(b.DataSource, BindingSource)
                If bs IsNot Nothing Then
                    RemoveHandler bs.ListChanged, AddressOf NewRowCurrent
                    AddHandler bs.ListChanged, AddressOf NewRowCurrent
                End If
            Next
            Join(c)
        Next
    End Sub

    Private Sub NewRowCurrent(sender As Object, e As ListChangedEventArgs)
        Dim bs = CType(sender, BindingSource)
        If e.ListChangedType = ListChangedType.ItemAdded AndAlso TypeOf bs(e.NewIndex) Is DataRowView AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then bs.Position = e.NewIndex
    End Sub

    'Mono's combo box, showing a text that is none of its items, keeps the item's text shown before as its own, and so
    'raises no TextChanged (its binding writes nothing) when that item is chosen or set again.
    Private Sub KeepShownText(sender As Object, e As EventArgs)
        GetType(Control).GetField("text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(sender, CType(sender, Control).Text)
    End Sub

    Private Sub CellTypedWrites(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
        RemoveHandler e.Control.TextChanged, AddressOf CellTyped
        AddHandler e.Control.TextChanged, AddressOf CellTyped
    End Sub

    'A value not yet whole (half a date) waits for the next key, as .NET's waits for the cell's leaving.
    Private Sub CellTyped(sender As Object, e As EventArgs)
        Dim grid = CType(sender, IDataGridViewEditingControl).EditingControlDataGridView
        Try
            grid.CurrentCell.ParseFormattedValue(grid.CurrentCell.EditedFormattedValue, grid.CurrentCell.InheritedStyle, Nothing, Nothing)
        Catch
            Return
        End Try
        grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    'What a binding shows is not written back by the change its showing makes (Mono's Binding writes it, turning a NULL
    'text into an empty one and marking each record shown as changed; .NET's does not).
    Private Sub Showing(sender As Object, e As ConvertEventArgs)
        CType(sender, Binding).DataSourceUpdateMode = DataSourceUpdateMode.Never
    End Sub

    Private Sub Shown(sender As Object, e As BindingCompleteEventArgs)
        If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate Then e.Binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
    End Sub

    Private Sub ShowNull(sender As Object, e As ConvertEventArgs)
        Dim b = CType(sender, Binding)
        If IsDBNull(e.Value) AndAlso b.NullValue Is Nothing AndAlso e.DesiredType.IsValueType Then
            e.Value = If(e.DesiredType Is GetType(Boolean), False, CallByName(b.Control, b.PropertyName, CallType.Get))
        End If
    End Sub
End Module

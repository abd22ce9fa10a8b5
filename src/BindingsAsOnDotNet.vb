Imports System.ComponentModel

''' <summary>
''' Mono's WinForms binds otherwise than .NET's. Each form that binds calls Join(Me) first in its Load, so that its
''' bindings and binding sources act as on .NET: a bound control that is not visible gets its handle (Mono's Binding
''' writes nothing from a control without one); each binding writes on property change (Mono's EndEdit and Validate
''' take nothing from the bound controls), but not while it shows its row's value (Mono's would write it back) nor,
''' where there was no current row, before it has shown one;
''' formatting is on as the designer asks (Mono's Binding constructor drops it, and a value a control can't show then
''' stops the other bindings); a row that AddNew adds becomes current (Mono's stays on the row shown before when a
''' grid shares the source); a DBNull shows as .NET shows it (a check box unchecked, other values left as they are);
''' a value typed or picked into a grid cell reaches its row as it is typed, and a refill of its table ends its edit (.NET's
''' Validate ends the grid's edit, Mono's does nothing); a value that code or a save puts into the current row (the id the database gave it) shows in its bound
''' controls (Mono's shows it only once the position moves); a grid on a relation's rows maps its columns once those
''' rows are there (Mono's maps them only when it binds, before the parent has a current row); a pick in a
''' DropDownList raises TextChanged, and a DropDown whose text becomes no item drops its pick; an emptied list blanks
''' its bound controls (Mono's leave the last row's values).
''' </summary>
Module BindingsAsOnDotNet
    Public Sub Join(root As Control)
        For Each c As Control In root.Controls
            Dim grid = TryCast(c, DataGridView)
            If grid IsNot Nothing Then
                RemoveHandler grid.EditingControlShowing, AddressOf CommitTyping
                AddHandler grid.EditingControlShowing, AddressOf CommitTyping
                Dim source = TryCast(grid.DataSource, BindingSource)
                'a refill ends the edit first, as the Validate before it does on .NET (Mono's grid writes it into a row gone)
                Dim view = TryCast(source?.List, DataView)
                If view IsNot Nothing Then AddHandler view.Table.TableClearing, Sub() grid.EndEdit()
                If TypeOf source?.DataSource Is BindingSource Then
                    AddHandler source.ListChanged,
                        Sub(s, e)
                            If e.ListChangedType = ListChangedType.Reset Then grid.DataSource = Nothing : grid.DataSource = s
                        End Sub
                End If
            End If
            'a combo, bound or not, drops its pick as on .NET (unbound ones are cleared by code with Text = "")
            If TypeOf c Is ComboBox Then
                RemoveHandler c.TextChanged, AddressOf TextDropsPick
                AddHandler c.TextChanged, AddressOf TextDropsPick
            End If
            For Each b As Binding In c.DataBindings
                Dim handle = c.Handle
                b.FormattingEnabled = True
                'with no current row yet it takes nothing until it shows one: .NET binds it only then, one binding after
                'another; Mono's takes what a handler puts into its control while an earlier binding shows the row
                b.DataSourceUpdateMode = If(b.BindingManagerBase?.Position = -1, DataSourceUpdateMode.OnValidation, DataSourceUpdateMode.OnPropertyChanged)
                RemoveHandler b.Format, AddressOf Showing
                AddHandler b.Format, AddressOf Showing
                RemoveHandler b.BindingComplete, AddressOf Shown
                AddHandler b.BindingComplete, AddressOf Shown
                If TypeOf c Is ComboBox Then
                    RemoveHandler CType(c, ComboBox).SelectedIndexChanged, AddressOf PickIsText
                    AddHandler CType(c, ComboBox).SelectedIndexChanged, AddressOf PickIsText
                End If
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
        'an emptied list (a fill or filter that finds nothing) blanks its bound controls, as .NET's PushData sets them to
        'null; Mono's leaves the last row's values there. A combo takes Nothing (no pick), other text "" (Mono's
        'MaskedTextBox throws on Nothing). As at Join, a binding with no current row takes nothing until it shows one.
        If bs.Count = 0 Then
            For Each b As Binding In bs.CurrencyManager.Bindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation
                Dim p = TypeDescriptor.GetProperties(b.Control)(b.PropertyName)
                If p.PropertyType Is GetType(String) Then p.SetValue(b.Control, If(TypeOf b.Control Is ComboBox, Nothing, ""))
                If p.PropertyType Is GetType(Boolean) Then p.SetValue(b.Control, False)
            Next
        End If
        'a change to the current row shows in the controls that are not being typed in, as .NET's CurrencyManager pushes it
        If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex = bs.Position Then
            For Each b As Binding In bs.CurrencyManager.Bindings
                If b.Control Is Nothing OrElse Not b.Control.ContainsFocus Then b.ReadValue()
            Next
        End If
    End Sub

    'The binding is about to show its row's value: it writes nothing until that is done.
    Private Sub Showing(sender As Object, e As ConvertEventArgs)
        Dim b = CType(sender, Binding)
        b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation
        If IsDBNull(e.Value) AndAlso b.NullValue Is Nothing AndAlso e.DesiredType.IsValueType Then
            e.Value = If(e.DesiredType Is GetType(Boolean), False, CallByName(b.Control, b.PropertyName, CallType.Get))
        End If
    End Sub

    Private Sub Shown(sender As Object, e As BindingCompleteEventArgs)
        If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate Then e.Binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
    End Sub

    Private Sub CommitTyping(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
        RemoveHandler e.Control.TextChanged, AddressOf CommitCell
        AddHandler e.Control.TextChanged, AddressOf CommitCell
        'a pick in a combo-box cell raises no TextChanged under Mono (.NET's grid takes it as a change of the cell)
        If TypeOf e.Control Is ComboBox Then
            RemoveHandler CType(e.Control, ComboBox).SelectedIndexChanged, AddressOf CommitCell
            AddHandler CType(e.Control, ComboBox).SelectedIndexChanged, AddressOf CommitCell
        End If
    End Sub

    'A value not yet whole (half a date) waits for the next key, as .NET's waits for the cell's leaving.
    Private Sub CommitCell(sender As Object, e As EventArgs)
        Dim grid = CType(sender, IDataGridViewEditingControl).EditingControlDataGridView
        If grid Is Nothing OrElse Not grid.IsCurrentCellInEditMode Then Exit Sub
        Try
            grid.CurrentCell.ParseFormattedValue(grid.CurrentCell.EditedFormattedValue, grid.CurrentCell.InheritedStyle, Nothing, Nothing)
        Catch
            Exit Sub
        End Try
        grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    'A pick in a DropDownList changes its text: .NET raises TextChanged (which a Text binding writes on), Mono doesn't.
    Private Sub PickIsText(sender As Object, e As EventArgs)
        If CType(sender, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then GetType(Control).GetMethod("OnTextChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sender, {e})
    End Sub

    'A DropDown whose text becomes no item (a NULL record's "", or code's Text = "") drops its pick on .NET (Windows);
    'Mono's keeps the pick and its former text, so picking or typing that item again raises neither SelectedIndexChanged
    'nor TextChanged.
    Private Sub TextDropsPick(sender As Object, e As EventArgs)
        Dim cb = CType(sender, ComboBox)
        If cb.DropDownStyle = ComboBoxStyle.DropDown AndAlso cb.FindStringExact(cb.Text) = -1 Then
            GetType(ComboBox).GetField("selected_index", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(cb, -1)
            GetType(Control).GetField("text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(cb, cb.Text)
        End If
    End Sub
End Module

Imports System.ComponentModel

''' <summary>
''' Mono's WinForms binds otherwise than .NET's. Each form that binds calls Join(Me) first in its Load, so that its
''' bindings and binding sources act as on .NET: a bound control that is not visible gets its handle (Mono's Binding
''' neither reads nor writes a control without one); each binding writes on property change (Mono's EndEdit and
''' Validate take nothing from the bound controls); a row that AddNew adds becomes current (Mono's stays on the row
''' shown before when a grid shares the source); a DBNull shows as .NET shows it (a check box unchecked, other
''' values left as they are); a pick in a DropDownList raises TextChanged, and a DropDown whose text becomes no item
''' drops its pick, as on .NET.
''' </summary>
Module BindingsAsOnDotNet
    Public Sub Join(root As Control)
        For Each c As Control In root.Controls
            For Each b As Binding In c.DataBindings
                Dim handle = c.Handle
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                RemoveHandler b.Format, AddressOf ShowNull
                AddHandler b.Format, AddressOf ShowNull
                If TypeOf c Is ComboBox Then
                    RemoveHandler CType(c, ComboBox).SelectedIndexChanged, AddressOf PickIsText
                    AddHandler CType(c, ComboBox).SelectedIndexChanged, AddressOf PickIsText
                    RemoveHandler c.TextChanged, AddressOf TextDropsPick
                    AddHandler c.TextChanged, AddressOf TextDropsPick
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
    End Sub

    'A pick in a DropDownList changes its text: .NET raises TextChanged (which a Text binding writes on), Mono doesn't.
    Private Sub PickIsText(sender As Object, e As EventArgs)
        If CType(sender, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then GetType(Control).GetMethod("OnTextChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sender, {e})
    End Sub

    'A DropDown whose text becomes no item (a NULL record's "") drops its pick on .NET (Windows); Mono's keeps the pick
    'and its former text, so picking or typing that item again raises neither SelectedIndexChanged nor TextChanged.
    Private Sub TextDropsPick(sender As Object, e As EventArgs)
        Dim cb = CType(sender, ComboBox)
        If cb.DropDownStyle = ComboBoxStyle.DropDown AndAlso cb.FindStringExact(cb.Text) = -1 Then
            GetType(ComboBox).GetField("selected_index", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(cb, -1)
            GetType(Control).GetField("text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(cb, cb.Text)
        End If
    End Sub

    Private Sub ShowNull(sender As Object, e As ConvertEventArgs)
        Dim b = CType(sender, Binding)
        If IsDBNull(e.Value) AndAlso b.NullValue Is Nothing AndAlso e.DesiredType.IsValueType Then
            e.Value = If(e.DesiredType Is GetType(Boolean), False, CallByName(b.Control, b.PropertyName, CallType.Get))
        End If
    End Sub
End Module

Imports System.ComponentModel

''' <summary>
''' Mono's WinForms binds otherwise than .NET's. Each form that binds calls Join(Me) first in its Load, so that its
''' bindings and binding sources act as on .NET: a bound control that is not visible gets its handle (Mono's Binding
''' neither reads nor writes a control without one); each binding writes on property change (Mono's EndEdit and
''' Validate take nothing from the bound controls); a row that AddNew adds becomes current (Mono's stays on the row
''' shown before when a grid shares the source); a DBNull shows as .NET shows it (a check box unchecked, other
''' values left as they are); and, as on .NET, a binding does not write back what its own push has just shown
''' (Mono's does, through the control's change event: NULL became '' and the '' of a number column threw).
''' </summary>
Module BindingsAsOnDotNet
    Public Sub Join(root As Control)
        For Each c As Control In root.Controls
            For Each b As Binding In c.DataBindings
                Dim handle = c.Handle
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                RemoveHandler b.Format, AddressOf ShowNull
                AddHandler b.Format, AddressOf ShowNull
                RemoveHandler b.Parse, AddressOf KeepShown
                AddHandler b.Parse, AddressOf KeepShown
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

    'What a binding's push has just shown and the source value behind it, until the control's next change.
    Private ReadOnly Shown As New Runtime.CompilerServices.ConditionalWeakTable(Of Binding, Object())

    Private Sub ShowNull(sender As Object, e As ConvertEventArgs)
        Dim b = CType(sender, Binding)
        Dim value = e.Value
        If IsDBNull(e.Value) AndAlso b.NullValue Is Nothing AndAlso e.DesiredType.IsValueType Then
            e.Value = If(e.DesiredType Is GetType(Boolean), False, CallByName(b.Control, b.PropertyName, CallType.Get))
        End If
        Shown.Remove(b)
        Shown.Add(b, {e.Value, value})
    End Sub

    'The change that the push itself made to the control writes back the source value unchanged.
    Private Sub KeepShown(sender As Object, e As ConvertEventArgs)
        Dim pushed As Object() = Nothing
        If Shown.TryGetValue(CType(sender, Binding), pushed) Then
            Shown.Remove(CType(sender, Binding))
            If Convert.ToString(pushed(0)) = Convert.ToString(e.Value) Then e.Value = pushed(1)
        End If
    End Sub
End Module

Imports System.ComponentModel
Imports System.Runtime.CompilerServices

''' <summary>
''' Mono's Windows Forms data binding differs from .NET Framework's in three ways the forms rely
''' on: BindingSource.AddNew does not move to the new row, EndEdit does not write the bound
''' controls' text into the row (and Validate is not implemented), and a list that becomes empty
''' leaves its controls showing the last row's values where .NET clears them. Attach makes the
''' bindings of the open forms behave as on .NET; the table adapters call it before each fill,
''' Filled after it, and Updating before each save.
''' </summary>
Friend Module BindingCompat
    Private ReadOnly BoundControls As New ConditionalWeakTable(Of Object, List(Of Binding))

    Friend Sub Attach()
        For Each form As Form In Application.OpenForms
            Dim done As List(Of Binding) = Nothing
            If Not BoundControls.TryGetValue(form, done) Then
                BoundControls.Add(form, New List(Of Binding))
                Dim components = TryCast(form.GetType().GetField("components", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(form), IContainer)
                If components IsNot Nothing Then
                    For Each source As BindingSource In components.Components.OfType(Of BindingSource)()
                        Bindings(source)
                    Next
                End If
                AttachControls(form)
            End If
        Next
    End Sub

    Private Sub AttachControls(ByVal control As Control)
        For Each binding As Binding In control.DataBindings
            ' Each change reaches the row at once, as EndEdit's write does on .NET; with formatting
            ' on, a value that doesn't convert (an empty box for a number) is skipped, not thrown.
            binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            binding.FormattingEnabled = True
            Dim source As BindingSource = TryCast(binding.DataSource, BindingSource)
            If source IsNot Nothing Then Bindings(source).Add(binding)
        Next
        For Each child As Control In control.Controls
            AttachControls(child)
        Next
    End Sub

    ''' <summary>The bindings to a binding source, watching the source the first time.</summary>
    Private Function Bindings(ByVal source As BindingSource) As List(Of Binding)
        Dim found As List(Of Binding) = Nothing
        If Not BoundControls.TryGetValue(source, found) Then
            found = New List(Of Binding)
            BoundControls.Add(source, found)
            AddHandler source.ListChanged, AddressOf SourceListChanged
        End If
        Return found
    End Function

    Private Sub SourceListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
        Dim source As BindingSource = CType(sender, BindingSource)
        If e.ListChangedType = ListChangedType.ItemAdded Then
            Dim added As DataRowView = TryCast(source.List(e.NewIndex), DataRowView)
            If added Is Nothing OrElse Not added.IsNew Then Return
            source.Position = e.NewIndex
            For Each binding As Binding In Bindings(source)
                binding.ReadValue()
            Next
        ElseIf source.Count = 0 Then
            For Each binding As Binding In Bindings(source)
                Dim target As PropertyDescriptor = TypeDescriptor.GetProperties(binding.Control)(binding.PropertyName)
                target.SetValue(binding.Control, If(target.PropertyType Is GetType(String), "", Nothing))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Raises DataBindingComplete on the open grids that show the table just filled: .NET raises
    ''' it whenever a grid's list changes, Mono only when the grid is bound, and the forms compute
    ''' their totals in that event.
    ''' </summary>
    Friend Sub Filled(ByVal table As DataTable)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            RaiseBindingComplete(form, table)
        Next
    End Sub

    Private Sub RaiseBindingComplete(ByVal control As Control, ByVal table As DataTable)
        Dim grid As DataGridView = TryCast(control, DataGridView)
        Dim source As BindingSource = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, BindingSource))
        If source IsNot Nothing AndAlso TypeOf source.List Is DataView AndAlso CType(source.List, DataView).Table Is table Then
            GetType(DataGridView).GetMethod("OnDataBindingComplete", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewBindingCompleteEventArgs(ListChangedType.Reset)})
        End If
        For Each child As Control In control.Controls
            RaiseBindingComplete(child, table)
        Next
    End Sub

    ''' <summary>
    ''' Writes into the current row the bound properties that raise no change event (a picture
    ''' box's Image), which .NET writes at EndEdit, before the table is saved.
    ''' </summary>
    Friend Sub Updating(ByVal table As DataTable)
        For Each form As Form In Application.OpenForms
            WriteSilentBindings(form, table)
        Next
    End Sub

    Private Sub WriteSilentBindings(ByVal control As Control, ByVal table As DataTable)
        For Each binding As Binding In control.DataBindings
            Dim row As DataRowView = If(binding.BindingManagerBase Is Nothing OrElse binding.BindingManagerBase.Count = 0, Nothing, TryCast(binding.BindingManagerBase.Current, DataRowView))
            If row IsNot Nothing AndAlso row.Row.Table Is table AndAlso TypeDescriptor.GetEvents(control)(binding.PropertyName & "Changed") Is Nothing Then binding.WriteValue()
        Next
        For Each child As Control In control.Controls
            WriteSilentBindings(child, table)
        Next
    End Sub
End Module

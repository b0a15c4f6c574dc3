' The program is written for .NET's Windows Forms and runs on Linux under Mono's, which differs
' in what the bound edit boxes of the list forms rely on: a Binding drops its formattingEnabled
' argument, so an empty date, or a Boolean shown through CheckState, throws instead of showing;
' EndEdit does not take the boxes' values into the row, as .NET's does, nor is the row's edit
' begun for CancelEdit to undo; AddNew leaves the old row current; and a grid shows an added row
' twice. frmMain gives each form it opens these .NET ways here; under .NET nothing changes.
Friend Module MonoBindings
    Friend Sub FitBindings(ByVal c As Control)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each b As Binding In c.DataBindings
            b.FormattingEnabled = True
            ' A value reaches the row when it changes, so the save's EndEdit finds it there.
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            AddHandler b.Parse, AddressOf BeginRowEdit
            If b.PropertyName = "CheckState" Then
                AddHandler b.Format, AddressOf ShowCheckState
                AddHandler b.Parse, AddressOf ReadCheckState
                ' Setting Checked raises CheckedChanged only, not the CheckStateChanged the binding
                ' listens to.
                AddHandler CType(c, CheckBox).CheckedChanged, AddressOf b.WriteValue
            End If
            FollowNewRow(TryCast(b.DataSource, BindingSource))
        Next
        If TypeOf c Is DataGridView Then FollowNewRow(TryCast(CType(c, DataGridView).DataSource, BindingSource))
        For Each child As Control In c.Controls
            FitBindings(child)
        Next
    End Sub

    Private Sub FollowNewRow(ByVal source As BindingSource)
        If source Is Nothing Then Exit Sub
        RemoveHandler source.ListChanged, AddressOf ToNewRow
        AddHandler source.ListChanged, AddressOf ToNewRow
    End Sub

    ' A row made by AddNew becomes the current one, and takes what its boxes show, as .NET's
    ' EndEdit would take it. Mono's DataView announces the row again when it is committed, and
    ' Mono's grid adds a row each time: that second announcement resets the list, so the grid
    ' shows each row once.
    Private Sub ToNewRow(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source As BindingSource = CType(sender, BindingSource)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Exit Sub
        Dim row As DataRowView = CType(source(e.NewIndex), DataRowView)
        If Not row.IsNew AndAlso row.Row.RowState = DataRowState.Added Then source.ResetBindings(False)
        If Not row.IsNew Then Exit Sub
        source.Position = e.NewIndex
        For Each b As Binding In source.CurrencyManager.Bindings
            b.WriteValue()
        Next
    End Sub

    ' A value handed to an existing row begins the row's edit first, as .NET's currency manager
    ' has it begun, so that CancelEdit undoes the edit.
    Private Sub BeginRowEdit(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim manager As BindingManagerBase = CType(sender, Binding).BindingManagerBase
        If manager.Position < 0 Then Exit Sub
        Dim row As DataRowView = TryCast(manager.Current, DataRowView)
        If row IsNot Nothing AndAlso Not row.IsNew AndAlso Not row.IsEdit Then row.BeginEdit()
    End Sub

    Private Sub ShowCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then
            e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
        Else
            e.Value = CheckState.Indeterminate
        End If
    End Sub

    Private Sub ReadCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CType(e.Value, CheckState) = CheckState.Indeterminate Then
            e.Value = DBNull.Value
        Else
            e.Value = (CType(e.Value, CheckState) = CheckState.Checked)
        End If
    End Sub
End Module

''' <summary>
''' Under Mono a DataGridViewComboBoxColumn shows the stored value (a lookup id) instead of its
''' DisplayMember. The forms whose grids have lookup columns hand their grid here on Load, and the
''' cells then show the looked-up description.
''' </summary>
Module ComboBoxColumnDisplay

    Friend Sub ShowLookupDescriptions(ByVal grid As DataGridView)
        AddHandler grid.CellFormatting, AddressOf FormatLookupCell
    End Sub

    Private Sub FormatLookupCell(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim column As DataGridViewComboBoxColumn = TryCast(grid.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If column Is Nothing OrElse column.DataSource Is Nothing OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then
            Return
        End If
        Dim lookup As CurrencyManager = CType(grid.BindingContext(column.DataSource), CurrencyManager)
        Dim properties As System.ComponentModel.PropertyDescriptorCollection = lookup.GetItemProperties()
        For Each item As Object In lookup.List
            If Object.Equals(properties(column.ValueMember).GetValue(item), e.Value) Then
                e.Value = properties(column.DisplayMember).GetValue(item)
                e.FormattingApplied = True
                Return
            End If
        Next
    End Sub

End Module

''' <summary>
''' Under Mono a DataGridViewComboBoxColumn shows the stored value (a lookup id) instead of its
''' DisplayMember, and the grid raises no CellParsing: it converts the text it commits (the
''' description picked in a combo, or an emptied cell's "") with the type converter of the cell's
''' value type, so a picked description fails as a DataError (which the forms cancel) and an empty
''' date becomes 0001-01-01. The forms whose grids have lookup columns hand their grid here on Load;
''' the cells then show the looked-up description, a picked description is stored as its id, and an
''' emptied date or number cell as no value (DBNull).
''' </summary>
Module ComboBoxColumnDisplay

    Friend Sub ShowLookupDescriptions(ByVal grid As DataGridView)
        AddHandler grid.CellFormatting, AddressOf FormatLookupCell
        AddHandler grid.DataError, AddressOf StoreUnconvertedText
        AddHandler grid.CellValidating, AddressOf StoreEmptiedDate
    End Sub

    Private Sub FormatLookupCell(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim column As DataGridViewComboBoxColumn = TryCast(grid.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If column Is Nothing OrElse column.DataSource Is Nothing OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then
            Return
        End If
        Dim item As Object = FindLookupItem(grid, column, column.ValueMember, e.Value)
        If item IsNot Nothing Then
            e.Value = LookupMember(grid, column, item, column.DisplayMember)
            e.FormattingApplied = True
        End If
    End Sub

    ''' <summary>The item of the column's lookup list whose member has the value, or Nothing.</summary>
    Private Function FindLookupItem(ByVal grid As DataGridView, ByVal column As DataGridViewComboBoxColumn, ByVal member As String, ByVal value As Object) As Object
        For Each item As Object In CType(grid.BindingContext(column.DataSource), CurrencyManager).List
            If Object.Equals(LookupMember(grid, column, item, member), value) Then
                Return item
            End If
        Next
        Return Nothing
    End Function

    Private Function LookupMember(ByVal grid As DataGridView, ByVal column As DataGridViewComboBoxColumn, ByVal item As Object, ByVal member As String) As Object
        Return CType(grid.BindingContext(column.DataSource), CurrencyManager).GetItemProperties()(member).GetValue(item)
    End Function

    ''' <summary>
    ''' The value for the text the grid commits into its current cell: DBNull.Value for an empty
    ''' text, in a lookup column the id whose description it is (as the cell's value type), else
    ''' Nothing.
    ''' </summary>
    Private Function ParseCommittedText(ByVal grid As DataGridView) As Object
        Dim text As Object = grid.CurrentCell.EditedFormattedValue
        If text Is Nothing OrElse text.Equals("") Then
            Return DBNull.Value
        End If
        Dim column As DataGridViewComboBoxColumn = TryCast(grid.CurrentCell.OwningColumn, DataGridViewComboBoxColumn)
        If column Is Nothing OrElse column.DataSource Is Nothing Then
            Return Nothing
        End If
        Dim item As Object = FindLookupItem(grid, column, column.DisplayMember, text)
        If item Is Nothing Then
            Return Nothing
        End If
        Return Convert.ChangeType(LookupMember(grid, column, item, column.ValueMember), grid.CurrentCell.ValueType)
    End Function

    ' The cell takes the value (an unchanged row stays unchanged) and leaves edit mode, where its
    ' text would fail again at every commit.
    Private Sub StoreValue(ByVal grid As DataGridView, ByVal value As Object)
        If Not value.Equals(grid.CurrentCell.Value) Then
            grid.CurrentCell.Value = value
        End If
        grid.CancelEdit()
    End Sub

    ' A picked description (or an empty number) does not convert to the cell's value type.
    Private Sub StoreUnconvertedText(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        If (e.Context And DataGridViewDataErrorContexts.Commit) = 0 OrElse grid.CurrentCell Is Nothing Then
            Return
        End If
        Dim value As Object = ParseCommittedText(grid)
        If value IsNot Nothing Then
            StoreValue(grid, value)
        End If
    End Sub

    ' An empty text converts to the date 0001-01-01 (Mono hands CellValidating the converted value).
    Private Sub StoreEmptiedDate(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        If TypeOf e.FormattedValue Is Date AndAlso IsDBNull(ParseCommittedText(grid)) Then
            StoreValue(grid, DBNull.Value)
            e.Cancel = True
        End If
    End Sub

End Module

''' <summary>
''' These tests check how ListViewColumnSorter and ListViewComparer order items. Sorted puts each
''' cell either as the item text for column 0 or as the second cell after a placeholder "x", sorts
''' the items with Array.Sort and returns that column's texts. The expected orders compare numbers
''' by value, read Italian decimals with dot thousands, sort day-first dates by their date, ignore
''' case in text, and treat a missing cell as empty.
''' </summary>
Public Class ListViewComparerTests

    Private Shared Function Sorted(ByVal comparer As IComparer, ByVal column As Integer, ParamArray cells() As String) As String()
        Dim items = cells.Select(Function(c) If(column = 0, New ListViewItem(c), New ListViewItem(New String() {"x", c}))).ToArray()
        Array.Sort(items, comparer)
        Return items.Select(Function(i) i.SubItems(column).Text).ToArray()
    End Function

    <Fact>
    Public Sub ColumnSorterOrdersTheFirstColumnAscending()
        ' Numeric order puts "2" before "10", where plain text order would put "10" first.
        Assert.Equal({"2", "10", "100"}, Sorted(New ListViewColumnSorter(), 0, "100", "2", "10"))
    End Sub

    <Fact>
    Public Sub NumbersDatesAndTextSortInBothDirections()
        Dim up As New ListViewComparer(1, SortOrder.Ascending), down As New ListViewComparer(1, SortOrder.Descending)
        Assert.Equal({"9", "10", "100"}, Sorted(up, 1, "100", "9", "10"))
        Assert.Equal({"100", "10", "9"}, Sorted(down, 1, "100", "9", "10"))
        ' "1.250,00" is read as 1250, so it sorts after 12,50 instead of between 12,30 and 12,50.
        Assert.Equal({"9,5", "12,30", "12,50", "1.250,00"}, Sorted(up, 1, "12,50", "1.250,00", "9,5", "12,30"))
        ' Read day-first, 31/01 comes before 01/02, although text order would reverse them.
        Assert.Equal({"31/01/2020", "01/02/2020", "15/03/2021"}, Sorted(up, 1, "15/03/2021", "01/02/2020", "31/01/2020"))
        Assert.Equal({"15/03/2021", "01/02/2020", "31/01/2020"}, Sorted(down, 1, "01/02/2020", "31/01/2020", "15/03/2021"))
        ' Lower case "bianchi" comes before "Rossi", so the text comparison ignores case.
        Assert.Equal({"bianchi", "Rossi", "verdi"}, Sorted(up, 1, "verdi", "Rossi", "bianchi"))
        Assert.Equal({"verdi", "Rossi", "bianchi"}, Sorted(down, 1, "Rossi", "bianchi", "verdi"))
    End Sub

    <Fact>
    Public Sub MissingCellsSortAsEmptyText()
        Dim items = {New ListViewItem(New String() {"a", "b"}), New ListViewItem("c")}
        Array.Sort(items, New ListViewComparer(1, SortOrder.Ascending))
        ' The item with no second cell sorts as empty text, which comes before "b".
        Assert.Equal("c", items(0).Text)
    End Sub
End Class

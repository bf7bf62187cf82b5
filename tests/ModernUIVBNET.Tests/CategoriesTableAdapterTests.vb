''' <summary>
''' Runs the categories adapter against the configured database and expects the eight standard
''' categories. The fact checks the returned count, the names and the first four bytes of every
''' picture. The theory fills one table twice: ClearBeforeFill True leaves 8 rows, while False
''' appends a second copy for 16.
''' </summary>
Public Class CategoriesTableAdapterTests

    <Fact>
    Public Sub FillReadsTheEightCategoriesWithTheirPictures()
        Dim table As New NorthwindDataSet.CategoriesDataTable()

        Dim count = New NorthwindDataSetTableAdapters.CategoriesTableAdapter().Fill(table)

        Assert.Equal(8, count)
        Assert.Equal({"Beverages", "Condiments", "Confections", "Dairy Products", "Grains/Cereals", "Meat/Poultry", "Produce", "Seafood"},
                     table.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row("CategoryName"))).OrderBy(Function(name) name))
        For Each row As DataRow In table.Rows
            Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, CType(row("Picture"), Byte()).Take(4))
        Next
    End Sub

    <Theory>
    <InlineData(True, 8)>
    <InlineData(False, 16)>
    Public Sub ClearBeforeFillDecidesWhetherASecondFillReplacesOrAppends(clearBeforeFill As Boolean, rowsAfterTwoFills As Integer)
        Dim table As New NorthwindDataSet.CategoriesDataTable()
        Dim adapter As New NorthwindDataSetTableAdapters.CategoriesTableAdapter() With {.ClearBeforeFill = clearBeforeFill}

        adapter.Fill(table)
        adapter.Fill(table)

        Assert.Equal(rowsAfterTwoFills, table.Rows.Count)
    End Sub

End Class

''' <summary>
''' Checks that Fill returns the count it read, that ClearBeforeFill picks between replacing and
''' appending rows, and that a database without the table surfaces as SqliteException.
''' </summary>
<Collection("DataDirectory")>
Public Class TableAdapterTests

    <Fact>
    Public Sub FillWithClearBeforeFillReplacesTheRows()
        Dim folder = NewDataDirectory()
        AddCompany(folder, "Công ty A")
        AddCompany(folder, "Công ty B")
        Dim table = New danhsachDataSet().danh_ba
        Dim adapter As New danhsachDataSetTableAdapters.danh_baTableAdapter()
        adapter.Fill(table)
        ' The table already holds 2 rows from the previous fill; with the default clear, this fill
        ' still returns 2 and leaves 2 rows.
        Assert.Equal(2, adapter.Fill(table))
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal("Công ty B", table.Rows(1)("Tên công ty"))
        Assert.Equal(6.2, table.Rows(1)("Thủ công"))
    End Sub

    <Fact>
    Public Sub FillWithoutClearBeforeFillAppendsTheRows()
        Dim folder = NewDataDirectory()
        AddMeasurement(folder, #5/1/2020#)
        Dim table = New hsphatthaiDataSet().g1
        Dim adapter As New hsphatthaiDataSetTableAdapters.g1TableAdapter() With {.ClearBeforeFill = False}
        adapter.Fill(table)
        Assert.Equal(1, adapter.Fill(table))
        ' One seeded row filled twice without clearing gives 2 rows, and the copy at index 1 holds
        ' the seeded values.
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal(#5/1/2020#, table.Rows(1)("Ngày"))
        Assert.Equal(6.2, table.Rows(1)("Vận tốc khí thải trung bình (m/s)"))
    End Sub

    <Fact>
    Public Sub FillFromADatabaseWithoutTheTableFails()
        ' With the file gone, the adapter's query cannot find its table and Fill throws.
        File.Delete(Path.Combine(NewDataDirectory(), "danhsach.db"))
        Dim adapter As New danhsachDataSetTableAdapters.danh_baTableAdapter()
        Assert.Throws(Of SqliteException)(Function() adapter.Fill(New danhsachDataSet().danh_ba))
    End Sub
End Class

''' <summary>
''' Checks that Form1, once shown, fills its two grids from rows seeded into fresh database copies;
''' each test points the data directory at new copies, inserts rows, then compares the cell values
''' GridValues reads back.
''' </summary>
<Collection("DataDirectory")>
Public Class Form1Tests

    'Shows Form1 as the program does and returns the named grid's cell values, the new-row line left out.
    Private Shared Function GridValues(ByVal gridName As String) As Object()()
        Using form As New Form1()
            form.Show()
            Application.DoEvents()
            Dim grid = CType(form.Controls(gridName), DataGridView)
            Return (From row As DataGridViewRow In grid.Rows Where Not row.IsNewRow
                    Select (From cell As DataGridViewCell In row.Cells Select cell.Value).ToArray()).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub DirectoryGridShowsTheCompanies()
        Dim folder = NewDataDirectory()
        AddCompany(folder, "Công ty A")
        AddCompany(folder, "Công ty B")
        Dim rows = GridValues("DataGridView1")
        ' Expecting two rows holds only if the shipped table starts with none.
        Assert.Equal(2, rows.Length)
        Assert.Equal(New Object() {"Công ty B", "Hà Nội", 1.0, 0.0, 2.0, 6.2}, rows(1))
    End Sub

    <Fact>
    Public Sub MeasurementGridShowsTheMeasurements()
        Dim folder = NewDataDirectory()
        AddMeasurement(folder, #5/1/2020#)
        Dim rows = GridValues("DataGridView2")
        ' Assert.Single passes only with exactly one row, so the shipped g1 table must also start
        ' empty.
        Assert.Equal(New Object() {#5/1/2020#, 6.2, 1.5, 3000.0, 500.0, 1200.0, 150.5}, Assert.Single(rows))
    End Sub
End Class

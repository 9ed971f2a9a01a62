'Copies of the shipped databases in a temp folder, with AppDomain "DataDirectory" pointed at them.
'That value is one for the whole process, so every test class that uses it joins the collection "DataDirectory".
Friend Module TestDatabase

    Function NewDataDirectory() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each name In {"danhsach.db", "hsphatthai.db"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(folder, name))
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function

    Sub Execute(ByVal folder As String, ByVal database As String, ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, database))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Sub AddCompany(ByVal folder As String, ByVal name As String)
        Execute(folder, "danhsach.db", "INSERT INTO [danh ba] VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", name, "Hà Nội", 1.0, 0.0, 2.0, 6.2)
    End Sub

    Sub AddMeasurement(ByVal folder As String, ByVal day As Date)
        Execute(folder, "hsphatthai.db", "INSERT INTO g1 VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", day, 6.2, 1.5, 3000.0, 500.0, 1200.0, 150.5)
    End Sub
End Module

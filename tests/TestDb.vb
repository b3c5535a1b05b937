<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Makes a fresh numbers4.db from src/numbers4.sql in a temporary folder, the program's DataDirectory.</summary>
Friend Module TestDb

    ''' <summary>One draw a number, TIMES from 1001 up.</summary>
    Friend Sub Create(ParamArray numbers() As String)
        ' Each call gets its own folder, so no earlier database is reused. DataDirectory is
        ' process-wide, which is why the assembly turns off parallel tests.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "telvelix-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim sql As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "numbers4.sql"))
        For i As Integer = 0 To numbers.Length - 1
            ' Subtracting 48 from the character code maps '0'..'9' to 0..9. For example, "0457"
            ' gives {0,4,5,7}, so SUM is 16 and ODD is 2.
            Dim d() As Integer = numbers(i).Select(Function(c) AscW(c) - 48).ToArray()
            ' Draw i gets TIMES 1001+i and the January day i+1, so six numbers give draws 1001 to
            ' 1006.
            sql &= String.Format("INSERT INTO numbers4 (TIMES, [DATE], [NUMBER], NUM1, NUM2, NUM3, NUM4, [SUM], ODD) VALUES ({0}, '2026-01-{1:00}', '{2}', {3}, {4}, {5}, {6}, {7}, {8});",
                                 1001 + i, i + 1, numbers(i), d(0), d(1), d(2), d(3), d.Sum(), d.Count(Function(x) x Mod 2 = 1))
        Next
        Using connection As DbConnection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            connection.ConnectionString = "Data Source=" & Path.Combine(folder, "numbers4.db")
            connection.Open()
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                ' The schema script and every insert run as one command text.
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Module

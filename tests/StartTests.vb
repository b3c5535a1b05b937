Public Class StartTests

    <Fact>
    Public Sub Load_FillsTheDraws_AndUpdateWritesANewOne()
        TestDb.Create("1234", "5567", "9012")
        Using form As New TELVELIX.N4Main
            form.Show()
            Dim table As TELVELIX.numbers4DataSet.numbers4DataTable = form.Numbers4DataSet.numbers4
            Assert.Equal(New Integer() {1001, 1002, 1003}, table.Select(Function(r) r.TIMES).OrderBy(Function(t) t).ToArray())
            Assert.Equal("5567", table.FindByTIMES(1002).NUMBER)

            table.Addnumbers4Row(1004, #1/4/2026#, "0789", 0, 7, 8, 9, 1, 900000, 2, 37500, 3, 487500, 4, 37500, 24, 2)
            Assert.Equal(1, form.Numbers4TableAdapter.Update(table))
            Dim fresh As New TELVELIX.numbers4DataSet.numbers4DataTable
            form.Numbers4TableAdapter.Fill(fresh)
            Assert.Equal(4, fresh.Count)
            Assert.Equal("0789", fresh.FindByTIMES(1004).NUMBER)
            Assert.Equal(487500, fresh.FindByTIMES(1004).MONEY_SSTR)
            Assert.Equal(#1/4/2026#, fresh.FindByTIMES(1004)._DATE)
        End Using
    End Sub

End Class

''' <summary>
''' Each test sets the program's DataDirectory before it constructs N4Main. The first test seeds six
''' draws and checks the loaded table, the toolbar boxes, the range label and the grid rows. It then
''' saves draw 1007 through the form's adapter and reads it back. The second test uses a folder with
''' no database and expects a visible form with empty data.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Convert.ToString gives an empty string for a Nothing or DBNull cell, which is why the oldest
    ''' row's last column compares equal to "".
    ''' </summary>
    Friend Shared Function Cells(ByVal grid As DataGridView, ByVal row As Integer) As String()
        Return grid.Rows(row).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToArray()
    End Function

    <Fact>
    Public Sub Load_FillsTheDrawsAndSearchesTheDefaultRange_AndUpdateWritesANewDraw()
        TestDb.Create("1234", "5567", "9012", "1123", "7777", "0457")
        Using form As New TELVELIX.N4Main
            form.Show()
            Dim table As TELVELIX.numbers4DataSet.numbers4DataTable = form.Numbers4DataSet.numbers4
            Assert.Equal(6, table.Count)
            Assert.Equal(TELVELIX.My.MySettings.Default.Setting1, form.TextBox1.Text)
            Assert.Equal(TELVELIX.My.MySettings.Default.Setting8, form.ToolStripTextBox1.Text)
            Assert.Equal("1006", form.ToolStripTextBox3.Text)
            Assert.Equal({60, 50}, {form.ToolStripTextBox3.Width, form.ToolStripTextBox1.Width})
            Dim period As Integer = CInt(form.ToolStripTextBox1.Text)
            ' With a period of 10, the label must read 第997回～第1006回 6回.
            Assert.Equal(String.Format("第{0}回～第1006回 6回", 1007 - period), form.ToolStripLabel5.Text)
            '抽選回, 数字, SUM, 奇:偶, 同番, 引張: newest first
            Assert.Equal({"1006", "0457", "16", "2:2", "0", "1"}, Cells(form.DataGridView5, 0))
            ' The expected 引張 values match the digits shared with the previous draw: 0457 shares 7
            ' with 7777, giving 1, and 1123 shares 1 and 2 with 9012, giving 2.
            Assert.Equal({"1005", "7777", "28", "4:0", "3", "0"}, Cells(form.DataGridView5, 1))
            Assert.Equal({"1004", "1123", "7", "3:1", "1", "2"}, Cells(form.DataGridView5, 2))
            Assert.Equal({"1001", "1234", "10", "2:2", "0", ""}, Cells(form.DataGridView5, 5))

            table.Addnumbers4Row(1007, #1/7/2026#, "0789", 0, 7, 8, 9, 1, 900000, 2, 37500, 3, 487500, 4, 37500, 24, 2)
            Assert.Equal(1, form.Numbers4TableAdapter.Update(table))
            Dim fresh As New TELVELIX.numbers4DataSet.numbers4DataTable
            ' Filling a separate table reads the rows back from the database file, so the check
            ' proves the row was written and not only held in memory.
            form.Numbers4TableAdapter.Fill(fresh)
            Assert.Equal(7, fresh.Count)
            Assert.Equal("0789", fresh.FindByTIMES(1007).NUMBER)
            Assert.Equal(487500, fresh.FindByTIMES(1007).MONEY_SSTR)
            Assert.Equal(#1/7/2026#, fresh.FindByTIMES(1007)._DATE)
        End Using
    End Sub

    <Fact>
    Public Sub Load_WithoutADatabase_ShowsTheErrorAndStillOpens()
        AppDomain.CurrentDomain.SetData("DataDirectory", Path.Combine(Path.GetTempPath(), "telvelix-missing-" & Guid.NewGuid().ToString("N")))
        Using form As New TELVELIX.N4Main
            form.Show()
            Assert.True(form.Visible)
            Assert.Equal(0, form.Numbers4DataSet.numbers4.Count)
            Assert.NotEqual("ToolStripLabel5", form.ToolStripLabel5.Text)
            Assert.Equal(0, form.DataGridView5.Rows.Count)
        End Using
    End Sub

End Class

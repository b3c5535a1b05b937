''' <summary>
''' Tests Search on six draws numbered 1001-1006, whose numbers are 1234 5567 9012 1123 7777 0457.
''' Searched builds, shows and searches the window, and the prediction tests share it. The expected
''' counts and ranks are worked out by hand beside the asserts.
''' </summary>
Public Class SearchTests

    ''' <summary>The window over six draws (1001-1006), searched on the given end and period.</summary>
    Friend Shared Function Searched(ByVal last As String, ByVal period As String) As TELVELIX.N4Main
        TestDb.Create("1234", "5567", "9012", "1123", "7777", "0457")
        Dim form As New TELVELIX.N4Main
        form.Show()
        form.ToolStripTextBox3.Text = last
        form.ToolStripTextBox1.Text = period
        ' This click runs the same Search that Load already ran to the newest draw.
        form.ToolStripButton1.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Search_CountsDigitsRanksAndGroupsOverTheRange()
        'range 1003-1005: 9012 1123 7777
        Using form As TELVELIX.N4Main = Searched("1005", "3")
            Assert.Equal("第1003回～第1005回 3回", form.ToolStripLabel5.Text)
            Assert.Equal("1003", form.ToolStripLabel1.Text)
            ' Rows come newest first because of the DESC sort.
            Assert.Equal({"1005", "1004", "1003"}, form.DataGridView5.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())

            'digit, Frq, Wht = Frq * 100 / 12
            Assert.Equal({"0", "1", "8.3"}, StartTests.Cells(form.DataGridView13, 0))
            ' Digit 1 appears three times in 9012 1123 7777: 3 * 100 / 12 = 25.0.
            Assert.Equal({"1", "3", "25.0"}, StartTests.Cells(form.DataGridView13, 1))
            Assert.Equal({"2", "2", "16.7"}, StartTests.Cells(form.DataGridView13, 2))
            Assert.Equal({"4", "0", "0.0"}, StartTests.Cells(form.DataGridView13, 4))
            Assert.Equal({"7", "4", "33.3"}, StartTests.Cells(form.DataGridView13, 7))

            'draw 1003 (9012) against the three draws before it, of which only 1001 (1234) and 1002 (5567) exist:
            'Frq 0..9 = 0 1 1 1 1 2 1 1 0 0, ranks 5:1 1:2 2:3 3:4 4:5 6:6 7:7 0:8 8:9 9:10
            Assert.Equal({"1003", "9012", "2", "2", "10-8-2-3", "0", "1", "1", "1", "1", "2", "1", "1", "0", "0"}, StartTests.Cells(form.DataGridView8, 2))
            'draw 1005 (7777) against 5567 9012 1123
            Assert.Equal({"1005", "7777", "0", "4", "7-7-7-7", "1", "3", "2", "1", "0", "2", "1", "1", "0", "1"}, StartTests.Cells(form.DataGridView8, 0))
            ' Draw 1004 (1123) is ranked over 1001-1003 (1234 5567 9012). Digits 1, 2 and 5 appear
            ' twice and rank 1 to 3, and of the digits seen once 0 ranks 4 and 3 ranks 5, so 1123
            ' gives 1-1-2-5.
            Assert.Equal("1-1-2-5", StartTests.Cells(form.DataGridView8, 1)(4))

            'Rank頻度 over 7-7-7-7, 1-1-2-5, 10-8-2-3
            Dim rankFrq() As String = form.DataGridView9.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value) & ":" & CStr(r.Cells(1).Value)).ToArray()
            ' The twelve counts add up to the twelve digits of the three draws.
            Assert.Equal({"1:2", "2:2", "3:1", "4:0", "5:1", "6:0", "7:4", "8:1", "9:0", "10:1"}, rankFrq)
        End Using
    End Sub

    <Theory>
    <InlineData("1005", "x", "検索期間")>
    <InlineData("2000", "3", "第2000回")>
    Public Sub Search_WithAWrongBox_LeavesTheGridsAndSaysWhich(ByVal last As String, ByVal period As String, ByVal reason As String)
        Using form As TELVELIX.N4Main = Searched(last, period)
            Assert.Contains(reason, form.ToolStripLabel5.Text)
            ' A failed search leaves the grids from the search Load ran to 1006.
            Assert.Equal(6, form.DataGridView5.Rows.Count)
            Assert.Equal("1006", CStr(form.DataGridView8.Rows(0).Cells(0).Value))
            ' Load's search started at 1006 - Setting8 + 1, and the label still shows that value.
            Assert.Equal(CStr(1007 - CInt(TELVELIX.My.MySettings.Default.Setting8)), form.ToolStripLabel1.Text)
        End Using
    End Sub

End Class

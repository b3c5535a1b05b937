''' <summary>
''' Tests prediction and the win check on the six-draw data searched to 1005 over three draws, so
''' the range is 1003-1005 and the prediction is for 1006. Since the numbers are random, the tests
''' check the conditions every number must meet and recompute each grid cell from RangeRank, rather
''' than expecting given numbers. The win check test writes its own numbers into the grid first.
''' </summary>
Public Class PredictTests

    'ranks over 1003-1005 (9012 1123 7777): 7 1 2 0 3 9 4 5 6 8
    Private Shared ReadOnly RangeRank() As Integer = {4, 2, 3, 5, 7, 8, 9, 1, 10, 6}

    ''' <summary>
    ''' Rebuilds each predicted number from grid cells 1-4.
    ''' </summary>
    Private Shared Function Numbers(ByVal form As TELVELIX.N4Main) As String()
        Return form.DataGridView6.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Concat(Enumerable.Range(1, 4).Select(Function(i) r.Cells(i).Value))).ToArray()
    End Function

    <Fact>
    Public Sub Predict_Single_WithAxis7_MakesDifferentNumbersThatKeepTheChoices()
        Using form As TELVELIX.N4Main = SearchTests.Searched("1005", "3")
            form.TextBox1.Text = "5"
            form.RadioButton1.Checked = True
            ' RadioButton1 asks for four different digits, and RadioButton16, the eighth of the
            ' axis buttons, asks for digit 7.
            form.RadioButton16.Checked = True
            form.Button4.PerformClick()

            Assert.Equal("第1006回 予想 5件", form.ToolStripLabel5.Text)
            Dim found() As String = Numbers(form)
            Assert.Equal(5, found.Distinct().Count())
            For i As Integer = 0 To 4
                Dim number As String = found(i)
                Dim d() As Integer = number.Select(Function(c) AscW(c) - 48).ToArray()
                Assert.Equal(4, d.Distinct().Count())
                Assert.Contains(7, d)
                Dim cells() As String = StartTests.Cells(form.DataGridView6, i)
                ' Same is 0 for four different digits, and pull against 1005 (7777) is 1 because
                ' every number holds the axis digit 7.
                Dim groupA As Integer = d.Count(Function(x) RangeRank(x) <= 5)
                '当選, ①-④, Sum, 奇:偶, 同, 引 against 1005 (7777), G割, RSum
                Assert.Equal({"", CStr(d(0)), CStr(d(1)), CStr(d(2)), CStr(d(3)), CStr(d.Sum()), d.Count(Function(x) x Mod 2 = 1) & ":" & d.Count(Function(x) x Mod 2 = 0), "0", "1", groupA & ":" & (4 - groupA), CStr(d.Sum(Function(x) RangeRank(x)))}, cells)
            Next

            ' RadioButton2 asks for exactly three different digits, so column 7, Same, is 4 - 3 =
            ' 1 in every row.
            form.RadioButton2.Checked = True
            form.RadioButton19.Checked = True
            form.Button4.PerformClick()
            Assert.Equal(5, form.DataGridView6.Rows.Count)
            Assert.All(Numbers(form), Sub(n) Assert.Equal(3, n.Distinct().Count()))
            Assert.All(form.DataGridView6.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal(1, r.Cells(7).Value))
        End Using
    End Sub

    <Fact>
    Public Sub Predict_MoreThanThereAre_ShowsAllThatExistAfterTheTries_WithoutHanging()
        Using form As TELVELIX.N4Main = SearchTests.Searched("1005", "3")
            'シングル with 7: 4 * 9 * 8 * 7 = 2016 numbers, so 3000 wanted end after 3,000,000 tries
            form.TextBox1.Text = "3000"
            form.RadioButton1.Checked = True
            form.RadioButton16.Checked = True
            Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
            form.Button4.PerformClick()
            ' The try cap keeps the click within the limit even though 3000 numbers cannot be
            ' found.
            Assert.InRange(watch.Elapsed.TotalSeconds, 0, 20)
            ' The test expects all 2016 allowed numbers to turn up within the 3,000,000 tries, so
            ' the label shows 2016, not 3000.
            Assert.Equal("第1006回 予想 2016件", form.ToolStripLabel5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Predict_WithAZeroCount_LeavesTheGridAndSaysWhy()
        Using form As TELVELIX.N4Main = SearchTests.Searched("1005", "3")
            form.TextBox1.Text = "2"
            form.Button4.PerformClick()
            Dim before() As String = Numbers(form)
            form.TextBox1.Text = "0"
            ' The first click filled the grid. A zero count is rejected before the grid is
            ' cleared, so the grid keeps those rows.
            form.Button4.PerformClick()
            Assert.Contains("選出数", form.ToolStripLabel5.Text)
            Assert.Equal(before, Numbers(form))
        End Using
    End Sub

    <Fact>
    Public Sub WinCheck_MarksStraightBoxAndMiss_AgainstTheNextDraw()
        Using form As TELVELIX.N4Main = SearchTests.Searched("1005", "3")
            form.TextBox1.Text = "3"
            form.Button4.PerformClick()
            Dim rows As DataGridViewRowCollection = form.DataGridView6.Rows
            For i As Integer = 0 To 2
                ' Draw 1006 is 0457. The first row matches it in order, the second holds the same
                ' digits in another order, and the third matches in neither way.
                Dim number As String = {"0457", "7540", "1234"}(i)
                For p As Integer = 0 To 3
                    rows(i).Cells(p + 1).Value = AscW(number(p)) - 48
                Next
            Next
            form.Button6.PerformClick()
            Assert.Equal({"ST", "BX", "×"}, rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
            ' One straight and one box are counted; the miss is only marked.
            Assert.Equal("第1006回 0457 ST 1件 BX 1件", form.ToolStripLabel5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WinCheck_AfterTheLatestDraw_MarksNothingAndSaysTheDrawIsMissing()
        ' Searching to the newest draw, 1006, makes the prediction target 1007, which is not
        ' stored.
        Using form As TELVELIX.N4Main = SearchTests.Searched("1006", "3")
            ' Before any prediction the grid has no rows, so the check stops at its first message.
            form.Button6.PerformClick()
            Assert.Contains("予想がありません", form.ToolStripLabel5.Text)
            form.TextBox1.Text = "3"
            form.Button4.PerformClick()
            form.Button6.PerformClick()
            Assert.Contains("第1007回", form.ToolStripLabel5.Text)
            ' The missing draw stops the check before it writes any mark, so the first cells stay
            ' empty as Button4 left them.
            Assert.All(form.DataGridView6.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal("", r.Cells(0).Value))
        End Using
    End Sub

End Class

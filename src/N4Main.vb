''' <summary>
''' Windows form that loads the numbers4 draw table into a DataSet, counts digits over a chosen
''' range of draws and shows the results in several grids. Search is the hub: Load, the search
''' button and Enter in either box all call it. It leaves searchEnd, rangeFrq and rangeRank behind
''' for the prediction and the win check. Button4 needs a prior search, picks weighted digits from
''' rangeFrq and sets predictedTimes, which Button6 then checks against the stored draw of that
''' number. DownloadResults adds draws read from a page, writes them through the table adapter and
''' searches again up to the newest draw.
''' </summary>
Public Class N4Main

    '最後の検索の終了回と、その範囲の数字別出現数 (Frq) と順位
    Private searchEnd As Integer
    Private rangeFrq() As Integer
    Private rangeRank() As Integer
    '予想した回 (予想時の検索終了回 + 1)
    Private predictedTimes As Integer
    Private ReadOnly random As New Random()

    ''' <summary>
    ''' On a fill error or an empty table this returns before Search, so the grids stay empty and
    ''' rangeFrq stays Nothing, which Button4 checks for.
    ''' </summary>
    Private Sub N4Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Mono は ToolStripTextBox をその時の文字の幅で並べるので、文字を入れる前に設計の幅を最小幅にします
        ToolStripTextBox3.TextBox.MinimumSize = New Size(60, 0)
        ToolStripTextBox1.TextBox.MinimumSize = New Size(50, 0)
        TextBox1.Text = My.Settings.Setting1
        ToolStripTextBox1.Text = My.Settings.Setting8
        Try
            Me.Numbers4TableAdapter.Fill(Me.Numbers4DataSet.numbers4)
        Catch ex As Exception
            ToolStripLabel5.Text = ex.Message
            Return
        End Try
        If Numbers4DataSet.numbers4.Count = 0 Then
            ToolStripLabel5.Text = "抽選結果がありません"
            Return
        End If
        ' The end box starts at the highest stored draw number, while the period box keeps the
        ' value taken from the settings.
        ToolStripTextBox3.Text = Numbers4DataSet.numbers4.Max(Function(r) r.TIMES).ToString()
        Search()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Search()
    End Sub

    Private Sub ToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ToolStripTextBox3.KeyDown, ToolStripTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Search()
        End If
    End Sub

    '検索終了 E と検索期間 P の範囲 (E-P+1 ～ E) を集計して各表に出します。
    Private Sub Search()
        Dim last, period As Integer
        ' The end draw must exist, so the filtered range below holds at least that draw and the
        ' share division by 4 * draws.Count never sees zero. Either failed check returns before
        ' any grid or field is touched, so the last good search stays on screen.
        If Not Integer.TryParse(ToolStripTextBox3.Text, last) OrElse last <= 0 OrElse Numbers4DataSet.numbers4.FindByTIMES(last) Is Nothing Then
            ToolStripLabel5.Text = "検索終了: 第" & ToolStripTextBox3.Text & "回の抽選結果がありません"
            Return
        End If
        If Not Integer.TryParse(ToolStripTextBox1.Text, period) OrElse period <= 0 Then
            ToolStripLabel5.Text = "検索期間: 1 以上の整数を入力してください"
            Return
        End If
        ' For example, end 1005 and period 3 give first 1003. If first falls below the lowest
        ' stored draw, the range simply holds fewer draws.
        Dim first As Integer = last - period + 1
        ToolStripLabel1.Text = first.ToString()
        ' The filter and the DESC sort on the binding source decide both which rows the grids use
        ' and their order, newest first. The view is then read back as typed rows.
        Numbers4BindingSource.Filter = String.Format("TIMES >= {0} AND TIMES <= {1}", first, last)
        Numbers4BindingSource.Sort = "TIMES DESC"
        Dim draws As List(Of numbers4DataSet.numbers4Row) = (From view As DataRowView In Numbers4BindingSource Select CType(view.Row, numbers4DataSet.numbers4Row)).ToList()
        ' These fields change only after both boxes pass their checks, and Button4 uses them until
        ' the next good search.
        searchEnd = last
        rangeFrq = Frequency(draws)
        rangeRank = Ranks(rangeFrq)

        DataGridView5.Rows.Clear()
        For Each draw As numbers4DataSet.numbers4Row In draws
            ' The previous draw may be missing, for example for the first stored draw or after a
            ' gap in the numbers. In that case the pull column is left empty.
            Dim before As numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(draw.TIMES - 1)
            DataGridView5.Rows.Add(draw.TIMES, draw.NUMBER, draw.SUM, OddEven(draw.ODD), Same(draw.NUMBER), If(before Is Nothing, "", CStr(Pull(draw.NUMBER, before.NUMBER))))
        Next

        DataGridView13.Rows.Clear()
        For d As Integer = 0 To 9
            ' The share is Frq out of all digits in the range, four per draw: with three draws,
            ' Frq 4 gives 4 * 100 / 12 = 33.3.
            DataGridView13.Rows.Add(d, rangeFrq(d), (rangeFrq(d) * 100 / (4 * draws.Count)).ToString("0.0"))
        Next

        DataGridView8.Rows.Clear()
        ' Indexed by rank 1 to 10; element 0 is never counted.
        Dim rankCount(10) As Integer
        For Each draw As numbers4DataSet.numbers4Row In draws
            Dim t As Integer = draw.TIMES
            ' Each row ranks digits over the period draws just before it (t - period to t - 1),
            ' not over the searched range. With period 3, draw 1003 uses draws 1000 to 1002, and
            ' only the stored ones among them count.
            Dim frq() As Integer = Frequency(Numbers4DataSet.numbers4.Where(Function(r) r.TIMES >= t - period AndAlso r.TIMES < t))
            Dim rank() As Integer = Ranks(frq)
            Dim drawRanks() As Integer = draw.NUMBER.Select(Function(c) rank(Digit(c))).ToArray()
            ' Ranks 1 to 5 form group A, and the next cell holds the rest of the four digits.
            Dim groupA As Integer = drawRanks.Count(Function(r) r <= 5)
            For Each r As Integer In drawRanks
                rankCount(r) += 1
            Next
            Dim cells As New List(Of Object) From {t, draw.NUMBER, groupA, 4 - groupA, String.Join("-", drawRanks)}
            cells.AddRange(frq.Cast(Of Object)())
            DataGridView8.Rows.Add(cells.ToArray())
        Next

        DataGridView9.Rows.Clear()
        For r As Integer = 1 To 10
            DataGridView9.Rows.Add(r, rankCount(r))
        Next
        ToolStripLabel5.Text = String.Format("第{0}回～第{1}回 {2}回", first, last, draws.Count)
    End Sub

    '予想(E): 検索範囲の Frq + 1 を重みに数字を選び、数字組と軸数字の条件に合う数字を選出数だけ作ります。
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim count As Integer
        If Not Integer.TryParse(TextBox1.Text, count) OrElse count <= 0 Then
            ToolStripLabel5.Text = "選出数: 1 以上の整数を入力してください"
            Return
        End If
        If rangeFrq Is Nothing Then
            ToolStripLabel5.Text = "予想の前に検索してください"
            Return
        End If
        ' This is the index of the checked button among the ten, which is the axis digit 0 to 9.
        ' When none is checked it is -1, meaning there is no axis condition.
        Dim axis As Integer = Array.FindIndex({RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13, RadioButton14, RadioButton15, RadioButton16, RadioButton17, RadioButton18}, Function(b) b.Checked)
        Dim numbers As New HashSet(Of String)
        ' Tries are capped at 1000 per wanted number, so a request for more numbers than can meet
        ' the conditions ends with fewer instead of looping forever. The set rejects duplicates.
        ' RadioButton1 asks for four different digits and RadioButton2 for exactly three.
        For tries As Integer = 1 To count * 1000
            Dim number As String = String.Concat(Enumerable.Range(0, 4).Select(Function(i) WeightedDigit()))
            Dim kinds As Integer = number.Distinct().Count()
            If numbers.Contains(number) OrElse (RadioButton1.Checked AndAlso kinds <> 4) OrElse (RadioButton2.Checked AndAlso kinds <> 3) OrElse (axis >= 0 AndAlso Not number.Contains(CStr(axis))) Then
                Continue For
            End If
            numbers.Add(number)
            If numbers.Count = count Then
                Exit For
            End If
        Next

        ' The record for searchEnd exists because Search checked it. Pull is counted against that
        ' record, and the win check will later look up predictedTimes.
        predictedTimes = searchEnd + 1
        Dim last As String = Numbers4DataSet.numbers4.FindByTIMES(searchEnd).NUMBER
        DataGridView6.Rows.Clear()
        For Each number As String In numbers
            Dim d() As Integer = number.Select(AddressOf Digit).ToArray()
            ' Group A and the rank sum use rangeRank from the last search, the same ranks the
            ' weights came from.
            Dim groupA As Integer = d.Count(Function(x) rangeRank(x) <= 5)
            DataGridView6.Rows.Add("", d(0), d(1), d(2), d(3), d.Sum(), OddEven(OddCount(number)), Same(number), Pull(number, last), groupA & ":" & (4 - groupA), d.Sum(Function(x) rangeRank(x)))
        Next
        ToolStripLabel5.Text = String.Format("第{0}回 予想 {1}件", predictedTimes, numbers.Count)
    End Sub

    Private Function WeightedDigit() As Char
        ' Each digit weighs Frq + 1, so a digit absent from the range still has weight 1 and the
        ' total is the Frq sum + 10. With Frq 0..9 = 1 3 2 1 0 0 0 4 0 1 the total is 22: r 0-1
        ' gives 0, r 2-5 gives 1, and so on, stopping as soon as the running subtraction goes
        ' below zero.
        Dim r As Integer = random.Next(rangeFrq.Sum() + 10)
        For d As Integer = 0 To 9
            r -= rangeFrq(d) + 1
            If r < 0 Then
                Return CChar(CStr(d))
            End If
        Next
        Return "9"c
    End Function

    '当選チェック(C): 予想した回の抽選数字と比べ、ST (並びも一致)、BX (並び違い)、× を付けます。
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If DataGridView6.Rows.Count = 0 Then
            ToolStripLabel5.Text = "当選チェック: 予想がありません"
            Return
        End If
        Dim draw As numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(predictedTimes)
        If draw Is Nothing Then
            ToolStripLabel5.Text = "当選チェック: 第" & predictedTimes & "回の抽選結果がありません"
            Return
        End If
        Dim straight, box As Integer
        For Each row As DataGridViewRow In DataGridView6.Rows
            ' Cells 1-4 hold the digits Button4 wrote, and joining them rebuilds the four-digit
            ' string: 0, 4, 5, 7 gives 0457.
            Dim number As String = String.Concat(Enumerable.Range(1, 4).Select(Function(i) row.Cells(i).Value))
            If number = draw.NUMBER Then
                row.Cells(0).Value = "ST"
                straight += 1
            ElseIf String.Concat(number.OrderBy(Function(c) c)) = String.Concat(draw.NUMBER.OrderBy(Function(c) c)) Then
                row.Cells(0).Value = "BX"
                box += 1
            Else
                row.Cells(0).Value = "×"
            End If
        Next
        ToolStripLabel5.Text = String.Format("第{0}回 {1} ST {2}件 BX {3}件", predictedTimes, draw.NUMBER, straight, box)
    End Sub

    Private Sub 自動ダウンロードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自動ダウンロードToolStripMenuItem.Click
        DownloadResults(My.Settings.URL)
    End Sub

    'url のページから抽選結果 (11 個の <td> を持つ <tr> がひとつの回) を読み、まだ無い回を追加して書き込みます。
    Friend Sub DownloadResults(ByVal url As String)
        Dim table As numbers4DataSet.numbers4DataTable = Numbers4DataSet.numbers4
        Try
            Dim page As String
            Using client As New System.Net.WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                page = client.DownloadString(url)
            End Using
            Dim added As Integer = 0
            ' Rows are found by regex. A row counts only if it has exactly 11 td cells, so header
            ' rows made of th cells are skipped, and inner tags such as b are stripped from each
            ' cell.
            For Each tr As Match In Regex.Matches(page, "<tr[^>]*>(.*?)</tr>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                Dim cells() As String = (From td As Match In Regex.Matches(tr.Groups(1).Value, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                                         Select Regex.Replace(td.Groups(1).Value, "<[^>]*>", "").Trim()).ToArray()
                ' Rows for draws already in the table are skipped, so reading the same page twice
                ' adds nothing the second time.
                If cells.Length <> 11 OrElse table.FindByTIMES(CInt(DigitsOf(cells(0)))) IsNot Nothing Then
                    Continue For
                End If
                ' The number cell gives the four digit columns, the sum and the odd count. The
                ' other cells pass through DigitsOf, so 1,034,700円 becomes 1034700 and 第1007回
                ' becomes 1007. The date must be in yyyy/MM/dd form, or ParseExact throws.
                Dim d() As Short = cells(2).Select(Function(c) CShort(Digit(c))).ToArray()
                table.Addnumbers4Row(CInt(DigitsOf(cells(0))), Date.ParseExact(cells(1), "yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture), cells(2), d(0), d(1), d(2), d(3),
                                     CShort(DigitsOf(cells(3))), CInt(DigitsOf(cells(4))), CShort(DigitsOf(cells(5))), CInt(DigitsOf(cells(6))),
                                     CShort(DigitsOf(cells(7))), CInt(DigitsOf(cells(8))), CShort(DigitsOf(cells(9))), CInt(DigitsOf(cells(10))),
                                     d.Sum(Function(x) x), CShort(OddCount(cells(2))))
                added += 1
            Next
            If added = 0 Then
                ToolStripLabel5.Text = "新しい抽選結果はありません"
                Return
            End If
            ' The table is written, and the search moved to the newest draw, only when something
            ' was added.
            Numbers4TableAdapter.Update(table)
            ToolStripTextBox3.Text = table.Max(Function(r) r.TIMES).ToString()
            Search()
            ToolStripLabel5.Text = added & "件追加"
        Catch ex As Exception
            ' Any failure in the download, the parsing or the write drops the rows added in this
            ' call and shows the message instead.
            table.RejectChanges()
            ToolStripLabel5.Text = ex.Message
        End Try
    End Sub

    '数字だけを残します (1,234口 -> 1234)。数字が無ければ 0。
    Private Shared Function DigitsOf(ByVal text As String) As Double
        ' Val of an empty string is 0, so a cell with no digits yields 0.
        Return Val(Regex.Replace(text, "\D", ""))
    End Function

    '設定: My.Settings を PropertyGrid で編集します。閉じたら選出数と検索期間を設定から取り直します。
    Private Sub TSMI_SETTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_SETTING.Click
        Using dialog As New Form With {.Text = TSMI_SETTING.Text, .Size = New Size(420, 480), .StartPosition = FormStartPosition.CenterParent}
            dialog.Controls.Add(New PropertyGrid With {.Dock = DockStyle.Fill, .SelectedObject = My.Settings})
            dialog.ShowDialog(Me)
        End Using
        ' Both boxes are reloaded after the dialog closes, because the grid edits My.Settings
        ' directly.
        TextBox1.Text = My.Settings.Setting1
        ToolStripTextBox1.Text = My.Settings.Setting8
    End Sub

    Private Sub TSMI_END_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_END.Click
        Me.Close()
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        MessageBox.Show(Me, "Version " & My.Application.Info.Version.ToString(), Me.Text)
    End Sub

    Private Shared Function Digit(ByVal c As Char) As Integer
        ' Works on a digit character, where '7' gives 7.
        Return AscW(c) - AscW("0"c)
    End Function

    '数字 0-9 がいくつ出たか (桁の位置を問わず)
    Private Shared Function Frequency(ByVal draws As IEnumerable(Of numbers4DataSet.numbers4Row)) As Integer()
        Dim frq(9) As Integer
        For Each draw As numbers4DataSet.numbers4Row In draws
            For Each c As Char In draw.NUMBER
                frq(Digit(c)) += 1
            Next
        Next
        Return frq
    End Function

    '数字ごとの順位 1-10: Frq の多い順、同数は小さい数字が先
    Private Shared Function Ranks(ByVal frq() As Integer) As Integer()
        Dim rank(9) As Integer
        ' Sorting by Frq descending and then by digit makes the ranks a permutation of 1 to 10
        ' with no ties. With Frq 1 3 2 1 0 0 0 4 0 1, digit 7 ranks 1, 1 ranks 2, 2 ranks 3 and 0
        ' ranks 4.
        Dim order() As Integer = Enumerable.Range(0, 10).OrderByDescending(Function(d) frq(d)).ThenBy(Function(d) d).ToArray()
        For i As Integer = 0 To 9
            rank(order(i)) = i + 1
        Next
        Return rank
    End Function

    '同: 4 から異なる数字の数を引いたもの
    Private Shared Function Same(ByVal number As String) As Integer
        Return 4 - number.Distinct().Count()
    End Function

    '引: number の異なる数字のうち other にも出ているものの数
    Private Shared Function Pull(ByVal number As String, ByVal other As String) As Integer
        ' Each digit is counted once, so Pull("3579", "7777") is 1.
        Return number.Distinct().Count(Function(c) other.Contains(c))
    End Function

    '奇: 奇数の桁の数
    Private Shared Function OddCount(ByVal number As String) As Integer
        Return number.Count(Function(c) Digit(c) Mod 2 = 1)
    End Function

    Private Shared Function OddEven(ByVal odd As Integer) As String
        Return odd & ":" & (4 - odd)
    End Function

End Class

Public Class N4Main

    '最後の検索の終了回と、その範囲の数字別出現数 (Frq) と順位
    Private searchEnd As Integer
    Private rangeFrq() As Integer
    Private rangeRank() As Integer

    Private Sub N4Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.Setting1
        ToolStripTextBox1.Text = My.Settings.Setting8
        Try
            Me.Numbers4TableAdapter.Fill(Me.Numbers4DataSet.numbers4)
        Catch ex As Exception
            ToolStripLabel5.Text = ex.Message
            Return
        End Try
        If Numbers4DataSet.numbers4.Count > 0 Then
            ToolStripTextBox3.Text = Numbers4DataSet.numbers4.Max(Function(r) r.TIMES).ToString()
        End If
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
        If Not Integer.TryParse(ToolStripTextBox3.Text, last) OrElse last <= 0 OrElse Numbers4DataSet.numbers4.FindByTIMES(last) Is Nothing Then
            ToolStripLabel5.Text = "検索終了: 第" & ToolStripTextBox3.Text & "回の抽選結果がありません"
            Return
        End If
        If Not Integer.TryParse(ToolStripTextBox1.Text, period) OrElse period <= 0 Then
            ToolStripLabel5.Text = "検索期間: 1 以上の整数を入力してください"
            Return
        End If
        Dim first As Integer = last - period + 1
        ToolStripTextBox2.Text = first.ToString()
        Numbers4BindingSource.Filter = String.Format("TIMES >= {0} AND TIMES <= {1}", first, last)
        Numbers4BindingSource.Sort = "TIMES DESC"
        Dim draws As List(Of numbers4DataSet.numbers4Row) = (From view As DataRowView In Numbers4BindingSource Select CType(view.Row, numbers4DataSet.numbers4Row)).ToList()
        searchEnd = last
        rangeFrq = Frequency(draws)
        rangeRank = Ranks(rangeFrq)

        DataGridView5.Rows.Clear()
        For Each draw As numbers4DataSet.numbers4Row In draws
            Dim before As numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(draw.TIMES - 1)
            DataGridView5.Rows.Add(draw.TIMES, draw.NUMBER, draw.SUM, OddEven(draw.ODD), Same(draw.NUMBER), If(before Is Nothing, "", CStr(Pull(draw.NUMBER, before.NUMBER))))
        Next

        DataGridView13.Rows.Clear()
        For d As Integer = 0 To 9
            DataGridView13.Rows.Add(d, rangeFrq(d), (rangeFrq(d) * 100 / (4 * draws.Count)).ToString("0.0"))
        Next

        DataGridView8.Rows.Clear()
        Dim rankCount(10) As Integer
        For Each draw As numbers4DataSet.numbers4Row In draws
            Dim t As Integer = draw.TIMES
            Dim frq() As Integer = Frequency(Numbers4DataSet.numbers4.Where(Function(r) r.TIMES >= t - period AndAlso r.TIMES < t))
            Dim rank() As Integer = Ranks(frq)
            Dim drawRanks() As Integer = draw.NUMBER.Select(Function(c) rank(Digit(c))).ToArray()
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

    Private Shared Function Digit(ByVal c As Char) As Integer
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
        Return number.Distinct().Count(Function(c) other.Contains(c))
    End Function

    Private Shared Function OddEven(ByVal odd As Integer) As String
        Return odd & ":" & (4 - odd)
    End Function

End Class

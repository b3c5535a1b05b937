''' <summary>
''' Tests DownloadResults end to end against a page served on the loopback address. A new draw is
''' parsed, written to the database and searched to, while a repeat adds nothing. An address with no
''' listener leaves the table alone and shows an error. The page has a th header row, a draw 1006
''' already in the test data, and a draw 1007 whose number wraps its digits in a b tag and whose
''' counts use thousands separators.
''' </summary>
Public Class DownloadTests

    Private Const Page As String = "<html><body><table>" &
        "<tr><th>回別</th><th>抽せん日</th><th>当せん番号</th></tr>" &
        "<tr><td>第1006回</td><td>2026/01/06</td><td>0457</td><td>1口</td><td>900,000円</td><td>2口</td><td>37,500円</td><td>3口</td><td>468,700円</td><td>4口</td><td>18,700円</td></tr>" &
        "<tr><td>第1007回</td><td>2026/01/07</td><td><b>3579</b></td><td>12口</td><td>1,034,700円</td><td>1,234口</td><td>43,100円</td><td>56口</td><td>538,900円</td><td>789口</td><td>21,500円</td></tr>" &
        "</table></body></html>"

    ''' <summary>Serves the page once from an HttpListener on 127.0.0.1 at a free port; returns its address.</summary>
    Private Shared Function Serve(ByVal body As String) As String
        ' Binding port 0 makes the system choose a free port. The probe is stopped so the
        ' HttpListener can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim prefix As String = "http://127.0.0.1:" & port & "/"
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        ' The background task answers exactly one request and then closes the listener, so each
        ' download needs its own Serve call.
        Task.Run(Sub()
                     Dim context As HttpListenerContext = listener.GetContext()
                     Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(body)
                     context.Response.ContentLength64 = bytes.Length
                     context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                     context.Response.Close()
                     listener.Close()
                 End Sub)
        Return prefix & "results"
    End Function

    <Fact>
    Public Sub Download_AddsTheNewDraw_WritesItAndSearchesToIt()
        ' The last of these six numbers, 0457, is the page's draw 1006, so only 1007 is new.
        TestDb.Create("1234", "5567", "9012", "1123", "7777", "0457")
        Using form As New TELVELIX.N4Main
            form.Show()
            form.DownloadResults(Serve(Page))

            Assert.Equal("1件追加", form.ToolStripLabel5.Text)
            Assert.Equal("1007", form.ToolStripTextBox3.Text)
            Assert.Equal("1007", CStr(form.DataGridView5.Rows(0).Cells(0).Value))
            Dim fresh As New TELVELIX.numbers4DataSet.numbers4DataTable
            ' A fresh table filled from the database shows the row was written, not just added in
            ' memory.
            form.Numbers4TableAdapter.Fill(fresh)
            Assert.Equal(7, fresh.Count)
            Dim row As TELVELIX.numbers4DataSet.numbers4Row = fresh.FindByTIMES(1007)
            ' The sum is 3 + 5 + 7 + 9 = 24, and all four digits are odd.
            Assert.Equal({"3579", "3", "5", "7", "9", "24", "4", "2026-01-07"},
                         {row.NUMBER, CStr(row.NUM1), CStr(row.NUM2), CStr(row.NUM3), CStr(row.NUM4), CStr(row.SUM), CStr(row.ODD), row._DATE.ToString("yyyy-MM-dd")})
            Assert.Equal({12, 1034700, 1234, 43100, 56, 538900, 789, 21500},
                         {CInt(row.NUM_STRAIG), row.MONEY_STRA, CInt(row.NUM_BOX), row.MONEY_BOX, CInt(row.NUM_SSTRAI), row.MONEY_SSTR, CInt(row.NUM_SBOX), row.MONEY_SBOX})

            ' On the same page again, 1007 already exists, so nothing is added.
            form.DownloadResults(Serve(Page))
            Assert.Equal("新しい抽選結果はありません", form.ToolStripLabel5.Text)
            Assert.Equal(7, form.Numbers4DataSet.numbers4.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Download_FromAnAddressWhereNothingListens_LeavesTheTableAndShowsTheError()
        TestDb.Create("1234", "5567")
        Using form As New TELVELIX.N4Main
            form.Show()
            Dim searched As String = form.ToolStripLabel5.Text
            ' Nothing listens on port 1, so the download throws. The count stays at 2 and the
            ' label changes to the error text.
            form.DownloadResults("http://127.0.0.1:1/results")
            Assert.Equal(2, form.Numbers4DataSet.numbers4.Count)
            Assert.NotEqual(searched, form.ToolStripLabel5.Text)
            Assert.NotEqual("", form.ToolStripLabel5.Text)
        End Using
    End Sub

End Class

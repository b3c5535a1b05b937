' Stand-in for the lottery results site, which can't be reached from this machine. Serves on 127.0.0.1 the page
' that TELVELIX's ファイル > 抽選結果 > ネット上から取得 reads: one <tr> of eleven <td> cells a draw (draw number, date,
' number, then winners and prize for straight, box, set-straight, set-box), built from a data file of made-up draws
' (one draw a line, its eleven cells separated by tabs), read anew on each request.
' Usage: mono ResultsServer.exe URL DATAFILE   (URL as in stubs/TELVELIX.exe.config)
Module ResultsServer

    Sub Main(ByVal args() As String)
        Dim url As New Uri(args(0))
        Using listener As New HttpListener()
            listener.Prefixes.Add(url.GetLeftPart(UriPartial.Authority) & "/")
            listener.Start()
            Console.WriteLine("Serving " & url.ToString())
            Do
                Dim context As HttpListenerContext = listener.GetContext()
                If context.Request.Url.AbsolutePath = url.AbsolutePath Then
                    Dim rows = From line In File.ReadAllLines(args(1), Encoding.UTF8)
                               Where line.Trim() <> ""
                               Select "<tr>" & String.Concat(line.Split(ControlChars.Tab).Select(Function(cell) "<td>" & cell & "</td>")) & "</tr>"
                    Dim page As String = "<html><head><meta charset=""utf-8""></head><body><table>" &
                        "<tr><th>回別</th><th>抽せん日</th><th>当せん番号</th><th colspan=""8"">当せん口数・金額</th></tr>" &
                        String.Concat(rows) & "</table></body></html>"
                    Dim bytes() As Byte = Encoding.UTF8.GetBytes(page)
                    context.Response.ContentType = "text/html; charset=utf-8"
                    context.Response.ContentLength64 = bytes.Length
                    context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                Else
                    context.Response.StatusCode = 404
                End If
                context.Response.Close()
            Loop
        End Using
    End Sub

End Module

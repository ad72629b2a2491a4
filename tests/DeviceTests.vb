Imports System.Drawing
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class DeviceTests

    <Fact>
    Public Sub COMMPrintWritesOtherPortsThroughFileSystemObject()
        ' A fresh temp folder means the "LPT1" file doesn't exist before the first print.
        Dim Dir As String = Path.Combine(Path.GetTempPath, "lpt-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Dir)
        WinSoft.COMMPrint(Dir & "/LPT1", "第一行")
        WinSoft.COMMPrint(Dir & "/LPT1", "收货单 No.8")
        ' After two prints the file holds only the second text, so each call replaces the file's
        ' content; the bytes are the code page 936 encoding of that text.
        Assert.Equal(System.Text.Encoding.GetEncoding(936).GetBytes("收货单 No.8"), File.ReadAllBytes(Dir & "/LPT1"))
    End Sub

    <Fact>
    Public Sub COMMPrintShowsPortError()
        ' A port name that can't be opened gives a message box instead of an exception; the test
        ' checks only that some text was shown.
        Dim Shown As String = AnswerBox(DialogResult.OK, Sub() WinSoft.COMMPrint("COM_missing_" & Guid.NewGuid.ToString("N"), "x"))
        Assert.False(String.IsNullOrEmpty(Shown))
    End Sub

    ''' <summary>
    ''' Answers one HTTP request on this machine's port 80 with Head and Body as a web server does: the
    ''' body gzipped when the request accepts gzip and sent in a second segment, and the connection kept
    ''' until the client closes it unless the request asks to close it. Gives the request line.
    ''' </summary>
    Private Shared Function ServeOnce(ByVal Head As String, ByVal Body() As Byte) As Threading.Tasks.Task(Of String)
        ' Port 80 on loopback must be free. Start runs before the task, so the listener already
        ' accepts by the time the client under test connects.
        Dim Listener As New TcpListener(IPAddress.Loopback, 80)
        Listener.Start()
        Return Threading.Tasks.Task.Run(Function()
                                            Using Client As TcpClient = Listener.AcceptTcpClient()
                                                ' Stopping after the first accept frees port 80 for
                                                ' the next ServeOnce in the same test.
                                                Listener.Stop()
                                                Dim Stream As NetworkStream = Client.GetStream()
                                                Dim Reader As New StreamReader(Stream, System.Text.Encoding.ASCII)
                                                Dim RequestLine As String = Reader.ReadLine()
                                                Dim Headers As New List(Of String)
                                                ' Header lines are lower-cased and read up to the
                                                ' blank line that ends the head, so the checks below
                                                ' match lower-case names; the request line keeps its
                                                ' case.
                                                Do
                                                    Headers.Add(Reader.ReadLine().ToLower)
                                                Loop Until Headers.Last = ""
                                                If Headers.Any(Function(h) h.StartsWith("accept-encoding:") AndAlso h.Contains("gzip")) Then
                                                    Dim Zipped As New MemoryStream
                                                    ' The GZipStream is closed before ToArray because it
                                                    ' writes its last block and trailer on close.
                                                    Using Gz As New Compression.GZipStream(Zipped, Compression.CompressionMode.Compress)
                                                        Gz.Write(Body, 0, Body.Length)
                                                    End Using
                                                    Body = Zipped.ToArray
                                                    Head &= vbCrLf & "Content-Encoding: gzip"
                                                End If
                                                Dim HeadBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(Head & vbCrLf & vbCrLf)
                                                Stream.Write(HeadBytes, 0, HeadBytes.Length)
                                                ' The pause makes the body arrive after the head, so
                                                ' a client that stops after its first read gets no
                                                ' body.
                                                Thread.Sleep(200)
                                                Stream.Write(Body, 0, Body.Length)
                                                ' Unless the request asked to close, the server
                                                ' waits up to 20 seconds for the client to close
                                                ' (Read returns 0) or for the timeout, whose
                                                ' IOException is swallowed.
                                                If Not Headers.Contains("connection: close") Then
                                                    Client.ReceiveTimeout = 20000
                                                    Try
                                                        Stream.Read(New Byte(0) {}, 0, 1)
                                                    Catch ex As IOException
                                                    End Try
                                                End If
                                                Return RequestLine
                                            End Using
                                        End Function)
    End Function

    <Fact>
    Public Sub GetUrlHtmlReadsGb2312Page()
        Dim Page As String = "<html><body>货源信息</body></html>"
        ' The Content-Type names no charset and the head gives no length, so GetUrlHtml must
        ' decode the gb2312 bytes and find the page's end itself. Request.Result waits for the
        ' request line.
        Dim Request = ServeOnce("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/html", System.Text.Encoding.GetEncoding("gb2312").GetBytes(Page))
        Assert.Equal(Page, WinSoft.GetUrlHtml("http://localhost/Chinese/Index.aspx?id=1"))
        Assert.Equal("GET /Chinese/Index.aspx?id=1 HTTP/1.1", Request.Result)
        ' A page whose closing tag is in capitals ends when the server closes the connection.
        Page = "<HTML><BODY>车源信息</BODY></HTML>"
        ServeOnce("HTTP/1.1 200 OK", System.Text.Encoding.GetEncoding("gb2312").GetBytes(Page))
        ' The server holds the connection for 20 seconds unless the request said Connection:
        ' close. Finishing within the 10-second wait therefore needs GetUrlHtml to have asked to
        ' close or to stop reading on its own.
        Dim Fetch = Threading.Tasks.Task.Run(Function() WinSoft.GetUrlHtml("http://localhost/Chinese/Car.aspx"))
        Assert.True(Fetch.Wait(10000))
        Assert.Equal(Page, Fetch.Result)
    End Sub

    <Fact>
    Public Sub GetUrlReturnDecodesNamedCharset()
        ' The charset=utf-8 in Content-Type has the UTF-8 bytes decoded back to the same Chinese
        ' text.
        Dim Request = ServeOnce("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain; charset=utf-8", System.Text.Encoding.UTF8.GetBytes("车源 42"))
        Assert.Equal("车源 42", WinSoft.GetUrlReturn("http://localhost/Soft/Ver.aspx"))
        Assert.Equal("GET /Soft/Ver.aspx HTTP/1.1", Request.Result)
        ' Without a charset the answer is read as it is.
        ServeOnce("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain", System.Text.Encoding.ASCII.GetBytes("Ver 42"))
        Assert.Equal("Ver 42", WinSoft.GetUrlReturn("http://localhost/Soft/Ver.aspx"))
    End Sub

    <Fact>
    Public Sub UnknownHostGivesConnectionError()
        ' Names under .invalid never resolve, so both calls fail on lookup and return text
        ' starting with 连接错误： instead of throwing.
        Assert.StartsWith("连接错误：", WinSoft.GetUrlHtml("http://no-such-host.invalid/"))
        Assert.StartsWith("连接错误：", WinSoft.GetUrlReturn("http://no-such-host.invalid/"))
    End Sub

    <Fact>
    Public Sub GraphicsPathCoversNonBackgroundRuns()
        Using Bmp As New Bitmap(5, 2)
            ' With white as the background, row 0 has one run at x 2 to 4, and row 1 has two
            ' single-pixel runs at x 0 and 2; red and blue count alike.
            For x As Integer = 0 To 4
                Bmp.SetPixel(x, 0, If(x >= 2, Color.Red, Color.White))
                Bmp.SetPixel(x, 1, If(x = 0 Or x = 2, Color.Blue, Color.White))
            Next
            Using Path As Drawing2D.GraphicsPath = WinSoft.CalculateControlGraphicsPath(Bmp)
                Dim Rects As New List(Of String)
                ' Each rectangle adds four points, so stepping by 4 and taking points i and i+2
                ' gives opposite corners. The right and bottom edges lie one past the last pixel,
                ' so x 2 to 4 on row 0 gives 2,0-5,1.
                For i As Integer = 0 To Path.PointCount - 1 Step 4
                    Dim P() As PointF = Path.PathPoints
                    Rects.Add(P(i).X & "," & P(i).Y & "-" & P(i + 2).X & "," & P(i + 2).Y)
                Next
                Assert.Equal(New String() {"2,0-5,1", "0,1-1,2", "2,1-3,2"}, Rects.ToArray)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DataGridViewInitSelectsFirstRow()
        Dim Table As New DataTable
        Table.Columns.Add("NameStr")
        Using Grid As New DataGridView
            Using Form As New Form
                Form.Controls.Add(Grid)
                Form.Show()
                WinSoft.DataGridViewInit(Grid)
                ' On an unbound grid, DataGridViewInit selects nothing and doesn't throw.
                Assert.Equal(0, Grid.SelectedRows.Count)
                Table.Rows.Add("北京")
                Table.Rows.Add("上海")
                Grid.DataSource = Table
                ' Called again after two rows are bound, it sets single full-row selection with
                ' only the first row selected.
                WinSoft.DataGridViewInit(Grid)
                Assert.False(Grid.MultiSelect)
                Assert.Equal(DataGridViewSelectionMode.FullRowSelect, Grid.SelectionMode)
                Assert.True(Grid.Rows(0).Selected)
                Assert.False(Grid.Rows(1).Selected)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MessgBoxShowsText()
        Assert.Equal("请先选择城市", AnswerBox(DialogResult.OK, Sub() WinSoft.MessgBox("请先选择城市")))
    End Sub

    <Fact>
    Public Sub AsyncCallsRaiseCompleted()
        Using Server As New StubServer
            Dim ws As LORNETOR.Jaltabex.WebService = Server.Service()
            Dim Done As New ManualResetEvent(False)
            Dim Cities As Xml.XmlNode = Nothing
            ' Completed events are awaited through Done, so each handler sets it and the test
            ' waits up to 10 seconds.
            AddHandler ws.GET_CityCompleted, Sub(s, e)
                                                 Cities = e.Result
                                                 Done.Set()
                                             End Sub
            ws.GET_CityAsync()
            Assert.True(Done.WaitOne(10000))
            ' Four City row elements are expected directly under the result node.
            Assert.Equal(4, Cities.SelectNodes("City").Count)

            Done.Reset()
            Dim Failed As LORNETOR.Jaltabex.GET_SoftVerCompletedEventArgs = Nothing
            AddHandler ws.GET_SoftVerCompleted, Sub(s, e)
                                                    Failed = e
                                                    Done.Set()
                                                End Sub
            ' The failure of GET_SoftVer comes back in e.Error rather than being thrown, and
            ' reading Result then throws TargetInvocationException.
            ws.GET_SoftVerAsync()
            Assert.True(Done.WaitOne(10000))
            Assert.NotNull(Failed.Error)
            Assert.Throws(Of Reflection.TargetInvocationException)(Function() Failed.Result)
        End Using
    End Sub

End Class

' Shared state and helpers for a Windows Forms client: settings read from Config.ini, lookup
' tables, database favorites, printing, window shaping and raw HTTP fetching. ConnectionStr loads
' the configuration: its first call fills the public setting fields and builds the OLE DB
' connection string, and until it runs those fields hold only their initializers. AddFav writes a
' Fav row through BaseModule.Conn and adds the name under one of Main's favorite menus, using the
' same type codes that UrlJump maps to detail pages. NameId and SubCityFill look up names in the
' City and SubCity tables, which must be filled before the combo boxes are used. GetUrlHtml and
' GetUrlReturn each send a hand-built HTTP GET over a socket and return the body without headers,
' or error text instead of raising.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D

Public Module WinSoft

    ''' <summary>
    ''' Set by ConnectionStr from the Client key of the System section, so it stays 0 until that
    ''' call.
    ''' </summary>
    Public JSErr As Integer
    ''' <summary>
    ''' Ends with a backslash so file names can be appended directly, as in AppPath &amp;
    ''' "Config.ini".
    ''' </summary>
    Public AppPath As String = My.Application.Info.DirectoryPath & "\"
    ''' <summary>
    ''' An empty value tells ConnectionStr that the configuration has not been loaded yet, so it
    ''' doubles as the cache flag.
    ''' </summary>
    Public ConnectionString As String = ""
    ''' <summary>
    ''' Chooses the provider in ConnectionStr: 1 for SQLOLEDB, 2 for Jet, 3 for ACE; the initial 1
    ''' is replaced by the config value.
    ''' </summary>
    Public DataBase As Integer = 1
    Public ConnObj As New OleDbConnection
    Public Url As String = ""
    Public IP As String
    Public Port As String
    Public SoftRunOptimization As Integer = 0
    Private InitLicenBool As Boolean = False
    Public Local As Integer
    Public SoftVer As Integer
    Public Music As String
    Public MusicEnabled As Integer
    Public MusicShow As Integer
    Public DefaultUrl As String
    Public MsgTips As Integer
    Public SkinFile As String
    Public Sound As Integer = 0
    Public SoundFile As Integer = 0
    Public ScreenPosition As Integer = 0
    Public UserName As String = ""
    Public UserPassword As String = ""
    Public RndUserID As String = ""
    Public RndPassword As String = ""
    Public IPStr As String = ""
    Public Salesman As String = ""
    Public MsgBool As Boolean = False
    Public MsgBoolean As Boolean = False
    Public RightMenu As Integer
    ''' <summary>
    ''' These tables start empty; NameId and SubCityFill expect City rows with id and NameStr
    ''' columns and SubCity rows with CityID and NameStr columns.
    ''' </summary>
    Public City As New DataTable
    Public SubCity As New DataTable
    Public GoodsType As New DataTable
    Public GoodsPack As New DataTable
    Public CarStyle As New DataTable
    Public CarList As New DataTable
    Public EmptyCity As New DataTable
    Public EmptySubCity As New DataTable
    Public SeaCity As New DataTable
    Public SeaSubCity As New DataTable
    Public PartnersHtml As String = ""
    Public IndexHtml As String = ""
    Public DownloadHtml As String = ""
    Public Stock1Html As String = ""
    Public Stock3Html As String = ""

    ''' <summary>
    ''' The menu item is added only after the insert succeeds, so a failed insert shows the error
    ''' and leaves the menus unchanged; a No answer does neither.
    ''' </summary>
    Public Sub AddFav(ByVal ID As String, ByVal NameStr As String, ByVal DType As Integer)
        If MessageBox.Show("请问您是否要收藏", "请确认", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Try
            Dim ObjCmd As OleDbCommand
            ObjCmd = New OleDbCommand
            ObjCmd.Connection = BaseModule.Conn()
            ObjCmd.CommandText = "Insert Into [Fav](ID,NameStr,CreatedDate,DType) VALUES (?,?,?,?)"
            ' OleDb binds the ? placeholders by position, not by the @ names, so these Add calls
            ' must stay in the same order as the column list.
            ObjCmd.Parameters.AddWithValue("@ID", ID)
            ObjCmd.Parameters.AddWithValue("@NameStr", NameStr)
            ' The value is the current time as text in the current culture's format, passed under
            ' a Date-typed parameter.
            ObjCmd.Parameters.Add("@CreatedDate", OleDbType.Date).Value = Now.ToString
            ObjCmd.Parameters.AddWithValue("@DType", DType)
            ObjCmd.ExecuteNonQuery()
            ObjCmd.Dispose()
        Catch ex As Exception
            Call MessgBox("收藏失败!" + ex.Message, "", 0)
            Exit Sub
        End Try
        ' Codes 1 to 7 match UrlJump, and any other code is stored without a menu entry.
        Select Case DType
            Case 1
                Main.我收藏车源ToolStripMenuItem.DropDownItems.Add(NameStr)
            Case 2
                Main.我收藏的货源ToolStripMenuItem.DropDownItems.Add(NameStr)
            Case 3
                Main.我收藏的海运信息ToolStripMenuItem.DropDownItems.Add(NameStr)
            Case 4
                Main.我收藏的空运信息ToolStripMenuItem.DropDownItems.Add(NameStr)
            Case 5
                Main.我收藏的快递信息ToolStripMenuItem.DropDownItems.Add(NameStr)
            Case 6
                Main.我收藏的搬家信息ToolStripMenuItem.DropDownItems.Add(NameStr)
            Case 7
                Main.我收藏的物流公司ToolStripMenuItem.DropDownItems.Add(NameStr)
        End Select

    End Sub

    ''' <summary>
    ''' Code 0 and any code above 7 open nothing, and codes 3 and 4 open the same page; only
    ''' ApplicationException is caught, so other errors from Process.Start reach the caller.
    ''' </summary>
    Public Sub UrlJump(ByVal DType As Integer, ByVal id As String)
        Try
            Select Case DType
                Case 0
                Case 1
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/CarShow.aspx?ID=" & id)
                Case 2
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/GoodsShow.aspx?ID=" & id)
                Case 3
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/LogisticsShow.aspx?ID=" & id)
                Case 4
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/LogisticsShow.aspx?ID=" & id)
                Case 5
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/ExpressShow.aspx?ID=" & id)
                Case 6
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/MoveShow.aspx?ID=" & id)
                Case 7
                    System.Diagnostics.Process.Start("http://www.freightinfo.example/Chinese/CompanyShow.aspx?ID=" & id)
            End Select
        Catch ex As ApplicationException
        End Try
    End Sub

    ''' <summary>
    ''' The first call reads every setting from Config.ini into the public fields as a side effect
    ''' and builds the string; later calls return the cached string. If DataBase is not 1, 2 or 3,
    ''' including the default 0 when the key is missing, ConnectionString stays empty and each call
    ''' reads the file again.
    ''' </summary>
    Public Function ConnectionStr() As String
        If ConnectionString = "" Then
            Dim Backup As Integer = 0
            Dim ServerUser As String = ""
            Dim ServerPassword As String = ""
            Dim ServerBase As String = ""
            Dim ServerName As String = ""
            ' One buffer is reused for every key; each GetPrivateProfileString call overwrites it
            ' before its value is read out.
            Dim temp = New StringBuilder(256)
            IniEdit.GetPrivateProfileString("System", "Backup", "0", temp, temp.Capacity, AppPath & "Config.ini")
            ' CInt raises on non-numeric text, which aborts the whole load, whereas the Val calls
            ' below give 0 for "abc" and 12 for "12ab".
            Backup = CInt(temp.ToString)
            IniEdit.GetPrivateProfileString("System", "DataBase", "0", temp, temp.Capacity, AppPath & "Config.ini")
            DataBase = CInt(temp.ToString)
            IniEdit.GetPrivateProfileString("System", "ServerUser", "0", temp, temp.Capacity, AppPath & "Config.ini")
            ServerUser = temp.ToString
            IniEdit.GetPrivateProfileString("System", "ServerPassword", "0", temp, temp.Capacity, AppPath & "Config.ini")
            ServerPassword = temp.ToString
            IniEdit.GetPrivateProfileString("System", "ServerBase", "0", temp, temp.Capacity, AppPath & "Config.ini")
            ServerBase = temp.ToString
            IniEdit.GetPrivateProfileString("System", "ServerName", "0", temp, temp.Capacity, AppPath & "Config.ini")
            ServerName = temp.ToString
            IniEdit.GetPrivateProfileString("System", "Client", "0", temp, temp.Capacity, AppPath & "Config.ini")
            JSErr = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("System", "RightMenu", "0", temp, temp.Capacity, AppPath & "Config.ini")
            RightMenu = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Server", "IP", "127.0.0.1", temp, temp.Capacity, AppPath & "Config.ini")
            IP = temp.ToString
            IniEdit.GetPrivateProfileString("Server", "Port", "80", temp, temp.Capacity, AppPath & "Config.ini")
            Port = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Server", "Url", "http://localhost:80/", temp, temp.Capacity, AppPath & "Config.ini")
            Url = temp.ToString
            IniEdit.GetPrivateProfileString("Server", "Local", "0", temp, temp.Capacity, AppPath & "Config.ini")
            Local = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Server", "SoftVer", "1", temp, temp.Capacity, AppPath & "Config.ini")
            SoftVer = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("System", "Music", "msg.mp3", temp, temp.Capacity, AppPath & "Config.ini")
            Music = temp.ToString
            IniEdit.GetPrivateProfileString("System", "MusicEnabled", "1", temp, temp.Capacity, AppPath & "Config.ini")
            MusicEnabled = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("System", "MusicShow", "1", temp, temp.Capacity, AppPath & "Config.ini")
            MusicShow = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Client", "MsgTips", "1", temp, temp.Capacity, AppPath & "Config.ini")
            MsgTips = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Client", "SkinFile", "PageColor2.ssk", temp, temp.Capacity, AppPath & "Config.ini")
            SkinFile = temp.ToString

            IniEdit.GetPrivateProfileString("Client", "Sound", "0", temp, temp.Capacity, AppPath & "Config.ini")
            Sound = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Client", "SoundFile", "1", temp, temp.Capacity, AppPath & "Config.ini")
            SoundFile = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Client", "ScreenPosition", "1", temp, temp.Capacity, AppPath & "Config.ini")
            ScreenPosition = Val(temp.ToString)
            IniEdit.GetPrivateProfileString("Client", "Salesman", "", temp, temp.Capacity, AppPath & "Config.ini")
            Salesman = temp.ToString
            Select Case WinSoft.DataBase
                Case 1
                    ' For example, ServerName "srv" and ServerBase "db" give
                    ' "Provider=SQLOLEDB;Data Source=srv;User ID=...;Password=...;Initial
                    ' Catalog=db;".
                    ConnectionString = "Provider=SQLOLEDB;Data Source=" + ServerName + ";User ID=" + ServerUser + ";Password=" + ServerPassword + ";Initial Catalog=" + ServerBase + ";"
                Case 2
                    ' For Jet, ServerBase is a file name relative to AppPath, while the ACE case
                    ' below uses it as given.
                    ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;User ID=" + ServerUser + ";Password=" + ServerPassword + ";Data Source=" + AppPath + ServerBase
                Case 3
                    ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;User ID=" + ServerUser + ";Password=" + ServerPassword + ";Data Source=" + ServerBase
            End Select
        End If
        Return ConnectionString
    End Function

    ''' <summary>
    ''' Applies one fixed look and single full-row selection to a grid; the first row is selected
    ''' only if rows already exist, so calling this before binding data selects nothing.
    ''' </summary>
    Public Sub DataGridViewInit(ByVal DataGrid As DataGridView)
        With DataGrid
            .MultiSelect = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .ColumnHeadersHeight = 22
            .RowHeadersWidth = 22
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.BackColor = SystemColors.Control
            .ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[False]
            .RowHeadersDefaultCellStyle.BackColor = SystemColors.Control
            .AllowUserToOrderColumns = False
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .BackgroundColor = Color.WhiteSmoke
            If .RowCount > 0 Then
                .Rows(0).Selected = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' The id of Table's row named NameStr, or "" when no row matches, such as for a placeholder entry.
    ''' </summary>
    Public Function NameId(ByVal Table As DataTable, ByVal NameStr As String) As String
        ' Single quotes are doubled so a name containing one still forms a valid Select filter.
        Dim ss() As DataRow = Table.Select("NameStr='" & NameStr.Replace("'", "''") & "'")
        ' When several rows share the name, the id of the first row Select returns is used.
        If ss.Length > 0 Then
            Return ss(0).Item("id")
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Lists the sub-cities of the city chosen in CityBox in SubCityBox, after a placeholder.
    ''' </summary>
    Public Sub SubCityFill(ByVal CityBox As ComboBox, ByVal SubCityBox As ComboBox)
        SubCityBox.Items.Clear()
        SubCityBox.Items.Add("请选择区县")
        ' Index 0 is the city box's placeholder, which has no sub-cities.
        If CityBox.SelectedIndex > 0 Then
            ' If the city text matches no row, NameId gives "" and the filter matches only
            ' sub-cities whose CityID is empty.
            For Each Row As DataRow In SubCity.Select("CityID='" & NameId(City, CityBox.Text) & "'")
                SubCityBox.Items.Add(Row.Item("NameStr"))
            Next
        End If
        ' Resets to the placeholder after every refill, so the box never keeps a stale choice from
        ' the previous city.
        SubCityBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Names whose first three characters are "COM" in any case, such as "com3", go through
    ''' SerialPort at BaudRate with the default ANSI encoding; any other name, such as a printer
    ''' port or a file path, is written through FileSystemObject with overwrite on. DoEvents first
    ''' lets pending UI messages run before the blocking write.
    ''' </summary>
    Public Sub COMMPrint(ByVal PortNum As String, ByVal PrintStr As Object, Optional ByVal BaudRate As Integer = 9600)
        Try
            Application.DoEvents()
            Dim sp As SerialPort
            ' Mid on a name shorter than three characters returns the shorter text without
            ' raising, so "C" just takes the file path branch.
            If Mid(UCase(PortNum.ToString), 1, 3) = "COM" Then
                sp = New SerialPort(PortNum, BaudRate)
                sp.Encoding = System.Text.Encoding.Default
                sp.Open()
                If sp.IsOpen Then
                    sp.Write(PrintStr.ToString)
                End If
                sp.Close()
                Exit Sub
            End If

            Dim outfile As Object '接收 LPT 或 COM 想定变量
            Dim re As Object '一个文件系统对象
            re = CreateObject("Scripting.FileSystemObject") '创建文件系统的对象。
            outfile = re.CreateTextFile(PortNum, True) '打开文件以接收 LPT 或 COM 想定
            outfile.Write(PrintStr) '写入字串
            outfile.close() '关闭这个接口
            outfile = Nothing '释放这个变量
            re = Nothing '释放变量
        Catch
            ' Err.Description carries the message of whatever raised inside the Try, including
            ' a port that cannot be opened or a Nothing PortNum.
            MessageBox.Show(Err.Description, "打印错误!")
        End Try
    End Sub

    ''' <summary>
    ''' Shows Str as a warning with a fixed caption and an OK button.
    ''' </summary>
    Public Sub MessgBox(ByVal Str As String, Optional ByVal Href As String = "", Optional ByVal ResponseEnd As Integer = 0)
        MessageBox.Show(Str, "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' Treats the colour of pixel (0, 0) as transparent and adds each horizontal run of other
    ''' colours as a rectangle one pixel high, so the path covers the opaque shape. For example, in
    ''' a row transparent at x 0 to 2 and 6, opaque at 3 to 5, the run gives a rectangle at x 3 with
    ''' width 3.
    ''' </summary>
    Public Function CalculateControlGraphicsPath(ByVal bitmap As Bitmap) As GraphicsPath
        Dim controlGraphicsPath As New GraphicsPath
        Dim transpColor As Color = bitmap.GetPixel(0, 0)
        Dim x0 As Integer = 0
        For y As Integer = 0 To bitmap.Height - 1
            x0 = 0

            For x As Integer = 0 To bitmap.Width - 1
                If bitmap.GetPixel(x, y) <> transpColor Then
                    x0 = x
                    Dim x1 As Integer = x
                    ' When the run reaches the right edge, the loop ends with x1 equal to Width,
                    ' so the rectangle still spans to the last column.
                    For x1 = x0 To bitmap.Width - 1
                        If bitmap.GetPixel(x1, y) = transpColor Then
                            Exit For
                        End If
                    Next

                    controlGraphicsPath.AddRectangle(New Rectangle(x0, y, x1 - x0, 1))
                    ' Jumping x to x1 skips the run just added; the loop's own step then moves
                    ' past x1, which is a transparent pixel or the edge, so no opaque pixel is
                    ' skipped.
                    x = x1
                End If
            Next
        Next

        Return controlGraphicsPath
    End Function

    ''' <summary>
    ''' The port is 80 for every URL. The response is decoded as gb2312 whatever the server
    ''' declares, and any exception becomes returned text that starts with the error prefix, so
    ''' callers must check the text rather than catch.
    ''' </summary>
    Public Function GetUrlHtml(ByVal Url As String) As String
        Dim UrlHtml As String = ""
        Try
            Dim i, p As Integer
            Dim HostURL, EditorString, HostName, IpAddr, Charset, Sdata As String
            p = 80
            If InStr(Mid(Url, InStr(Url, "//") + 2), "/") = 0 Then Url = Url & "/"
            HostName = Mid(Url, InStr(Url, "//") + 2)
            HostName = Mid(HostName, 1, InStr(HostName, "/") - 1)
            EditorString = Mid(Url, InStr(Url, HostName) + HostName.Length)
            Dim addr As IPHostEntry
            ' The first resolved address is used; the host name itself is used only when the list
            ' is empty.
            addr = Dns.GetHostByName(HostName)
            If addr.AddressList.Length > 0 Then
                IpAddr = addr.AddressList(0).ToString
            Else
                IpAddr = HostName
            End If
            Charset = ""
            Dim s As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            s.LingerState.LingerTime = 3000
            s.LingerState.Enabled = True
            s.ReceiveBufferSize = 8000
            s.Connect(IpAddr, p)
            HostURL = ""
            HostURL = "GET " + EditorString + " HTTP/1.1" + vbCrLf
            HostURL = HostURL + "Accept: */*" + vbCrLf
            HostURL = HostURL + "Referer: http://www.softhouse.example/" + vbCrLf
            HostURL = HostURL + "Accept-Language: zh-cn" + vbCrLf
            HostURL = HostURL + "UA-CPU: x86" + vbCrLf
            HostURL = HostURL + "Accept-Encoding: identity" + vbCrLf
            HostURL = HostURL + "User-Agent: Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 5.1; .NET CLR 2.0.50727; InfoPath.2; .NET CLR 3.0.04506.648; .NET CLR 3.5.21022)" + vbCrLf
            HostURL = HostURL + "Host: " + HostName + vbCrLf
            HostURL = HostURL + "Connection: close" + vbCrLf
            HostURL = HostURL + "Cookie:  AJSTAT_ok_pages=1; AJSTAT_ok_times=1" + vbCrLf
            HostURL = HostURL + vbCrLf
            s.Send(System.Text.Encoding.Default.GetBytes(HostURL))
            Sdata = ""

            ' A VB array bound is the last index, so this buffer holds ReceiveBufferSize + 1
            ' bytes, 8001 here.
            Dim bytes(s.ReceiveBufferSize) As Byte
            ' The decoder keeps a two-byte character split between two Receive calls.
            Dim Gb As Decoder = System.Text.Encoding.GetEncoding("gb2312").GetDecoder
            Dim chars(s.ReceiveBufferSize) As Char
            i = s.Receive(bytes)
            While i > 0
                UrlHtml += New String(chars, 0, Gb.GetChars(bytes, 0, i, chars, 0))

                ' Reading stops at the first "</html>", matched case-sensitively, or when the
                ' server closes the connection, which it does after the answer as asked.
                If InStr(UrlHtml, "</html>") <= 0 Then
                    i = s.Receive(bytes)
                Else
                    i = 0
                End If

            End While
            s.Close()
            If UrlHtml <> Nothing Then
                ' Headers end at the first blank line, and the + 4 skips its CR LF CR LF. Without
                ' a blank line InStr gives 0 and the body starts at the fourth character, dropping
                ' the first three.
                UrlHtml = Mid(UrlHtml, InStr(UrlHtml, vbCrLf & vbCrLf) + 4)
                Return UrlHtml
            Else
                Return False
            End If
        Catch ex As Exception
            Return "连接错误：" & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Unlike GetUrlHtml, this reads the whole response before decoding and picks the decoding from
    ''' the response itself, with a 65535-byte buffer; the request is built the same way and errors
    ''' are returned as text in the same manner.
    ''' </summary>
    Public Function GetUrlReturn(ByVal Url As String) As String
        Dim UrlHtml As String = ""
        Try
            Dim ByteArray() As Byte, i, p As Integer
            Dim HostURL, EditorString, HostName, IpAddr, Charset As String
            p = 80
            Charset = ""
            If InStr(Mid(Url, InStr(Url, "//") + 2), "/") = 0 Then Url = Url & "/"
            HostName = Mid(Url, InStr(Url, "//") + 2)
            HostName = Mid(HostName, 1, InStr(HostName, "/") - 1)
            EditorString = Mid(Url, InStr(Url, HostName) + HostName.Length)
            Dim addr As IPHostEntry
            addr = Dns.GetHostByName(HostName)
            If addr.AddressList.Length > 0 Then
                IpAddr = addr.AddressList(0).ToString
            Else
                IpAddr = HostName
            End If

            Dim s As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            s.LingerState.LingerTime = 3000
            s.LingerState.Enabled = True
            s.ReceiveBufferSize = 65535
            s.Connect(IpAddr, p)
            HostURL = ""
            HostURL = "GET " + EditorString + " HTTP/1.1" + vbCrLf
            HostURL = HostURL + "Accept: */*" + vbCrLf
            HostURL = HostURL + "Referer: http://www.softhouse.example/" + vbCrLf
            HostURL = HostURL + "Accept-Language: zh-cn" + vbCrLf
            HostURL = HostURL + "UA-CPU: x86" + vbCrLf
            HostURL = HostURL + "Accept-Encoding: identity" + vbCrLf
            HostURL = HostURL + "User-Agent: Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 5.1; .NET CLR 2.0.50727; InfoPath.2; .NET CLR 3.0.04506.648; .NET CLR 3.5.21022)" + vbCrLf
            HostURL = HostURL + "Host: " + HostName + vbCrLf
            HostURL = HostURL + "Connection: close" + vbCrLf
            HostURL = HostURL + "Cookie:  AJSTAT_ok_pages=1; AJSTAT_ok_times=1" + vbCrLf
            HostURL = HostURL + vbCrLf
            s.Send(System.Text.Encoding.Default.GetBytes(HostURL))
            ReDim ByteArray(s.ReceiveBufferSize)
            ' Reads until the server closes the connection, which it does after the answer.
            Dim Received As New MemoryStream
            i = s.Receive(ByteArray)
            While i > 0
                Received.Write(ByteArray, 0, i)
                i = s.Receive(ByteArray)
            End While
            s.Close()
            ' ByteArray now holds the whole response, and i its length, so both decodes below
            ' cover every byte.
            ByteArray = Received.ToArray
            i = ByteArray.Length
            ' This first decode serves to find the charset.
            UrlHtml = System.Text.Encoding.Default.GetString(ByteArray, 0, i)
            If UrlHtml <> Nothing Then
                ' The charset name runs from the first "charset=" to the next CR, so
                ' "Content-Type: text/html; charset=gb2312" gives "gb2312", and the bytes are
                ' decoded again with it. Without a CR after it, Mid raises and the error text
                ' is returned. Without a charset, the first decode stands.
                If InStr(UrlHtml, "charset=") > 0 Then
                    UrlHtml = Mid(UrlHtml, InStr(UrlHtml, "charset=") + 8)
                    Charset = Mid(UrlHtml, 1, InStr(UrlHtml, vbCr) - 1)
                    UrlHtml = System.Text.Encoding.GetEncoding(Charset).GetString(ByteArray, 0, i)
                End If
                ' Headers are cut at the first blank line as in GetUrlHtml, with the same loss of
                ' three characters when none is found.
                UrlHtml = Mid(UrlHtml, InStr(UrlHtml, vbCrLf & vbCrLf) + 4)
                Return UrlHtml
            Else
                Return False
            End If
        Catch ex As Exception
            Return "连接错误：" & ex.Message
        End Try

    End Function
End Module

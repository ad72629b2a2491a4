' Stand-in for the freight exchange's SOAP web service (Soft/WebService.asmx), which can't be had
' here. Answers SOAP 1.1 on localhost, port from the first argument (8080 by default), for only the
' operations the program calls; any other operation gets a SOAP fault. Its data is Data.xml beside
' it; listings that CarAdd and GoodsAdd send are kept in Listings.xml there (or the file named by
' the second argument).
Imports System.Net
Imports System.Security
Imports System.Security.Cryptography
Imports System.Text

Module Server

    Private Const Tempuri As String = "http://tempuri.org/"
    Private Data As New DataSet
    Private Listings As New DataSet("NewDataSet")
    Private ListingsFile As String
    ' Session id (RndUserID) to the member's row.
    Private Sessions As New Dictionary(Of String, DataRow)

    Sub Main(ByVal Args() As String)
        Dim Here As String = AppDomain.CurrentDomain.BaseDirectory
        Dim Port As String = If(Args.Length > 0, Args(0), "8080")
        ListingsFile = If(Args.Length > 1, Args(1), Path.Combine(Here, "Listings.xml"))
        Data.ReadXml(Path.Combine(Here, "Data.xml"))
        If File.Exists(ListingsFile) Then Listings.ReadXml(ListingsFile, XmlReadMode.ReadSchema)
        If Not Listings.Tables.Contains("Listing") Then Listings.Tables.Add("Listing").Columns.Add("Kind", GetType(Integer))
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://localhost:" & Port & "/")
        Listener.Start()
        Console.WriteLine("Stub exchange server on http://localhost:" & Port & "/Soft/WebService.asmx")
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Status As Integer = 200
            Dim Body As String
            Try
                Dim Request As New XmlDocument
                Request.Load(Context.Request.InputStream)
                Dim Call_ As XmlElement = Nothing
                ' The operation is taken from the first element inside the SOAP Body. The
                ' SOAPAction header, which an ASMX service routes on by default, is never read, so
                ' a wrong header still gets an answer.
                For Each Node As XmlNode In Request.GetElementsByTagName("Body", "http://schemas.xmlsoap.org/soap/envelope/")(0).ChildNodes
                    If TypeOf Node Is XmlElement Then Call_ = Node : Exit For
                Next
                Dim Params As New Dictionary(Of String, String)
                For Each Node As XmlNode In Call_.ChildNodes
                    If TypeOf Node Is XmlElement Then Params(Node.LocalName) = Node.InnerText
                Next
                Body = "<" & Call_.LocalName & "Response xmlns=""" & Tempuri & """><" & Call_.LocalName & "Result>" & Answer(Call_.LocalName, Params) & "</" & Call_.LocalName & "Result></" & Call_.LocalName & "Response>"
            Catch ex As Exception
                Status = 500
                ' Every error is faulted as soap:Client here, including a failure while answering,
                ' whereas SOAP 1.1 uses soap:Server for a failure in processing a valid request.
                Body = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
            End Try
            Dim Bytes() As Byte = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" & Body & "</soap:Body></soap:Envelope>")
            Context.Response.StatusCode = Status
            Context.Response.ContentType = "text/xml; charset=utf-8"
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Loop
    End Sub

    ''' <summary>The text inside OperationResult for one operation.</summary>
    Private Function Answer(ByVal Operation As String, ByVal P As Dictionary(Of String, String)) As String
        Select Case Operation
            Case "GET_City", "GET_SubCity", "GET_CarStyle", "GET_GoodsType", "GET_GoodsPack"
                Return ListXml(Data.Tables(Operation.Substring(4)).Rows)
            Case "Login_Member"
                For Each Row As DataRow In Data.Tables("Member").Rows
                    If Row("NameStr") = P("NameStr") And Row("Password") = P("Password") Then
                        Dim Id As String = Guid.NewGuid.ToString("N")
                        Sessions(Id) = Row
                        Return Id
                    End If
                Next
                Return ""
            Case "Get_MemberNameStr", "Get_MemberPotence"
                Dim Row As DataRow = Nothing
                If Sessions.TryGetValue(P("RndUserID"), Row) AndAlso Md5(Row("Password")) = P("RndPassword") Then
                    Return SecurityElement.Escape(Row(If(Operation = "Get_MemberNameStr", "RealName", "Potence")))
                End If
                Return ""
            Case "CarAdd", "GoodsAdd"
                Dim Table As DataTable = Listings.Tables("Listing")
                Dim Row As DataRow = Table.NewRow
                Row("Kind") = If(Operation = "CarAdd", 1, 2)
                Dim Member As DataRow = Nothing
                P("MemberName") = If(Sessions.TryGetValue(P("Member"), Member), Member("NameStr"), "")
                For Each Pair As KeyValuePair(Of String, String) In P
                    If Not Table.Columns.Contains(Pair.Key) Then Table.Columns.Add(Pair.Key)
                    Row(Pair.Key) = Pair.Value
                Next
                Table.Rows.Add(Row)
                Listings.WriteXml(ListingsFile, XmlWriteMode.WriteSchema)
                Return "true"
            Case "GET_CarList"
                Dim Action As Integer = CInt(P("Action"))
                Dim Rows As New List(Of DataRow)
                If Action = 7 Then
                    For Each Row As DataRow In Data.Tables("Company").Rows
                        If P("SqlShop") = "" OrElse Row("Member") = P("SqlShop") Then Rows.Add(Row)
                    Next
                Else
                    For Each Row As DataRow In Listings.Tables("Listing").Rows
                        If (Action = 0 OrElse Row("Kind") = Action) AndAlso (P("SqlShop") = "" OrElse Row("MemberName") = P("SqlShop")) Then Rows.Add(Row)
                    Next
                End If
                ' Paged as BaseModule.SQLTable pages: 0 and 0 give all.
                Dim MyPage As Integer = CInt(P("MyPage")), PageSize As Integer = CInt(P("PageSize"))
                If Not (MyPage = 0 And PageSize = 0) Then
                    Rows = Rows.Skip((MyPage - 1) * PageSize).Take(PageSize).ToList
                End If
                Return ListXml(Rows)
        End Select
        Throw New ApplicationException("Unknown operation " & Operation)
    End Function

    ''' <summary>Rows of one table as DataSet XML, &lt;NewDataSet xmlns=""&gt;&lt;Table&gt;….</summary>
    Private Function ListXml(ByVal Rows As IEnumerable) As String
        Dim Result As New DataSet("NewDataSet")
        For Each Row As DataRow In Rows
            If Result.Tables.Count = 0 Then Result.Tables.Add(Row.Table.Clone)
            Result.Tables(0).ImportRow(Row)
        Next
        Return Result.GetXml().Replace("<NewDataSet>", "<NewDataSet xmlns="""">").Replace("<NewDataSet />", "<NewDataSet xmlns="""" />")
    End Function

    ''' <summary>The program's BaseModule.Md5 text: Base64 of the MD5 of the UTF-8 bytes, less its last two characters.</summary>
    Private Function Md5(ByVal Str As String) As String
        Dim Result As String = Convert.ToBase64String(New MD5CryptoServiceProvider().ComputeHash(Encoding.UTF8.GetBytes(Str)))
        Return Result.Substring(0, Result.Length - 2)
    End Function

End Module

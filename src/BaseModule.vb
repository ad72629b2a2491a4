Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Shared helpers for database access through the single connection held in WinSoft.ConnObj, plus
''' text, HTML, file, identity-number, amount-in-words and random-code utilities; every query helper
''' obtains its connection from Conn.
''' </summary>
Public Module BaseModule

    ''' <summary>
    ''' 打开数据库
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Conn() As OleDbConnection
        Try
            If WinSoft.ConnObj.State = ConnectionState.Closed Then
                WinSoft.ConnObj.ConnectionString = WinSoft.ConnectionStr()
                WinSoft.ConnObj.Open()
            End If
            Return WinSoft.ConnObj
        Catch ex As Exception
            Call WinSoft.MessgBox("数据库连接失败!" + Err.Description, "", 0)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' 生成一个ID
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function NewGUID() As String
        ' SoftRunOptimization selects the id shape: 0 and any unknown value give the last 8 hex
        ' digits of a new GUID.
        Select Case WinSoft.SoftRunOptimization
            Case 0
                Return Microsoft.VisualBasic.Right(System.Guid.NewGuid.ToString(), 8)
            Case 1
                ' The GUID string is 36 characters with 4 hyphens, so the last 32 characters drop
                ' only the first 4 hex digits and keep every hyphen.
                Return Microsoft.VisualBasic.Right(System.Guid.NewGuid.ToString(), 32)
            Case 2
                ' Hex of the current tick count followed by Hex of a Rnd value scaled to 0..65535,
                ' so the length varies with both numbers.
                Return Hex(Now.Ticks) & Hex(CInt(Rnd() * &HFFFF%))
            Case Else
                Return Microsoft.VisualBasic.Right(System.Guid.NewGuid.ToString(), 8)
        End Select
    End Function

    ''' <summary>
    ''' 生成一个Md5
    ''' </summary>
    ''' <param name="str"></param>
    ''' <param name="algorithm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Md5(ByVal str As String, Optional ByVal algorithm As String = "MD5") As String
        Dim buffer As Byte()
        Dim data As Byte()
        Dim result As String
        Dim alge As System.Security.Cryptography.HashAlgorithm = Nothing

        ' Any algorithm name other than the three listed returns the input text unchanged, not a
        ' hash.
        Select Case algorithm
            Case "MD5"
                alge = New System.Security.Cryptography.MD5CryptoServiceProvider
            Case "SHA1"
                alge = New System.Security.Cryptography.SHA1CryptoServiceProvider
            Case "SHA384"
                alge = New System.Security.Cryptography.SHA384Managed
            Case Else
                Return str
        End Select
        buffer = System.Text.Encoding.UTF8.GetBytes(str)
        data = alge.ComputeHash(buffer)
        ' Base64 padding is trimmed below, so an MD5 result is 22 characters (16 bytes would
        ' encode to 24 with "=="), SHA1 27 and SHA384 64.
        result = Convert.ToBase64String(data)
        result = result.TrimEnd("="c)
        Return result
    End Function

    ''' <summary>
    ''' 执行SQL语句 增删改
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SQLExecuteNonReader(ByVal sqlstr As String) As Integer
        ' Returns the affected-row count from ExecuteNonQuery; after an error it shows the error
        ' number, description and SQL text and returns 0, which callers cannot tell apart from a
        ' statement that matched no rows.
        Dim Result As Integer
        Try
            Dim sqlcmd As New OleDbCommand(sqlstr, Conn)
            Result = sqlcmd.ExecuteNonQuery
        Catch ex As Exception
            Call WinSoft.MessgBox(("错误号：" & Err.Number & "错误描述：" & _
                 Err.Description & vbCrLf & sqlstr), "", 0)
            Result = 0
        End Try
        Return Result
    End Function

    ''' <summary>
    ''' 返回第一行第一列的值  
    ''' </summary>
    ''' <param name="sqlstr"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SQLExecuteReader(ByVal sqlstr As String) As String
        ' The value is the first column of the first row converted to String; no row, a DBNull
        ' value or any error all give "0".
        Dim Result As String
        Try
            Dim sqlcmd As New OleDbCommand(sqlstr, Conn)
            Dim myReader As OleDb.OleDbDataReader

            myReader = sqlcmd.ExecuteReader()

            '如果有记录 读取数据
            If myReader.Read Then
                If Not IsDBNull(myReader.Item(0)) Then
                    Result = myReader.Item(0)
                Else
                    Result = "0"
                End If

            Else
                Result = "0"
            End If
            myReader.Close()
        Catch ex As Exception
            Call WinSoft.MessgBox(("错误号：" & Err.Number & "错误描述：" & _
                 Err.Description & vbCrLf & sqlstr), "", 0)
            Result = "0"
        End Try

        Return Result

    End Function

    ''' <summary>
    ''' 返回一个表，如果不提供参数，返回一张全表
    ''' </summary>
    ''' <param name="sql"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SQLTable(ByVal sql As String, Optional ByVal MyPage As Integer = 0, Optional ByVal PageSize As Integer = 0) As DataTable
        ' The adapter uses the shared open connection from Conn; errors are not caught here and
        ' reach the caller.
        Dim MyDataAdapter As New OleDbDataAdapter(sql, Conn)
        Dim MyTable As DataTable = New DataTable
        ' Paging applies only when either argument is non-zero; MyPage is 1-based, so MyPage 3
        ' with PageSize 20 skips 40 rows and keeps at most 20; the adapter still reads the skipped
        ' rows from the query.
        If MyPage = 0 And PageSize = 0 Then
            MyDataAdapter.Fill(MyTable)
        Else
            MyDataAdapter.Fill(((MyPage - 1) * PageSize), PageSize, MyTable)
        End If
        Return MyTable
    End Function

    ''' <summary>
    ''' 判断数据库连接是否成功
    ''' </summary>
    ''' <param name="Str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConnectionTrue(ByVal Str As String) As Boolean
        Try
            ' Any open state is closed first because the connection string can only be changed on
            ' a closed connection.
            If WinSoft.ConnObj.State <> ConnectionState.Closed Then WinSoft.ConnObj.Close()
            WinSoft.ConnObj.ConnectionString = Str
            ' On success the shared connection stays open with this string, so later Conn calls
            ' reuse it; on failure it remains closed and Conn reapplies WinSoft.ConnectionStr.
            WinSoft.ConnObj.Open()
            If WinSoft.ConnObj.State = ConnectionState.Open Then
                Return True
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 把数字转化为大写
    ''' </summary>
    ''' <param name="num"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function setdata(ByVal num As Integer) As String
        ' Maps one digit 0..9 to its uppercase financial numeral for Daxie; anything else gives
        ' "-".
        Select Case num
            Case 0
                Return "零"
            Case 1
                Return "壹"
            Case 2
                Return "贰"
            Case 3
                Return "叁"
            Case 4
                Return "肆"
            Case 5
                Return "伍"
            Case 6
                Return "陆"
            Case 7
                Return "柒"
            Case 8
                Return "捌"
            Case 9
                Return "玖"
            Case Else
                Return "-"
        End Select
    End Function

    ''' <summary>
    ''' 添加十百千万
    ''' </summary>
    ''' <param name="place"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function chang(ByVal place As Integer) As String
        ' Unit for a digit counted from the right: place 1 has no unit, 2 to 4 are tens to
        ' thousands, 5 is 万, 6 to 8 repeat tens to thousands, 9 is 亿 and 10 is tens again; longer
        ' integer parts get "-".
        Select Case place
            Case 1
                Return ""
            Case 2
                Return "十"
            Case 3
                Return "百"
            Case 4
                Return "千"
            Case 5
                Return "万"
            Case 6
                Return "十"
            Case 7
                Return "百"
            Case 8
                Return "千"
            Case 9
                Return "亿"
            Case 10
                Return "十"
            Case Else
                Return "-"
        End Select
    End Function

    ''' <summary>
    ''' 转化为大写
    ''' </summary>
    ''' <param name="numstr"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Daxie(ByVal numstr As String) As String
        Dim aitembit, length, alen As Integer
        Dim mylen As Long
        Dim numAsstr, myjiao, mystr As String
        Dim ff As Integer
        mystr = Nothing
        numAsstr = numstr
        ' Only the first "." splits the number; the first decimal digit becomes 角 (skipped when 0)
        ' and the second becomes 分, so "1.05" yields 零角 omitted and 伍分 kept.
        alen = InStr(numAsstr, ".")
        If alen = 0 Then
            numAsstr = numstr
        Else
            Dim myj As String = Microsoft.VisualBasic.Right(numstr, numstr.Length - alen)
            If Not (myj = "") Then
                Dim dd As String = Microsoft.VisualBasic.Left(myj, 1)
                myj = Microsoft.VisualBasic.Right(myj, Len(myj) - 1)
                If Not (dd = "0") Then
                    myjiao = myjiao & setdata(Val(dd)) & "角"
                End If
                If Not (myj = "") Then
                    dd = Microsoft.VisualBasic.Left(myj, 1)
                    myjiao = myjiao & setdata(Val(dd)) & "分"
                End If
            End If
            ' From here numAsstr holds only the integer part, and length counts the places still
            ' to process, starting at its digit count.
            numAsstr = Microsoft.VisualBasic.Left(numstr, alen - 1)
        End If
        length = Len(numAsstr)
        For aitembit = 1 To numAsstr.Length
            ' Left(...) grows by one digit each pass, so the last digit of that prefix is the
            ' current digit; for "1050" the passes see 1, 10, 105, 1050.
            mylen = Left(numAsstr, aitembit)
            ff = Right(CStr(mylen), 1)
            If (ff = 0) Then
                ' A zero at place 5 still writes 万 once so the ten-thousands unit survives;
                ' "100000" becomes 壹十 then 万, giving 壹十万.
                If (length = 5) Then
                    If (Microsoft.VisualBasic.Right(mystr, 1) <> "万") Then
                        mystr = mystr & "万"
                    End If
                Else
                    ' Other zeros write one 零 only when the previous character is not already 零
                    ' and some non-zero digit remains to the right; for "1050" the zero after 千
                    ' writes 零 but the trailing zero writes nothing, giving 壹千零伍十元.
                    If (Microsoft.VisualBasic.Right(mystr, 1) <> "零" And (Microsoft.VisualBasic.Right(numAsstr, length) > 0)) Then
                        mystr = mystr & "零"
                    End If
                End If
            Else
                mystr = mystr & setdata(ff) & chang(length)
            End If
            length = length - 1
        Next
        ' 元 always follows the integer part, even when it is empty, and the 角/分 text comes last.
        Daxie = mystr & "元" & myjiao
        GC.Collect()
    End Function

    ''' <summary>
    ''' 身份证
    ''' </summary>
    ''' <param name="personalid"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function checkID(ByVal personalid As String) As String
        '检查身份证号码是否合法，采用中华人民共和国国家标准GB11643-1999
        If Not (personalid = "") Then
            '一、对身份证号进行长度、生日、省份代码校验
            '号码验证
            '身份号码位数不对
            Dim area() As String  '声明所需变量
            ' area is indexed by the weighted sum mod 11 below to give the expected final
            ' character; Wi holds one weight per each of the first 17 digits.
            area = New String(10) {"1", "0", "x", "9", "8", "7", "6", "5", "4", "3", "2"}
            Dim Wi() As String
            Dim Ai() As Byte
            Wi = "7,9,10,5,8,4,2,1,6,3,7,9,10,5,8,4,2".Split(",")
            Ai = New Byte(10) {1, 9, 8, 7, 6, 5, 4, 3, 2, 1, 1}
            ' Only lengths 15 and 18 pass; an empty string skipped all checks above and returns
            ' "true".
            If personalid.Length < 15 Or personalid.Length = 16 Or personalid.Length = 17 Or personalid.Length > 18 Then
                checkID = "身份证号码应为15位或18位"
                Exit Function
            End If
            Dim birth As String = ""
            If personalid.Length = 18 Then
                birth = personalid.Substring(0, 17)
            ElseIf personalid.Length = 15 Then
                ' A 15-digit number is widened to 17 digits by inserting "19" after the first six,
                ' so both formats share the same year, month and day positions.
                birth = personalid.Substring(0, 6) & "19" & personalid.Substring(6, 9) '15位身份证号码 加入19
            End If
            If Not IsNumeric(birth) Then
                '身份证除最后一位外，必须为数字
                checkID = "身份证除最后一位外，必须为数字"
                Exit Function
            End If
            '出生日期
            Dim DateText As String = ""
            Dim birth_year As Integer = 0
            Dim birth_month As Integer = 0
            Dim birth_Day As Integer = 0
            Dim TotalCode As Integer = 0
            Dim YZM As Integer = 0
            Dim Code As String = ""
            ' Year, month and day sit at 0-based offsets 6, 10 and 12 of the 17-digit body, for
            ' example "19800101" gives 1980, 1 and 1.
            birth_year = Convert.ToInt32(birth.Substring(6, 4))
            birth_month = Convert.ToInt32(birth.Substring(10, 2))
            birth_Day = Convert.ToInt32(birth.Substring(12, 2))
            '日期
            DateText = birth_year.ToString & "-" & birth_month.ToString & "-" & birth_Day.ToString


            If IsDate(DateText) Then
                Dim date1 As DateTime = DateTime.Parse(DateText)
                ' A parsable birth date must not be in the future and must be no more than 140
                ' calendar years before the current year.
                If date1 > DateTime.Now Then
                    checkID = "身份证号码输入错误"
                    Exit Function
                Else
                    '半岛使用于判断，当身份证在香港填报就得将限制条件改的更少，我们使用年龄在140岁之内 
                    Dim nDate As Integer = date1.Year - DateTime.Now.Year
                    If nDate < -140 Then
                        checkID = "身份证号码输入错误"
                        Exit Function
                    End If
                End If
            End If
            '月份
            If birth_month > 12 Or birth_Day > 31 Then
                checkID = "身份证号码输入错误"
                Exit Function
            End If
            '二、验证位以及验证身份证有效性
            '身份证18位时，最后一位是验证位
            Dim I As Integer
            ' Weighted sum of the 17 body digits; IsNumeric has already been checked, so the
            ' per-digit handler only absorbs a failed conversion.
            For I = 0 To 16
                Try
                    TotalCode += Convert.ToInt32(birth.Substring(I, 1)) * Convert.ToInt32(Wi(I).ToString())
                Catch ex As Exception
                End Try
            Next
            '除11
            YZM = TotalCode Mod 11
            '获得验证码
            Code = area(YZM).ToString
            birth = birth + Code
            ' Only 18-digit input is compared with the rebuilt number, case-insensitively so a
            ' lowercase x matches; for 15-digit input the check character is computed but not
            ' compared.
            If personalid.Length = 18 And Not UCase(personalid) = UCase(birth) Then
                checkID = "身份证号码输入错误"
                Exit Function
            End If
        End If
        ' Callers receive the string "true" on success and a message string otherwise.
        checkID = "true"
    End Function

    ''' <summary>
    ''' 判断输入是不是一个邮箱
    ''' </summary>
    ''' <param name="inputEmail"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function isEmail(ByVal inputEmail As String) As Boolean
        '定义验证表达式   
        Dim strRegex As String = "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"

        Dim re As New Regex(strRegex)

        '测试邮箱格式   
        If re.IsMatch(inputEmail) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' 将文本内容转化成HTML代码输出
    ''' </summary>
    ''' <param name="fString">需要处理的内容(待处理的文本内容)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CodeToHtml(ByVal fString As String) As String
        If Not fString = "" And Not IsDBNull(fString) = True Then
            ' Only ">" and "<" are escaped, so an "&" in the text passes through unchanged.
            fString = Replace(fString, ">", "&gt;")
            fString = Replace(fString, "<", "&lt;")
            fString = Replace(fString, " ", "&nbsp;")
            ' The double line feed must be replaced before the single one, otherwise every break
            ' would already be "<br>" and no paragraph split would remain; carriage returns stay
            ' in the output.
            fString = Replace(fString, vbLf & vbLf, "</p><p>")
            fString = Replace(fString, vbLf, "<br>")
            Return fString
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' 将HTML代码转化为文本
    ''' </summary>
    ''' <param name="Str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function HtmlToStr(ByVal Str As String) As String
        ' Strips anything between "<" and the next ">" and deletes "&nbsp;" without putting a
        ' space back, so words joined only by it run together.
        Str = Regex.Replace(Str, "<[^>]*>", "")
        Str = Str.Replace("&nbsp;", "")
        Return Str
    End Function

    ''' <summary>
    ''' 限制字符串的长度,左取N个字符 若长于N,则加后缀StrL
    ''' </summary>
    ''' <param name="str"></param>
    ''' <param name="N"></param>
    ''' <param name="StrL"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ValLen(ByVal str As String, ByVal N As Integer, ByVal StrL As String) As String

        ' The suffix is added after the N characters, so ValLen("abcdef", 3, "...") gives "abc..."
        ' and can be longer than N.
        If Len(str) > N Then
            Return Left(str, N) & StrL
        Else
            Return str
        End If
    End Function

    ''' <summary>
    ''' 字符串转化条形码
    ''' </summary>
    ''' <param name="str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ToBarCode(ByVal str As String) As String
        Dim outStr As String = ""
        For i As Integer = 1 To str.Length
            ' Each character becomes its code in hex with no padding, so "AB" gives "4142" while
            ' codes below 16 add a single digit.
            outStr = outStr & Hex(Asc(Mid(str, i, 1)))
        Next
        Return outStr
    End Function

    ''' <summary>
    ''' 生成验证码
    ''' </summary>
    ''' <param name="StrLen"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AttachCode(Optional ByVal StrLen As Integer = 5) As String
        Dim outStr As String = ""
        Dim k As Integer = 0
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            For k = 1 To StrLen
                ' Each position picks digit, uppercase or lowercase with equal chance, then a
                ' value inside that class, so one digit is more likely than one letter (1/30
                ' against 1/78).
                Select Case RandomIndex(rng, 3)
                    Case 0
                        outStr = outStr & CStr(RandomIndex(rng, 10)) '从 0~9 获取随机次数
                    Case 1
                        outStr = outStr & Chr(RandomIndex(rng, 26) + 65)
                    Case 2
                        outStr = outStr & Chr(RandomIndex(rng, 26) + 97)
                End Select
            Next
        End Using
        Return outStr
    End Function

    ''' <summary>
    ''' Returns a value in 0..upper-1 without modulo bias; upper must be positive, since a zero
    ''' upper divides by zero.
    ''' </summary>
    Private Function RandomIndex(ByVal rng As System.Security.Cryptography.RandomNumberGenerator, ByVal upper As Integer) As Integer
        Dim buffer(3) As Byte
        ' limit is the largest multiple of upper that fits; for upper 10 it is 4294967290, so the
        ' six values from there to UInteger.MaxValue are drawn again and each remainder 0..9 stays
        ' equally likely.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(upper))
        Dim value As UInteger
        Do
            rng.GetBytes(buffer)
            value = BitConverter.ToUInt32(buffer, 0)
        Loop While value >= limit
        Return CInt(value Mod CUInt(upper))
    End Function

    ''' <summary>
    ''' 删除文件 并返回是否删除成功
    ''' </summary>
    ''' <param name="FileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteFile(ByVal FileName As String) As Boolean
        ' False only means the file was not there; errors from Delete itself are not caught and
        ' reach the caller.
        If System.IO.File.Exists(FileName) Then
            System.IO.File.Delete(FileName)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 从Html中获取图片文件
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetImgSrc(ByVal Str As String) As String()
        ' Group 1 holds an optional quote that must close the value again, and group 2 is the
        ' unquoted src; a space must follow the value inside the tag, so "<img src='a.jpg'>" with
        ' nothing after the value does not match.
        Dim regObj As Regex = New Regex("<img [^>]*?\bsrc=(['""]?)([^'""\x20]+)\1 [^>]*?>")
        Dim Matches As MatchCollection = regObj.Matches(Str)
        ' With no matches this declares Srcs(-1), an empty array, so callers get zero elements
        ' rather than Nothing.
        Dim Srcs(Matches.Count - 1) As String
        For i As Integer = 0 To Matches.Count - 1
            Srcs(i) = Matches(i).Groups(2).Value
        Next
        Return Srcs
    End Function

    ''' <summary>
    ''' 去掉Html所有标签
    ''' </summary>
    ''' <param name="Str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LostHTML(ByVal Str As String) As String
        ' Only "<" or "</" followed by a letter counts as a tag, so a lone "a < b" in text
        ' survives while "<b>" and "</p>" are removed.
        Dim regObj As New Regex("(</?[A-Za-z][A-Za-z0-9]*[^>]*>)", RegexOptions.IgnoreCase)
        Return regObj.Replace(Str, "")
    End Function

    ''' <summary>
    ''' 获取文件
    ''' </summary>
    ''' <param name="str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileTrue(ByVal str As String) As Boolean
        Try
            If System.IO.File.Exists(str) Then
                Dim MyFile As New FileInfo(str)
                ' True only for a file that exists and holds at least one byte.
                If MyFile.Length <= 0 Then
                    FileTrue = False
                Else
                    FileTrue = True
                End If
                MyFile = Nothing
            Else
                FileTrue = False
            End If
        Catch ex As ApplicationException
            FileTrue = False
        End Try
        GC.Collect()
    End Function

    ''' <summary>
    ''' 返回目录的大小
    ''' </summary>
    ''' <param name="path"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getDirectorySize(ByVal path As String) As Long
        ' Errors are suppressed rather than reported, so the total can leave out entries that
        ' failed to read.
        On Error Resume Next
        Dim myDir As New System.IO.DirectoryInfo(path)
        Dim fsinfo As System.IO.FileSystemInfo
        Dim mySize As Long = 0
        For Each fsinfo In myDir.GetFileSystemInfos()
            If (fsinfo.Attributes And FileAttributes.Directory) = FileAttributes.Directory Then
                ' Subdirectories add their own recursive totals, so the result covers the whole
                ' tree.
                mySize += (getDirectorySize(fsinfo.FullName))
            Else
                Dim myfile As System.IO.FileInfo = New System.IO.FileInfo(fsinfo.FullName)
                mySize += (myfile.Length)
            End If
        Next
        Return mySize
    End Function

    ''' <summary>
    ''' 返回文件大小
    ''' </summary>
    ''' <param name="tSize"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function cSize(ByVal tSize As Long) As String
        ' Each unit truncates to three decimals instead of rounding: 1536 gives 1536/1024 = 1.5,
        ' then 1500, Int keeps 1500, /1000 gives "1.5 KB"; below 1024 the unit is "B" with no
        ' space.
        If tSize >= (1024 * 1024 * 1024) Then
            Return Int(tSize / (1024 * 1024 * 1024) * 1000) / 1000 & " GB"
        ElseIf tSize >= (1024 * 1024) Then
            Return Int(tSize / (1024 * 1024) * 1000) / 1000 & " MB"
        ElseIf tSize >= (1024) Then
            Return Int(tSize / (1024) * 1000) / 1000 & " KB"
        Else
            Return tSize & "B"
        End If
    End Function

    ''' <summary>
    ''' 获取汉字拼音
    ''' </summary>
    ''' <param name="Str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function PinYin(ByVal Str As String) As String
        Dim Num As Integer = 0
        Dim PY As String = ""
        Dim i As Integer
        If Not Str = "" Then
            For i = 1 To Len(Str)
                ' Asc returns the code of the character in the current ANSI code page, which comes
                ' out negative for the double-byte characters these ranges test.
                Num = Asc(Mid(Str, i, 1))
                ' Each range adds one initial letter; characters in no range, such as ASCII
                ' letters and digits, add nothing, and no range yields I, U or V.
                Select Case Num
                    Case -20319 To -20284
                        PY = PY + "A"
                    Case -20283 To -19776
                        PY = PY + "B"
                    Case -19775 To -19219
                        PY = PY + "C"
                    Case -19218 To -18711
                        PY = PY + "D"
                    Case -18710 To -18527
                        PY = PY + "E"
                    Case -18526 To -18240
                        PY = PY + "F"
                    Case -18239 To -17923
                        PY = PY + "G"
                    Case -17922 To -17418
                        PY = PY + "H"
                    Case -17417 To -16475
                        PY = PY + "J"
                    Case -16474 To -16213
                        PY = PY + "K"
                    Case -16212 To -15641
                        PY = PY + "L"
                    Case -15640 To -15166
                        PY = PY + "M"
                    Case -15165 To -14923
                        PY = PY + "N"
                    Case -14922 To -14915
                        PY = PY + "O"
                    Case -14914 To -14631
                        PY = PY + "P"
                    Case -14630 To -14150
                        PY = PY + "Q"
                    Case -14149 To -14091
                        PY = PY + "R"
                    Case -14090 To -13319
                        PY = PY + "S"
                    Case -13318 To -12839
                        PY = PY + "T"
                    Case -12838 To -12557
                        PY = PY + "W"
                    Case -12556 To -11848
                        PY = PY + "X"
                    Case -11847 To -11056
                        PY = PY + "Y"
                    Case -11055 To -2050
                        PY = PY + "Z"
                End Select
            Next
        End If
        Num = Nothing
        i = Nothing
        GC.Collect()
        Return PY
    End Function

    ''' <summary>
    ''' 改变图片的地址
    ''' </summary>
    ''' <param name="ImgUrl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ChangeImgUrl(ByVal ImgUrl As String) As String
        ' The scheme test ignores case; any other value is taken as relative and gets "../"
        ' prepended, so "upload/a.jpg" becomes "../upload/a.jpg".
        If UCase(Left(ImgUrl, 7)) = "HTTP://" Or UCase(Left(ImgUrl, 8)) = "HTTPS://" Then
            Return ImgUrl
        Else
            Return "../" & ImgUrl
        End If
    End Function

    ''' <summary>
    ''' 预览图片
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <param name="ImgUrl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ViewImg(ByVal ID As String, ByVal ImgUrl As String) As String
        If Not ImgUrl = "" Then
            Dim MyStr As String
            MyStr = "<img src='../AdminImg/viewpic.gif'  border='0' align='absmiddle' "
            ' ID becomes part of the element id "Img" + ID, so it must be unique on the page for
            ' the hover to show the right preview.
            MyStr = MyStr & " onmouseover=""document.getElementById('Img" & ID & "').style.display='block';"" "
            MyStr = MyStr & " onmouseout=""document.getElementById('Img" & ID & "').style.display='none';"" "
            MyStr = MyStr & "  style='cursor: pointer;' />"
            MyStr = MyStr & "<div id='Img" & ID & "' style='position: absolute; z-index: 1; display: none' > "
            ' The preview calls a page script function ResizePic with 300 and 300 once the image
            ' loads.
            MyStr = MyStr & "<img  src='" & ChangeImgUrl(ImgUrl) & "' border=0 style='border: 1px solid #000000;'  onload=""ResizePic(this,300,300)""  />"
            MyStr = MyStr & "</div>"
            Return MyStr
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' 转化为直接的数据格式
    ''' </summary>
    ''' <param name="Str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ToDate(ByVal Str As String) As String
        Try
            If Not Str = "" Then
                ' CDate parses with the current culture; empty or unparsable text returns ""
                ' instead of raising.
                Return Format(CDate(Str), "yyyy-MM-dd")
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function


End Module

''' <summary>
''' Checksum helpers that return their results as uppercase hex text.
''' </summary>
Public Class RCR
    Public Function calcrc16fast(ByVal data As Byte(), ByVal no As Integer, ByVal btlocrc As Byte, ByVal bthicrc As Byte) As String
        ' Both register bytes are reset to FF before use, so the values passed in for them do not
        ' affect the result.
        bthicrc = &HFFS
        btlocrc = &HFFS
        Dim d1 As Byte = &H1S
        Dim d160 As Byte = &HA0S
        For i = 0 To no - 1
            ' The two bytes form one 16-bit register with btlocrc as its high byte and bthicrc as
            ' its low byte; each data byte is XORed into the low byte.
            bthicrc = (bthicrc Xor data(i))
            For j = 0 To 7
                Dim saveHi As Byte = btlocrc
                Dim saveLo As Byte = bthicrc
                ' Shifts the whole register right one bit: the high byte's old low bit moves into
                ' bit 7 of the low byte.
                btlocrc = (btlocrc \ 2)
                bthicrc = (bthicrc \ 2)
                If ((saveHi And &H1S) = &H1S) Then
                    bthicrc = (bthicrc Or &H80S)
                End If
                ' When the bit shifted out of the low byte was 1, the register is XORed with A0 in
                ' the high byte and 01 in the low byte.
                If ((saveLo And &H1S) = &H1S) Then
                    btlocrc = (btlocrc Xor d160)
                    bthicrc = (bthicrc Xor d1)
                End If
            Next j
        Next i
        ' The low byte is written first, then the high byte, each as two uppercase hex digits.
        calcrc16fast = bthicrc.ToString("X2") & btlocrc.ToString("X2")
    End Function

    ' XOR验证 
    Public Function XORR(ByVal STRI As String) As String
        Dim STRBO As String = ""
        Dim a0 As Integer
        Dim strLength As Integer
        strLength = Len(STRI)
        a0 = 0
        For C = 1 To strLength
            ' XOR of every character code; the result is padded to two hex digits, so "AB" gives
            ' 41 Xor 42 = 03, returned as "03".
            a0 = Asc(Mid(STRI, C, 1)) Xor a0
        Next
        STRBO = Hex(a0)

        If Len(STRBO) = 1 Then
            Return "0" & STRBO
        Else
            Return STRBO

        End If

    End Function
    ''' <summary>
    ''' LRC验证函数
    ''' </summary>
    ''' <param name="str"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LRC(ByVal str As String) As String
        Dim sj As String
        Dim sLRC As String
        Dim b As Double
        For i = 1 To Len(str) Step 2
            sj = Mid(str, i, 2)
            ' Sums the input as two-character hex byte pairs; an odd trailing character is read as
            ' one hex digit.
            b = b + Val("&H" & sj)
        Next i
        ' Two's complement of the sum mod 256: "0103" sums to 4, so (256 - 4) Mod 256 = 252 gives
        ' "FC", and a sum that is a multiple of 256 gives "00".
        sLRC = Hex((256 - b Mod 256) Mod 256)
        If Len(sLRC) = 1 Then sLRC = "0" & sLRC
        Return sLRC
    End Function


End Class

' Stand-in for the database engine (Jet/ACE through System.Data.OleDb), which Mono does not
' implement. Compiled into the program only when not building on Windows. Only the members
' BaseModule and WinSoft call, handing on to SQLite (Mono.Data.Sqlite): the connection string's
' Data Source is the database file, its path made native.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Friend Inner As New SqliteConnection
        Private Str As String = ""

        Public Property ConnectionString() As String
            Get
                Return Str
            End Get
            Set(ByVal value As String)
                Str = value
                Dim File As String = ""
                For Each Part As String In value.Split(";"c)
                    Dim Pair() As String = Part.Split(New Char() {"="c}, 2)
                    If Pair.Length = 2 AndAlso Pair(0).Trim.Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                        File = Pair(1).Trim.Replace("\", "/")
                    End If
                Next
                ' Only Data Source is kept; Provider and any other keys are dropped, whereas OleDb
                ' would load the named provider and fail if it is missing.
                Inner.ConnectionString = "Data Source=" & File
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbParameter
        Public ParameterName As String
        Public OleDbType As OleDbType = OleDbType.VarWChar
        Public Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(ByVal ParameterName As String, ByVal Value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = ParameterName, .Value = Value}
            Add(p)
            Return p
        End Function

        Public Overloads Function Add(ByVal ParameterName As String, ByVal Type As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = ParameterName, .OleDbType = Type}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Connection As OleDbConnection
        Public CommandText As String
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal CommandText As String, ByVal Connection As OleDbConnection)
            Me.CommandText = CommandText
            Me.Connection = Connection
        End Sub

        ' "?" placeholders are bound by position, as OleDb does.
        Friend Function Build() As SqliteCommand
            Dim cmd As New SqliteCommand(CommandText, Connection.Inner)
            For Each p As OleDbParameter In Parameters
                If p.OleDbType = OleDbType.Date Then
                    cmd.Parameters.Add(New SqliteParameter(DbType.DateTime, CDate(p.Value)))
                Else
                    cmd.Parameters.Add(New SqliteParameter With {.Value = p.Value})
                End If
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Build().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Build().ExecuteReader())
        End Function

        ''' <summary>
        ''' Dispose has an empty body in this stub, unlike OleDbCommand, whose Dispose releases the
        ''' command.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Private Inner As SqliteDataReader

        Friend Sub New(ByVal Inner As SqliteDataReader)
            Me.Inner = Inner
        End Sub

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Sub Close()
            Inner.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return Inner(i)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private Inner As SqliteDataAdapter

        Public Sub New(ByVal Sql As String, ByVal Connection As OleDbConnection)
            Inner = New SqliteDataAdapter(Sql, Connection.Inner)
        End Sub

        Public Function Fill(ByVal Table As DataTable) As Integer
            Return Inner.Fill(Table)
        End Function

        Public Function Fill(ByVal StartRecord As Integer, ByVal MaxRecords As Integer, ByVal Table As DataTable) As Integer
            Return Inner.Fill(StartRecord, MaxRecords, Table)
        End Function
    End Class

End Namespace

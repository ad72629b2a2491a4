Imports System.Net.Sockets
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh program folder (Config.ini and a database made from Fav.sql), and a
''' timer that answers the modal boxes a job shows and keeps their text.
''' </summary>
Public Module Fixture

    Public ReadOnly OutDir As String = Path.GetDirectoryName(GetType(Fixture).Assembly.Location)

    ''' <summary>Points WinSoft at a new folder holding Config.ini and a new data.mdb.</summary>
    Public Function NewAppFolder(Optional ByVal Ini As String = Nothing) As String
        Dim Dir As String = Path.Combine(Path.GetTempPath, "lornetor-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Dir)
        If Ini Is Nothing Then Ini = File.ReadAllText(Path.Combine(OutDir, "Config.ini"))
        File.WriteAllText(Path.Combine(Dir, "Config.ini"), Ini)
        If WinSoft.ConnObj.State <> ConnectionState.Closed Then WinSoft.ConnObj.Close()
        WinSoft.AppPath = Dir & "\"
        WinSoft.ConnectionString = ""
        If Ini.Contains("data.mdb") Then
            BaseModule.SQLExecuteNonReader(File.ReadAllText(Path.Combine(OutDir, "Fav.sql")))
            WinSoft.ConnObj.Close()
            WinSoft.ConnectionString = ""
        End If
        Return Dir
    End Function

    ''' <summary>A new program folder whose Config.ini points at Port.</summary>
    Public Function NewAppFolderFor(ByVal Port As Integer) As String
        Return NewAppFolder(File.ReadAllText(Path.Combine(OutDir, "Config.ini")).Replace("localhost:8080", "localhost:" & Port))
    End Function

    ''' <summary>
    ''' Runs Action, answering the modal boxes it shows in turn: a String is typed into an
    ''' InputBox, which is then confirmed; a DialogResult answers a message box. Returns the
    ''' text of each box.
    ''' </summary>
    Public Function Answering(ByVal Replies() As Object, ByVal Action As Action) As List(Of String)
        Dim Shown As New List(Of String)
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Tick.Tick, Sub()
                                  For Each F As Form In Application.OpenForms
                                      If F.Modal AndAlso F.Visible AndAlso F.DialogResult = DialogResult.None Then
                                          Dim Reply As Object = If(Shown.Count < Replies.Length, Replies(Shown.Count), DialogResult.Cancel)
                                          If F.GetType.Name = "MessageBoxForm" Then
                                              Shown.Add(BoxText(F))
                                              F.DialogResult = If(TypeOf Reply Is DialogResult, Reply, DialogResult.OK)
                                          Else
                                              Shown.Add(F.Controls.OfType(Of Label).First.Text)
                                              F.Controls.OfType(Of TextBox).First.Text = CStr(Reply)
                                              F.DialogResult = DialogResult.OK
                                          End If
                                          Exit For
                                      End If
                                  Next
                              End Sub
        Tick.Start()
        Try
            Action()
        Finally
            Tick.Stop()
            Tick.Dispose()
        End Try
        Return Shown
    End Function

    Public Function AnswerBox(ByVal Answer As DialogResult, ByVal Action As Action) As String
        Return Answering(New Object() {Answer}, Action).FirstOrDefault
    End Function

    ' Mono's message box keeps its text in the private field msgbox_text.
    Private Function BoxText(ByVal F As Form) As String
        Return CStr(F.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(F))
    End Function

    ''' <summary>A port on this machine that nothing listens on.</summary>
    Public Function FreePort() As Integer
        Dim L As New TcpListener(Net.IPAddress.Loopback, 0)
        L.Start()
        FreePort = CType(L.LocalEndpoint, Net.IPEndPoint).Port
        L.Stop()
    End Function

End Module

''' <summary>
''' The stub exchange server, started on a free port with a new listings file, and a program
''' folder whose Config.ini points at it.
''' </summary>
Public Class StubServer
    Implements IDisposable

    Public ReadOnly Port As Integer = FreePort()
    Public ReadOnly ListingsFile As String = Path.Combine(Path.GetTempPath, "listings-" & Guid.NewGuid.ToString("N") & ".xml")
    Private ReadOnly Server As Diagnostics.Process

    Public Sub New()
        Dim Exe As String = Path.GetFullPath(Path.Combine(OutDir, "../../../../stubs/Server/bin/Debug/net48/Server.exe"))
        Server = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & Exe & """ " & Port & " """ & ListingsFile & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Server.StandardOutput.ReadLine()
        NewAppFolderFor(Port)
    End Sub

    Public Function Service() As LORNETOR.Jaltabex.WebService
        Return New LORNETOR.Jaltabex.WebService With {.Url = "http://localhost:" & Port & "/Soft/WebService.asmx"}
    End Function

    ''' <summary>The listings the server stored.</summary>
    Public Function Listings() As DataTable
        Dim ds As New DataSet
        ds.ReadXml(ListingsFile)
        Return ds.Tables("Listing")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        Server.WaitForExit()
    End Sub
End Class

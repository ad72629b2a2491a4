Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh program folder (Config.ini and a database made from Fav.sql), and a
''' timer that answers the next modal message box and keeps its text.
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

    ''' <summary>
    ''' Runs Action; the first modal message box it shows is answered with Answer. Returns the
    ''' box's message text ("" when none was shown).
    ''' </summary>
    Public Function AnswerBox(ByVal Answer As DialogResult, ByVal Action As Action) As String
        Dim Shown As String = ""
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Tick.Tick, Sub()
                                  For Each F As Form In Application.OpenForms
                                      If F.GetType.Name = "MessageBoxForm" Then
                                          Tick.Stop()
                                          Shown = BoxText(F)
                                          F.DialogResult = Answer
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

    ' Mono's message box keeps its text in the private field msgbox_text.
    Private Function BoxText(ByVal F As Form) As String
        Return CStr(F.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(F))
    End Function

End Module

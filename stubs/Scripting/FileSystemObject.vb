' Stand-in for Windows' scripting runtime (Scripting.FileSystemObject), which CreateObject can't
' reach here: only the members WinSoft.COMMPrint calls, writing the named file (or port).
Namespace Global.Scripting

    Public Class FileSystemObject
        Public Function CreateTextFile(ByVal FileName As String, Optional ByVal Overwrite As Boolean = True) As TextStream
            Return New TextStream(New System.IO.StreamWriter(FileName, Not Overwrite, System.Text.Encoding.GetEncoding(System.Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)))
        End Function
    End Class

    Public Class TextStream
        Private Writer As System.IO.StreamWriter

        Friend Sub New(ByVal Writer As System.IO.StreamWriter)
            Me.Writer = Writer
        End Sub

        Public Sub Write(ByVal Text As String)
            Writer.Write(Text)
        End Sub

        Public Sub Close()
            Writer.Close()
        End Sub
    End Class

End Namespace

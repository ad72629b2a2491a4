' Plain stand-in for Windows' calc.exe and notepad.exe, started by the program's 常用工具 menu:
' an empty window titled with the name it was started under.
Imports System.Windows.Forms

Module Tool
    Sub Main()
        Application.Run(New Form With {.Text = IO.Path.GetFileName(Environment.GetCommandLineArgs()(0)) & " (stand-in)"})
    End Sub
End Module

' Stand-in for the Windows shell that opens a document with its program (built off Windows only):
' under Mono, Process.Start on a document fails with "Access denied", so this hands it to xdg-open.
Namespace Global.System.Diagnostics

    Public Class Process
        Public Shared Sub Start(ByVal fileName As String)
            Shell("xdg-open """ & fileName.Replace("\", "/") & """", AppWinStyle.NormalFocus)
        End Sub
    End Class
End Namespace

' Stand-in for Windows' WScript.Shell COM object, which Mono doesn't have: Mono's CreateObject
' makes this class from its ProgId. Only Run, the one member StopClope calls.
Imports System.Diagnostics
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WshShell

    ''' <summary>
    ''' Hands the command, such as a web address, to the desktop's opener, xdg-open, as Windows'
    ''' shell hands it to the default program. (Mono's own shell execute fails to reach xdg-open
    ''' with an address here, so it is started directly.)
    ''' </summary>
    Public Sub Run(ByVal command As String)
        Process.Start(New ProcessStartInfo("xdg-open", """" & command & """") With {.UseShellExecute = False})
    End Sub

End Class

' Stand-in for the COM object WScript.Network (Windows Script Host), which DorbeRix's Module1.Chon_MayIn makes with
' CreateObject("WScript.Network") to switch the default printer. SetDefaultPrinter sets the CUPS default printer with
' "lpoptions -d" and, like the COM object, fails for a printer that doesn't exist.
Imports System.Diagnostics
Imports System.Runtime.InteropServices

<ProgId("WScript.Network")>
Public Class WshNetwork

    Public Sub SetDefaultPrinter(ByVal Name As String)
        Dim Info As New ProcessStartInfo("lpoptions", "-d """ & Name & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using P = Process.Start(Info)
            Dim Errors = P.StandardError.ReadToEnd()
            P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            If P.ExitCode <> 0 Then Throw New COMException("SetDefaultPrinter: " & Errors.Trim())
        End Using
    End Sub

End Class

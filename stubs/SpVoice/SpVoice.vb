' Stand-in for the Windows speech voice that CreateObject("sapi.spvoice") makes: there is no COM
' here, so this class carries its ProgId. It speaks with Debian's espeak-ng, into the WAV file that
' the environment variable SPVOICE_WAV names where it is set, and returns when the speech ends.
<System.Runtime.InteropServices.ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Public Sub Speak(ByVal Text As String)
        Dim espeak As New System.Diagnostics.ProcessStartInfo("espeak-ng", "--stdin")
        Dim wav As String = System.Environment.GetEnvironmentVariable("SPVOICE_WAV")
        If wav <> "" Then espeak.Arguments = "--stdin -w """ & wav & """"
        espeak.UseShellExecute = False
        espeak.RedirectStandardInput = True
        Using speech As System.Diagnostics.Process = System.Diagnostics.Process.Start(espeak)
            speech.StandardInput.Write(Text)
            speech.StandardInput.Close()
            speech.WaitForExit()
        End Using
    End Sub
End Class

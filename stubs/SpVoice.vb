' Stand-in for the Windows speech engine (SAPI, ProgId "SAPI.SpVoice"), which this machine lacks:
' it hands the text on to Debian's espeak-ng with an Italian voice.
<ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Private Const SVSFPurgeBeforeSpeak As Integer = 2

    Private Parla As Process

    ''' <summary>
    ''' Starts espeak-ng on Text without waiting for it; with the purge flag the voice started
    ''' before is ended first. An empty text only stops.
    ''' </summary>
    Public Sub Speak(ByVal Text As String, ByVal Flags As Integer)
        If (Flags And SVSFPurgeBeforeSpeak) <> 0 AndAlso Parla IsNot Nothing AndAlso Not Parla.HasExited Then Parla.Kill()
        If Text = "" Then Exit Sub
        Dim Avvio As New ProcessStartInfo("espeak-ng", "-v it --stdin")
        Avvio.UseShellExecute = False
        Avvio.RedirectStandardInput = True
        Parla = Process.Start(Avvio)
        Parla.StandardInput.Write(Text)
        Parla.StandardInput.Close()
    End Sub
End Class

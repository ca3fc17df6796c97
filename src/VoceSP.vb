''' <summary>
''' The voice that reads numbers and results aloud: the speech engine with ProgId "SAPI.SpVoice".
''' </summary>
Module VoceSP
    Private Const SVSFlagsAsync As Integer = 1
    Private Const SVSFPurgeBeforeSpeak As Integer = 2

    Private Voce As Object

    Sub InitVoce()
        Voce = CreateObject("SAPI.SpVoice")
    End Sub

    ''' <summary>
    ''' Speaks t at once, without waiting for the end, cutting off what the voice was still saying.
    ''' </summary>
    Sub SenzaEco(ByVal t As String)
        Voce.Speak(t, SVSFlagsAsync Or SVSFPurgeBeforeSpeak)
    End Sub

    Sub FermaVoce()
        Voce.Speak("", SVSFPurgeBeforeSpeak)
    End Sub
End Module

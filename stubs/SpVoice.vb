' A plain stand-in for the Windows speech voice (SAPI.SpVoice), which has no COM or speech
' device on these machines. CreateObject("SAPI.SpVoice") finds it by its ProgId; Speak writes
' the text it is given as one line to standard output instead of saying it.
<ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Public Sub Speak(text As String)
        Console.WriteLine(text)
    End Sub
End Class

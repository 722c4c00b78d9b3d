' Stand-in for the Windows SAPI 5 speech library (SpeechLib, a COM reference on Windows):
' there is no COM here, so SpVoice speaks through Debian's espeak-ng.

Public Interface ISpeechVoice
    Sub Speak(ByVal Text As String)
End Interface

Public Class SpVoice
    Implements ISpeechVoice

    ' Waits for espeak-ng to end, as SAPI's Speak does by default.
    Public Sub Speak(ByVal Text As String) Implements ISpeechVoice.Speak
        Dim startInfo As New ProcessStartInfo("espeak-ng", """" & Text & """")
        startInfo.UseShellExecute = False
        Process.Start(startInfo).WaitForExit()
    End Sub
End Class

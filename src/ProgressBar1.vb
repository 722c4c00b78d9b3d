' Moves a progress bar up one step every tenth of a second, speaks the percentage aloud at 25, 50
' and 75, and at 100 stops the timer, confirms completion and hides the form.
Imports SpeechLib
Public Class ProgressBar1

    Dim voice As ISpeechVoice

    Private Sub ProgressBar1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 100
        Timer1.Enabled = True
        voice = New SpVoice
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' At a 100 ms interval, reaching 100 takes about ten seconds.
        FutureProgressBar1.Progress += 1
        Label1.Text = FutureProgressBar1.Progress & " % Complete"

        If FutureProgressBar1.Progress = 25 Then
            ' Speak runs synchronously by default, so the tick pauses until the phrase finishes.
            voice.Speak(FutureProgressBar1.Progress & " % complete")

        End If

        If FutureProgressBar1.Progress = 50 Then
            voice.Speak(FutureProgressBar1.Progress & " % complete")
        End If

        If FutureProgressBar1.Progress = 75 Then
            voice.Speak(FutureProgressBar1.Progress & " % complete")
        End If

        If FutureProgressBar1.Progress = 100 Then

            voice.Speak(" Image Sucessfully Converted")

        End If

        If FutureProgressBar1.Progress = 100 Then
            ' Disabled before the modal message box, whose message loop would otherwise keep
            ' firing ticks and push the progress past 100.
            Timer1.Enabled = False
            MsgBox("Image Sucessfully Converted")
            Me.Hide()

        End If
    End Sub
End Class

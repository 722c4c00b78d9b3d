''' <summary>
''' Two tests: one runs the ProgressBar1 form to completion while a timer closes the message box,
''' then checks its final state; the other draws a FutureProgressBar to a bitmap and checks which
''' pixels are filled.
''' </summary>
Public Class ImagesConverterTests

    <Fact>
    Public Sub ProgressBar1RunsToTheEndAndHides()
        Dim form As New ProgressBar1()
        ' Answers the message box that the form shows at 100.
        Dim answer As New Timer() With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    ' Any open form other than the one under test is treated as
                                    ' the box; if none is open yet, the tick does nothing and
                                    ' tries again 200 ms later.
                                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                    If box IsNot Nothing Then box.Close()
                                End Sub
        answer.Start()
        ' ShowDialog blocks until the form hides, and the timer ticks while it waits.
        form.ShowDialog()
        answer.Stop()

        Assert.Equal(100.0R, form.FutureProgressBar1.Progress)
        Assert.Equal("100 % Complete", form.Label1.Text)
        Assert.False(form.Timer1.Enabled)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub FutureProgressBarFillsItsProgressWithTheGradient()
        Dim bar As New FutureProgressBar() With {.Size = New Size(100, 20), .BackColor = Color.White,
            .Color1 = Color.Blue, .Color2 = Color.Red, .Maximum = 100, .Progress = 50}
        Using bitmap As New Bitmap(100, 20)
            bar.DrawToBitmap(bitmap, New Rectangle(0, 0, 100, 20))
            Dim leftEdge As Color = bitmap.GetPixel(1, 10)
            Assert.True(leftEdge.B > 200 AndAlso leftEdge.R < 50, "left edge: " & leftEdge.ToString())
            Assert.NotEqual(Color.White.ToArgb(), bitmap.GetPixel(45, 10).ToArgb())
            ' The fill width is CInt(100 * 50 / 100) = 50 pixels, covering x 0 to 49, so x = 55
            ' shows the white BackColor.
            Assert.Equal(Color.White.ToArgb(), bitmap.GetPixel(55, 10).ToArgb())
            Assert.Equal(Color.White.ToArgb(), bitmap.GetPixel(98, 10).ToArgb())
        End Using
    End Sub
End Class

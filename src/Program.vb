''' <summary>
''' Opens the ProgressBar1 form modally; Main returns once that form closes.
''' </summary>
Module Program
    Sub Main()
        My.Forms.ProgressBar1.ShowDialog()
    End Sub
End Module

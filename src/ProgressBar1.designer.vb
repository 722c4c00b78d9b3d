<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressBar1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FutureProgressBar1 = New Images_Converter.FutureProgressBar()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(140, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'FutureProgressBar1
        '
        Me.FutureProgressBar1.Color1 = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.FutureProgressBar1.Color2 = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FutureProgressBar1.Current = 0.0R
        Me.FutureProgressBar1.Location = New System.Drawing.Point(12, 11)
        Me.FutureProgressBar1.Maximum = 100.0R
        Me.FutureProgressBar1.Name = "FutureProgressBar1"
        Me.FutureProgressBar1.Progress = 0.0R
        Me.FutureProgressBar1.Size = New System.Drawing.Size(304, 20)
        Me.FutureProgressBar1.TabIndex = 2
        Me.FutureProgressBar1.Text = "FutureProgressBar1"
        Me.FutureProgressBar1.Value = Nothing
        '
        'ProgressBar1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(328, 51)
        Me.Controls.Add(Me.FutureProgressBar1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ProgressBar1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProgressBar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FutureProgressBar1 As Images_Converter.FutureProgressBar
End Class

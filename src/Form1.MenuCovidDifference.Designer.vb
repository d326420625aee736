Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents BackgroundColorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisclaimerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label29 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents lblCovidMultiple As Label
    Friend WithEvents lblCovidTotal As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents lblTotal15 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents lblLowTotal15 As Label
    Friend WithEvents lblHighTotal15 As Label
    Friend WithEvents lblChange15 As Label
End Class

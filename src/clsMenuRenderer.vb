''' <summary>
''' The renderer that Form1 gives its menu strip.
''' </summary>
Public Class clsMenuRenderer
    Inherits ToolStripProfessionalRenderer

End Class

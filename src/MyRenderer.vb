''' <summary>
''' Renders Main's menu strip.
''' </summary>
Public Class MyRenderer
    Inherits ToolStripProfessionalRenderer

End Class

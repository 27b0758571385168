''' <summary>
''' The Copy button. Its look is set by the designer: FlatStyle, FlatAppearance, BackgroundImage and ForeColor.
''' </summary>
Public Class SkyButton
    Inherits Button

End Class

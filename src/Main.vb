''' <summary>
''' Keeps one ARGB colour in four integer fields, shows it as a swatch and a hex string, and lets
''' each channel be edited by a track bar or a numeric box. Each ValueChanged handler stores the new
''' value, copies it to its twin control, then redraws through ChangeColor. Setting the twin raises
''' the twin's handler, which writes the same value back; the echo stops there because setting an
''' unchanged Value raises no further event.
''' </summary>
Public Class Main
 ''' <summary>
 ''' The fields start as opaque black, and Main_Load copies them into every control.
 ''' </summary>
 Dim Alpha As Integer = 255
Dim Red As Integer = 0
Dim Green As Integer = 0
Dim Blue As Integer = 0
    Public Sub New()
        InitializeComponent()
    End Sub


    Private Sub Main_Load(sender As Object, e As EventArgs) Handles Me.Load
        MenuStrip1.Renderer = New MyRenderer()
        'Background comp
        PictureBox1.BackColor = Color.FromArgb(Alpha, Red, Green, Blue)
        AlphaNum.Value = Alpha
        RedNum.Value = Red
        GreenNum.Value = Green
        BlueNum.Value = Blue
        AlphaTrack.Value = Alpha
        RedTrack.Value = Red
        GreenTrack.Value = Green
        BlueTrack.Value = Blue
        ' ToHtml drops alpha, so Alpha 128 with Red 255 still shows "#FF0000".
        HexCode.Text = ColorTranslator.ToHtml(PictureBox1.BackColor)
    End Sub


    ''' <summary>
    ''' Each handler calls this last, after its field and twin control are set.
    ''' </summary>
    Private Sub ChangeColor()
 PictureBox1.BackColor = Color.FromArgb(Alpha, Red, Green, Blue)
        HexCode.Text = ColorTranslator.ToHtml(PictureBox1.BackColor)
    End Sub


    Private Sub Hex_Click(sender As Object, e As EventArgs) Handles SkyButton1.Click
 ' Copy works on the selection, so the hex string is selected to place it on the clipboard.
 TextBox1.Text = HexCode.Text
        TextBox1.SelectAll()
        TextBox1.Copy()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub


    Private Sub AlphaTrack_ValueChanged(sender As Object, e As EventArgs) Handles AlphaTrack.ValueChanged
        'Alpha / opacity.
        Alpha = AlphaTrack.Value
        AlphaNum.Value = Alpha
        ChangeColor()
    End Sub

    Private Sub RedTrack_ValueChanged(sender As Object, e As EventArgs) Handles RedTrack.ValueChanged
        Red = RedTrack.Value
        RedNum.Value = Red
        ChangeColor()
    End Sub

    Private Sub GreenTrack_ValueChanged(sender As Object, e As EventArgs) Handles GreenTrack.ValueChanged
        Green = GreenTrack.Value
        GreenNum.Value = Green
        ChangeColor()
    End Sub

    Private Sub BlueTrack_ValueChanged(sender As Object, e As EventArgs) Handles BlueTrack.ValueChanged
        Blue = BlueTrack.Value
        BlueNum.Value = Blue
        ChangeColor()
    End Sub


    Private Sub AlphaNum_ValueChanged(sender As Object, e As EventArgs) Handles AlphaNum.ValueChanged
        ' NumericUpDown.Value is a Decimal, so it is converted before reaching the integer field
        ' and track bar.
        Alpha = Convert.ToInt32(AlphaNum.Value)
        AlphaTrack.Value = Alpha
        ChangeColor()
    End Sub

    Private Sub RedNum_ValueChanged(sender As Object, e As EventArgs) Handles RedNum.ValueChanged
        Red = Convert.ToInt32(RedNum.Value)
        RedTrack.Value = Red
        ChangeColor()
    End Sub

    Private Sub GreenNum_ValueChanged(sender As Object, e As EventArgs) Handles GreenNum.ValueChanged
        Green = Convert.ToInt32(GreenNum.Value)
        GreenTrack.Value = Green
        ChangeColor()
    End Sub

    Private Sub BlueNum_ValueChanged(sender As Object, e As EventArgs) Handles BlueNum.ValueChanged
        Blue = Convert.ToInt32(BlueNum.Value)
        BlueTrack.Value = Blue
        ChangeColor()
    End Sub

End Class

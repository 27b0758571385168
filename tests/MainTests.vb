''' <summary>
''' Drives a live Main form through its named controls to check that each color channel's slider and
''' number box stay in step with each other, with the preview box's color and with the hex code
''' label. Each test gets its own instance of this class, so the form is shown fresh in the
''' constructor and disposed afterwards, and no slider values carry over between tests.
''' </summary>
Public Class MainTests
    Implements IDisposable

    Private ReadOnly Form As New ColorWheel.Main()

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Form.Controls(name) searches only the form's direct children, so any control these tests
        ' use must sit on the form itself, not inside a container.
        Return CType(Form.Controls(name), T)
    End Function

    Private ReadOnly Property Preview As Color
        Get
            Return Find(Of PictureBox)("PictureBox1").BackColor
        End Get
    End Property

    Private ReadOnly Property HexCode As String
        Get
            Return Find(Of Label)("HexCode").Text
        End Get
    End Property

    <Fact>
    Public Sub OpensOnOpaqueBlack()
        Assert.Equal(Color.Black.ToArgb(), Preview.ToArgb())
        ' The hex code leaves out alpha, so opaque black reads as six digits.
        Assert.Equal("#000000", HexCode)
        For Each pair In {("Alpha", 255), ("Red", 0), ("Green", 0), ("Blue", 0)}
            Assert.Equal(pair.Item2, Find(Of TrackBar)(pair.Item1 & "Track").Value)
            Assert.Equal(pair.Item2, Find(Of NumericUpDown)(pair.Item1 & "Num").Value)
        Next
    End Sub

    <Fact>
    Public Sub SliderSetsNumberBoxPreviewAndHexCode()
        Find(Of TrackBar)("RedTrack").Value = 200
        Assert.Equal(200D, Find(Of NumericUpDown)("RedNum").Value)
        Assert.Equal(Color.FromArgb(255, 200, 0, 0), Preview)
        ' 200 is C8 in hex, and green and blue stay at 00.
        Assert.Equal("#C80000", HexCode)
    End Sub

    <Fact>
    Public Sub NumberBoxSetsSliderPreviewAndHexCode()
        Find(Of NumericUpDown)("GreenNum").Value = 100
        Assert.Equal(100, Find(Of TrackBar)("GreenTrack").Value)
        Assert.Equal(Color.FromArgb(255, 0, 100, 0), Preview)
        Assert.Equal("#006400", HexCode)
    End Sub

    <Fact>
    Public Sub CopyPutsHexCodeOnClipboard()
        Find(Of TrackBar)("BlueTrack").Value = 255
        Find(Of Button)("SkyButton1").PerformClick()
        Assert.Equal("#0000FF", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub HelpAboutOpensAboutWindow()
        Dim menu = Find(Of MenuStrip)("MenuStrip1")
        ' Clicks the first entry in the drop-down of the menu strip's first top-level item.
        CType(menu.Items(0), ToolStripMenuItem).DropDownItems(0).PerformClick()
        Dim about = Application.OpenForms("About")
        Assert.NotNull(about)
        Assert.True(about.Visible)
        about.Close()
        ' Closing the About window must leave the main form open.
        Assert.True(Form.Visible)
    End Sub

    <Fact>
    Public Sub AlphaShowsInPreviewButNotInHexCode()
        Find(Of TrackBar)("RedTrack").Value = 255
        Find(Of TrackBar)("AlphaTrack").Value = 128
        Assert.Equal(Color.FromArgb(128, 255, 0, 0), Preview)
        ' Alpha 128 shows in the preview's ARGB, but the hex code still carries only red, green
        ' and blue.
        Assert.Equal("#FF0000", HexCode)
    End Sub

    <Fact>
    Public Sub NumberTypedPast255EndsAt255()
        Dim red = Find(Of NumericUpDown)("RedNum")
        'Typed key by key into the box's edit field, as a user does; reading Value then validates the text.
        For Each typed In {"3", "30", "300"}
            red.Controls(1).Text = typed
        Next
        ' Reading Value clamps 300 to the box's maximum, and the change also reaches the slider
        ' and the preview.
        Assert.Equal(255D, red.Value)
        Assert.Equal(255, Find(Of TrackBar)("RedTrack").Value)
        Assert.Equal(Color.FromArgb(255, 255, 0, 0), Preview)
    End Sub

End Class

''' <summary>
''' Editing the chosen scheme: grid, swatch and color dialog, transparency, the 3D/2D target, About.
''' </summary>
Public Class EditingTests
    Implements IDisposable

    ''' <summary>
    ''' Set once in the constructor and disposed in Dispose, so every test starts from a fresh
    ''' window over freshly written schemes.
    ''' </summary>
    Private ReadOnly editor As Editor

    ''' <summary>
    ''' Starts with scheme 3 of version 10.0 chosen.
    ''' </summary>
    Public Sub New()
        ' The registry must be rewritten before the Editor is created, because the window reads
        ' the schemes as soon as it is shown.
        WriteSchemes()
        editor = New Editor
        ' The version has to be chosen first, since the scheme list only holds the labels of the
        ' chosen version's schemes.
        editor.ChooseVersion("RegistryVersion10.0")
        editor.ChooseScheme("System(3) - Forest")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        editor.Dispose()
    End Sub

    Private ReadOnly Property Swatch As PictureBox
        Get
            Return editor.Find(Of PictureBox)("pbColor")
        End Get
    End Property

    Private ReadOnly Property Alpha As TrackBar
        Get
            Return editor.Find(Of TrackBar)("trkAlpha")
        End Get
    End Property

    Private ReadOnly Property Preview As Color
        Get
            Return editor.Find(Of Panel)("pnlBackground").BackColor
        End Get
    End Property

    <Fact>
    Public Sub ChoosingASchemeShowsItsValuesAndPreviewsItsScreenColor()
        ' The registry key "Night Shift" is listed as "night shift"; its "0,0,0.2,1" shows as (0,
        ' 0, 51) because 0.2 × 255 = 51.
        editor.ChooseScheme("night shift")
        Assert.Equal(Color.FromArgb(0, 0, 51), editor.Cell("rowcolScreenColor").BackColor)
        Assert.Equal(Color.FromArgb(0, 0, 51), Preview)

        editor.ChooseScheme("System(3) - Forest")
        ' "1,0.5,0,1" is expected as 255, 128, 0 because 0.5 × 255 = 127.5 comes out as 128; the
        ' stored alpha of 1 gives 255.
        Assert.Equal(Color.FromArgb(255, 255, 128, 0), editor.Cell("rowcolScreenColor").BackColor)
        ' An alpha fraction of 0.2 becomes 51, the value the alpha slider is expected to show when
        ' this row is focused.
        Assert.Equal(Color.FromArgb(51, 0, 255, 0), editor.Cell("rowcolHighlightColor").BackColor)
        Assert.Equal(2D, CType(editor.Cell("rowcol3DThinLine"), NumericUpDown).Value)
        Assert.Equal("C:\Textures\sky.dds", editor.Cell("rowcolEnvironmentTexturePath").Text)
        Assert.Equal(Color.FromArgb(255, 255, 128, 0), Preview)
    End Sub

    <Fact>
    Public Sub EditTargetShowsOneGroupAndPreviewsItsScreenColor()
        editor.Find(Of RadioButton)("rad2DDocument").Checked = True
        ' Settle lets the window handle the change before the assertions, and rethrows any failure
        ' of a dialog's answer.
        editor.Settle()
        Assert.True(editor.Cell("rowcol2DScreenColor").Visible)
        Assert.False(editor.Cell("Document3D").Visible)
        Assert.False(editor.Cell("rowcolScreenColor").Visible)
        ' With the 2D target chosen, the preview follows 2DScreenColor "0,0,1,1" rather than
        ' ScreenColor.
        Assert.Equal(Color.FromArgb(0, 0, 255), Preview)

        editor.Find(Of RadioButton)("rad3DDocument").Checked = True
        editor.Settle()
        Assert.False(editor.Cell("Document2D").Visible)
        Assert.True(editor.Cell("rowcolScreenColor").Visible)
        Assert.Equal(Color.FromArgb(255, 255, 128, 0), Preview)
    End Sub

    <Fact>
    Public Sub FocusingAColorRowShowsItAndTheColorDialogWritesIt()
        editor.FocusRow("rowcolHighlightColor")
        Assert.True(Swatch.Enabled)
        Assert.Equal(Color.FromArgb(51, 0, 255, 0), Swatch.BackColor)
        Assert.Equal(51, Alpha.Value)

        Dim picked As New List(Of Color)
        ' The color dialog picks only red, green and blue, so the cell is expected to keep the
        ' row's alpha of 51 from before.
        editor.Click(Swatch, PickColor(10, picked))
        Dim chosen As Color = Color.FromArgb(51, picked.Single())
        Assert.Equal(chosen, editor.Cell("rowcolHighlightColor").BackColor)

        editor.Click(editor.Find(Of Button)("cmdWrite"))
        ' Each channel is written as a Single fraction, and alpha 51 goes back as 51 / 255 = 0.2.
        Assert.Equal(String.Join(",", {chosen.R / 255, chosen.G / 255, chosen.B / 255}.Select(Function(c) CSng(c).ToString())) & ",0.2",
                     ReadValue("RegistryVersion10.0", "3", "HighlightColor"))
    End Sub

    <Fact>
    Public Sub FocusingATextRowDisablesTheColorEditor()
        editor.FocusRow("rowcolHighlightColor")
        editor.FocusRow("rowcolEnvironmentTexturePath")
        Assert.False(Swatch.Enabled)
        Assert.False(Alpha.Enabled)
        ' After a text row is focused, the swatch is expected to show transparent black and the
        ' slider to sit at 0.
        Assert.Equal(Color.FromArgb(0, 0, 0, 0), Swatch.BackColor)
        Assert.Equal(0, Alpha.Value)
    End Sub

    <Fact>
    Public Sub TheAlphaSliderChangesTheSwatchAndReleasingTheMouseWritesIt()
        editor.FocusRow("rowcolHighlightColor")
        Alpha.Value = 200
        ' Setting TrackBar.Value does not raise Scroll, so the drag is reproduced by calling
        ' OnScroll directly; only the swatch changes at this point.
        Raise(Alpha, "OnScroll", EventArgs.Empty)
        Assert.Equal(Color.FromArgb(200, 0, 255, 0), Swatch.BackColor)
        Assert.Equal(Color.FromArgb(51, 0, 255, 0), editor.Cell("rowcolHighlightColor").BackColor)

        ' The cell takes the new alpha only when the mouse is released.
        Raise(Alpha, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(Color.FromArgb(200, 0, 255, 0), editor.Cell("rowcolHighlightColor").BackColor)
    End Sub

    <Fact>
    Public Sub LineWeightsAndTheTexturePathAreEditedInTheGrid()
        Dim thinLine As NumericUpDown = CType(editor.Cell("rowcol3DThinLine"), NumericUpDown)
        Assert.Equal(0D, thinLine.Minimum)
        Assert.Equal(10D, thinLine.Maximum)
        ' 7 lies inside the 0 to 10 range asserted above, so the control accepts it without
        ' clamping.
        thinLine.Value = 7
        editor.Cell("rowcolEnvironmentTexturePath").Text = "D:\night.dds"
        editor.Click(editor.Find(Of Button)("cmdWrite"))
        Assert.Equal(7, ReadValue("RegistryVersion10.0", "3", "3DThinLine"))
        Assert.Equal("D:\night.dds", ReadValue("RegistryVersion10.0", "3", "EnvironmentTexturePath"))
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxThatDoneCloses()
        Dim shown As Form = Nothing
        editor.Click(editor.Menu("Help", "About"),
            Sub(about)
                shown = about
                ' Done is clicked from inside the about box's own message loop, so once Click
                ' returns the box is already hidden.
                ClickButton(about, "Done")
            End Sub)
        Assert.IsType(Of FAbout)(shown)
        Assert.False(shown.Visible)
    End Sub

End Class

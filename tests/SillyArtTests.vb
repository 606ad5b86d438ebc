Imports System.Drawing.Imaging

' Drives FormMain and artForm as the program joins them: FormMain's Load paints artForm beside it.
' The painting's default dimensions are frame 20, line 4 and field 20 by 20, in red 0, white 1
' and blue space cells.
Public Class SillyArtTests
    Implements IDisposable

    ''' <summary>
    ''' The program's default form instances; each property creates its form on first access.
    ''' </summary>
    Private ReadOnly forms As Global.sillyart.My.MyProject.MyForms = Global.sillyart.My.MyProject.Forms
    Private ReadOnly main As FormMain

    Public Sub New()
        ' fullscreen is shared state that a test may leave True, so it is cleared before Show runs
        ' FormMain's Load.
        fullscreen = False
        main = forms.FormMain
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default instance to Nothing disposes it, so the next test builds fresh forms
        ' instead of inheriting their state.
        forms.FormMain = Nothing
        forms.artForm = Nothing
    End Sub

    Private Function Painting() As Bitmap
        ' Lets pending messages, including a repaint a change just asked for, run before the
        ' capture.
        Application.DoEvents()
        Dim bmp As New Bitmap(forms.artForm.ClientSize.Width, forms.artForm.ClientSize.Height)
        forms.artForm.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        Return bmp
    End Function

    ' Reads 8 cells from column c and row r, down the column or along the row, as 0, 1 or 2.
    Private Function ReadBits(ByVal bmp As Bitmap, ByVal c As Integer, ByVal r As Integer, ByVal alongRow As Boolean) As String
        Dim bits As String = ""
        For i As Integer = 0 To 7
            Dim x As Integer = If(alongRow, c + i, c)
            Dim y As Integer = If(alongRow, r, r + i)
            Dim argb As Integer = bmp.GetPixel(20 + x * 4 + (x - 1) * 20 + 10, 20 + y * 4 + (y - 1) * 20 + 10).ToArgb()
            bits &= If(argb = Color.Red.ToArgb(), "0", If(argb = Color.White.ToArgb(), "1", If(argb = Color.Blue.ToArgb(), "2", "?")))
        Next
        Return bits
    End Function

    <Fact>
    Public Sub Start_PaintsTheDefaultTextBesideFormMain()
        Dim bmp As Bitmap = Painting()
        Assert.Equal(New Point(20, 20), main.Location)
        Assert.Equal(New Point(270, 20), forms.artForm.Location)
        ' Twelve characters make 12 columns with 13 lines around them: 40+240+52 = 332 wide and
        ' 40+160+36 = 236 high.
        Assert.Equal(New Size(2 * 20 + 12 * 20 + 13 * 4, 2 * 20 + 8 * 20 + 9 * 4), bmp.Size)
        ' Each character becomes a column of its 8 bits, high bit on top: S is 0x53, 01010011.
        Assert.Equal("01010011", ReadBits(bmp, 1, 1, False))   ' S
        Assert.Equal("22222222", ReadBits(bmp, 9, 1, False))   ' space
        Assert.Equal("00110000", ReadBits(bmp, 12, 1, False))  ' 0
        ' (5,5) lies inside the 20-pixel frame, and (21,21) inside the first line band at 20 to
        ' 23.
        Assert.Equal(Color.Green.ToArgb(), bmp.GetPixel(5, 5).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(21, 21).ToArgb())
    End Sub

    <Fact>
    Public Sub Typing_RepaintsEachCharacter()
        main.TextBox1.Text = "Hi"
        Dim bmp As Bitmap = Painting()
        ' Two characters: 40 for the frame, 2 fields of 20 and 3 lines of 4 make 92.
        Assert.Equal(2 * 20 + 2 * 20 + 3 * 4, bmp.Width)
        Assert.Equal("01001000", ReadBits(bmp, 1, 1, False))
        Assert.Equal("01101001", ReadBits(bmp, 2, 1, False))
    End Sub

    <Fact>
    Public Sub Clear_LeavesTheFrameAlone()
        main.clearButton.PerformClick()
        Dim bmp As Bitmap = Painting()
        Assert.Equal("", main.TextBox1.Text)
        ' With no columns, one line still sits between the frames, making 44 wide, and x 22 falls
        ' in it.
        Assert.Equal(2 * 20 + 4, bmp.Width)
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(22, 100).ToArgb())
    End Sub

    <Fact>
    Public Sub ColorPanel_TakesTheChosenColor()
        main.ColorDialog1.Color = Color.Yellow
        ' Armed before the click, because the click's dialog blocks until the timer answers it
        ' with OK, keeping the preset yellow.
        AnswerTheNextDialog()
        InvokeEvent(main.colorframePanel, "OnClick")
        Assert.Equal(Color.Yellow.ToArgb(), main.colorframePanel.BackColor.ToArgb())
        Assert.Equal(Color.Yellow.ToArgb(), Painting().GetPixel(5, 5).ToArgb())
    End Sub

    <Fact>
    Public Sub TrackBar_ResizesThePaintingAndShowsItsValue()
        main.widthTrackBar.Value = 30
        Assert.Equal("30", main.widthValue.Text)
        Assert.Equal(2 * 20 + 12 * 30 + 13 * 4, Painting().Width)
    End Sub

    <Fact>
    Public Sub Vertical_PaintsOneRowACharacter()
        main.verticalRadioButton.Checked = True
        Dim bmp As Bitmap = Painting()
        ' Vertical mode swaps the axes, so the default size turns to 236 by 332 and the bits run
        ' along rows 1 and 9.
        Assert.Equal(New Size(2 * 20 + 8 * 20 + 9 * 4, 2 * 20 + 12 * 20 + 13 * 4), bmp.Size)
        Assert.Equal("01010011", ReadBits(bmp, 1, 1, True))
        Assert.Equal("22222222", ReadBits(bmp, 1, 9, True))
    End Sub

    <Fact>
    Public Sub ZeroOneColors_PaintsASpaceByItsBits()
        main.hidespaceRadioButton.Checked = True
        ' The space, 0x20, is now painted by its bits like any other character rather than as blue
        ' cells.
        Assert.Equal("00100000", ReadBits(Painting(), 9, 1, False))
    End Sub

    <Fact>
    Public Sub Shrink_DividesEveryDimensionByOneWholeFactorToFitTheScreen()
        SetAPictureBiggerThanTheScreen()
        main.scaledown()
        ' 5444 / 1280 gives the factor 5.
        Assert.Equal({4, 1, 10, 10}, {framewidth, linewidth, fieldwidth, fieldheight})
        Assert.Equal(2 * 4 + 100 * 10 + 101 * 1, paintwidth)
        Assert.True(paintwidth <= screenwidth AndAlso paintheight <= screenheight)
        Assert.Equal(4, framehorz)
    End Sub

    <Fact>
    Public Sub FullScreen_KeepsAPictureThatWasNotShrunkAndAnEmptyOne()
        ' The shrink prompt declined: the factor stays 1 and the picture is centred, cut at both sides.
        SetAPictureBiggerThanTheScreen()
        main.scaleup()
        Assert.Equal({20, 4, 50, 50}, {framewidth, linewidth, fieldwidth, fieldheight})
        ' Centring a too-wide picture gives a negative offset: 20 + (1280-5444)\2 = 20 - 2082 =
        ' -2062, cutting 2082 pixels from each side.
        Assert.Equal(20 + (1280 - 5444) \ 2, framehorz)

        ' No text, no lines and no frame: nothing to scale.
        getscreen()
        main.clearButton.PerformClick()
        main.linewidthTrackBar.Value = 0
        main.framewidthTrackBar.Value = 0
        main.fullscreenButton.PerformClick()
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Size, Painting().Size)
    End Sub

    <Fact>
    Public Sub FullScreen_ScalesUpByAWholeFactorCentredAndTheMenuItemReturns()
        main.fullscreenButton.PerformClick()
        Dim screenArea As Rectangle = Screen.PrimaryScreen.WorkingArea
        Dim bmp As Bitmap = Painting()
        Assert.Equal(Point.Empty, forms.artForm.Location)
        Assert.Equal(screenArea.Size, bmp.Size)
        ' The factor is the smaller whole ratio to 332 by 236: a 1920 by 1040 working area gives
        ' min(5, 4) = 4 and fieldwidth 80.
        Dim factor As Integer = Math.Min(screenArea.Width \ 332, screenArea.Height \ 236)
        Assert.Equal(20 * factor, fieldwidth)
        ' The grid, lines included, lies as far from the left edge as from the right.
        Dim y As Integer = screenArea.Height \ 2
        Dim left As Integer = 0
        While bmp.GetPixel(left, y).ToArgb() = Color.Green.ToArgb() : left += 1 : End While
        Dim right As Integer = 0
        While bmp.GetPixel(bmp.Width - 1 - right, y).ToArgb() = Color.Green.ToArgb() : right += 1 : End While
        Assert.InRange(left - right, -1, 1)

        forms.artForm.fullscreenToolStripMenuItem.PerformClick()
        Assert.False(fullscreen)
        Assert.Equal(New Size(332, 236), Painting().Size)
    End Sub

    <Fact>
    Public Sub DoubleClick_TurnsFullScreenOnAndClosesIt()
        ' Kept because leaving full screen disposes this form; forms.artForm then hands out a new
        ' one at default size.
        Dim first As artForm = forms.artForm
        Painting()
        InvokeEvent(first, "OnDoubleClick")
        Assert.True(fullscreen)
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Size, Painting().Size)
        InvokeEvent(first, "OnDoubleClick")
        Assert.True(first.IsDisposed)
        Assert.Equal(New Size(332, 236), Painting().Size)
    End Sub

    <Fact>
    Public Sub Save_FormatFollowsTheFilterIndex()
        Dim dialog As SaveFileDialog = forms.artForm.SaveFileDialog1
        Dim formats As New List(Of ImageFormat)
        For index As Integer = 1 To 4
            dialog.FilterIndex = index
            formats.Add(forms.artForm.GetImageFormat())
        Next
        Assert.Equal({ImageFormat.Bmp, ImageFormat.Gif, ImageFormat.Jpeg, ImageFormat.Tiff}, formats)

        ' Alt+PrintScreen captures nothing here, so the clipboard holds no image: each Save says
        ' "No SillyArt to save".
        For Each save As ToolStripMenuItem In {main.SaveToolStripMenuItem, forms.artForm.SaveToolStripMenuItem, forms.artForm.SaveToolStripMenuItem1}
            ' One timer per click, since each Save's message box blocks PerformClick until
            ' answered.
            AnswerTheNextDialog()
            save.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub Freeware_OpensWithItsResourcesAndCloses()
        main.FreewareToolStripMenuItem.PerformClick()
        Dim freeware As FormFreeware = forms.FormFreeware
        Assert.True(freeware.Visible)
        Assert.Equal(New Size(154, 259), freeware.PictureBox1.Image.Size)
        Assert.NotEqual("", freeware.FreewareText.Text)
        Assert.NotNull(freeware.Icon)
        freeware.ButtonClose.PerformClick()
        Assert.True(freeware.IsDisposed)
    End Sub

    <Fact>
    Public Sub About_OpensAndCloses()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about As AboutSillyArt = forms.AboutSillyArt
        Assert.True(about.Visible)
        Assert.Equal("About SillyArt", about.Text)
        about.ButtonClose.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    ' 100 columns of 50 by 50, lines of 4 and a frame of 20: 5444 wide on a 1280 by 1024 screen.
    Private Shared Sub SetAPictureBiggerThanTheScreen()
        ' Writes the shared screen and layout fields directly, so scaling works against 1280 by
        ' 1024 whatever the real screen; height is 40+400+36 = 476.
        screenwidth = 1280 : screenheight = 1024
        numcols = 100 : numrows = 8
        framewidth = 20 : linewidth = 4 : fieldwidth = 50 : fieldheight = 50
        paintwidth = 2 * 20 + 100 * 50 + 101 * 4
        paintheight = 2 * 20 + 8 * 50 + 9 * 4
    End Sub

    ' Starts a timer that the next modal dialog's loop runs, which answers that dialog, the last
    ' form opened, with OK.
    Private Shared Sub AnswerTheNextDialog()
        ' A Windows Forms timer ticks on the message loop that ShowDialog keeps running; 200 ms
        ' gives the dialog time to open and become the last open form.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    ' Stopped first so it answers only one dialog; setting
                                    ' DialogResult on a modal form closes it and makes ShowDialog
                                    ' return OK.
                                    answer.Stop()
                                    Application.OpenForms(Application.OpenForms.Count - 1).DialogResult = DialogResult.OK
                                End Sub
        answer.Start()
    End Sub

    ' Raises a control's event as a click or a double click of the mouse does.
    Private Shared Sub InvokeEvent(ByVal target As Control, ByVal name As String)
        ' OnClick and OnDoubleClick are protected on Control, so reflection calls them with empty
        ' arguments, which runs the handlers attached to the event.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub
End Class

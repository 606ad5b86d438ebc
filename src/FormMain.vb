''' <summary>
''' Builds a grid picture from the typed text: each character becomes eight cells holding its bits.
''' The sizes, colors and layout chosen on this form are written into shared variables, and then
''' artForm is shown and refreshed. Most control events end in paintnew. It runs getuserdata to read
''' the controls and compute the pixel size, then makebinarytext to fill thecells, then scaledown or
''' scaleup when needed. The loaded flag keeps those events from painting until FormMain_Load has
''' copied the colors and read the screen size. Save and Copy capture artForm's window with an
''' Alt+Print Screen keystroke and then use the clipboard.
''' </summary>
Public Class FormMain
    ''' <summary>
    ''' Stays False until FormMain_Load finishes; the change handlers test it so events fired during
    ''' setup do not paint before the colors and screen size are set.
    ''' </summary>
    Public loaded As Boolean = False

    Private Sub clearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearButton.Click
        TextBox1.Text = ""
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Order matters: makebinarytext reads thetext, textlength and showspace set by getuserdata,
    ''' and both resize steps work on the sizes getuserdata computes. When both resize steps apply,
    ''' scaleup starts from the already shrunk sizes.
    ''' </summary>
    Public Sub paintnew()
        getuserdata()
        makebinarytext()
        ' The check uses the unscaled size, so the question is asked on every repaint while the
        ' picture stays too big; Cancel keeps the full size.
        If paintwidth > screenwidth Or paintheight > screenheight Then
            If MsgBox("Picture bigger than screen. Shrink it?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                scaledown()
            End If
        End If
        If fullscreen Then
            scaleup()
            artForm.Focus()
        End If
        artForm.Show()
        artForm.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the low eight bits of num from bit 7 down to bit 0, so 65 gives "01000001"; higher
    ''' bits are not included.
    ''' </summary>
    Private Function dectobin(ByVal num As Integer) As String
        Dim outstring As String = ""
        Dim expo As Integer
        For expo = 7 To 0 Step -1
            If num And (2 ^ expo) Then
                outstring = outstring & "1"
            Else
                outstring = outstring & "0"
            End If
        Next
        Return outstring
    End Function

    Private Sub color0Panel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles color0Panel.Click
        ' Cancel leaves the color and picture unchanged; on OK the panel shows the choice, the
        ' shared color receives it and the art is repainted.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            color0Panel.BackColor = ColorDialog1.Color
            color0 = color0Panel.BackColor
            paintnew()
        End If
    End Sub

    Private Sub color1Panel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles color1Panel.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            color1Panel.BackColor = ColorDialog1.Color
            color1 = color1Panel.BackColor
            paintnew()
        End If
    End Sub

    Private Sub colorspacePanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles colorspacePanel.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            colorspacePanel.BackColor = ColorDialog1.Color
            ' The space panel's color is stored in color2.
            color2 = colorspacePanel.BackColor
            paintnew()
        End If
    End Sub

    Private Sub colorlinePanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles colorlinePanel.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            colorlinePanel.BackColor = ColorDialog1.Color
            linecolor = colorlinePanel.BackColor
            paintnew()
        End If
    End Sub

    Private Sub colorframePanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles colorframePanel.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            colorframePanel.BackColor = ColorDialog1.Color
            framecolor = colorframePanel.BackColor
            paintnew()
        End If
    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The panels' designer colors are copied into the shared variables. getscreen runs before
        ' paintnew because paintnew and the scale routines compare against screenwidth and
        ' screenheight.
        SetDesktopLocation(20, 20)
        color0 = color0Panel.BackColor
        color1 = color1Panel.BackColor
        color2 = colorspacePanel.BackColor
        linecolor = colorlinePanel.BackColor
        framecolor = colorframePanel.BackColor
        getscreen()
        paintnew()
        artForm.Show()
        loaded = True
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutSillyArt.Show()
    End Sub

    Private Sub getuserdata()
        thetext = TextBox1.Text
        ' Only the copy used for drawing is cut to 100 characters; TextBox1 keeps the longer text.
        textlength = Len(thetext)
        If textlength > 100 Then
            MsgBox("Max 100 characters")
            thetext = Mid(thetext, 1, 100)
            textlength = 100
        End If
        ' Horizontal gives one column per character and eight rows for the bits; vertical swaps
        ' them to one row per character.
        If horizontalRadioButton.Checked Then
            numcols = textlength
            numrows = 8
            ishorizontal = True
        Else
            numcols = 8
            numrows = textlength
            ishorizontal = False
        End If
        fieldwidth = widthTrackBar.Value
        fieldheight = heightTrackBar.Value
        linewidth = linewidthTrackBar.Value
        framewidth = framewidthTrackBar.Value
        ' framehorz and framevert are the frame offsets; they equal framewidth except after
        ' scaleup, which centres the picture.
        framehorz = framewidth
        framevert = framewidth

        paintwidth = 2 * framewidth + numcols * fieldwidth + (numcols + 1) * linewidth
        paintheight = 2 * framewidth + numrows * fieldheight + (numrows + 1) * linewidth

        showspace = showspaceRadioButton.Checked()

    End Sub

    Public Sub scaleup()
        Dim enlargementfactor As Integer
        Dim fac1, fac2 As Integer

        ' Largest whole factor that still fits each screen dimension. Math.Max(..., 1) avoids
        ' dividing by zero, and the outer Max keeps the factor at least 1, so a picture larger
        ' than the screen is not shrunk here.
        fac1 = Math.Truncate(screenwidth / Math.Max(paintwidth, 1))
        fac2 = Math.Truncate(screenheight / Math.Max(paintheight, 1))
        enlargementfactor = Math.Max(1, Math.Min(fac1, fac2))
        framewidth = framewidth * enlargementfactor
        linewidth = linewidth * enlargementfactor
        fieldheight = fieldheight * enlargementfactor
        fieldwidth = fieldwidth * enlargementfactor

        paintwidth = 2 * framewidth + numcols * fieldwidth + (numcols + 1) * linewidth
        paintheight = 2 * framewidth + numrows * fieldheight + (numrows + 1) * linewidth
        framehorz = framewidth + (screenwidth - paintwidth) / 2
        framevert = framewidth + (screenheight - paintheight) / 2
        ' The paint area then covers the whole screen, with the grid centred inside it by the
        ' offsets above.
        paintwidth = screenwidth
        paintheight = screenheight

    End Sub

    Public Sub scaledown()
        Dim reductionfactor As Integer
        Dim fac1, fac2 As Integer

        ' Adding 1 before truncating divides by more than the size ratio: 3000 wide on a 1024
        ' screen gives 1 + 2.93, truncated to 3, and an exact ratio of 2 also gives 3.
        fac1 = Math.Truncate(1 + paintwidth / screenwidth)
        fac2 = Math.Truncate(1 + paintheight / screenheight)
        reductionfactor = Math.Max(fac1, fac2)
        ' Math.Round rounds halves to even, and small widths can reach 0; a line width of 1
        ' divided by 3 becomes 0.
        framewidth = Math.Round(framewidth / reductionfactor)
        linewidth = Math.Round(linewidth / reductionfactor)
        fieldheight = Math.Round(fieldheight / reductionfactor)
        fieldwidth = Math.Round(fieldwidth / reductionfactor)

        paintwidth = 2 * framewidth + numcols * fieldwidth + (numcols + 1) * linewidth
        paintheight = 2 * framewidth + numrows * fieldheight + (numrows + 1) * linewidth
        ' Offsets return to the frame width, so the shrunk picture is not centred.
        framehorz = framewidth
        framevert = framewidth

    End Sub


    ''' <summary>
    ''' Fills thecells with one row per character, starting at 1, and columns 1 to 8 holding its
    ''' bits as "0" or "1" from the highest bit down. The same layout is written for both
    ''' orientations.
    ''' </summary>
    Public Sub makebinarytext()
        Dim i, j As Integer
        Dim achar As Char
        Dim charcode As Integer
        Dim bitstring As String

        For i = 1 To textlength
            achar = CChar(Mid(thetext, i, 1))
            charcode = Asc(achar)
            bitstring = dectobin(charcode)
            ' With showspace on, a space (code 32) becomes all "2" cells instead of 00100000,
            ' marking it apart from 0 and 1.
            If (charcode = 32) And showspace Then bitstring = "22222222"
            For j = 1 To 8
                thecells(i, j) = Mid(bitstring, j, 1)
            Next
        Next
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Not loaded Then Exit Sub
        paintnew()
        ' Focus returns to TextBox1 because paintnew shows artForm and may focus it.
        TextBox1.Focus()
    End Sub

    Private Sub widthComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub heightComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub linewidthComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub framewidthComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub horizontalRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles horizontalRadioButton.CheckedChanged
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub verticalRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verticalRadioButton.CheckedChanged
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub showspaceRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showspaceRadioButton.CheckedChanged
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub hidespaceRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hidespaceRadioButton.CheckedChanged
        If Not loaded Then Exit Sub
        paintnew()
    End Sub

    Private Sub widthTrackBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles widthTrackBar.ValueChanged
        If Not loaded Then Exit Sub
        paintnew()
        ' Each trackbar handler repaints, takes focus back from artForm and shows the new value in
        ' its label.
        widthTrackBar.Focus()
        widthValue.Text = CStr(widthTrackBar.Value)
    End Sub

    Private Sub heightTrackBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heightTrackBar.ValueChanged
        If Not loaded Then Exit Sub
        paintnew()
        heightTrackBar.Focus()
        heightValue.Text = CStr(heightTrackBar.Value)
    End Sub

    Private Sub linewidthTrackBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linewidthTrackBar.ValueChanged
        If Not loaded Then Exit Sub
        paintnew()
        linewidthTrackBar.Focus()
        linewidthValue.Text = CStr(linewidthTrackBar.Value)
    End Sub

    Private Sub framewidthTrackBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles framewidthTrackBar.ValueChanged
        If Not loaded Then Exit Sub
        paintnew()
        framewidthTrackBar.Focus()
        framewidthValue.Text = CStr(framewidthTrackBar.Value)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        artForm.Focus()
        ' The capture only works when artForm is the active window, so Focused is checked before
        ' the keystroke is sent.
        If artForm.Focused Then
            ' Hidden so the tooltip is not captured.
            artForm.ToolTip1.Hide(Me)
            ' Alt+Print Screen puts an image of the active window on the clipboard; SendWait waits
            ' for the keys to be processed before the clipboard is read.
            SendKeys.SendWait("%{PRTSC}")
            Dim clipboardImage As Image = My.Computer.Clipboard.GetImage()
            ' GetImage gives Nothing when the clipboard holds no image.
            If clipboardImage Is Nothing Then
                MsgBox("No SillyArt to save")
            Else
                ' The suggested file name is the drawn text and the format comes from
                ' artForm.GetImageFormat; both images are disposed whether or not the dialog is
                ' confirmed.
                Dim clipboardItem As New Bitmap(clipboardImage)
                artForm.SaveFileDialog1.FileName = thetext
                If artForm.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    clipboardItem.Save(artForm.SaveFileDialog1.FileName, artForm.GetImageFormat)
                End If
                clipboardItem.Dispose()
                clipboardImage.Dispose()
            End If
        Else
            MsgBox("No SillyArt to save")
        End If
        Me.Focus()
    End Sub

    Private Sub ExitToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub FreewareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreewareToolStripMenuItem.Click
        FormFreeware.Show()
    End Sub

    Private Sub VisitDralarelcomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VisitDralarelcomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.dralarel.example")
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        artForm.Focus()
        If artForm.Focused Then
            artForm.ToolTip1.Hide(Me)
            ' Same capture as Save, but the image is left on the clipboard for pasting elsewhere.
            SendKeys.SendWait("%{PRTSC}")
            MsgBox("SillyArt copied to clipboard." + vbCrLf + "You can now paste it in another application.")
        Else
            MsgBox("No SillyArt to copy")
        End If
        Me.Focus()
    End Sub

    Private Sub fullscreenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fullscreenButton.Click
        If Not loaded Then Exit Sub
        ' Sets the flag that makes paintnew call scaleup, and ticks artForm's menu item to match.
        fullscreen = True
        artForm.fullscreenToolStripMenuItem.Checked = True
        paintnew()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' The relative path is resolved against the current working directory.
        If My.Computer.FileSystem.FileExists("SillyArt Help.chm") Then
            System.Diagnostics.Process.Start("SillyArt Help.chm")
        Else
            MsgBox("Help file is missing!")
        End If

    End Sub


    Private Sub FormMain_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Move
        artForm.Refresh() 'tho SillyArt is always behind FormMain, trails will still appear when FormMain moves
    End Sub
End Class

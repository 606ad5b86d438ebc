Imports System.Drawing.Imaging

''' <summary>
''' This is the borderless window that draws the grid painting from the shared settings. It handles
''' dragging, full screen, copy, save and help.
''' </summary>
Public Class artForm                        'In this form, the artwork will be maintained and its display

  Private mouseOffset As Point              'variables for holding the offset of the artForm on the screen
  Private isMouseDown As Boolean = False    'variable for a toggle to remember whether the Mouse is pressed down or not
  Private mainOffset As New Point(250, 0)   'offset of the artForm from FormMain in windowed mode, changed by dragging

  Private Sub artForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    prepareTooltips()                   'Assign tooltips to artForm, giving instructions
    Me.SetDesktopLocation(FormMain.Location.X + mainOffset.X, FormMain.Location.Y + mainOffset.Y)    'Supposition: Formdimension of this.form > (250,400)
    'In this section it is assured that the artForm, if it is on top (Alt-Tab) of the FOrmMain, fits on right side of the FormMain
  End Sub     'Sub artForm_Load

  Private Sub artForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
        Handles MyBase.Paint

    Dim pagraph As Graphics = e.Graphics             'Set graphic object
    ' The window is resized to paintwidth by paintheight on every repaint.
    Me.ClientSize = New Size(paintwidth, paintheight)    'Set window values

    ' Every repaint also moves the window. In windowed mode it goes to its offset from FormMain,
    ' beside it until the user drags it elsewhere.
    If (fullscreen) Then
      Me.SetDesktopLocation(0, 0)   'Set screen up to full
    Else
      Me.SetDesktopLocation(FormMain.Location.X + mainOffset.X, FormMain.Location.Y + mainOffset.Y)    'Supposition: Formdimension of this.form > (250,400)
    End If      'In this section it is assured that the artForm, if it is on top (Alt-Tab) of the FOrmMain, fits on right side of the FormMain

    Dim thebrush As New SolidBrush(SystemColors.Control)      'Prepare brush
    Me.BackColor = framecolor                       'Set background color of paint for the frame
    thebrush.Color = linecolor                      'Set brush color

    ' A grid of n cells has n + 1 lines, one before each cell and one after the last. For example,
    ' 4 columns of 20 with lines of 2 give 80 + 10 = 90.
    Dim rectwidth As Integer = numcols * fieldwidth + (numcols + 1) * linewidth     'Calculate width of the paint object
    Dim rectheight As Integer = numrows * fieldheight + (numrows + 1) * linewidth   'Calculate height of the paint object
    pagraph.FillRectangle(thebrush, framehorz, framevert, rectwidth, rectheight)        'Draw the rectangle for the colored frame

    Dim colorzahl As Integer        'interim variable
    Dim cellcolor As Color          'variable to hold constant colors
    For c As Integer = 1 To numcols             'loop around columns of the paint
      For r As Integer = 1 To numrows           'loop around rows of the paint

        ' When ishorizontal is False, thecells is read as (row, column), so its bounds must also
        ' cover numrows in the first index.
        If (ishorizontal) Then
          colorzahl = thecells(c, r)                'choose cell reference, either by columns or by rows
        Else
          colorzahl = thecells(r, c)      'choose cell reference, either by columns or by rows
        End If

        ' Any value other than 1 or 2, including 0, is drawn in color0.
        If colorzahl = 1 Then          'determine layer0,1,2 for current cell and assign color
          cellcolor = color1
        ElseIf colorzahl = 2 Then
          cellcolor = color2
        Else
          cellcolor = color0
        End If

        thebrush.Color = cellcolor              'set the acute color to the brush
        ' Each cell is drawn after one line width per column up to and including its own, plus the
        ' cells before it. For example, with framehorz 10, linewidth 2, fieldwidth 20 and c = 3, x
        ' = 10 + 6 + 40 = 56.
        pagraph.FillRectangle(thebrush, framehorz + (c * linewidth) + ((c - 1) * fieldwidth), framevert + (r * linewidth) + ((r - 1) * fieldheight), fieldwidth, fieldheight)  'drawing the fields
      Next
    Next    'For c As Integer = 1 To numcols
    thebrush.Dispose()
  End Sub   'Sub artForm_Paint

#Region "MOVE FORM"
  Private Sub artForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
      Handles MyBase.MouseMove
    If isMouseDown Then                                     'The Mouse down toggle is set to "down"
      ' Control.MousePosition is in screen coordinates, which is what Location uses for a
      ' top-level form.
      Dim mousePos As Point = Control.MousePosition         'The next position of the mouse is read
      mousePos.Offset(mouseOffset.X, mouseOffset.Y)         'The offset of the last position is calculated to the current mouse position
      Location = mousePos                                   'The location is set to the new position
      If Not fullscreen Then mainOffset = New Point(Location.X - FormMain.Location.X, Location.Y - FormMain.Location.Y)
    End If
  End Sub

  Private Sub artForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
    If e.Button = Windows.Forms.MouseButtons.Left Then      'Check, whether the left mouse button is pressed
      ' The offset is DragSize minus the click point. For example, a click at (40,30) with
      ' DragSize (4,4) gives an offset of (-36,-26), so the mouse at screen (500,400) puts the
      ' form at (464,374).
      Dim mp As Point = (e.Location) - SystemInformation.DragSize            'Get the dimension of the drag zone around the mouse position
      mouseOffset = New Point(-mp.X, -mp.Y)                                  'Save the offset of the drag zone
      isMouseDown = True                                                     'Set the isMouseDown toggle to TRUE
    End If
  End Sub

  Private Sub artForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
    If e.Button = Windows.Forms.MouseButtons.Left Then      'Check, whether the left mouse button is released
      isMouseDown = False                                   'Set the isMouseDown toggle to FALSE
    End If
  End Sub

  Public Function GetImageFormat() As ImageFormat          'Find the actual dialog value of the save dialog and
    ' FilterIndex starts at 1 and follows the order of SaveFileDialog1.Filter: BMP, GIF, JPEG,
    ' TIF. Reordering the filter means changing these cases, and any other index saves as TIFF.
    Select Case SaveFileDialog1.FilterIndex                'interpret it as a proper reference for an image format
      Case 1
        Return Imaging.ImageFormat.Bmp
      Case 2
        Return Imaging.ImageFormat.Gif
      Case 3
        Return Imaging.ImageFormat.Jpeg
      Case Else
        Return Imaging.ImageFormat.Tiff
    End Select
  End Function
#End Region

  Private Sub prepareTooltips()
    '=> The tooltips are prepared to use the string value of thetext followed by the instructions
    ToolTip1.SetToolTip(Me, thetext & vbCrLf & "   Type Ctrl-S to Save the painting." & _
                        vbCrLf & "   Type Ctrl-C to Copy the painting to the clipboard.")
  End Sub   'Sub prepareTooltips

  Private Sub artForm_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
    ' The menu check mark and the global fullscreen flag are always changed together. Here,
    ' leaving full screen closes this window before FormMain.paintnew runs.
    If fullscreenToolStripMenuItem.Checked Then   'Close the artForm when double clicked, switching off fullscreen
      fullscreenToolStripMenuItem.Checked = False
      fullscreen = False
      Me.Close()
      FormMain.paintnew()           're-generate sillypaint
    Else                            'In case fullscreen was off, it will be turned on and the artform window set to max.
      fullscreenToolStripMenuItem.Checked = True
      fullscreen = True
      ' paintwidth and paintheight are read only after scaleup has run.
      FormMain.scaleup()
      Me.ClientSize = New Size(paintwidth, paintheight)
      Me.Location = New Point(0, 0)
      Me.Refresh()
    End If
  End Sub

  Private Sub fullscreenToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles fullscreenToolStripMenuItem.Click   'Checking the fullscreen controller from the tooltip; right click then
    ' Unlike a double click, turning full screen off from this menu leaves this window open.
    If fullscreenToolStripMenuItem.Checked Then   'This menu point needs to be here as a ToolStrip object and is unchecked by user
      fullscreenToolStripMenuItem.Checked = False
      fullscreen = False
      FormMain.paintnew()
    Else                            'In case fullscreen was off, it will be turned on and the artform window set to max.
      fullscreenToolStripMenuItem.Checked = True
      fullscreen = True
      FormMain.scaleup()
      Me.ClientSize = New Size(paintwidth, paintheight)
      Me.Location = New Point(0, 0)
      Me.Refresh()
    End If
  End Sub

  Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles CopyToolStripMenuItem.Click   'Menu item "Copy to Clipboard"
    Me.Refresh()          'Repaints the artwork
    SendKeys.SendWait("%{PRTSC}")   'Send Alt + PrintScreen
    MsgBox("SillyArt copied to clipboard." & vbCrLf & "You can now paste it in another application.")    'Sends a message to the user about the action
  End Sub   'Sub CopyToolStripMenuItem_Click

  Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles CopyToolStripMenuItem1.Click      'Menu item "Copy"
    ' The tooltip is hidden before the capture.
    ToolTip1.Hide(Me)
    SendKeys.SendWait("%{PRTSC}")   'Send Alt + PrintScreen
    MsgBox("SillyArt copied to clipboard." & vbCrLf & "You can now paste it in another application.")    'Sends a message to the user about the action
  End Sub   'Sub CopyToolStripMenuItem1_Click

  Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles SaveToolStripMenuItem.Click       'Menu item "Save to Disk"
    Me.Refresh()          'Repaints the artwork
    ' Alt+PrintScreen puts the active window on the clipboard, and the next line reads the image
    ' straight back from it. The Refresh above makes sure the painting is fully drawn before the
    ' capture.
    SendKeys.SendWait("%{PRTSC}")   'Send Alt + PrintScreen
    Dim clipboardImage As Image = My.Computer.Clipboard.GetImage    'the capture can leave no image on the clipboard
    If clipboardImage Is Nothing Then
      MsgBox("No SillyArt to save")
      Exit Sub
    End If
    Dim b As Bitmap = New Bitmap(clipboardImage)    '=> copy image from clipboard to the object "Bitmap". The ALT Ctrl trick
    SaveFileDialog1.FileName = thetext        'This is the suggested file name
    If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then      'Proceed only, if user's "Save" button has been hit
      b.Save(SaveFileDialog1.FileName, GetImageFormat)                '=> save the bitmap to the given file name, image format
    End If
    b.Dispose()
    clipboardImage.Dispose()
  End Sub   'Sub SaveToolStripMenuItem_Click

  Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles SaveToolStripMenuItem1.Click  'Menu item "Save"
    ' The tooltip is hidden before the capture.
    ToolTip1.Hide(Me)
    SendKeys.SendWait("%{PRTSC}")   'Send Alt + PrintScreen
    Dim clipboardImage As Image = My.Computer.Clipboard.GetImage    'the capture can leave no image on the clipboard
    If clipboardImage Is Nothing Then
      MsgBox("No SillyArt to save")
      Exit Sub
    End If
    Dim b As Bitmap = New Bitmap(clipboardImage)    '=> copy image from clipboard to the object "Bitmap". The ALT Ctrl trick
    SaveFileDialog1.FileName = thetext        'This is the suggested file name
    If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then      'Proceed only, if user's "Save" button has been hit
      b.Save(SaveFileDialog1.FileName, GetImageFormat)                '=> save the bitmap to the given file name, image format
    End If
    b.Dispose()
    clipboardImage.Dispose()
  End Sub   'Sub SaveToolStripMenuItem1_Click

  Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                            ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click    'Opens the help file
    ' The relative file name is resolved against the current working directory.
    If My.Computer.FileSystem.FileExists("SillyArt Help.chm") Then      'there is a rudimentary help file in CHM format
      System.Diagnostics.Process.Start("SillyArt Help.chm")
    Else
      MsgBox("Help file is missing!")
    End If
  End Sub   'End Sub ContentsToolStripMenuItem_Click

End Class   'Class artForm

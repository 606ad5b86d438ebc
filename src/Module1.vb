''' <summary>
''' Keeps shared drawing settings and cell grid state as public module fields; getscreen reads the
''' primary display's working area into screenwidth and screenheight.
''' </summary>
Module Module1
    Public numcols As Integer
    Public numrows As Integer
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 101 by 9 cells.
    ''' </summary>
    Public thecells(100, 8) As Integer
    ''' <summary>
    ''' Matches the 12 characters of the default thetext.
    ''' </summary>
    Public textlength As Integer = 12
    Public thetext As String = "SillyArt 1.0"
    Public fieldheight As Integer = 15
    Public fieldwidth As Integer = 20
    Public showspace As Boolean = True
    Public ishorizontal As Boolean = True
    Public linewidth As Integer = 1
    Public linecolor As System.Drawing.Color
    Public framewidth As Integer = 20
    Public framehorz As Integer = 20
    Public framevert As Integer = 20
    Public color0 As System.Drawing.Color
    Public color1 As System.Drawing.Color
    Public color2 As System.Drawing.Color
    Public framecolor As System.Drawing.Color
    Public paintwidth As Integer = 10
    Public paintheight As Integer = 10
    Public fullscreen As Boolean
    Public screenwidth As Integer
    Public screenheight As Integer
    Public Sub getscreen()
        Dim scr As Screen = Screen.PrimaryScreen
        ' The working area excludes taskbars, so it can be smaller than the full screen.
        screenwidth = scr.WorkingArea.Width
        screenheight = scr.WorkingArea.Height
    End Sub
End Module

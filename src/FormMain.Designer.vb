<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Designer requires it
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.VisitDralarelcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreewareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.colorspaceLabel = New System.Windows.Forms.Label
        Me.heightLabel = New System.Windows.Forms.Label
        Me.color1Label = New System.Windows.Forms.Label
        Me.widthLabel = New System.Windows.Forms.Label
        Me.color0Label = New System.Windows.Forms.Label
        Me.color1Panel = New System.Windows.Forms.Panel
        Me.colorspacePanel = New System.Windows.Forms.Panel
        Me.color0Panel = New System.Windows.Forms.Panel
        Me.linewidthTrackBar = New System.Windows.Forms.TrackBar
        Me.linecolorLabel = New System.Windows.Forms.Label
        Me.colorlinePanel = New System.Windows.Forms.Panel
        Me.linewidthLabel = New System.Windows.Forms.Label
        Me.spacesGroupBox = New System.Windows.Forms.GroupBox
        Me.hidespaceRadioButton = New System.Windows.Forms.RadioButton
        Me.showspaceRadioButton = New System.Windows.Forms.RadioButton
        Me.orientationGroupBox = New System.Windows.Forms.GroupBox
        Me.verticalRadioButton = New System.Windows.Forms.RadioButton
        Me.horizontalRadioButton = New System.Windows.Forms.RadioButton
        Me.clearButton = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.framecolorLabel = New System.Windows.Forms.Label
        Me.colorframePanel = New System.Windows.Forms.Panel
        Me.framewidthLabel = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.widthValue = New System.Windows.Forms.Label
        Me.heightValue = New System.Windows.Forms.Label
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.widthTrackBar = New System.Windows.Forms.TrackBar
        Me.heightTrackBar = New System.Windows.Forms.TrackBar
        Me.framewidthTrackBar = New System.Windows.Forms.TrackBar
        Me.linewidthValue = New System.Windows.Forms.Label
        Me.framewidthValue = New System.Windows.Forms.Label
        Me.colorsGroupBox = New System.Windows.Forms.GroupBox
        Me.dimensionsGroupBox = New System.Windows.Forms.GroupBox
        Me.fullscreenButton = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        CType(Me.linewidthTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spacesGroupBox.SuspendLayout()
        Me.orientationGroupBox.SuspendLayout()
        CType(Me.widthTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heightTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.framewidthTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.colorsGroupBox.SuspendLayout()
        Me.dimensionsGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(219, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(144, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(144, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.toolStripSeparator5, Me.VisitDralarelcomToolStripMenuItem, Me.FreewareToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(188, 6)
        '
        'VisitDralarelcomToolStripMenuItem
        '
        Me.VisitDralarelcomToolStripMenuItem.Name = "VisitDralarelcomToolStripMenuItem"
        Me.VisitDralarelcomToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.VisitDralarelcomToolStripMenuItem.Text = "Visit Dralarel web Site"
        '
        'FreewareToolStripMenuItem
        '
        Me.FreewareToolStripMenuItem.Name = "FreewareToolStripMenuItem"
        Me.FreewareToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FreewareToolStripMenuItem.Text = "Freeware"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'colorspaceLabel
        '
        Me.colorspaceLabel.AutoSize = True
        Me.colorspaceLabel.Location = New System.Drawing.Point(6, 69)
        Me.colorspaceLabel.Name = "colorspaceLabel"
        Me.colorspaceLabel.Size = New System.Drawing.Size(38, 13)
        Me.colorspaceLabel.TabIndex = 29
        Me.colorspaceLabel.Text = "Space"
        '
        'heightLabel
        '
        Me.heightLabel.AutoSize = True
        Me.heightLabel.Location = New System.Drawing.Point(8, 61)
        Me.heightLabel.Name = "heightLabel"
        Me.heightLabel.Size = New System.Drawing.Size(61, 13)
        Me.heightLabel.TabIndex = 3
        Me.heightLabel.Text = "Field height"
        '
        'color1Label
        '
        Me.color1Label.AutoSize = True
        Me.color1Label.Location = New System.Drawing.Point(6, 44)
        Me.color1Label.Name = "color1Label"
        Me.color1Label.Size = New System.Drawing.Size(13, 13)
        Me.color1Label.TabIndex = 28
        Me.color1Label.Text = "1"
        '
        'widthLabel
        '
        Me.widthLabel.AutoSize = True
        Me.widthLabel.Location = New System.Drawing.Point(8, 20)
        Me.widthLabel.Name = "widthLabel"
        Me.widthLabel.Size = New System.Drawing.Size(57, 13)
        Me.widthLabel.TabIndex = 2
        Me.widthLabel.Text = "Field width"
        '
        'color0Label
        '
        Me.color0Label.AutoSize = True
        Me.color0Label.Location = New System.Drawing.Point(6, 19)
        Me.color0Label.Name = "color0Label"
        Me.color0Label.Size = New System.Drawing.Size(13, 13)
        Me.color0Label.TabIndex = 27
        Me.color0Label.Text = "0"
        '
        'color1Panel
        '
        Me.color1Panel.BackColor = System.Drawing.Color.White
        Me.color1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.color1Panel.Location = New System.Drawing.Point(52, 44)
        Me.color1Panel.Name = "color1Panel"
        Me.color1Panel.Size = New System.Drawing.Size(20, 20)
        Me.color1Panel.TabIndex = 26
        '
        'colorspacePanel
        '
        Me.colorspacePanel.BackColor = System.Drawing.Color.Blue
        Me.colorspacePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colorspacePanel.Location = New System.Drawing.Point(52, 69)
        Me.colorspacePanel.Name = "colorspacePanel"
        Me.colorspacePanel.Size = New System.Drawing.Size(20, 20)
        Me.colorspacePanel.TabIndex = 26
        '
        'color0Panel
        '
        Me.color0Panel.BackColor = System.Drawing.Color.Red
        Me.color0Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.color0Panel.Location = New System.Drawing.Point(52, 19)
        Me.color0Panel.Name = "color0Panel"
        Me.color0Panel.Size = New System.Drawing.Size(20, 20)
        Me.color0Panel.TabIndex = 25
        '
        'linewidthTrackBar
        '
        Me.linewidthTrackBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linewidthTrackBar.Location = New System.Drawing.Point(75, 103)
        Me.linewidthTrackBar.Name = "linewidthTrackBar"
        Me.linewidthTrackBar.Size = New System.Drawing.Size(104, 42)
        Me.linewidthTrackBar.TabIndex = 36
        Me.linewidthTrackBar.Value = 4
        '
        'linecolorLabel
        '
        Me.linecolorLabel.AutoSize = True
        Me.linecolorLabel.Location = New System.Drawing.Point(6, 94)
        Me.linecolorLabel.Name = "linecolorLabel"
        Me.linecolorLabel.Size = New System.Drawing.Size(27, 13)
        Me.linecolorLabel.TabIndex = 27
        Me.linecolorLabel.Text = "Line"
        '
        'colorlinePanel
        '
        Me.colorlinePanel.BackColor = System.Drawing.Color.Black
        Me.colorlinePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colorlinePanel.Location = New System.Drawing.Point(52, 94)
        Me.colorlinePanel.Name = "colorlinePanel"
        Me.colorlinePanel.Size = New System.Drawing.Size(20, 20)
        Me.colorlinePanel.TabIndex = 26
        '
        'linewidthLabel
        '
        Me.linewidthLabel.AutoSize = True
        Me.linewidthLabel.Location = New System.Drawing.Point(8, 103)
        Me.linewidthLabel.Name = "linewidthLabel"
        Me.linewidthLabel.Size = New System.Drawing.Size(55, 13)
        Me.linewidthLabel.TabIndex = 4
        Me.linewidthLabel.Text = "Line width"
        '
        'spacesGroupBox
        '
        Me.spacesGroupBox.Controls.Add(Me.hidespaceRadioButton)
        Me.spacesGroupBox.Controls.Add(Me.showspaceRadioButton)
        Me.spacesGroupBox.Location = New System.Drawing.Point(118, 413)
        Me.spacesGroupBox.Name = "spacesGroupBox"
        Me.spacesGroupBox.Size = New System.Drawing.Size(95, 66)
        Me.spacesGroupBox.TabIndex = 41
        Me.spacesGroupBox.TabStop = False
        Me.spacesGroupBox.Text = "Spaces"
        '
        'hidespaceRadioButton
        '
        Me.hidespaceRadioButton.AutoSize = True
        Me.hidespaceRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.hidespaceRadioButton.Name = "hidespaceRadioButton"
        Me.hidespaceRadioButton.Size = New System.Drawing.Size(73, 17)
        Me.hidespaceRadioButton.TabIndex = 41
        Me.hidespaceRadioButton.Text = "0/1 colors"
        Me.hidespaceRadioButton.UseVisualStyleBackColor = True
        '
        'showspaceRadioButton
        '
        Me.showspaceRadioButton.AutoSize = True
        Me.showspaceRadioButton.Checked = True
        Me.showspaceRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.showspaceRadioButton.Name = "showspaceRadioButton"
        Me.showspaceRadioButton.Size = New System.Drawing.Size(82, 17)
        Me.showspaceRadioButton.TabIndex = 41
        Me.showspaceRadioButton.TabStop = True
        Me.showspaceRadioButton.Text = "Space color"
        Me.showspaceRadioButton.UseVisualStyleBackColor = True
        '
        'orientationGroupBox
        '
        Me.orientationGroupBox.Controls.Add(Me.verticalRadioButton)
        Me.orientationGroupBox.Controls.Add(Me.horizontalRadioButton)
        Me.orientationGroupBox.Location = New System.Drawing.Point(3, 413)
        Me.orientationGroupBox.Name = "orientationGroupBox"
        Me.orientationGroupBox.Size = New System.Drawing.Size(95, 66)
        Me.orientationGroupBox.TabIndex = 40
        Me.orientationGroupBox.TabStop = False
        Me.orientationGroupBox.Text = "Orientation"
        '
        'verticalRadioButton
        '
        Me.verticalRadioButton.AutoSize = True
        Me.verticalRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.verticalRadioButton.Name = "verticalRadioButton"
        Me.verticalRadioButton.Size = New System.Drawing.Size(60, 17)
        Me.verticalRadioButton.TabIndex = 40
        Me.verticalRadioButton.Text = "Vertical"
        Me.verticalRadioButton.UseVisualStyleBackColor = True
        '
        'horizontalRadioButton
        '
        Me.horizontalRadioButton.AutoSize = True
        Me.horizontalRadioButton.Checked = True
        Me.horizontalRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.horizontalRadioButton.Name = "horizontalRadioButton"
        Me.horizontalRadioButton.Size = New System.Drawing.Size(72, 17)
        Me.horizontalRadioButton.TabIndex = 40
        Me.horizontalRadioButton.TabStop = True
        Me.horizontalRadioButton.Text = "Horizontal"
        Me.horizontalRadioButton.UseVisualStyleBackColor = True
        '
        'clearButton
        '
        Me.clearButton.Location = New System.Drawing.Point(138, 61)
        Me.clearButton.Name = "clearButton"
        Me.clearButton.Size = New System.Drawing.Size(75, 23)
        Me.clearButton.TabIndex = 15
        Me.clearButton.TabStop = False
        Me.clearButton.Text = "&Clear"
        Me.clearButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(210, 26)
        Me.TextBox1.TabIndex = 100
        Me.TextBox1.Text = "SillyArt 1.0"
        '
        'framecolorLabel
        '
        Me.framecolorLabel.AutoSize = True
        Me.framecolorLabel.Location = New System.Drawing.Point(6, 119)
        Me.framecolorLabel.Name = "framecolorLabel"
        Me.framecolorLabel.Size = New System.Drawing.Size(36, 13)
        Me.framecolorLabel.TabIndex = 29
        Me.framecolorLabel.Text = "Frame"
        '
        'colorframePanel
        '
        Me.colorframePanel.BackColor = System.Drawing.Color.Green
        Me.colorframePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colorframePanel.Location = New System.Drawing.Point(52, 119)
        Me.colorframePanel.Name = "colorframePanel"
        Me.colorframePanel.Size = New System.Drawing.Size(20, 20)
        Me.colorframePanel.TabIndex = 28
        '
        'framewidthLabel
        '
        Me.framewidthLabel.AutoSize = True
        Me.framewidthLabel.Location = New System.Drawing.Point(8, 145)
        Me.framewidthLabel.Name = "framewidthLabel"
        Me.framewidthLabel.Size = New System.Drawing.Size(64, 13)
        Me.framewidthLabel.TabIndex = 6
        Me.framewidthLabel.Text = "Frame width"
        '
        'widthValue
        '
        Me.widthValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.widthValue.AutoSize = True
        Me.widthValue.Location = New System.Drawing.Point(179, 20)
        Me.widthValue.Name = "widthValue"
        Me.widthValue.Size = New System.Drawing.Size(19, 13)
        Me.widthValue.TabIndex = 32
        Me.widthValue.Text = "20"
        '
        'heightValue
        '
        Me.heightValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.heightValue.AutoSize = True
        Me.heightValue.Location = New System.Drawing.Point(179, 61)
        Me.heightValue.Name = "heightValue"
        Me.heightValue.Size = New System.Drawing.Size(19, 13)
        Me.heightValue.TabIndex = 33
        Me.heightValue.Text = "20"
        '
        'widthTrackBar
        '
        Me.widthTrackBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.widthTrackBar.Location = New System.Drawing.Point(75, 19)
        Me.widthTrackBar.Maximum = 50
        Me.widthTrackBar.Minimum = 1
        Me.widthTrackBar.Name = "widthTrackBar"
        Me.widthTrackBar.Size = New System.Drawing.Size(104, 42)
        Me.widthTrackBar.TabIndex = 34
        Me.widthTrackBar.Value = 20
        '
        'heightTrackBar
        '
        Me.heightTrackBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.heightTrackBar.Location = New System.Drawing.Point(75, 61)
        Me.heightTrackBar.Maximum = 50
        Me.heightTrackBar.Minimum = 1
        Me.heightTrackBar.Name = "heightTrackBar"
        Me.heightTrackBar.Size = New System.Drawing.Size(104, 42)
        Me.heightTrackBar.TabIndex = 35
        Me.heightTrackBar.Value = 20
        '
        'framewidthTrackBar
        '
        Me.framewidthTrackBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.framewidthTrackBar.Location = New System.Drawing.Point(75, 145)
        Me.framewidthTrackBar.Maximum = 50
        Me.framewidthTrackBar.Name = "framewidthTrackBar"
        Me.framewidthTrackBar.Size = New System.Drawing.Size(104, 42)
        Me.framewidthTrackBar.TabIndex = 37
        Me.framewidthTrackBar.Value = 20
        '
        'linewidthValue
        '
        Me.linewidthValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linewidthValue.AutoSize = True
        Me.linewidthValue.Location = New System.Drawing.Point(179, 103)
        Me.linewidthValue.Name = "linewidthValue"
        Me.linewidthValue.Size = New System.Drawing.Size(13, 13)
        Me.linewidthValue.TabIndex = 37
        Me.linewidthValue.Text = "4"
        '
        'framewidthValue
        '
        Me.framewidthValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.framewidthValue.AutoSize = True
        Me.framewidthValue.Location = New System.Drawing.Point(179, 145)
        Me.framewidthValue.Name = "framewidthValue"
        Me.framewidthValue.Size = New System.Drawing.Size(19, 13)
        Me.framewidthValue.TabIndex = 38
        Me.framewidthValue.Text = "20"
        '
        'colorsGroupBox
        '
        Me.colorsGroupBox.Controls.Add(Me.color0Panel)
        Me.colorsGroupBox.Controls.Add(Me.colorspacePanel)
        Me.colorsGroupBox.Controls.Add(Me.color1Panel)
        Me.colorsGroupBox.Controls.Add(Me.color0Label)
        Me.colorsGroupBox.Controls.Add(Me.framecolorLabel)
        Me.colorsGroupBox.Controls.Add(Me.color1Label)
        Me.colorsGroupBox.Controls.Add(Me.colorspaceLabel)
        Me.colorsGroupBox.Controls.Add(Me.colorframePanel)
        Me.colorsGroupBox.Controls.Add(Me.colorlinePanel)
        Me.colorsGroupBox.Controls.Add(Me.linecolorLabel)
        Me.colorsGroupBox.Location = New System.Drawing.Point(3, 61)
        Me.colorsGroupBox.Name = "colorsGroupBox"
        Me.colorsGroupBox.Size = New System.Drawing.Size(83, 148)
        Me.colorsGroupBox.TabIndex = 39
        Me.colorsGroupBox.TabStop = False
        Me.colorsGroupBox.Text = "Colors"
        '
        'dimensionsGroupBox
        '
        Me.dimensionsGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dimensionsGroupBox.Controls.Add(Me.widthTrackBar)
        Me.dimensionsGroupBox.Controls.Add(Me.widthValue)
        Me.dimensionsGroupBox.Controls.Add(Me.framewidthValue)
        Me.dimensionsGroupBox.Controls.Add(Me.widthLabel)
        Me.dimensionsGroupBox.Controls.Add(Me.linewidthValue)
        Me.dimensionsGroupBox.Controls.Add(Me.heightValue)
        Me.dimensionsGroupBox.Controls.Add(Me.framewidthTrackBar)
        Me.dimensionsGroupBox.Controls.Add(Me.heightLabel)
        Me.dimensionsGroupBox.Controls.Add(Me.linewidthLabel)
        Me.dimensionsGroupBox.Controls.Add(Me.heightTrackBar)
        Me.dimensionsGroupBox.Controls.Add(Me.framewidthLabel)
        Me.dimensionsGroupBox.Controls.Add(Me.linewidthTrackBar)
        Me.dimensionsGroupBox.Location = New System.Drawing.Point(3, 218)
        Me.dimensionsGroupBox.Name = "dimensionsGroupBox"
        Me.dimensionsGroupBox.Size = New System.Drawing.Size(210, 189)
        Me.dimensionsGroupBox.TabIndex = 40
        Me.dimensionsGroupBox.TabStop = False
        Me.dimensionsGroupBox.Text = "Dimensions"
        '
        'fullscreenButton
        '
        Me.fullscreenButton.Location = New System.Drawing.Point(138, 95)
        Me.fullscreenButton.Name = "fullscreenButton"
        Me.fullscreenButton.Size = New System.Drawing.Size(75, 23)
        Me.fullscreenButton.TabIndex = 101
        Me.fullscreenButton.Text = "Full Screen"
        Me.fullscreenButton.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(219, 483)
        Me.Controls.Add(Me.fullscreenButton)
        Me.Controls.Add(Me.dimensionsGroupBox)
        Me.Controls.Add(Me.colorsGroupBox)
        Me.Controls.Add(Me.spacesGroupBox)
        Me.Controls.Add(Me.orientationGroupBox)
        Me.Controls.Add(Me.clearButton)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(450, 510)
        Me.MinimumSize = New System.Drawing.Size(227, 510)
        Me.Name = "FormMain"
        Me.Text = "SillyArt"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.linewidthTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spacesGroupBox.ResumeLayout(False)
        Me.spacesGroupBox.PerformLayout()
        Me.orientationGroupBox.ResumeLayout(False)
        Me.orientationGroupBox.PerformLayout()
        CType(Me.widthTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heightTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.framewidthTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.colorsGroupBox.ResumeLayout(False)
        Me.colorsGroupBox.PerformLayout()
        Me.dimensionsGroupBox.ResumeLayout(False)
        Me.dimensionsGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents heightLabel As System.Windows.Forms.Label
    Friend WithEvents widthLabel As System.Windows.Forms.Label
    Friend WithEvents linewidthLabel As System.Windows.Forms.Label
    Friend WithEvents spacesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents hidespaceRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents showspaceRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents orientationGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents verticalRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents horizontalRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents clearButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents color0Panel As System.Windows.Forms.Panel
    Friend WithEvents colorspaceLabel As System.Windows.Forms.Label
    Friend WithEvents color1Label As System.Windows.Forms.Label
    Friend WithEvents color0Label As System.Windows.Forms.Label
    Friend WithEvents color1Panel As System.Windows.Forms.Panel
    Friend WithEvents colorspacePanel As System.Windows.Forms.Panel
    Friend WithEvents linecolorLabel As System.Windows.Forms.Label
    Friend WithEvents colorlinePanel As System.Windows.Forms.Panel
    Friend WithEvents framecolorLabel As System.Windows.Forms.Label
    Friend WithEvents colorframePanel As System.Windows.Forms.Panel
    Friend WithEvents framewidthLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents widthValue As System.Windows.Forms.Label
    Friend WithEvents heightValue As System.Windows.Forms.Label
    Public WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents linewidthTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents widthTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents heightTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents framewidthTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents linewidthValue As System.Windows.Forms.Label
    Friend WithEvents framewidthValue As System.Windows.Forms.Label
    Friend WithEvents colorsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents dimensionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents VisitDralarelcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreewareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fullscreenButton As System.Windows.Forms.Button

End Class

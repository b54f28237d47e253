<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.InterruptionButton = New System.Windows.Forms.Button()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.ForwardButton = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.VolUpButton = New System.Windows.Forms.Button()
        Me.VolDownButton = New System.Windows.Forms.Button()
        Me.MuteButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.COLOUROfPANELToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEFAULTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WHITELightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WHITEDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLACKLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLACKDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GREYLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GREYDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GREENLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GREENDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GREENMediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PINKLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PINKDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLUELightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLUEDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLUEMediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLUEGreyishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YELLOWLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YELLOWMediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PURPLELightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PURPLEDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ORANGELightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ORANGEDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BROWNDarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEIGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidanceJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PLAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.INTERRUPTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FORWARDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BACKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.VOLUMEUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VOLUMEDOWNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MUTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CLOSEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox2.Location = New System.Drawing.Point(82, 20)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(145, 27)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox1.Location = New System.Drawing.Point(13, 11)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(63, 36)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 300)
        Me.AxWindowsMediaPlayer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(230, 47)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        Me.AxWindowsMediaPlayer1.TabStop = False
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'PlayButton
        '
        Me.PlayButton.AutoSize = True
        Me.PlayButton.Location = New System.Drawing.Point(243, 43)
        Me.PlayButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(78, 49)
        Me.PlayButton.TabIndex = 2
        Me.PlayButton.Text = "PLAY"
        Me.PlayButton.UseVisualStyleBackColor = True
        '
        'InterruptionButton
        '
        Me.InterruptionButton.AutoSize = True
        Me.InterruptionButton.Location = New System.Drawing.Point(257, 96)
        Me.InterruptionButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.InterruptionButton.Name = "InterruptionButton"
        Me.InterruptionButton.Size = New System.Drawing.Size(64, 30)
        Me.InterruptionButton.TabIndex = 3
        Me.InterruptionButton.Text = "INT."
        Me.InterruptionButton.UseVisualStyleBackColor = True
        '
        'StopButton
        '
        Me.StopButton.AutoSize = True
        Me.StopButton.Location = New System.Drawing.Point(243, 145)
        Me.StopButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(78, 34)
        Me.StopButton.TabIndex = 4
        Me.StopButton.Text = "STOP"
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'ForwardButton
        '
        Me.ForwardButton.AutoSize = True
        Me.ForwardButton.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForwardButton.Location = New System.Drawing.Point(189, 187)
        Me.ForwardButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.Size = New System.Drawing.Size(58, 30)
        Me.ForwardButton.TabIndex = 6
        Me.ForwardButton.Text = "FWD."
        Me.ForwardButton.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Black
        Me.TextBox3.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox3.Location = New System.Drawing.Point(13, 187)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(51, 27)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Black
        Me.TextBox4.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox4.Location = New System.Drawing.Point(70, 187)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(51, 27)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BackButton
        '
        Me.BackButton.AutoSize = True
        Me.BackButton.Location = New System.Drawing.Point(127, 187)
        Me.BackButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(58, 30)
        Me.BackButton.TabIndex = 5
        Me.BackButton.Text = "BACK"
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'VolUpButton
        '
        Me.VolUpButton.AutoSize = True
        Me.VolUpButton.Location = New System.Drawing.Point(259, 187)
        Me.VolUpButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VolUpButton.Name = "VolUpButton"
        Me.VolUpButton.Size = New System.Drawing.Size(63, 30)
        Me.VolUpButton.TabIndex = 7
        Me.VolUpButton.Text = "VOL.▲"
        Me.VolUpButton.UseVisualStyleBackColor = True
        '
        'VolDownButton
        '
        Me.VolDownButton.AutoSize = True
        Me.VolDownButton.Location = New System.Drawing.Point(259, 218)
        Me.VolDownButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VolDownButton.Name = "VolDownButton"
        Me.VolDownButton.Size = New System.Drawing.Size(63, 30)
        Me.VolDownButton.TabIndex = 8
        Me.VolDownButton.Text = "▼VOL."
        Me.VolDownButton.UseVisualStyleBackColor = True
        '
        'MuteButton
        '
        Me.MuteButton.AutoSize = True
        Me.MuteButton.BackColor = System.Drawing.Color.Crimson
        Me.MuteButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MuteButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.MuteButton.Location = New System.Drawing.Point(13, 220)
        Me.MuteButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MuteButton.Name = "MuteButton"
        Me.MuteButton.Size = New System.Drawing.Size(57, 28)
        Me.MuteButton.TabIndex = 9
        Me.MuteButton.Text = "MUTE"
        Me.MuteButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.AutoSize = True
        Me.CloseButton.BackColor = System.Drawing.Color.DarkGray
        Me.CloseButton.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CloseButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CloseButton.Location = New System.Drawing.Point(257, 7)
        Me.CloseButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(64, 28)
        Me.CloseButton.TabIndex = 10
        Me.CloseButton.Text = "CLOSE"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(13, 55)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(214, 124)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.TabStop = False
        Me.ListBox1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COLOUROfPANELToolStripMenuItem, Me.GuidanceJapaneseToolStripMenuItem, Me.ToolStripSeparator1, Me.PLAYToolStripMenuItem, Me.INTERRUPTIONToolStripMenuItem, Me.STOPToolStripMenuItem, Me.ToolStripSeparator2, Me.FORWARDToolStripMenuItem, Me.BACKToolStripMenuItem, Me.ToolStripSeparator3, Me.VOLUMEUPToolStripMenuItem, Me.VOLUMEDOWNToolStripMenuItem, Me.ToolStripSeparator4, Me.MUTEToolStripMenuItem, Me.ToolStripSeparator5, Me.CLOSEToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(234, 276)
        '
        'COLOUROfPANELToolStripMenuItem
        '
        Me.COLOUROfPANELToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DEFAULTToolStripMenuItem, Me.WHITELightToolStripMenuItem, Me.WHITEDarkToolStripMenuItem, Me.BLACKLightToolStripMenuItem, Me.BLACKDarkToolStripMenuItem, Me.GREYLightToolStripMenuItem, Me.GREYDarkToolStripMenuItem, Me.REDLightToolStripMenuItem, Me.REDDarkToolStripMenuItem, Me.GREENLightToolStripMenuItem, Me.GREENDarkToolStripMenuItem, Me.GREENMediumToolStripMenuItem, Me.PINKLightToolStripMenuItem, Me.PINKDarkToolStripMenuItem, Me.BLUELightToolStripMenuItem, Me.BLUEDarkToolStripMenuItem, Me.BLUEMediumToolStripMenuItem, Me.BLUEGreyishToolStripMenuItem, Me.YELLOWLightToolStripMenuItem, Me.YELLOWMediumToolStripMenuItem, Me.PURPLELightToolStripMenuItem, Me.PURPLEDarkToolStripMenuItem, Me.ORANGELightToolStripMenuItem, Me.ORANGEDarkToolStripMenuItem, Me.BROWNDarkToolStripMenuItem, Me.BEIGEToolStripMenuItem})
        Me.COLOUROfPANELToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COLOUROfPANELToolStripMenuItem.Name = "COLOUROfPANELToolStripMenuItem"
        Me.COLOUROfPANELToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.COLOUROfPANELToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.COLOUROfPANELToolStripMenuItem.Text = "COLOUR of PANEL"
        '
        'DEFAULTToolStripMenuItem
        '
        Me.DEFAULTToolStripMenuItem.Name = "DEFAULTToolStripMenuItem"
        Me.DEFAULTToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DEFAULTToolStripMenuItem.Text = "DEFAULT"
        '
        'WHITELightToolStripMenuItem
        '
        Me.WHITELightToolStripMenuItem.Name = "WHITELightToolStripMenuItem"
        Me.WHITELightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.WHITELightToolStripMenuItem.Text = "WHITE, light"
        '
        'WHITEDarkToolStripMenuItem
        '
        Me.WHITEDarkToolStripMenuItem.Name = "WHITEDarkToolStripMenuItem"
        Me.WHITEDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.WHITEDarkToolStripMenuItem.Text = "WHITE, dark"
        '
        'BLACKLightToolStripMenuItem
        '
        Me.BLACKLightToolStripMenuItem.Name = "BLACKLightToolStripMenuItem"
        Me.BLACKLightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BLACKLightToolStripMenuItem.Text = "BLACK, light"
        '
        'BLACKDarkToolStripMenuItem
        '
        Me.BLACKDarkToolStripMenuItem.Name = "BLACKDarkToolStripMenuItem"
        Me.BLACKDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BLACKDarkToolStripMenuItem.Text = "BLACK, dark"
        '
        'GREYLightToolStripMenuItem
        '
        Me.GREYLightToolStripMenuItem.Name = "GREYLightToolStripMenuItem"
        Me.GREYLightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GREYLightToolStripMenuItem.Text = "GREY, light"
        '
        'GREYDarkToolStripMenuItem
        '
        Me.GREYDarkToolStripMenuItem.Name = "GREYDarkToolStripMenuItem"
        Me.GREYDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GREYDarkToolStripMenuItem.Text = "GREY, dark"
        '
        'REDLightToolStripMenuItem
        '
        Me.REDLightToolStripMenuItem.Name = "REDLightToolStripMenuItem"
        Me.REDLightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.REDLightToolStripMenuItem.Text = "RED, light"
        '
        'REDDarkToolStripMenuItem
        '
        Me.REDDarkToolStripMenuItem.Name = "REDDarkToolStripMenuItem"
        Me.REDDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.REDDarkToolStripMenuItem.Text = "RED, dark"
        '
        'GREENLightToolStripMenuItem
        '
        Me.GREENLightToolStripMenuItem.Name = "GREENLightToolStripMenuItem"
        Me.GREENLightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GREENLightToolStripMenuItem.Text = "GREEN, light"
        '
        'GREENDarkToolStripMenuItem
        '
        Me.GREENDarkToolStripMenuItem.Name = "GREENDarkToolStripMenuItem"
        Me.GREENDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GREENDarkToolStripMenuItem.Text = "GREEN, dark"
        '
        'GREENMediumToolStripMenuItem
        '
        Me.GREENMediumToolStripMenuItem.Name = "GREENMediumToolStripMenuItem"
        Me.GREENMediumToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GREENMediumToolStripMenuItem.Text = "GREEN, medium"
        '
        'PINKLightToolStripMenuItem
        '
        Me.PINKLightToolStripMenuItem.Name = "PINKLightToolStripMenuItem"
        Me.PINKLightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PINKLightToolStripMenuItem.Text = "PINK, light"
        '
        'PINKDarkToolStripMenuItem
        '
        Me.PINKDarkToolStripMenuItem.Name = "PINKDarkToolStripMenuItem"
        Me.PINKDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PINKDarkToolStripMenuItem.Text = "PINK, dark"
        '
        'BLUELightToolStripMenuItem
        '
        Me.BLUELightToolStripMenuItem.Name = "BLUELightToolStripMenuItem"
        Me.BLUELightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BLUELightToolStripMenuItem.Text = "BLUE, light"
        '
        'BLUEDarkToolStripMenuItem
        '
        Me.BLUEDarkToolStripMenuItem.Name = "BLUEDarkToolStripMenuItem"
        Me.BLUEDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BLUEDarkToolStripMenuItem.Text = "BLUE, dark"
        '
        'BLUEMediumToolStripMenuItem
        '
        Me.BLUEMediumToolStripMenuItem.Name = "BLUEMediumToolStripMenuItem"
        Me.BLUEMediumToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BLUEMediumToolStripMenuItem.Text = "BLUE, medium"
        '
        'BLUEGreyishToolStripMenuItem
        '
        Me.BLUEGreyishToolStripMenuItem.Name = "BLUEGreyishToolStripMenuItem"
        Me.BLUEGreyishToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BLUEGreyishToolStripMenuItem.Text = "BLUE, greyish"
        '
        'YELLOWLightToolStripMenuItem
        '
        Me.YELLOWLightToolStripMenuItem.Name = "YELLOWLightToolStripMenuItem"
        Me.YELLOWLightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.YELLOWLightToolStripMenuItem.Text = "YELLOW, light"
        '
        'YELLOWMediumToolStripMenuItem
        '
        Me.YELLOWMediumToolStripMenuItem.Name = "YELLOWMediumToolStripMenuItem"
        Me.YELLOWMediumToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.YELLOWMediumToolStripMenuItem.Text = "YELLOW, medium"
        '
        'PURPLELightToolStripMenuItem
        '
        Me.PURPLELightToolStripMenuItem.Name = "PURPLELightToolStripMenuItem"
        Me.PURPLELightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PURPLELightToolStripMenuItem.Text = "PURPLE, light"
        '
        'PURPLEDarkToolStripMenuItem
        '
        Me.PURPLEDarkToolStripMenuItem.Name = "PURPLEDarkToolStripMenuItem"
        Me.PURPLEDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PURPLEDarkToolStripMenuItem.Text = "PURPLE, dark"
        '
        'ORANGELightToolStripMenuItem
        '
        Me.ORANGELightToolStripMenuItem.Name = "ORANGELightToolStripMenuItem"
        Me.ORANGELightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ORANGELightToolStripMenuItem.Text = "ORANGE, light"
        '
        'ORANGEDarkToolStripMenuItem
        '
        Me.ORANGEDarkToolStripMenuItem.Name = "ORANGEDarkToolStripMenuItem"
        Me.ORANGEDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ORANGEDarkToolStripMenuItem.Text = "ORANGE, dark"
        '
        'BROWNDarkToolStripMenuItem
        '
        Me.BROWNDarkToolStripMenuItem.Name = "BROWNDarkToolStripMenuItem"
        Me.BROWNDarkToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BROWNDarkToolStripMenuItem.Text = "BROWN, dark"
        '
        'BEIGEToolStripMenuItem
        '
        Me.BEIGEToolStripMenuItem.Name = "BEIGEToolStripMenuItem"
        Me.BEIGEToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BEIGEToolStripMenuItem.Text = "BEIGE"
        '
        'GuidanceJapaneseToolStripMenuItem
        '
        Me.GuidanceJapaneseToolStripMenuItem.CheckOnClick = True
        Me.GuidanceJapaneseToolStripMenuItem.Name = "GuidanceJapaneseToolStripMenuItem"
        Me.GuidanceJapaneseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.GuidanceJapaneseToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.GuidanceJapaneseToolStripMenuItem.Text = "GUIDANCE in Japanese"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(230, 6)
        '
        'PLAYToolStripMenuItem
        '
        Me.PLAYToolStripMenuItem.Name = "PLAYToolStripMenuItem"
        Me.PLAYToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PLAYToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PLAYToolStripMenuItem.Text = "PLAY"
        '
        'INTERRUPTIONToolStripMenuItem
        '
        Me.INTERRUPTIONToolStripMenuItem.Name = "INTERRUPTIONToolStripMenuItem"
        Me.INTERRUPTIONToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.INTERRUPTIONToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.INTERRUPTIONToolStripMenuItem.Text = "INTERRUPTION"
        '
        'STOPToolStripMenuItem
        '
        Me.STOPToolStripMenuItem.Name = "STOPToolStripMenuItem"
        Me.STOPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.STOPToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.STOPToolStripMenuItem.Text = "STOP"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(230, 6)
        '
        'FORWARDToolStripMenuItem
        '
        Me.FORWARDToolStripMenuItem.Name = "FORWARDToolStripMenuItem"
        Me.FORWARDToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.FORWARDToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.FORWARDToolStripMenuItem.Text = "FORWARD"
        '
        'BACKToolStripMenuItem
        '
        Me.BACKToolStripMenuItem.Name = "BACKToolStripMenuItem"
        Me.BACKToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.BACKToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.BACKToolStripMenuItem.Text = "BACK"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(230, 6)
        '
        'VOLUMEUPToolStripMenuItem
        '
        Me.VOLUMEUPToolStripMenuItem.Name = "VOLUMEUPToolStripMenuItem"
        Me.VOLUMEUPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.VOLUMEUPToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.VOLUMEUPToolStripMenuItem.Text = "VOLUME UP"
        '
        'VOLUMEDOWNToolStripMenuItem
        '
        Me.VOLUMEDOWNToolStripMenuItem.Name = "VOLUMEDOWNToolStripMenuItem"
        Me.VOLUMEDOWNToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
        Me.VOLUMEDOWNToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.VOLUMEDOWNToolStripMenuItem.Text = "VOLUME DOWN"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(230, 6)
        '
        'MUTEToolStripMenuItem
        '
        Me.MUTEToolStripMenuItem.Name = "MUTEToolStripMenuItem"
        Me.MUTEToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.MUTEToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MUTEToolStripMenuItem.Text = "MUTE"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(230, 6)
        '
        'CLOSEToolStripMenuItem
        '
        Me.CLOSEToolStripMenuItem.Name = "CLOSEToolStripMenuItem"
        Me.CLOSEToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.CLOSEToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.CLOSEToolStripMenuItem.Text = "CLOSE"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 20
        Me.ListBox2.Location = New System.Drawing.Point(13, 55)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(214, 124)
        Me.ListBox2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.BackColor = My.MySettings.Default.BgColor
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.MuteButton)
        Me.Panel1.Controls.Add(Me.CloseButton)
        Me.Panel1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Panel1.Controls.Add(Me.VolDownButton)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.VolUpButton)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Controls.Add(Me.ForwardButton)
        Me.Panel1.Controls.Add(Me.BackButton)
        Me.Panel1.Controls.Add(Me.PlayButton)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.InterruptionButton)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.StopButton)
        Me.Panel1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BgColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(333, 257)
        Me.Panel1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.BackColor = My.MySettings.Default.BgColor
        Me.ClientSize = New System.Drawing.Size(333, 257)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Panel1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "BgColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.Text = "CD PLAYER"
        Me.TopMost = True
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents InterruptionButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents ForwardButton As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents VolUpButton As System.Windows.Forms.Button
    Friend WithEvents VolDownButton As System.Windows.Forms.Button
    Friend WithEvents MuteButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents COLOUROfPANELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PLAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INTERRUPTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FORWARDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BACKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VOLUMEUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VOLUMEDOWNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MUTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CLOSEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEFAULTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WHITELightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WHITEDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLACKLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLACKDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREYLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREYDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREENLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREENDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREENMediumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PINKLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PINKDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLUELightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLUEDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLUEMediumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLUEGreyishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YELLOWLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YELLOWMediumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PURPLELightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PURPLEDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BROWNDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEIGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ORANGELightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ORANGEDarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidanceJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits Nevron.UI.WinForm.Controls.NForm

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
        Me.NGroupBoxEx1 = New Nevron.UI.WinForm.Controls.NGroupBoxEx()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TrkVolume = New Nevron.UI.WinForm.Controls.NTrackBar()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MPPositionTrack = New Nevron.UI.WinForm.Controls.NTrackBar()
        Me.MP = New AxWMPLib.AxWindowsMediaPlayer()
        Me.NExplorerBar1 = New Nevron.UI.WinForm.Controls.NExplorerBar()
        Me.NExpander3 = New Nevron.UI.WinForm.Controls.NExpander()
        Me.ChkSpdEn = New Nevron.UI.WinForm.Controls.NCheckBox()
        Me.TrkSpeed = New Nevron.UI.WinForm.Controls.NTrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblPercentmanual = New System.Windows.Forms.Label()
        Me.NExpander2 = New Nevron.UI.WinForm.Controls.NExpander()
        Me.lbltempcount = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtxtimes = New System.Windows.Forms.MaskedTextBox()
        Me.btnReset = New Nevron.UI.WinForm.Controls.NButton()
        Me.lbltempspeed = New System.Windows.Forms.Label()
        Me.ChkAutoEn = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtStSpeed = New System.Windows.Forms.MaskedTextBox()
        Me.TxtPctInc = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtSpSpeed = New System.Windows.Forms.MaskedTextBox()
        Me.NExpander1 = New Nevron.UI.WinForm.Controls.NExpander()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnLoopEndSet = New Nevron.UI.WinForm.Controls.NButton()
        Me.BtnLoopStartSet = New Nevron.UI.WinForm.Controls.NButton()
        Me.TrkTo = New Nevron.UI.WinForm.Controls.NTrackBar()
        Me.TrkFrom = New Nevron.UI.WinForm.Controls.NTrackBar()
        Me.TxtTo = New System.Windows.Forms.TextBox()
        Me.ChkLoop = New System.Windows.Forms.CheckBox()
        Me.LblY = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblX = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PositionTmr = New System.Windows.Forms.Timer(Me.components)
        Me.LoopTmr = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.NGroupBoxEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NGroupBoxEx1.SuspendLayout()
        CType(Me.TrkVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPPositionTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NExplorerBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NExplorerBar1.SuspendLayout()
        CType(Me.NExpander3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NExpander3.SuspendLayout()
        CType(Me.TrkSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NExpander2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NExpander2.SuspendLayout()
        CType(Me.NExpander1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NExpander1.SuspendLayout()
        CType(Me.TrkTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrkFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NGroupBoxEx1
        '
        Me.NGroupBoxEx1.Controls.Add(Me.Label9)
        Me.NGroupBoxEx1.Controls.Add(Me.TrkVolume)
        Me.NGroupBoxEx1.Controls.Add(Me.PictureBox2)
        Me.NGroupBoxEx1.Controls.Add(Me.PictureBox1)
        Me.NGroupBoxEx1.Controls.Add(Me.MPPositionTrack)
        Me.NGroupBoxEx1.Controls.Add(Me.MP)
        Me.NGroupBoxEx1.HeaderItem.Text = "Video Player"
        Me.NGroupBoxEx1.Location = New System.Drawing.Point(7, 27)
        Me.NGroupBoxEx1.Name = "NGroupBoxEx1"
        Me.NGroupBoxEx1.Size = New System.Drawing.Size(535, 571)
        Me.NGroupBoxEx1.TabIndex = 2
        Me.NGroupBoxEx1.Text = "Video"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(484, 399)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Volume"
        '
        'TrkVolume
        '
        Me.TrkVolume.Location = New System.Drawing.Point(486, 38)
        Me.TrkVolume.Name = "TrkVolume"
        Me.TrkVolume.Size = New System.Drawing.Size(34, 362)
        Me.TrkVolume.TabIndex = 56
        Me.TrkVolume.Text = "NTrackBar4"
        Me.TrkVolume.TrackBarElement.Maximum = 100
        Me.TrkVolume.TrackBarElement.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrkVolume.TrackBarElement.TickInfo = New Nevron.UI.NTickInfo(1, 12, System.Windows.Forms.TickStyle.None)
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = Global.RewindRewind.My.Resources.Resources.player_pause
        Me.PictureBox2.Location = New System.Drawing.Point(229, 512)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 47)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 55
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.RewindRewind.My.Resources.Resources.player_play
        Me.PictureBox1.Location = New System.Drawing.Point(229, 512)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'MPPositionTrack
        '
        Me.MPPositionTrack.Location = New System.Drawing.Point(7, 487)
        Me.MPPositionTrack.Name = "MPPositionTrack"
        Me.MPPositionTrack.Size = New System.Drawing.Size(472, 34)
        Me.MPPositionTrack.TabIndex = 53
        Me.MPPositionTrack.Text = "NTrackBar4"
        Me.MPPositionTrack.TrackBarElement.TickInfo = New Nevron.UI.NTickInfo(1, 12, System.Windows.Forms.TickStyle.None)
        '
        'MP
        '
        Me.MP.Enabled = True
        Me.MP.Location = New System.Drawing.Point(6, 36)
        Me.MP.Name = "MP"
        Me.MP.OcxState = CType(resources.GetObject("MP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MP.Size = New System.Drawing.Size(474, 449)
        Me.MP.TabIndex = 2
        '
        'NExplorerBar1
        '
        Me.NExplorerBar1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.NExplorerBar1.ClientPadding = New Nevron.UI.NPadding(8)
        Me.NExplorerBar1.Controls.Add(Me.NExpander3)
        Me.NExplorerBar1.Controls.Add(Me.NExpander2)
        Me.NExplorerBar1.Controls.Add(Me.NExpander1)
        Me.NExplorerBar1.Location = New System.Drawing.Point(540, 42)
        Me.NExplorerBar1.Name = "NExplorerBar1"
        Me.NExplorerBar1.Size = New System.Drawing.Size(278, 544)
        Me.NExplorerBar1.TabIndex = 2
        Me.NExplorerBar1.Text = "NExplorerBar1"
        '
        'NExpander3
        '
        Me.NExpander3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NExpander3.Controls.Add(Me.ChkSpdEn)
        Me.NExpander3.Controls.Add(Me.TrkSpeed)
        Me.NExpander3.Controls.Add(Me.Label1)
        Me.NExpander3.Controls.Add(Me.Label3)
        Me.NExpander3.Controls.Add(Me.lblPercentmanual)
        Me.NExpander3.Location = New System.Drawing.Point(8, 8)
        Me.NExpander3.Name = "NExpander3"
        Me.NExpander3.Size = New System.Drawing.Size(262, 163)
        Me.NExpander3.TabIndex = 3
        Me.NExpander3.Text = "Manual Speed"
        '
        'ChkSpdEn
        '
        Me.ChkSpdEn.AutoSize = True
        Me.ChkSpdEn.ButtonProperties.BorderOffset = 2
        Me.ChkSpdEn.ButtonProperties.TooltipInfo.ContentText = "Check this off to change the speed with the slider below"
        Me.ChkSpdEn.Location = New System.Drawing.Point(3, 27)
        Me.ChkSpdEn.Name = "ChkSpdEn"
        Me.ChkSpdEn.Size = New System.Drawing.Size(167, 17)
        Me.ChkSpdEn.TabIndex = 54
        Me.ChkSpdEn.Text = "Enable Manual Speed Control"
        '
        'TrkSpeed
        '
        Me.TrkSpeed.BackColor = System.Drawing.Color.White
        Me.TrkSpeed.FillInfo.FillStyle = Nevron.UI.WinForm.Controls.FillStyle.None
        Me.TrkSpeed.Location = New System.Drawing.Point(12, 73)
        Me.TrkSpeed.Name = "TrkSpeed"
        Me.TrkSpeed.Size = New System.Drawing.Size(184, 34)
        Me.TrkSpeed.TabIndex = 53
        Me.TrkSpeed.Text = "NTrackBar1"
        Me.TrkSpeed.TooltipInfo.ContentText = "Play with this to change the speed of the music"
        Me.TrkSpeed.TrackBarElement.Maximum = 200
        Me.TrkSpeed.TrackBarElement.TickInfo = New Nevron.UI.NTickInfo(1, 100, System.Windows.Forms.TickStyle.None)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(123, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Speed"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(186, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "%"
        '
        'lblPercentmanual
        '
        Me.lblPercentmanual.AutoSize = True
        Me.lblPercentmanual.Location = New System.Drawing.Point(163, 57)
        Me.lblPercentmanual.Name = "lblPercentmanual"
        Me.lblPercentmanual.Size = New System.Drawing.Size(17, 13)
        Me.lblPercentmanual.TabIndex = 25
        Me.lblPercentmanual.Text = "xx"
        '
        'NExpander2
        '
        Me.NExpander2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NExpander2.Controls.Add(Me.lbltempcount)
        Me.NExpander2.Controls.Add(Me.Label11)
        Me.NExpander2.Controls.Add(Me.Label10)
        Me.NExpander2.Controls.Add(Me.txtxtimes)
        Me.NExpander2.Controls.Add(Me.btnReset)
        Me.NExpander2.Controls.Add(Me.lbltempspeed)
        Me.NExpander2.Controls.Add(Me.ChkAutoEn)
        Me.NExpander2.Controls.Add(Me.Label5)
        Me.NExpander2.Controls.Add(Me.txtStSpeed)
        Me.NExpander2.Controls.Add(Me.TxtPctInc)
        Me.NExpander2.Controls.Add(Me.Label2)
        Me.NExpander2.Controls.Add(Me.Label4)
        Me.NExpander2.Controls.Add(Me.TxtSpSpeed)
        Me.NExpander2.Location = New System.Drawing.Point(8, 179)
        Me.NExpander2.Name = "NExpander2"
        Me.NExpander2.Size = New System.Drawing.Size(262, 164)
        Me.NExpander2.TabIndex = 2
        Me.NExpander2.Text = "Auto Speed"
        '
        'lbltempcount
        '
        Me.lbltempcount.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltempcount.AutoSize = True
        Me.lbltempcount.Location = New System.Drawing.Point(233, 39)
        Me.lbltempcount.Name = "lbltempcount"
        Me.lbltempcount.Size = New System.Drawing.Size(13, 13)
        Me.lbltempcount.TabIndex = 57
        Me.lbltempcount.Text = "0"
        Me.lbltempcount.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(139, 132)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "times"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(72, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Loop"
        '
        'txtxtimes
        '
        Me.txtxtimes.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.txtxtimes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtxtimes.Location = New System.Drawing.Point(109, 129)
        Me.txtxtimes.Mask = "000"
        Me.txtxtimes.Name = "txtxtimes"
        Me.txtxtimes.Size = New System.Drawing.Size(24, 20)
        Me.txtxtimes.TabIndex = 54
        Me.txtxtimes.Text = "1"
        '
        'btnReset
        '
        Me.btnReset.ButtonProperties.TooltipInfo.CaptionText = "Click to reset the Auto Trainer"
        Me.btnReset.Location = New System.Drawing.Point(189, 144)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(45, 17)
        Me.btnReset.TabIndex = 53
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'lbltempspeed
        '
        Me.lbltempspeed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltempspeed.AutoSize = True
        Me.lbltempspeed.Location = New System.Drawing.Point(212, 38)
        Me.lbltempspeed.Name = "lbltempspeed"
        Me.lbltempspeed.Size = New System.Drawing.Size(13, 13)
        Me.lbltempspeed.TabIndex = 53
        Me.lbltempspeed.Text = "0"
        Me.lbltempspeed.Visible = False
        '
        'ChkAutoEn
        '
        Me.ChkAutoEn.AutoSize = True
        Me.ChkAutoEn.Location = New System.Drawing.Point(3, 38)
        Me.ChkAutoEn.Name = "ChkAutoEn"
        Me.ChkAutoEn.Size = New System.Drawing.Size(145, 17)
        Me.ChkAutoEn.TabIndex = 37
        Me.ChkAutoEn.Text = "Enable Automatic Trainer"
        Me.ChkAutoEn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(71, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Percent Increase"
        '
        'txtStSpeed
        '
        Me.txtStSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.txtStSpeed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtStSpeed.Location = New System.Drawing.Point(165, 51)
        Me.txtStSpeed.Mask = "000"
        Me.txtStSpeed.Name = "txtStSpeed"
        Me.txtStSpeed.Size = New System.Drawing.Size(24, 20)
        Me.txtStSpeed.TabIndex = 31
        Me.txtStSpeed.Text = "75"
        '
        'TxtPctInc
        '
        Me.TxtPctInc.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TxtPctInc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxtPctInc.Location = New System.Drawing.Point(165, 103)
        Me.TxtPctInc.Mask = "000"
        Me.TxtPctInc.Name = "TxtPctInc"
        Me.TxtPctInc.Size = New System.Drawing.Size(24, 20)
        Me.TxtPctInc.TabIndex = 35
        Me.TxtPctInc.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(71, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Start Speed"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(72, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Final Speed"
        '
        'TxtSpSpeed
        '
        Me.TxtSpSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TxtSpSpeed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxtSpSpeed.Location = New System.Drawing.Point(165, 77)
        Me.TxtSpSpeed.Mask = "000"
        Me.TxtSpSpeed.Name = "TxtSpSpeed"
        Me.TxtSpSpeed.Size = New System.Drawing.Size(24, 20)
        Me.TxtSpSpeed.TabIndex = 33
        Me.TxtSpSpeed.Text = "80"
        '
        'NExpander1
        '
        Me.NExpander1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NExpander1.Controls.Add(Me.txtFrom)
        Me.NExpander1.Controls.Add(Me.Label8)
        Me.NExpander1.Controls.Add(Me.BtnLoopEndSet)
        Me.NExpander1.Controls.Add(Me.BtnLoopStartSet)
        Me.NExpander1.Controls.Add(Me.TrkTo)
        Me.NExpander1.Controls.Add(Me.TrkFrom)
        Me.NExpander1.Controls.Add(Me.TxtTo)
        Me.NExpander1.Controls.Add(Me.ChkLoop)
        Me.NExpander1.Controls.Add(Me.LblY)
        Me.NExpander1.Controls.Add(Me.Label7)
        Me.NExpander1.Controls.Add(Me.LblX)
        Me.NExpander1.Controls.Add(Me.Label6)
        Me.NExpander1.Location = New System.Drawing.Point(8, 351)
        Me.NExpander1.Name = "NExpander1"
        Me.NExpander1.Size = New System.Drawing.Size(262, 173)
        Me.NExpander1.TabIndex = 1
        Me.NExpander1.Text = "Loops"
        '
        'txtFrom
        '
        Me.txtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.txtFrom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFrom.Location = New System.Drawing.Point(216, 35)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(29, 20)
        Me.txtFrom.TabIndex = 48
        Me.txtFrom.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Rewind From"
        '
        'BtnLoopEndSet
        '
        Me.BtnLoopEndSet.ButtonProperties.TooltipInfo.CaptionText = "Click to Set the Stop of the Loop to the Current Time Marker"
        Me.BtnLoopEndSet.Location = New System.Drawing.Point(208, 116)
        Me.BtnLoopEndSet.Name = "BtnLoopEndSet"
        Me.BtnLoopEndSet.Size = New System.Drawing.Size(45, 17)
        Me.BtnLoopEndSet.TabIndex = 52
        Me.BtnLoopEndSet.Text = "Set"
        Me.BtnLoopEndSet.UseVisualStyleBackColor = False
        '
        'BtnLoopStartSet
        '
        Me.BtnLoopStartSet.ButtonProperties.TooltipInfo.CaptionText = "Click to Set the Start of the Loop to the Current Time Marker"
        Me.BtnLoopStartSet.Location = New System.Drawing.Point(208, 65)
        Me.BtnLoopStartSet.Name = "BtnLoopStartSet"
        Me.BtnLoopStartSet.Size = New System.Drawing.Size(45, 17)
        Me.BtnLoopStartSet.TabIndex = 51
        Me.BtnLoopStartSet.Text = "Set"
        Me.BtnLoopStartSet.UseVisualStyleBackColor = False
        '
        'TrkTo
        '
        Me.TrkTo.Location = New System.Drawing.Point(26, 103)
        Me.TrkTo.Name = "TrkTo"
        Me.TrkTo.Size = New System.Drawing.Size(184, 34)
        Me.TrkTo.TabIndex = 50
        Me.TrkTo.Text = "NTrackBar3"
        Me.TrkTo.TooltipInfo.ContentText = "Move this to change the End Position of the loop, or click ""Set"" to set it to the" & _
            " current marker"
        Me.TrkTo.TrackBarElement.TickInfo = New Nevron.UI.NTickInfo(1, 12, System.Windows.Forms.TickStyle.None)
        '
        'TrkFrom
        '
        Me.TrkFrom.Location = New System.Drawing.Point(26, 46)
        Me.TrkFrom.Name = "TrkFrom"
        Me.TrkFrom.Size = New System.Drawing.Size(184, 34)
        Me.TrkFrom.TabIndex = 31
        Me.TrkFrom.Text = "NTrackBar2"
        Me.TrkFrom.TooltipInfo.ContentText = "Move this to change the Start Position of the loop, or click ""Set"" to set it to t" & _
            "he current marker"
        Me.TrkFrom.TrackBarElement.TickInfo = New Nevron.UI.NTickInfo(1, 12, System.Windows.Forms.TickStyle.None)
        '
        'TxtTo
        '
        Me.TxtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TxtTo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxtTo.Location = New System.Drawing.Point(215, 90)
        Me.TxtTo.Name = "TxtTo"
        Me.TxtTo.Size = New System.Drawing.Size(31, 20)
        Me.TxtTo.TabIndex = 49
        Me.TxtTo.Text = "0"
        '
        'ChkLoop
        '
        Me.ChkLoop.AutoSize = True
        Me.ChkLoop.Location = New System.Drawing.Point(22, 140)
        Me.ChkLoop.Name = "ChkLoop"
        Me.ChkLoop.Size = New System.Drawing.Size(100, 17)
        Me.ChkLoop.TabIndex = 47
        Me.ChkLoop.Text = "Enable Looping"
        Me.ChkLoop.UseVisualStyleBackColor = True
        '
        'LblY
        '
        Me.LblY.AutoSize = True
        Me.LblY.Location = New System.Drawing.Point(56, 139)
        Me.LblY.Name = "LblY"
        Me.LblY.Size = New System.Drawing.Size(13, 13)
        Me.LblY.TabIndex = 46
        Me.LblY.Text = "0"
        Me.LblY.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Loop To"
        '
        'LblX
        '
        Me.LblX.AutoSize = True
        Me.LblX.Location = New System.Drawing.Point(23, 139)
        Me.LblX.Name = "LblX"
        Me.LblX.Size = New System.Drawing.Size(13, 13)
        Me.LblX.TabIndex = 45
        Me.LblX.Text = "0"
        Me.LblX.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(42, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "0"
        Me.Label6.Visible = False
        '
        'PositionTmr
        '
        Me.PositionTmr.Interval = 1000
        '
        'LoopTmr
        '
        Me.LoopTmr.Interval = 200
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(825, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem1})
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.OpenToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.OpenToolStripMenuItem1.Text = "Open"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 613)
        Me.Controls.Add(Me.NGroupBoxEx1)
        Me.Controls.Add(Me.NExplorerBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Sizable = False
        Me.Text = "RewindRewind"
        CType(Me.NGroupBoxEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NGroupBoxEx1.ResumeLayout(False)
        Me.NGroupBoxEx1.PerformLayout()
        CType(Me.TrkVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPPositionTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NExplorerBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NExplorerBar1.ResumeLayout(False)
        CType(Me.NExpander3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NExpander3.ResumeLayout(False)
        Me.NExpander3.PerformLayout()
        CType(Me.TrkSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NExpander2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NExpander2.ResumeLayout(False)
        Me.NExpander2.PerformLayout()
        CType(Me.NExpander1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NExpander1.ResumeLayout(False)
        Me.NExpander1.PerformLayout()
        CType(Me.TrkTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrkFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NGroupBoxEx1 As Nevron.UI.WinForm.Controls.NGroupBoxEx
    Friend WithEvents NExplorerBar1 As Nevron.UI.WinForm.Controls.NExplorerBar
    Friend WithEvents NExpander2 As Nevron.UI.WinForm.Controls.NExpander
    Friend WithEvents NExpander1 As Nevron.UI.WinForm.Controls.NExpander
    Friend WithEvents NExpander3 As Nevron.UI.WinForm.Controls.NExpander
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblPercentmanual As System.Windows.Forms.Label
    Friend WithEvents ChkAutoEn As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtStSpeed As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtPctInc As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtSpSpeed As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TrkFrom As Nevron.UI.WinForm.Controls.NTrackBar
    Friend WithEvents TxtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ChkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents LblY As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblX As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TrkTo As Nevron.UI.WinForm.Controls.NTrackBar
    Friend WithEvents BtnLoopEndSet As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents BtnLoopStartSet As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents MP As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents MPPositionTrack As Nevron.UI.WinForm.Controls.NTrackBar
    Friend WithEvents PositionTmr As System.Windows.Forms.Timer
    Friend WithEvents LoopTmr As System.Windows.Forms.Timer
    Friend WithEvents TrkSpeed As Nevron.UI.WinForm.Controls.NTrackBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lbltempspeed As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChkSpdEn As Nevron.UI.WinForm.Controls.NCheckBox
    Friend WithEvents TrkVolume As Nevron.UI.WinForm.Controls.NTrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnReset As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtxtimes As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbltempcount As System.Windows.Forms.Label

End Class

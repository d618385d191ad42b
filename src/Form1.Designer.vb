Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BottomReg As System.Windows.Forms.PictureBox
    Friend WithEvents LeftReg As System.Windows.Forms.PictureBox
    Friend WithEvents TopReg As System.Windows.Forms.PictureBox
    Friend WithEvents YWedge As System.Windows.Forms.PictureBox
    Friend WithEvents MWedge As System.Windows.Forms.PictureBox
    Friend WithEvents CWedge As System.Windows.Forms.PictureBox
    Friend WithEvents Prog As System.Windows.Forms.PictureBox
    Friend WithEvents JobNameLabel As System.Windows.Forms.PictureBox
    Friend WithEvents KWedge As System.Windows.Forms.PictureBox
    Friend WithEvents TimeLabel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ScreeningLabel As System.Windows.Forms.PictureBox
    Friend WithEvents TLCrop As System.Windows.Forms.PictureBox
    Friend WithEvents ColorLabel As System.Windows.Forms.PictureBox
    Friend WithEvents HButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TRCrop As System.Windows.Forms.PictureBox
    Friend WithEvents CropClearance As System.Windows.Forms.TextBox
    Friend WithEvents CropWeight As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BRCrop As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CropMarks As System.Windows.Forms.CheckBox
    Friend WithEvents RegisterMarks As System.Windows.Forms.CheckBox
    Friend WithEvents JobName As System.Windows.Forms.CheckBox
    Friend WithEvents ColourBars As System.Windows.Forms.CheckBox
    Friend WithEvents Progressives As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSize As System.Windows.Forms.TextBox
    Friend WithEvents CropSpace As System.Windows.Forms.TextBox
    Friend WithEvents Bleed As System.Windows.Forms.TextBox
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents BLCrop As System.Windows.Forms.PictureBox
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents RightReg As System.Windows.Forms.PictureBox
    Friend WithEvents CreateButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Version55 As System.Windows.Forms.RadioButton
    Friend WithEvents Version53 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ScreeningInfo As System.Windows.Forms.CheckBox
    Friend WithEvents PlateName As System.Windows.Forms.CheckBox
    Friend WithEvents FixedText As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.CropMarks = New System.Windows.Forms.CheckBox
        Me.RegisterMarks = New System.Windows.Forms.CheckBox
        Me.JobName = New System.Windows.Forms.CheckBox
        Me.ColourBars = New System.Windows.Forms.CheckBox
        Me.Progressives = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ScreeningInfo = New System.Windows.Forms.CheckBox
        Me.PlateName = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ScreeningLabel = New System.Windows.Forms.PictureBox
        Me.ColorLabel = New System.Windows.Forms.PictureBox
        Me.TimeLabel = New System.Windows.Forms.PictureBox
        Me.JobNameLabel = New System.Windows.Forms.PictureBox
        Me.Prog = New System.Windows.Forms.PictureBox
        Me.RightReg = New System.Windows.Forms.PictureBox
        Me.BottomReg = New System.Windows.Forms.PictureBox
        Me.LeftReg = New System.Windows.Forms.PictureBox
        Me.TopReg = New System.Windows.Forms.PictureBox
        Me.YWedge = New System.Windows.Forms.PictureBox
        Me.MWedge = New System.Windows.Forms.PictureBox
        Me.CWedge = New System.Windows.Forms.PictureBox
        Me.KWedge = New System.Windows.Forms.PictureBox
        Me.TLCrop = New System.Windows.Forms.PictureBox
        Me.TRCrop = New System.Windows.Forms.PictureBox
        Me.BRCrop = New System.Windows.Forms.PictureBox
        Me.BLCrop = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.FixedText = New System.Windows.Forms.TextBox
        Me.Version53 = New System.Windows.Forms.RadioButton
        Me.Version55 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelSize = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CropSpace = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Bleed = New System.Windows.Forms.TextBox
        Me.HButton = New System.Windows.Forms.Button
        Me.ExitButton = New System.Windows.Forms.Button
        Me.NewButton = New System.Windows.Forms.Button
        Me.CreateButton = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.CropClearance = New System.Windows.Forms.TextBox
        Me.CropWeight = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CropMarks
        '
        Me.CropMarks.Location = New System.Drawing.Point(24, 32)
        Me.CropMarks.Name = "CropMarks"
        Me.CropMarks.Size = New System.Drawing.Size(96, 24)
        Me.CropMarks.TabIndex = 0
        Me.CropMarks.Text = "&Crop Marks"
        '
        'RegisterMarks
        '
        Me.RegisterMarks.Location = New System.Drawing.Point(24, 56)
        Me.RegisterMarks.Name = "RegisterMarks"
        Me.RegisterMarks.Size = New System.Drawing.Size(120, 24)
        Me.RegisterMarks.TabIndex = 1
        Me.RegisterMarks.Text = "&Register Marks"
        '
        'JobName
        '
        Me.JobName.Location = New System.Drawing.Point(24, 128)
        Me.JobName.Name = "JobName"
        Me.JobName.Size = New System.Drawing.Size(192, 24)
        Me.JobName.TabIndex = 2
        Me.JobName.Text = "&Job Name / Time Date"
        '
        'ColourBars
        '
        Me.ColourBars.Location = New System.Drawing.Point(24, 80)
        Me.ColourBars.Name = "ColourBars"
        Me.ColourBars.Size = New System.Drawing.Size(144, 24)
        Me.ColourBars.TabIndex = 3
        Me.ColourBars.Text = "Colour &Bars"
        '
        'Progressives
        '
        Me.Progressives.Location = New System.Drawing.Point(24, 104)
        Me.Progressives.Name = "Progressives"
        Me.Progressives.Size = New System.Drawing.Size(96, 24)
        Me.Progressives.TabIndex = 4
        Me.Progressives.Text = "&Progressives"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CropWeight)
        Me.GroupBox1.Controls.Add(Me.CropClearance)
        Me.GroupBox1.Controls.Add(Me.ScreeningInfo)
        Me.GroupBox1.Controls.Add(Me.PlateName)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FixedText)
        Me.GroupBox1.Controls.Add(Me.Version53)
        Me.GroupBox1.Controls.Add(Me.Version55)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LabelSize)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CropSpace)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Bleed)
        Me.GroupBox1.Controls.Add(Me.HButton)
        Me.GroupBox1.Controls.Add(Me.ExitButton)
        Me.GroupBox1.Controls.Add(Me.NewButton)
        Me.GroupBox1.Controls.Add(Me.CreateButton)
        Me.GroupBox1.Controls.Add(Me.JobName)
        Me.GroupBox1.Controls.Add(Me.Progressives)
        Me.GroupBox1.Controls.Add(Me.CropMarks)
        Me.GroupBox1.Controls.Add(Me.RegisterMarks)
        Me.GroupBox1.Controls.Add(Me.ColourBars)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 472)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Create Crop Marks Script"
        '
        'ScreeningInfo
        '
        Me.ScreeningInfo.Location = New System.Drawing.Point(24, 176)
        Me.ScreeningInfo.Name = "ScreeningInfo"
        Me.ScreeningInfo.Size = New System.Drawing.Size(184, 24)
        Me.ScreeningInfo.TabIndex = 27
        Me.ScreeningInfo.Text = "&Screening Information"
        '
        'PlateName
        '
        Me.PlateName.Location = New System.Drawing.Point(24, 152)
        Me.PlateName.Name = "PlateName"
        Me.PlateName.Size = New System.Drawing.Size(160, 24)
        Me.PlateName.TabIndex = 26
        Me.PlateName.Text = "Plate &Name / Colour"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ScreeningLabel)
        Me.GroupBox2.Controls.Add(Me.ColorLabel)
        Me.GroupBox2.Controls.Add(Me.TimeLabel)
        Me.GroupBox2.Controls.Add(Me.JobNameLabel)
        Me.GroupBox2.Controls.Add(Me.Prog)
        Me.GroupBox2.Controls.Add(Me.RightReg)
        Me.GroupBox2.Controls.Add(Me.BottomReg)
        Me.GroupBox2.Controls.Add(Me.LeftReg)
        Me.GroupBox2.Controls.Add(Me.TopReg)
        Me.GroupBox2.Controls.Add(Me.YWedge)
        Me.GroupBox2.Controls.Add(Me.MWedge)
        Me.GroupBox2.Controls.Add(Me.CWedge)
        Me.GroupBox2.Controls.Add(Me.KWedge)
        Me.GroupBox2.Controls.Add(Me.TLCrop)
        Me.GroupBox2.Controls.Add(Me.TRCrop)
        Me.GroupBox2.Controls.Add(Me.BRCrop)
        Me.GroupBox2.Controls.Add(Me.BLCrop)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(208, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 192)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Preview"
        '
        'ScreeningLabel
        '
        Me.ScreeningLabel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ScreeningLabel.BackgroundImage = CType(resources.GetObject("ScreeningLabel.BackgroundImage"), System.Drawing.Image)
        Me.ScreeningLabel.Location = New System.Drawing.Point(24, 165)
        Me.ScreeningLabel.Name = "ScreeningLabel"
        Me.ScreeningLabel.Size = New System.Drawing.Size(112, 8)
        Me.ScreeningLabel.TabIndex = 23
        Me.ScreeningLabel.TabStop = False
        Me.ScreeningLabel.Visible = False
        '
        'ColorLabel
        '
        Me.ColorLabel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ColorLabel.BackgroundImage = CType(resources.GetObject("ColorLabel.BackgroundImage"), System.Drawing.Image)
        Me.ColorLabel.Location = New System.Drawing.Point(107, 154)
        Me.ColorLabel.Name = "ColorLabel"
        Me.ColorLabel.Size = New System.Drawing.Size(56, 6)
        Me.ColorLabel.TabIndex = 22
        Me.ColorLabel.TabStop = False
        Me.ColorLabel.Visible = False
        '
        'TimeLabel
        '
        Me.TimeLabel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TimeLabel.BackgroundImage = CType(resources.GetObject("TimeLabel.BackgroundImage"), System.Drawing.Image)
        Me.TimeLabel.Location = New System.Drawing.Point(120, 24)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(40, 6)
        Me.TimeLabel.TabIndex = 20
        Me.TimeLabel.TabStop = False
        Me.TimeLabel.Visible = False
        '
        'JobNameLabel
        '
        Me.JobNameLabel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.JobNameLabel.BackgroundImage = CType(resources.GetObject("JobNameLabel.BackgroundImage"), System.Drawing.Image)
        Me.JobNameLabel.Location = New System.Drawing.Point(40, 24)
        Me.JobNameLabel.Name = "JobNameLabel"
        Me.JobNameLabel.Size = New System.Drawing.Size(48, 6)
        Me.JobNameLabel.TabIndex = 19
        Me.JobNameLabel.TabStop = False
        Me.JobNameLabel.Visible = False
        '
        'Prog
        '
        Me.Prog.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Prog.BackgroundImage = CType(resources.GetObject("Prog.BackgroundImage"), System.Drawing.Image)
        Me.Prog.Location = New System.Drawing.Point(45, 152)
        Me.Prog.Name = "Prog"
        Me.Prog.Size = New System.Drawing.Size(48, 8)
        Me.Prog.TabIndex = 18
        Me.Prog.TabStop = False
        Me.Prog.Visible = False
        '
        'RightReg
        '
        Me.RightReg.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RightReg.BackgroundImage = CType(resources.GetObject("RightReg.BackgroundImage"), System.Drawing.Image)
        Me.RightReg.Location = New System.Drawing.Point(176, 88)
        Me.RightReg.Name = "RightReg"
        Me.RightReg.Size = New System.Drawing.Size(10, 10)
        Me.RightReg.TabIndex = 17
        Me.RightReg.TabStop = False
        Me.RightReg.Visible = False
        '
        'BottomReg
        '
        Me.BottomReg.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BottomReg.BackgroundImage = CType(resources.GetObject("BottomReg.BackgroundImage"), System.Drawing.Image)
        Me.BottomReg.Location = New System.Drawing.Point(96, 152)
        Me.BottomReg.Name = "BottomReg"
        Me.BottomReg.Size = New System.Drawing.Size(10, 10)
        Me.BottomReg.TabIndex = 16
        Me.BottomReg.TabStop = False
        Me.BottomReg.Visible = False
        '
        'LeftReg
        '
        Me.LeftReg.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LeftReg.BackgroundImage = CType(resources.GetObject("LeftReg.BackgroundImage"), System.Drawing.Image)
        Me.LeftReg.Location = New System.Drawing.Point(24, 88)
        Me.LeftReg.Name = "LeftReg"
        Me.LeftReg.Size = New System.Drawing.Size(10, 10)
        Me.LeftReg.TabIndex = 15
        Me.LeftReg.TabStop = False
        Me.LeftReg.Visible = False
        '
        'TopReg
        '
        Me.TopReg.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TopReg.BackgroundImage = CType(resources.GetObject("TopReg.BackgroundImage"), System.Drawing.Image)
        Me.TopReg.Location = New System.Drawing.Point(96, 24)
        Me.TopReg.Name = "TopReg"
        Me.TopReg.Size = New System.Drawing.Size(10, 10)
        Me.TopReg.TabIndex = 14
        Me.TopReg.TabStop = False
        Me.TopReg.Visible = False
        '
        'YWedge
        '
        Me.YWedge.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.YWedge.BackgroundImage = CType(resources.GetObject("YWedge.BackgroundImage"), System.Drawing.Image)
        Me.YWedge.Location = New System.Drawing.Point(176, 104)
        Me.YWedge.Name = "YWedge"
        Me.YWedge.Size = New System.Drawing.Size(8, 32)
        Me.YWedge.TabIndex = 13
        Me.YWedge.TabStop = False
        Me.YWedge.Visible = False
        '
        'MWedge
        '
        Me.MWedge.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MWedge.BackgroundImage = CType(resources.GetObject("MWedge.BackgroundImage"), System.Drawing.Image)
        Me.MWedge.Location = New System.Drawing.Point(24, 104)
        Me.MWedge.Name = "MWedge"
        Me.MWedge.Size = New System.Drawing.Size(8, 32)
        Me.MWedge.TabIndex = 12
        Me.MWedge.TabStop = False
        Me.MWedge.Visible = False
        '
        'CWedge
        '
        Me.CWedge.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CWedge.BackgroundImage = CType(resources.GetObject("CWedge.BackgroundImage"), System.Drawing.Image)
        Me.CWedge.Location = New System.Drawing.Point(24, 48)
        Me.CWedge.Name = "CWedge"
        Me.CWedge.Size = New System.Drawing.Size(8, 32)
        Me.CWedge.TabIndex = 11
        Me.CWedge.TabStop = False
        Me.CWedge.Visible = False
        '
        'KWedge
        '
        Me.KWedge.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.KWedge.BackgroundImage = CType(resources.GetObject("KWedge.BackgroundImage"), System.Drawing.Image)
        Me.KWedge.Location = New System.Drawing.Point(176, 48)
        Me.KWedge.Name = "KWedge"
        Me.KWedge.Size = New System.Drawing.Size(8, 32)
        Me.KWedge.TabIndex = 10
        Me.KWedge.TabStop = False
        Me.KWedge.Visible = False
        '
        'TLCrop
        '
        Me.TLCrop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TLCrop.BackgroundImage = CType(resources.GetObject("TLCrop.BackgroundImage"), System.Drawing.Image)
        Me.TLCrop.Location = New System.Drawing.Point(24, 24)
        Me.TLCrop.Name = "TLCrop"
        Me.TLCrop.Size = New System.Drawing.Size(16, 16)
        Me.TLCrop.TabIndex = 9
        Me.TLCrop.TabStop = False
        Me.TLCrop.Visible = False
        '
        'TRCrop
        '
        Me.TRCrop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TRCrop.BackgroundImage = CType(resources.GetObject("TRCrop.BackgroundImage"), System.Drawing.Image)
        Me.TRCrop.Location = New System.Drawing.Point(168, 24)
        Me.TRCrop.Name = "TRCrop"
        Me.TRCrop.Size = New System.Drawing.Size(16, 16)
        Me.TRCrop.TabIndex = 8
        Me.TRCrop.TabStop = False
        Me.TRCrop.Visible = False
        '
        'BRCrop
        '
        Me.BRCrop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BRCrop.BackgroundImage = CType(resources.GetObject("BRCrop.BackgroundImage"), System.Drawing.Image)
        Me.BRCrop.Location = New System.Drawing.Point(168, 144)
        Me.BRCrop.Name = "BRCrop"
        Me.BRCrop.Size = New System.Drawing.Size(16, 16)
        Me.BRCrop.TabIndex = 7
        Me.BRCrop.TabStop = False
        Me.BRCrop.Visible = False
        '
        'BLCrop
        '
        Me.BLCrop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BLCrop.BackgroundImage = CType(resources.GetObject("BLCrop.BackgroundImage"), System.Drawing.Image)
        Me.BLCrop.Location = New System.Drawing.Point(24, 144)
        Me.BLCrop.Name = "BLCrop"
        Me.BLCrop.Size = New System.Drawing.Size(16, 16)
        Me.BLCrop.TabIndex = 6
        Me.BLCrop.TabStop = False
        Me.BLCrop.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 168)
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Fixed Text"
        '
        'FixedText
        '
        Me.FixedText.Location = New System.Drawing.Point(24, 224)
        Me.FixedText.Name = "FixedText"
        Me.FixedText.Size = New System.Drawing.Size(392, 20)
        Me.FixedText.TabIndex = 23
        Me.FixedText.Text = "Plate Marks Created by ZENDADOR Harlequin Crop Marks Editor"
        '
        'Version53
        '
        Me.Version53.Location = New System.Drawing.Point(240, 384)
        Me.Version53.Name = "Version53"
        Me.Version53.Size = New System.Drawing.Size(152, 24)
        Me.Version53.TabIndex = 22
        Me.Version53.Text = "RIP Version &5.3 or lower"
        '
        'Version55
        '
        Me.Version55.Checked = True
        Me.Version55.Location = New System.Drawing.Point(48, 384)
        Me.Version55.Name = "Version55"
        Me.Version55.Size = New System.Drawing.Size(184, 24)
        Me.Version55.TabIndex = 21
        Me.Version55.TabStop = True
        Me.Version55.Text = "RIP Version 5.5, &6.x or higher"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(56, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 16)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "pt Label Text Size"
        '
        'LabelSize
        '
        Me.LabelSize.Location = New System.Drawing.Point(24, 352)
        Me.LabelSize.Name = "LabelSize"
        Me.LabelSize.Size = New System.Drawing.Size(32, 20)
        Me.LabelSize.TabIndex = 19
        Me.LabelSize.Text = "9"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(56, 312)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 16)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "mm Distance from Page to Start of Crop Mark"
        '
        'CropSpace
        '
        Me.CropSpace.Location = New System.Drawing.Point(24, 256)
        Me.CropSpace.Name = "CropSpace"
        Me.CropSpace.Size = New System.Drawing.Size(32, 20)
        Me.CropSpace.TabIndex = 17
        Me.CropSpace.Text = "10"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(56, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "mm Page Bleed into Crop Area"
        '
        'Bleed
        '
        Me.Bleed.Location = New System.Drawing.Point(24, 280)
        Me.Bleed.Name = "Bleed"
        Me.Bleed.Size = New System.Drawing.Size(32, 20)
        Me.Bleed.TabIndex = 15
        Me.Bleed.Text = "4"
        '
        'HButton
        '
        Me.HButton.Location = New System.Drawing.Point(224, 424)
        Me.HButton.Name = "HButton"
        Me.HButton.Size = New System.Drawing.Size(88, 32)
        Me.HButton.TabIndex = 14
        Me.HButton.Text = "&Help"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(328, 424)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(88, 32)
        Me.ExitButton.TabIndex = 13
        Me.ExitButton.Text = "E&xit"
        '
        'NewButton
        '
        Me.NewButton.Location = New System.Drawing.Point(120, 424)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(88, 32)
        Me.NewButton.TabIndex = 12
        Me.NewButton.Text = "C&lear"
        '
        'CreateButton
        '
        Me.CreateButton.Location = New System.Drawing.Point(16, 424)
        Me.CreateButton.Name = "CreateButton"
        Me.CreateButton.Size = New System.Drawing.Size(88, 32)
        Me.CreateButton.TabIndex = 11
        Me.CreateButton.Text = "&Save"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "Please locate your RIPs ""Page Features"" folder and name your feature"
        '
        'CropClearance
        '
        Me.CropClearance.Location = New System.Drawing.Point(24, 304)
        Me.CropClearance.Name = "CropClearance"
        Me.CropClearance.Size = New System.Drawing.Size(32, 20)
        Me.CropClearance.TabIndex = 28
        Me.CropClearance.Text = "2"
        '
        'CropWeight
        '
        Me.CropWeight.Location = New System.Drawing.Point(24, 328)
        Me.CropWeight.Name = "CropWeight"
        Me.CropWeight.Size = New System.Drawing.Size(32, 20)
        Me.CropWeight.TabIndex = 29
        Me.CropWeight.Text = "0.15"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(56, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "mm Page Growth to fit Crop Marks"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(56, 336)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 16)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "pt Crop Mark Weight (Line Thickness)"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 486)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "ZENDADOR Harlequin RIP Crop Marks Editor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

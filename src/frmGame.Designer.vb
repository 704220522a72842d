Partial Class frmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.btnOptions = New System.Windows.Forms.PictureBox()
        Me.btnMainMenu = New System.Windows.Forms.PictureBox()
        Me.btnCredits = New System.Windows.Forms.PictureBox()
        Me.btnSpin = New System.Windows.Forms.PictureBox()
        Me.MatchSlot_5 = New System.Windows.Forms.PictureBox()
        Me.MatchSlot_4 = New System.Windows.Forms.PictureBox()
        Me.MatchSlot_3 = New System.Windows.Forms.PictureBox()
        Me.MatchSlot_2 = New System.Windows.Forms.PictureBox()
        Me.MatchSlot_1 = New System.Windows.Forms.PictureBox()
        Me.Slot_25 = New System.Windows.Forms.PictureBox()
        Me.Slot_24 = New System.Windows.Forms.PictureBox()
        Me.Slot_23 = New System.Windows.Forms.PictureBox()
        Me.Slot_22 = New System.Windows.Forms.PictureBox()
        Me.Slot_20 = New System.Windows.Forms.PictureBox()
        Me.Slot_19 = New System.Windows.Forms.PictureBox()
        Me.Slot_18 = New System.Windows.Forms.PictureBox()
        Me.Slot_17 = New System.Windows.Forms.PictureBox()
        Me.Slot_15 = New System.Windows.Forms.PictureBox()
        Me.Slot_14 = New System.Windows.Forms.PictureBox()
        Me.Slot_13 = New System.Windows.Forms.PictureBox()
        Me.Slot_10 = New System.Windows.Forms.PictureBox()
        Me.Slot_9 = New System.Windows.Forms.PictureBox()
        Me.Slot_8 = New System.Windows.Forms.PictureBox()
        Me.Slot_7 = New System.Windows.Forms.PictureBox()
        Me.Slot_21 = New System.Windows.Forms.PictureBox()
        Me.Slot_16 = New System.Windows.Forms.PictureBox()
        Me.Slot_11 = New System.Windows.Forms.PictureBox()
        Me.Slot_6 = New System.Windows.Forms.PictureBox()
        Me.Slot_5 = New System.Windows.Forms.PictureBox()
        Me.Slot_4 = New System.Windows.Forms.PictureBox()
        Me.Slot_3 = New System.Windows.Forms.PictureBox()
        Me.Slot_2 = New System.Windows.Forms.PictureBox()
        Me.Slot_1 = New System.Windows.Forms.PictureBox()
        Me.tbScore = New System.Windows.Forms.TextBox()
        Me.tbSpins = New System.Windows.Forms.TextBox()
        Me.tbSpeedBonus = New System.Windows.Forms.TextBox()
        Me.Slot_12 = New System.Windows.Forms.PictureBox()
        Me.pbPlayerImage = New System.Windows.Forms.PictureBox()
        Me.tbPlayerName = New System.Windows.Forms.TextBox()
        Me.SpinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.pbCorrect = New System.Windows.Forms.PictureBox()
        Me.CorrectAnimation = New System.Windows.Forms.Timer(Me.components)
        Me.lblBonusTime = New System.Windows.Forms.Label()
        Me.lblBonusTicker = New System.Windows.Forms.Label()
        Me.BonusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.pbExtraSpin = New System.Windows.Forms.PictureBox()
        Me.ExtraSpin = New System.Windows.Forms.Timer(Me.components)
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pbStarPower = New System.Windows.Forms.PictureBox()
        Me.pbMoneyShot = New System.Windows.Forms.PictureBox()
        Me.MoneyShotTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StarPowerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnClose = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.btnOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCredits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchSlot_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchSlot_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchSlot_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchSlot_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchSlot_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPlayerImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCorrect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbExtraSpin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbStarPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMoneyShot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.Transparent
        Me.btnOptions.BackgroundImage = My.Resources.Resources.Options
        Me.btnOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnOptions.Location = New System.Drawing.Point(26, 186)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(169, 65)
        Me.btnOptions.TabIndex = 37
        Me.btnOptions.TabStop = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.Transparent
        Me.btnMainMenu.BackgroundImage = My.Resources.Resources.Main_Menu
        Me.btnMainMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnMainMenu.Location = New System.Drawing.Point(26, 86)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(169, 79)
        Me.btnMainMenu.TabIndex = 36
        Me.btnMainMenu.TabStop = False
        '
        'btnCredits
        '
        Me.btnCredits.BackColor = System.Drawing.Color.Transparent
        Me.btnCredits.BackgroundImage = My.Resources.Resources.Credits
        Me.btnCredits.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCredits.Location = New System.Drawing.Point(26, 288)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.Size = New System.Drawing.Size(169, 76)
        Me.btnCredits.TabIndex = 35
        Me.btnCredits.TabStop = False
        '
        'btnSpin
        '
        Me.btnSpin.BackColor = System.Drawing.Color.Transparent
        Me.btnSpin.BackgroundImage = My.Resources.Resources.Spin_1
        Me.btnSpin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSpin.Location = New System.Drawing.Point(684, 436)
        Me.btnSpin.Name = "btnSpin"
        Me.btnSpin.Size = New System.Drawing.Size(100, 100)
        Me.btnSpin.TabIndex = 31
        Me.btnSpin.TabStop = False
        '
        'MatchSlot_5
        '
        Me.MatchSlot_5.BackColor = System.Drawing.Color.Transparent
        Me.MatchSlot_5.BackgroundImage = My.Resources.Resources.Box
        Me.MatchSlot_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MatchSlot_5.Location = New System.Drawing.Point(553, 520)
        Me.MatchSlot_5.Name = "MatchSlot_5"
        Me.MatchSlot_5.Size = New System.Drawing.Size(64, 64)
        Me.MatchSlot_5.TabIndex = 30
        Me.MatchSlot_5.TabStop = False
        '
        'MatchSlot_4
        '
        Me.MatchSlot_4.BackColor = System.Drawing.Color.Transparent
        Me.MatchSlot_4.BackgroundImage = My.Resources.Resources.Box
        Me.MatchSlot_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MatchSlot_4.Location = New System.Drawing.Point(470, 520)
        Me.MatchSlot_4.Name = "MatchSlot_4"
        Me.MatchSlot_4.Size = New System.Drawing.Size(64, 64)
        Me.MatchSlot_4.TabIndex = 29
        Me.MatchSlot_4.TabStop = False
        '
        'MatchSlot_3
        '
        Me.MatchSlot_3.BackColor = System.Drawing.Color.Transparent
        Me.MatchSlot_3.BackgroundImage = My.Resources.Resources.Box
        Me.MatchSlot_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MatchSlot_3.Location = New System.Drawing.Point(387, 520)
        Me.MatchSlot_3.Name = "MatchSlot_3"
        Me.MatchSlot_3.Size = New System.Drawing.Size(64, 64)
        Me.MatchSlot_3.TabIndex = 28
        Me.MatchSlot_3.TabStop = False
        '
        'MatchSlot_2
        '
        Me.MatchSlot_2.BackColor = System.Drawing.Color.Transparent
        Me.MatchSlot_2.BackgroundImage = My.Resources.Resources.Box
        Me.MatchSlot_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MatchSlot_2.Location = New System.Drawing.Point(304, 520)
        Me.MatchSlot_2.Name = "MatchSlot_2"
        Me.MatchSlot_2.Size = New System.Drawing.Size(64, 64)
        Me.MatchSlot_2.TabIndex = 27
        Me.MatchSlot_2.TabStop = False
        '
        'MatchSlot_1
        '
        Me.MatchSlot_1.BackColor = System.Drawing.Color.Transparent
        Me.MatchSlot_1.BackgroundImage = My.Resources.Resources.Box
        Me.MatchSlot_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MatchSlot_1.Location = New System.Drawing.Point(221, 520)
        Me.MatchSlot_1.Name = "MatchSlot_1"
        Me.MatchSlot_1.Size = New System.Drawing.Size(64, 64)
        Me.MatchSlot_1.TabIndex = 26
        Me.MatchSlot_1.TabStop = False
        '
        'Slot_25
        '
        Me.Slot_25.BackColor = System.Drawing.Color.Transparent
        Me.Slot_25.BackgroundImage = CType(resources.GetObject("Slot_25.BackgroundImage"), System.Drawing.Image)
        Me.Slot_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_25.Location = New System.Drawing.Point(553, 394)
        Me.Slot_25.Name = "Slot_25"
        Me.Slot_25.Size = New System.Drawing.Size(64, 64)
        Me.Slot_25.TabIndex = 24
        Me.Slot_25.TabStop = False
        '
        'Slot_24
        '
        Me.Slot_24.BackColor = System.Drawing.Color.Transparent
        Me.Slot_24.BackgroundImage = CType(resources.GetObject("Slot_24.BackgroundImage"), System.Drawing.Image)
        Me.Slot_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_24.Location = New System.Drawing.Point(470, 394)
        Me.Slot_24.Name = "Slot_24"
        Me.Slot_24.Size = New System.Drawing.Size(64, 64)
        Me.Slot_24.TabIndex = 23
        Me.Slot_24.TabStop = False
        '
        'Slot_23
        '
        Me.Slot_23.BackColor = System.Drawing.Color.Transparent
        Me.Slot_23.BackgroundImage = CType(resources.GetObject("Slot_23.BackgroundImage"), System.Drawing.Image)
        Me.Slot_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_23.Location = New System.Drawing.Point(387, 394)
        Me.Slot_23.Name = "Slot_23"
        Me.Slot_23.Size = New System.Drawing.Size(64, 64)
        Me.Slot_23.TabIndex = 22
        Me.Slot_23.TabStop = False
        '
        'Slot_22
        '
        Me.Slot_22.BackColor = System.Drawing.Color.Transparent
        Me.Slot_22.BackgroundImage = CType(resources.GetObject("Slot_22.BackgroundImage"), System.Drawing.Image)
        Me.Slot_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_22.Location = New System.Drawing.Point(304, 394)
        Me.Slot_22.Name = "Slot_22"
        Me.Slot_22.Size = New System.Drawing.Size(64, 64)
        Me.Slot_22.TabIndex = 21
        Me.Slot_22.TabStop = False
        '
        'Slot_20
        '
        Me.Slot_20.BackColor = System.Drawing.Color.Transparent
        Me.Slot_20.BackgroundImage = CType(resources.GetObject("Slot_20.BackgroundImage"), System.Drawing.Image)
        Me.Slot_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_20.Location = New System.Drawing.Point(553, 317)
        Me.Slot_20.Name = "Slot_20"
        Me.Slot_20.Size = New System.Drawing.Size(64, 64)
        Me.Slot_20.TabIndex = 20
        Me.Slot_20.TabStop = False
        '
        'Slot_19
        '
        Me.Slot_19.BackColor = System.Drawing.Color.Transparent
        Me.Slot_19.BackgroundImage = CType(resources.GetObject("Slot_19.BackgroundImage"), System.Drawing.Image)
        Me.Slot_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_19.Location = New System.Drawing.Point(470, 317)
        Me.Slot_19.Name = "Slot_19"
        Me.Slot_19.Size = New System.Drawing.Size(64, 64)
        Me.Slot_19.TabIndex = 19
        Me.Slot_19.TabStop = False
        '
        'Slot_18
        '
        Me.Slot_18.BackColor = System.Drawing.Color.Transparent
        Me.Slot_18.BackgroundImage = CType(resources.GetObject("Slot_18.BackgroundImage"), System.Drawing.Image)
        Me.Slot_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_18.Location = New System.Drawing.Point(387, 317)
        Me.Slot_18.Name = "Slot_18"
        Me.Slot_18.Size = New System.Drawing.Size(64, 64)
        Me.Slot_18.TabIndex = 18
        Me.Slot_18.TabStop = False
        '
        'Slot_17
        '
        Me.Slot_17.BackColor = System.Drawing.Color.Transparent
        Me.Slot_17.BackgroundImage = CType(resources.GetObject("Slot_17.BackgroundImage"), System.Drawing.Image)
        Me.Slot_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_17.Location = New System.Drawing.Point(304, 317)
        Me.Slot_17.Name = "Slot_17"
        Me.Slot_17.Size = New System.Drawing.Size(64, 64)
        Me.Slot_17.TabIndex = 17
        Me.Slot_17.TabStop = False
        '
        'Slot_15
        '
        Me.Slot_15.BackColor = System.Drawing.Color.Transparent
        Me.Slot_15.BackgroundImage = CType(resources.GetObject("Slot_15.BackgroundImage"), System.Drawing.Image)
        Me.Slot_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_15.Location = New System.Drawing.Point(553, 240)
        Me.Slot_15.Name = "Slot_15"
        Me.Slot_15.Size = New System.Drawing.Size(64, 64)
        Me.Slot_15.TabIndex = 16
        Me.Slot_15.TabStop = False
        '
        'Slot_14
        '
        Me.Slot_14.BackColor = System.Drawing.Color.Transparent
        Me.Slot_14.BackgroundImage = CType(resources.GetObject("Slot_14.BackgroundImage"), System.Drawing.Image)
        Me.Slot_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_14.Location = New System.Drawing.Point(470, 240)
        Me.Slot_14.Name = "Slot_14"
        Me.Slot_14.Size = New System.Drawing.Size(64, 64)
        Me.Slot_14.TabIndex = 15
        Me.Slot_14.TabStop = False
        '
        'Slot_13
        '
        Me.Slot_13.BackColor = System.Drawing.Color.Transparent
        Me.Slot_13.BackgroundImage = CType(resources.GetObject("Slot_13.BackgroundImage"), System.Drawing.Image)
        Me.Slot_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_13.Location = New System.Drawing.Point(387, 240)
        Me.Slot_13.Name = "Slot_13"
        Me.Slot_13.Size = New System.Drawing.Size(64, 64)
        Me.Slot_13.TabIndex = 14
        Me.Slot_13.TabStop = False
        '
        'Slot_10
        '
        Me.Slot_10.BackColor = System.Drawing.Color.Transparent
        Me.Slot_10.BackgroundImage = CType(resources.GetObject("Slot_10.BackgroundImage"), System.Drawing.Image)
        Me.Slot_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_10.Location = New System.Drawing.Point(553, 163)
        Me.Slot_10.Name = "Slot_10"
        Me.Slot_10.Size = New System.Drawing.Size(64, 64)
        Me.Slot_10.TabIndex = 12
        Me.Slot_10.TabStop = False
        '
        'Slot_9
        '
        Me.Slot_9.BackColor = System.Drawing.Color.Transparent
        Me.Slot_9.BackgroundImage = CType(resources.GetObject("Slot_9.BackgroundImage"), System.Drawing.Image)
        Me.Slot_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_9.Location = New System.Drawing.Point(470, 163)
        Me.Slot_9.Name = "Slot_9"
        Me.Slot_9.Size = New System.Drawing.Size(64, 64)
        Me.Slot_9.TabIndex = 11
        Me.Slot_9.TabStop = False
        '
        'Slot_8
        '
        Me.Slot_8.BackColor = System.Drawing.Color.Transparent
        Me.Slot_8.BackgroundImage = CType(resources.GetObject("Slot_8.BackgroundImage"), System.Drawing.Image)
        Me.Slot_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_8.Location = New System.Drawing.Point(387, 163)
        Me.Slot_8.Name = "Slot_8"
        Me.Slot_8.Size = New System.Drawing.Size(64, 64)
        Me.Slot_8.TabIndex = 10
        Me.Slot_8.TabStop = False
        '
        'Slot_7
        '
        Me.Slot_7.BackColor = System.Drawing.Color.Transparent
        Me.Slot_7.BackgroundImage = CType(resources.GetObject("Slot_7.BackgroundImage"), System.Drawing.Image)
        Me.Slot_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_7.Location = New System.Drawing.Point(304, 163)
        Me.Slot_7.Name = "Slot_7"
        Me.Slot_7.Size = New System.Drawing.Size(64, 64)
        Me.Slot_7.TabIndex = 9
        Me.Slot_7.TabStop = False
        '
        'Slot_21
        '
        Me.Slot_21.BackColor = System.Drawing.Color.Transparent
        Me.Slot_21.BackgroundImage = CType(resources.GetObject("Slot_21.BackgroundImage"), System.Drawing.Image)
        Me.Slot_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_21.Location = New System.Drawing.Point(221, 394)
        Me.Slot_21.Name = "Slot_21"
        Me.Slot_21.Size = New System.Drawing.Size(64, 64)
        Me.Slot_21.TabIndex = 8
        Me.Slot_21.TabStop = False
        '
        'Slot_16
        '
        Me.Slot_16.BackColor = System.Drawing.Color.Transparent
        Me.Slot_16.BackgroundImage = CType(resources.GetObject("Slot_16.BackgroundImage"), System.Drawing.Image)
        Me.Slot_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_16.Location = New System.Drawing.Point(221, 317)
        Me.Slot_16.Name = "Slot_16"
        Me.Slot_16.Size = New System.Drawing.Size(64, 64)
        Me.Slot_16.TabIndex = 7
        Me.Slot_16.TabStop = False
        '
        'Slot_11
        '
        Me.Slot_11.BackColor = System.Drawing.Color.Transparent
        Me.Slot_11.BackgroundImage = CType(resources.GetObject("Slot_11.BackgroundImage"), System.Drawing.Image)
        Me.Slot_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_11.Location = New System.Drawing.Point(221, 240)
        Me.Slot_11.Name = "Slot_11"
        Me.Slot_11.Size = New System.Drawing.Size(64, 64)
        Me.Slot_11.TabIndex = 6
        Me.Slot_11.TabStop = False
        '
        'Slot_6
        '
        Me.Slot_6.BackColor = System.Drawing.Color.Transparent
        Me.Slot_6.BackgroundImage = CType(resources.GetObject("Slot_6.BackgroundImage"), System.Drawing.Image)
        Me.Slot_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Slot_6.Location = New System.Drawing.Point(221, 163)
        Me.Slot_6.Name = "Slot_6"
        Me.Slot_6.Size = New System.Drawing.Size(64, 64)
        Me.Slot_6.TabIndex = 5
        Me.Slot_6.TabStop = False
        '
        'Slot_5
        '
        Me.Slot_5.BackColor = System.Drawing.Color.Transparent
        Me.Slot_5.BackgroundImage = CType(resources.GetObject("Slot_5.BackgroundImage"), System.Drawing.Image)
        Me.Slot_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_5.Location = New System.Drawing.Point(553, 86)
        Me.Slot_5.Name = "Slot_5"
        Me.Slot_5.Size = New System.Drawing.Size(64, 64)
        Me.Slot_5.TabIndex = 4
        Me.Slot_5.TabStop = False
        '
        'Slot_4
        '
        Me.Slot_4.BackColor = System.Drawing.Color.Transparent
        Me.Slot_4.BackgroundImage = CType(resources.GetObject("Slot_4.BackgroundImage"), System.Drawing.Image)
        Me.Slot_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_4.Location = New System.Drawing.Point(470, 86)
        Me.Slot_4.Name = "Slot_4"
        Me.Slot_4.Size = New System.Drawing.Size(64, 64)
        Me.Slot_4.TabIndex = 3
        Me.Slot_4.TabStop = False
        '
        'Slot_3
        '
        Me.Slot_3.BackColor = System.Drawing.Color.Transparent
        Me.Slot_3.BackgroundImage = CType(resources.GetObject("Slot_3.BackgroundImage"), System.Drawing.Image)
        Me.Slot_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_3.Location = New System.Drawing.Point(387, 86)
        Me.Slot_3.Name = "Slot_3"
        Me.Slot_3.Size = New System.Drawing.Size(64, 64)
        Me.Slot_3.TabIndex = 2
        Me.Slot_3.TabStop = False
        '
        'Slot_2
        '
        Me.Slot_2.BackColor = System.Drawing.Color.Transparent
        Me.Slot_2.BackgroundImage = CType(resources.GetObject("Slot_2.BackgroundImage"), System.Drawing.Image)
        Me.Slot_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_2.Location = New System.Drawing.Point(304, 86)
        Me.Slot_2.Name = "Slot_2"
        Me.Slot_2.Size = New System.Drawing.Size(64, 64)
        Me.Slot_2.TabIndex = 1
        Me.Slot_2.TabStop = False
        '
        'Slot_1
        '
        Me.Slot_1.BackColor = System.Drawing.Color.Transparent
        Me.Slot_1.BackgroundImage = My.Resources.Resources.Completed_Box
        Me.Slot_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_1.Location = New System.Drawing.Point(221, 86)
        Me.Slot_1.Name = "Slot_1"
        Me.Slot_1.Size = New System.Drawing.Size(64, 64)
        Me.Slot_1.TabIndex = 0
        Me.Slot_1.TabStop = False
        '
        'tbScore
        '
        Me.tbScore.BackColor = System.Drawing.Color.Snow
        Me.tbScore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbScore.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbScore.Location = New System.Drawing.Point(668, 115)
        Me.tbScore.Name = "tbScore"
        Me.tbScore.ReadOnly = True
        Me.tbScore.Size = New System.Drawing.Size(128, 22)
        Me.tbScore.TabIndex = 68
        Me.tbScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSpins
        '
        Me.tbSpins.BackColor = System.Drawing.Color.Snow
        Me.tbSpins.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSpins.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSpins.Location = New System.Drawing.Point(668, 223)
        Me.tbSpins.Name = "tbSpins"
        Me.tbSpins.ReadOnly = True
        Me.tbSpins.Size = New System.Drawing.Size(128, 22)
        Me.tbSpins.TabIndex = 69
        Me.tbSpins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSpeedBonus
        '
        Me.tbSpeedBonus.BackColor = System.Drawing.Color.Snow
        Me.tbSpeedBonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSpeedBonus.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSpeedBonus.Location = New System.Drawing.Point(668, 325)
        Me.tbSpeedBonus.Name = "tbSpeedBonus"
        Me.tbSpeedBonus.ReadOnly = True
        Me.tbSpeedBonus.Size = New System.Drawing.Size(128, 22)
        Me.tbSpeedBonus.TabIndex = 70
        Me.tbSpeedBonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Slot_12
        '
        Me.Slot_12.BackColor = System.Drawing.Color.Transparent
        Me.Slot_12.BackgroundImage = CType(resources.GetObject("Slot_12.BackgroundImage"), System.Drawing.Image)
        Me.Slot_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Slot_12.Location = New System.Drawing.Point(304, 240)
        Me.Slot_12.Name = "Slot_12"
        Me.Slot_12.Size = New System.Drawing.Size(64, 64)
        Me.Slot_12.TabIndex = 75
        Me.Slot_12.TabStop = False
        '
        'pbPlayerImage
        '
        Me.pbPlayerImage.BackColor = System.Drawing.Color.Transparent
        Me.pbPlayerImage.BackgroundImage = My.Resources.Resources._50
        Me.pbPlayerImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbPlayerImage.Location = New System.Drawing.Point(88, 432)
        Me.pbPlayerImage.Name = "pbPlayerImage"
        Me.pbPlayerImage.Size = New System.Drawing.Size(48, 48)
        Me.pbPlayerImage.TabIndex = 76
        Me.pbPlayerImage.TabStop = False
        '
        'tbPlayerName
        '
        Me.tbPlayerName.BackColor = System.Drawing.Color.Snow
        Me.tbPlayerName.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayerName.Location = New System.Drawing.Point(47, 502)
        Me.tbPlayerName.Name = "tbPlayerName"
        Me.tbPlayerName.Size = New System.Drawing.Size(124, 20)
        Me.tbPlayerName.TabIndex = 77
        Me.tbPlayerName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SpinTimer
        '
        Me.SpinTimer.Interval = 50
        '
        'pbCorrect
        '
        Me.pbCorrect.BackColor = System.Drawing.Color.Transparent
        Me.pbCorrect.BackgroundImage = My.Resources.Resources.Icon_11
        Me.pbCorrect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbCorrect.Location = New System.Drawing.Point(715, 65)
        Me.pbCorrect.Name = "pbCorrect"
        Me.pbCorrect.Size = New System.Drawing.Size(40, 28)
        Me.pbCorrect.TabIndex = 78
        Me.pbCorrect.TabStop = False
        Me.pbCorrect.Visible = False
        '
        'CorrectAnimation
        '
        Me.CorrectAnimation.Interval = 50
        '
        'lblBonusTime
        '
        Me.lblBonusTime.AutoSize = True
        Me.lblBonusTime.BackColor = System.Drawing.Color.Transparent
        Me.lblBonusTime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonusTime.ForeColor = System.Drawing.Color.White
        Me.lblBonusTime.Location = New System.Drawing.Point(684, 364)
        Me.lblBonusTime.Name = "lblBonusTime"
        Me.lblBonusTime.Size = New System.Drawing.Size(93, 17)
        Me.lblBonusTime.TabIndex = 79
        Me.lblBonusTime.Text = "Bonus Time:"
        Me.lblBonusTime.Visible = False
        '
        'lblBonusTicker
        '
        Me.lblBonusTicker.AutoSize = True
        Me.lblBonusTicker.BackColor = System.Drawing.Color.Transparent
        Me.lblBonusTicker.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonusTicker.ForeColor = System.Drawing.Color.White
        Me.lblBonusTicker.Location = New System.Drawing.Point(720, 394)
        Me.lblBonusTicker.Name = "lblBonusTicker"
        Me.lblBonusTicker.Size = New System.Drawing.Size(24, 17)
        Me.lblBonusTicker.TabIndex = 80
        Me.lblBonusTicker.Text = "00"
        Me.lblBonusTicker.Visible = False
        '
        'BonusTimer
        '
        Me.BonusTimer.Interval = 1000
        '
        'pbExtraSpin
        '
        Me.pbExtraSpin.BackColor = System.Drawing.Color.Transparent
        Me.pbExtraSpin.BackgroundImage = My.Resources.Resources.Icon_2
        Me.pbExtraSpin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbExtraSpin.Location = New System.Drawing.Point(687, 169)
        Me.pbExtraSpin.Name = "pbExtraSpin"
        Me.pbExtraSpin.Size = New System.Drawing.Size(85, 25)
        Me.pbExtraSpin.TabIndex = 81
        Me.pbExtraSpin.TabStop = False
        Me.pbExtraSpin.Visible = False
        '
        'ExtraSpin
        '
        Me.ExtraSpin.Interval = 50
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(696, 512)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer1.TabIndex = 82
        '
        'pbStarPower
        '
        Me.pbStarPower.BackColor = System.Drawing.Color.Transparent
        Me.pbStarPower.BackgroundImage = My.Resources.Resources.Star_Power_2
        Me.pbStarPower.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbStarPower.Location = New System.Drawing.Point(652, 267)
        Me.pbStarPower.Name = "pbStarPower"
        Me.pbStarPower.Size = New System.Drawing.Size(158, 40)
        Me.pbStarPower.TabIndex = 83
        Me.pbStarPower.TabStop = False
        Me.pbStarPower.Visible = False
        '
        'pbMoneyShot
        '
        Me.pbMoneyShot.BackColor = System.Drawing.Color.Transparent
        Me.pbMoneyShot.BackgroundImage = My.Resources.Resources.Money_Shot
        Me.pbMoneyShot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbMoneyShot.Location = New System.Drawing.Point(623, 63)
        Me.pbMoneyShot.Name = "pbMoneyShot"
        Me.pbMoneyShot.Size = New System.Drawing.Size(215, 40)
        Me.pbMoneyShot.TabIndex = 84
        Me.pbMoneyShot.TabStop = False
        Me.pbMoneyShot.Visible = False
        '
        'MoneyShotTimer
        '
        Me.MoneyShotTimer.Interval = 50
        '
        'StarPowerTimer
        '
        Me.StarPowerTimer.Interval = 50
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = My.Resources.Resources.exit_Icon
        Me.btnClose.Location = New System.Drawing.Point(812, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(16, 16)
        Me.btnClose.TabIndex = 85
        Me.btnClose.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Ravie", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(700, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 19)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Score"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Ravie", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(704, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 19)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Spins"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Ravie", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(705, 303)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 19)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Bonus"
        '
        'frmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.BackgroundImage = My.Resources.Resources._1211167_35271846
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(840, 620)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.pbExtraSpin)
        Me.Controls.Add(Me.lblBonusTicker)
        Me.Controls.Add(Me.lblBonusTime)
        Me.Controls.Add(Me.pbCorrect)
        Me.Controls.Add(Me.tbPlayerName)
        Me.Controls.Add(Me.pbPlayerImage)
        Me.Controls.Add(Me.Slot_12)
        Me.Controls.Add(Me.tbSpeedBonus)
        Me.Controls.Add(Me.tbSpins)
        Me.Controls.Add(Me.tbScore)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.btnCredits)
        Me.Controls.Add(Me.btnSpin)
        Me.Controls.Add(Me.MatchSlot_5)
        Me.Controls.Add(Me.MatchSlot_4)
        Me.Controls.Add(Me.MatchSlot_3)
        Me.Controls.Add(Me.MatchSlot_2)
        Me.Controls.Add(Me.MatchSlot_1)
        Me.Controls.Add(Me.Slot_25)
        Me.Controls.Add(Me.Slot_24)
        Me.Controls.Add(Me.Slot_23)
        Me.Controls.Add(Me.Slot_22)
        Me.Controls.Add(Me.Slot_20)
        Me.Controls.Add(Me.Slot_19)
        Me.Controls.Add(Me.Slot_18)
        Me.Controls.Add(Me.Slot_17)
        Me.Controls.Add(Me.Slot_15)
        Me.Controls.Add(Me.Slot_14)
        Me.Controls.Add(Me.Slot_13)
        Me.Controls.Add(Me.Slot_10)
        Me.Controls.Add(Me.Slot_9)
        Me.Controls.Add(Me.Slot_8)
        Me.Controls.Add(Me.Slot_7)
        Me.Controls.Add(Me.Slot_21)
        Me.Controls.Add(Me.Slot_16)
        Me.Controls.Add(Me.Slot_11)
        Me.Controls.Add(Me.Slot_6)
        Me.Controls.Add(Me.Slot_5)
        Me.Controls.Add(Me.Slot_4)
        Me.Controls.Add(Me.Slot_3)
        Me.Controls.Add(Me.Slot_2)
        Me.Controls.Add(Me.Slot_1)
        Me.Controls.Add(Me.pbMoneyShot)
        Me.Controls.Add(Me.pbStarPower)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmGame"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.btnOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCredits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSpin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchSlot_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchSlot_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchSlot_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchSlot_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchSlot_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPlayerImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCorrect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbExtraSpin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbStarPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMoneyShot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

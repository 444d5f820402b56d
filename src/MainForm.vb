Imports RetroFootballManager.StaticClass.ModuleProcedures

Partial Public Class MainForm

    Inherits Form

    ''' <summary>
    ''' The EndSeason, Debug, AddManager, ActivateM, ManagerHist and LeagueCupList buttons sit
    ''' inside Panel1 on top of the text columns. They are added to Panel1.Controls before the text
    ''' boxes, so they are higher in the z-order and draw over them.
    ''' </summary>
    Friend WithEvents ManilaButtonEndSeason As MichyPrima.ManilaDotNetSDK.ManilaButton
    ''' <summary>
    ''' Becomes the form's Menu and has two top-level entries, Managers then Menu; each submenu
    ''' shows its items in the order of its Add calls.
    ''' </summary>
    Friend WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemManagers As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemManagerHistory As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Activate Manager, Resign and Retire start disabled.
    ''' </summary>
    Friend WithEvents MenuItemActivateM As System.Windows.Forms.MenuItem
    Friend WithEvents MenuAddManager As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemResign As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRetire As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMenu As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRounds As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemReputations As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHallOfFame As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSettings As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEndGame As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExit As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Next Round and LeagueTable are each 222 px wide, at x 4 and x 256, so the pair ends at 478
    ''' within the 480 px client width.
    ''' </summary>
    Friend WithEvents ManilaBNextRound As MichyPrima.ManilaDotNetSDK.ManilaButton
    Friend WithEvents ManilaBLeagueTable As MichyPrima.ManilaDotNetSDK.ManilaButton
    ''' <summary>
    ''' Pixel values are in 192 DPI units because AutoScaleMode is Dpi, and they are scaled at other
    ''' resolutions. The panel spans y 93 to 653, where the status bar begins; the status bar ends
    ''' at 672, where the round buttons start.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxHeader1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Starts hidden, at x 354 in the same column as ManagerHist.
    ''' </summary>
    Friend WithEvents ManilaButtonLeagueCupList As MichyPrima.ManilaDotNetSDK.ManilaButton
    Friend WithEvents ManilaButtonMHist As MichyPrima.ManilaDotNetSDK.ManilaButton
    Friend WithEvents ManilaButtonActivateManager As MichyPrima.ManilaDotNetSDK.ManilaButton
    Friend WithEvents ManilaButtonAddManager As MichyPrima.ManilaDotNetSDK.ManilaButton
    Friend WithEvents ManilaButtonDebug As MichyPrima.ManilaDotNetSDK.ManilaButton
    Friend WithEvents TextBoxMHLast As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAction3Last As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAction1Last As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAction2Last As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMALast As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The five top columns run ManagerH, Action1, Action2, Action3, ManagerA at widths
    ''' 70+100+134+100+70 = 474 px inside the 478 px panel, so widening one pushes past the edge.
    ''' The *Last boxes repeat the same x offsets 280 px lower and must change with them.
    ''' </summary>
    Friend WithEvents TextBoxManagerH As System.Windows.Forms.TextBox
    Friend WithEvents ActionTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ActionTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ActionTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxManagerA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Fills the 19 px band from y 280 to 299 between the top and bottom rows of columns, as
    ''' TextBoxHeader1 fills y 0 to 19 above the top row.
    ''' </summary>
    Friend WithEvents TextBoxHeader2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Starts hidden and disabled, with word wrap off so it keeps to one line.
    ''' </summary>
    Friend WithEvents TextBoxStatusBar As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Sits at y 713, one pixel below the round buttons, which end at 712.
    ''' </summary>
    Friend WithEvents ManilaProgressBar1 As MichyPrima.ManilaDotNetSDK.ManilaProgressBar
    Friend WithEvents ManilaHeader1 As MichyPrima.ManilaDotNetSDK.ManilaHeader
    Friend WithEvents ManilaButton2nd As MichyPrima.ManilaDotNetSDK.ManilaButton
    ''' <summary>
    ''' The 1st and 2nd buttons span y 51 to 91, just above the panel's top edge at 93.
    ''' </summary>
    Friend WithEvents ManilaButton1st As MichyPrima.ManilaDotNetSDK.ManilaButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ManilaButtonEndSeason = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemManagers = New System.Windows.Forms.MenuItem()
        Me.MenuItemManagerHistory = New System.Windows.Forms.MenuItem()
        Me.MenuItemActivateM = New System.Windows.Forms.MenuItem()
        Me.MenuAddManager = New System.Windows.Forms.MenuItem()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItemResign = New System.Windows.Forms.MenuItem()
        Me.MenuItemRetire = New System.Windows.Forms.MenuItem()
        Me.MenuItemMenu = New System.Windows.Forms.MenuItem()
        Me.MenuItemRounds = New System.Windows.Forms.MenuItem()
        Me.MenuItemReputations = New System.Windows.Forms.MenuItem()
        Me.MenuItemHallOfFame = New System.Windows.Forms.MenuItem()
        Me.MenuItemSettings = New System.Windows.Forms.MenuItem()
        Me.MenuItemAbout = New System.Windows.Forms.MenuItem()
        Me.MenuItemEndGame = New System.Windows.Forms.MenuItem()
        Me.MenuItemExit = New System.Windows.Forms.MenuItem()
        Me.ManilaBNextRound = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.ManilaBLeagueTable = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBoxHeader1 = New System.Windows.Forms.TextBox()
        Me.ManilaButtonLeagueCupList = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.ManilaButtonMHist = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.ManilaButtonActivateManager = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.ManilaButtonAddManager = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.ManilaButtonDebug = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.TextBoxMHLast = New System.Windows.Forms.TextBox()
        Me.TextBoxAction3Last = New System.Windows.Forms.TextBox()
        Me.TextBoxAction1Last = New System.Windows.Forms.TextBox()
        Me.TextBoxAction2Last = New System.Windows.Forms.TextBox()
        Me.TextBoxMALast = New System.Windows.Forms.TextBox()
        Me.TextBoxManagerH = New System.Windows.Forms.TextBox()
        Me.ActionTextBox3 = New System.Windows.Forms.TextBox()
        Me.ActionTextBox1 = New System.Windows.Forms.TextBox()
        Me.ActionTextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBoxManagerA = New System.Windows.Forms.TextBox()
        Me.TextBoxHeader2 = New System.Windows.Forms.TextBox()
        Me.TextBoxStatusBar = New System.Windows.Forms.TextBox()
        Me.ManilaProgressBar1 = New MichyPrima.ManilaDotNetSDK.ManilaProgressBar()
        Me.ManilaHeader1 = New MichyPrima.ManilaDotNetSDK.ManilaHeader()
        Me.ManilaButton2nd = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.ManilaButton1st = New MichyPrima.ManilaDotNetSDK.ManilaButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ManilaButtonEndSeason
        '
        Me.ManilaButtonEndSeason.Location = New System.Drawing.Point(2, 272)
        Me.ManilaButtonEndSeason.Name = "ManilaButtonEndSeason"
        Me.ManilaButtonEndSeason.Size = New System.Drawing.Size(120, 54)
        Me.ManilaButtonEndSeason.TabIndex = 28
        Me.ManilaButtonEndSeason.Text = "EndSeason"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItemManagers)
        Me.mainMenu1.MenuItems.Add(Me.MenuItemMenu)
        '
        'MenuItemManagers
        '
        Me.MenuItemManagers.MenuItems.Add(Me.MenuItemManagerHistory)
        Me.MenuItemManagers.MenuItems.Add(Me.MenuItemActivateM)
        Me.MenuItemManagers.MenuItems.Add(Me.MenuAddManager)
        Me.MenuItemManagers.MenuItems.Add(Me.MenuItemSave)
        Me.MenuItemManagers.MenuItems.Add(Me.MenuItemResign)
        Me.MenuItemManagers.MenuItems.Add(Me.MenuItemRetire)
        Me.MenuItemManagers.Text = "Managers"
        '
        'MenuItemManagerHistory
        '
        Me.MenuItemManagerHistory.Text = "Manager History"
        '
        'MenuItemActivateM
        '
        Me.MenuItemActivateM.Enabled = False
        Me.MenuItemActivateM.Text = "Activate Manager"
        '
        'MenuAddManager
        '
        Me.MenuAddManager.Text = "Add Manager"
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Text = "Save"
        '
        'MenuItemResign
        '
        Me.MenuItemResign.Enabled = False
        Me.MenuItemResign.Text = "Resign"
        '
        'MenuItemRetire
        '
        Me.MenuItemRetire.Enabled = False
        Me.MenuItemRetire.Text = "Retire"
        '
        'MenuItemMenu
        '
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemRounds)
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemReputations)
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemHallOfFame)
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemSettings)
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemAbout)
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemEndGame)
        Me.MenuItemMenu.MenuItems.Add(Me.MenuItemExit)
        Me.MenuItemMenu.Text = "Menu"
        '
        'MenuItemRounds
        '
        Me.MenuItemRounds.Text = "Rounds"
        '
        'MenuItemReputations
        '
        Me.MenuItemReputations.Text = "Reputations"
        '
        'MenuItemHallOfFame
        '
        Me.MenuItemHallOfFame.Text = "Hall Of Fame"
        '
        'MenuItemSettings
        '
        Me.MenuItemSettings.Text = "Settings"
        '
        'MenuItemAbout
        '
        Me.MenuItemAbout.Text = "About"
        '
        'MenuItemEndGame
        '
        Me.MenuItemEndGame.Text = "End Game"
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Text = "Exit"
        '
        'ManilaBNextRound
        '
        Me.ManilaBNextRound.Location = New System.Drawing.Point(4, 672)
        Me.ManilaBNextRound.Name = "ManilaBNextRound"
        Me.ManilaBNextRound.Size = New System.Drawing.Size(222, 40)
        Me.ManilaBNextRound.TabIndex = 35
        Me.ManilaBNextRound.Text = "Next Round"
        '
        'ManilaBLeagueTable
        '
        Me.ManilaBLeagueTable.Location = New System.Drawing.Point(256, 672)
        Me.ManilaBLeagueTable.Name = "ManilaBLeagueTable"
        Me.ManilaBLeagueTable.Size = New System.Drawing.Size(222, 40)
        Me.ManilaBLeagueTable.TabIndex = 36
        Me.ManilaBLeagueTable.Text = "LeagueTable"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TextBoxHeader1)
        Me.Panel1.Controls.Add(Me.ManilaButtonLeagueCupList)
        Me.Panel1.Controls.Add(Me.ManilaButtonMHist)
        Me.Panel1.Controls.Add(Me.ManilaButtonActivateManager)
        Me.Panel1.Controls.Add(Me.ManilaButtonAddManager)
        Me.Panel1.Controls.Add(Me.ManilaButtonEndSeason)
        Me.Panel1.Controls.Add(Me.ManilaButtonDebug)
        Me.Panel1.Controls.Add(Me.TextBoxMHLast)
        Me.Panel1.Controls.Add(Me.TextBoxAction3Last)
        Me.Panel1.Controls.Add(Me.TextBoxAction1Last)
        Me.Panel1.Controls.Add(Me.TextBoxAction2Last)
        Me.Panel1.Controls.Add(Me.TextBoxMALast)
        Me.Panel1.Controls.Add(Me.TextBoxManagerH)
        Me.Panel1.Controls.Add(Me.ActionTextBox3)
        Me.Panel1.Controls.Add(Me.ActionTextBox1)
        Me.Panel1.Controls.Add(Me.ActionTextBox2)
        Me.Panel1.Controls.Add(Me.TextBoxManagerA)
        Me.Panel1.Controls.Add(Me.TextBoxHeader2)
        Me.Panel1.Location = New System.Drawing.Point(2, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(478, 560)
        '
        'TextBoxHeader1
        '
        Me.TextBoxHeader1.AcceptsReturn = True
        Me.TextBoxHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBoxHeader1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxHeader1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxHeader1.Location = New System.Drawing.Point(3, 0)
        Me.TextBoxHeader1.Multiline = True
        Me.TextBoxHeader1.Name = "TextBoxHeader1"
        Me.TextBoxHeader1.ReadOnly = True
        Me.TextBoxHeader1.Size = New System.Drawing.Size(470, 19)
        Me.TextBoxHeader1.TabIndex = 33
        Me.TextBoxHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ManilaButtonLeagueCupList
        '
        Me.ManilaButtonLeagueCupList.Location = New System.Drawing.Point(354, 304)
        Me.ManilaButtonLeagueCupList.Name = "ManilaButtonLeagueCupList"
        Me.ManilaButtonLeagueCupList.Size = New System.Drawing.Size(120, 54)
        Me.ManilaButtonLeagueCupList.TabIndex = 32
        Me.ManilaButtonLeagueCupList.Text = "LeagueCupList"
        Me.ManilaButtonLeagueCupList.Visible = False
        '
        'ManilaButtonMHist
        '
        Me.ManilaButtonMHist.Location = New System.Drawing.Point(354, 212)
        Me.ManilaButtonMHist.Name = "ManilaButtonMHist"
        Me.ManilaButtonMHist.Size = New System.Drawing.Size(120, 54)
        Me.ManilaButtonMHist.TabIndex = 31
        Me.ManilaButtonMHist.Text = "ManagerHist"
        '
        'ManilaButtonActivateManager
        '
        Me.ManilaButtonActivateManager.Location = New System.Drawing.Point(2, 392)
        Me.ManilaButtonActivateManager.Name = "ManilaButtonActivateManager"
        Me.ManilaButtonActivateManager.Size = New System.Drawing.Size(120, 54)
        Me.ManilaButtonActivateManager.TabIndex = 30
        Me.ManilaButtonActivateManager.Text = "ActivateM"
        '
        'ManilaButtonAddManager
        '
        Me.ManilaButtonAddManager.Location = New System.Drawing.Point(2, 332)
        Me.ManilaButtonAddManager.Name = "ManilaButtonAddManager"
        Me.ManilaButtonAddManager.Size = New System.Drawing.Size(120, 54)
        Me.ManilaButtonAddManager.TabIndex = 29
        Me.ManilaButtonAddManager.Text = "AddManager"
        '
        'ManilaButtonDebug
        '
        Me.ManilaButtonDebug.Location = New System.Drawing.Point(2, 212)
        Me.ManilaButtonDebug.Name = "ManilaButtonDebug"
        Me.ManilaButtonDebug.Size = New System.Drawing.Size(120, 54)
        Me.ManilaButtonDebug.TabIndex = 27
        Me.ManilaButtonDebug.Text = "Debug"
        '
        'TextBoxMHLast
        '
        Me.TextBoxMHLast.AcceptsReturn = True
        Me.TextBoxMHLast.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxMHLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMHLast.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMHLast.Location = New System.Drawing.Point(2, 299)
        Me.TextBoxMHLast.Multiline = True
        Me.TextBoxMHLast.Name = "TextBoxMHLast"
        Me.TextBoxMHLast.ReadOnly = True
        Me.TextBoxMHLast.Size = New System.Drawing.Size(70, 261)
        Me.TextBoxMHLast.TabIndex = 14
        Me.TextBoxMHLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxAction3Last
        '
        Me.TextBoxAction3Last.AcceptsReturn = True
        Me.TextBoxAction3Last.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxAction3Last.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAction3Last.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxAction3Last.Location = New System.Drawing.Point(306, 299)
        Me.TextBoxAction3Last.Multiline = True
        Me.TextBoxAction3Last.Name = "TextBoxAction3Last"
        Me.TextBoxAction3Last.ReadOnly = True
        Me.TextBoxAction3Last.Size = New System.Drawing.Size(100, 261)
        Me.TextBoxAction3Last.TabIndex = 12
        '
        'TextBoxAction1Last
        '
        Me.TextBoxAction1Last.AcceptsReturn = True
        Me.TextBoxAction1Last.BackColor = System.Drawing.Color.Teal
        Me.TextBoxAction1Last.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAction1Last.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxAction1Last.Location = New System.Drawing.Point(72, 299)
        Me.TextBoxAction1Last.Multiline = True
        Me.TextBoxAction1Last.Name = "TextBoxAction1Last"
        Me.TextBoxAction1Last.ReadOnly = True
        Me.TextBoxAction1Last.Size = New System.Drawing.Size(100, 261)
        Me.TextBoxAction1Last.TabIndex = 10
        Me.TextBoxAction1Last.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxAction2Last
        '
        Me.TextBoxAction2Last.AcceptsReturn = True
        Me.TextBoxAction2Last.BackColor = System.Drawing.Color.Olive
        Me.TextBoxAction2Last.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxAction2Last.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxAction2Last.Location = New System.Drawing.Point(172, 299)
        Me.TextBoxAction2Last.Multiline = True
        Me.TextBoxAction2Last.Name = "TextBoxAction2Last"
        Me.TextBoxAction2Last.ReadOnly = True
        Me.TextBoxAction2Last.Size = New System.Drawing.Size(134, 261)
        Me.TextBoxAction2Last.TabIndex = 11
        Me.TextBoxAction2Last.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMALast
        '
        Me.TextBoxMALast.AcceptsReturn = True
        Me.TextBoxMALast.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxMALast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMALast.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMALast.Location = New System.Drawing.Point(406, 299)
        Me.TextBoxMALast.Multiline = True
        Me.TextBoxMALast.Name = "TextBoxMALast"
        Me.TextBoxMALast.ReadOnly = True
        Me.TextBoxMALast.Size = New System.Drawing.Size(70, 261)
        Me.TextBoxMALast.TabIndex = 13
        '
        'TextBoxManagerH
        '
        Me.TextBoxManagerH.AcceptsReturn = True
        Me.TextBoxManagerH.BackColor = System.Drawing.Color.Silver
        Me.TextBoxManagerH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxManagerH.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxManagerH.Location = New System.Drawing.Point(2, 19)
        Me.TextBoxManagerH.Multiline = True
        Me.TextBoxManagerH.Name = "TextBoxManagerH"
        Me.TextBoxManagerH.ReadOnly = True
        Me.TextBoxManagerH.Size = New System.Drawing.Size(70, 261)
        Me.TextBoxManagerH.TabIndex = 9
        Me.TextBoxManagerH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ActionTextBox3
        '
        Me.ActionTextBox3.AcceptsReturn = True
        Me.ActionTextBox3.BackColor = System.Drawing.Color.Red
        Me.ActionTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ActionTextBox3.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.ActionTextBox3.Location = New System.Drawing.Point(306, 19)
        Me.ActionTextBox3.Multiline = True
        Me.ActionTextBox3.Name = "ActionTextBox3"
        Me.ActionTextBox3.ReadOnly = True
        Me.ActionTextBox3.Size = New System.Drawing.Size(100, 261)
        Me.ActionTextBox3.TabIndex = 7
        '
        'ActionTextBox1
        '
        Me.ActionTextBox1.AcceptsReturn = True
        Me.ActionTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ActionTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ActionTextBox1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.ActionTextBox1.Location = New System.Drawing.Point(72, 19)
        Me.ActionTextBox1.Multiline = True
        Me.ActionTextBox1.Name = "ActionTextBox1"
        Me.ActionTextBox1.ReadOnly = True
        Me.ActionTextBox1.Size = New System.Drawing.Size(100, 261)
        Me.ActionTextBox1.TabIndex = 4
        Me.ActionTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ActionTextBox2
        '
        Me.ActionTextBox2.AcceptsReturn = True
        Me.ActionTextBox2.BackColor = System.Drawing.Color.Yellow
        Me.ActionTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ActionTextBox2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.ActionTextBox2.Location = New System.Drawing.Point(172, 19)
        Me.ActionTextBox2.Multiline = True
        Me.ActionTextBox2.Name = "ActionTextBox2"
        Me.ActionTextBox2.ReadOnly = True
        Me.ActionTextBox2.Size = New System.Drawing.Size(134, 261)
        Me.ActionTextBox2.TabIndex = 6
        Me.ActionTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxManagerA
        '
        Me.TextBoxManagerA.AcceptsReturn = True
        Me.TextBoxManagerA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxManagerA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxManagerA.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxManagerA.Location = New System.Drawing.Point(406, 19)
        Me.TextBoxManagerA.Multiline = True
        Me.TextBoxManagerA.Name = "TextBoxManagerA"
        Me.TextBoxManagerA.ReadOnly = True
        Me.TextBoxManagerA.Size = New System.Drawing.Size(70, 261)
        Me.TextBoxManagerA.TabIndex = 8
        '
        'TextBoxHeader2
        '
        Me.TextBoxHeader2.AcceptsReturn = True
        Me.TextBoxHeader2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxHeader2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxHeader2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxHeader2.Location = New System.Drawing.Point(3, 280)
        Me.TextBoxHeader2.Multiline = True
        Me.TextBoxHeader2.Name = "TextBoxHeader2"
        Me.TextBoxHeader2.ReadOnly = True
        Me.TextBoxHeader2.Size = New System.Drawing.Size(470, 19)
        Me.TextBoxHeader2.TabIndex = 34
        Me.TextBoxHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStatusBar
        '
        Me.TextBoxStatusBar.AcceptsReturn = True
        Me.TextBoxStatusBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxStatusBar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxStatusBar.Enabled = False
        Me.TextBoxStatusBar.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxStatusBar.Location = New System.Drawing.Point(4, 653)
        Me.TextBoxStatusBar.Multiline = True
        Me.TextBoxStatusBar.Name = "TextBoxStatusBar"
        Me.TextBoxStatusBar.ReadOnly = True
        Me.TextBoxStatusBar.Size = New System.Drawing.Size(471, 19)
        Me.TextBoxStatusBar.TabIndex = 35
        Me.TextBoxStatusBar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxStatusBar.Visible = False
        Me.TextBoxStatusBar.WordWrap = False
        '
        'ManilaProgressBar1
        '
        Me.ManilaProgressBar1.Location = New System.Drawing.Point(5, 713)
        Me.ManilaProgressBar1.Name = "ManilaProgressBar1"
        Me.ManilaProgressBar1.Size = New System.Drawing.Size(470, 16)
        Me.ManilaProgressBar1.TabIndex = 24
        Me.ManilaProgressBar1.Text = "ManilaProgressBar1"
        '
        'ManilaHeader1
        '
        Me.ManilaHeader1.Location = New System.Drawing.Point(136, 0)
        Me.ManilaHeader1.Name = "ManilaHeader1"
        Me.ManilaHeader1.Size = New System.Drawing.Size(200, 50)
        '
        'ManilaButton2nd
        '
        Me.ManilaButton2nd.Location = New System.Drawing.Point(304, 51)
        Me.ManilaButton2nd.Name = "ManilaButton2nd"
        Me.ManilaButton2nd.Size = New System.Drawing.Size(126, 40)
        Me.ManilaButton2nd.TabIndex = 364
        Me.ManilaButton2nd.Text = "2nd"
        '
        'ManilaButton1st
        '
        Me.ManilaButton1st.Location = New System.Drawing.Point(52, 51)
        Me.ManilaButton1st.Name = "ManilaButton1st"
        Me.ManilaButton1st.Size = New System.Drawing.Size(126, 40)
        Me.ManilaButton1st.TabIndex = 363
        Me.ManilaButton1st.Text = "1st"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(480, 765)
        Me.Controls.Add(Me.TextBoxStatusBar)
        Me.Controls.Add(Me.ManilaButton2nd)
        Me.Controls.Add(Me.ManilaButton1st)
        Me.Controls.Add(Me.ManilaBNextRound)
        Me.Controls.Add(Me.ManilaBLeagueTable)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ManilaHeader1)
        Me.Controls.Add(Me.ManilaProgressBar1)
        Me.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "MainForm"
        Me.Text = "MainForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class

Partial Public Class BaL
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the form's controls, places them and hangs each on its parent. The compiler's
    ''' default constructor of a DesignerGenerated form calls this.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PesonlinedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModdingwaycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PescornernetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControlBAL = New System.Windows.Forms.TabControl()
        Me.TabPageGeneralSettings = New System.Windows.Forms.TabPage()
        Me.TabPagePlayerSettings = New System.Windows.Forms.TabPage()
        Me.TabPageSpecialAbilities = New System.Windows.Forms.TabPage()
        Me.GroupBoxGeneralSettings = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxMatch = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxTime = New System.Windows.Forms.ComboBox()
        Me.GroupBoxBALSettings = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxAutoMove = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxMarket = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxZurücksetzen = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBoxClassic = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBoxGeld = New System.Windows.Forms.ComboBox()
        Me.groupBoxBasicSettings = New System.Windows.Forms.GroupBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.textBoxPlayerName = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.textBoxPlayerShirtName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.textBoxPlayerSpacing = New System.Windows.Forms.TextBox()
        Me.labelPlayerID = New System.Windows.Forms.Label()
        Me.textBoxPlayerID = New System.Windows.Forms.TextBox()
        Me.labelAge = New System.Windows.Forms.Label()
        Me.textBoxAge = New System.Windows.Forms.TextBox()
        Me.labelHeight = New System.Windows.Forms.Label()
        Me.textBoxHeight = New System.Windows.Forms.TextBox()
        Me.labelWeight = New System.Windows.Forms.Label()
        Me.textBoxWeight = New System.Windows.Forms.TextBox()
        Me.labelNationality = New System.Windows.Forms.Label()
        Me.comboBoxNationality = New System.Windows.Forms.ComboBox()
        Me.labelFoot = New System.Windows.Forms.Label()
        Me.comboBoxFoot = New System.Windows.Forms.ComboBox()
        Me.labelSide = New System.Windows.Forms.Label()
        Me.comboBoxFavSide = New System.Windows.Forms.ComboBox()
        Me.labelWeakFootFreq = New System.Windows.Forms.Label()
        Me.comboBoxWeakFootFreq = New System.Windows.Forms.ComboBox()
        Me.labelWeakFootAcc = New System.Windows.Forms.Label()
        Me.comboBoxWeakFootAcc = New System.Windows.Forms.ComboBox()
        Me.labelConsistency = New System.Windows.Forms.Label()
        Me.comboBoxConsistency = New System.Windows.Forms.ComboBox()
        Me.labelCondition = New System.Windows.Forms.Label()
        Me.comboBoxCondition = New System.Windows.Forms.ComboBox()
        Me.labelInjuryTolerancy = New System.Windows.Forms.Label()
        Me.comboBoxInjuryTolerancy = New System.Windows.Forms.ComboBox()
        Me.labelCommentary = New System.Windows.Forms.Label()
        Me.textBoxCommentary = New System.Windows.Forms.TextBox()
        Me.GroupBoxAbilities = New System.Windows.Forms.GroupBox()
        Me.labelAttack = New System.Windows.Forms.Label()
        Me.textBoxAttack = New System.Windows.Forms.TextBox()
        Me.labelDefence = New System.Windows.Forms.Label()
        Me.textBoxDefence = New System.Windows.Forms.TextBox()
        Me.labelBalance = New System.Windows.Forms.Label()
        Me.textBoxBalance = New System.Windows.Forms.TextBox()
        Me.labelStamina = New System.Windows.Forms.Label()
        Me.textBoxStamina = New System.Windows.Forms.TextBox()
        Me.labelSpeed = New System.Windows.Forms.Label()
        Me.textBoxSpeed = New System.Windows.Forms.TextBox()
        Me.labelAcceleration = New System.Windows.Forms.Label()
        Me.textBoxAcc = New System.Windows.Forms.TextBox()
        Me.labelResponse = New System.Windows.Forms.Label()
        Me.textBoxResponse = New System.Windows.Forms.TextBox()
        Me.labelAgility = New System.Windows.Forms.Label()
        Me.textBoxAgility = New System.Windows.Forms.TextBox()
        Me.labelDribleAcc = New System.Windows.Forms.Label()
        Me.textBoxDribleAcc = New System.Windows.Forms.TextBox()
        Me.labelDribleSpeed = New System.Windows.Forms.Label()
        Me.textBoxDribleSpd = New System.Windows.Forms.TextBox()
        Me.labelShortPassAcc = New System.Windows.Forms.Label()
        Me.textBoxShortPassAcc = New System.Windows.Forms.TextBox()
        Me.labelShortPassSpeed = New System.Windows.Forms.Label()
        Me.textBoxShortPassSpd = New System.Windows.Forms.TextBox()
        Me.labelLongPassAcc = New System.Windows.Forms.Label()
        Me.textBoxLongPassAcc = New System.Windows.Forms.TextBox()
        Me.labelLongPassSpeed = New System.Windows.Forms.Label()
        Me.textBoxLongPassSpd = New System.Windows.Forms.TextBox()
        Me.labelShotAcc = New System.Windows.Forms.Label()
        Me.textBoxShotAcc = New System.Windows.Forms.TextBox()
        Me.labelShotPower = New System.Windows.Forms.Label()
        Me.textBoxShotPwr = New System.Windows.Forms.TextBox()
        Me.labelShotTech = New System.Windows.Forms.Label()
        Me.textBoxShotTech = New System.Windows.Forms.TextBox()
        Me.labelFreeKickAcc = New System.Windows.Forms.Label()
        Me.textBoxFKAcc = New System.Windows.Forms.TextBox()
        Me.labelCurlingSwerve = New System.Windows.Forms.Label()
        Me.textBoxSwerveCurving = New System.Windows.Forms.TextBox()
        Me.labelHeading = New System.Windows.Forms.Label()
        Me.textBoxHeading = New System.Windows.Forms.TextBox()
        Me.labelJump = New System.Windows.Forms.Label()
        Me.textBoxJump = New System.Windows.Forms.TextBox()
        Me.labelTechnique = New System.Windows.Forms.Label()
        Me.textBoxTechnique = New System.Windows.Forms.TextBox()
        Me.labelAgression = New System.Windows.Forms.Label()
        Me.textBoxAgression = New System.Windows.Forms.TextBox()
        Me.labelMentality = New System.Windows.Forms.Label()
        Me.textBoxMentality = New System.Windows.Forms.TextBox()
        Me.labelGKSkill = New System.Windows.Forms.Label()
        Me.textBoxGKSkill = New System.Windows.Forms.TextBox()
        Me.labelTeamWork = New System.Windows.Forms.Label()
        Me.textBoxTeamWork = New System.Windows.Forms.TextBox()
        Me.groupBoxposition = New System.Windows.Forms.GroupBox()
        Me.checkBoxPosGK = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosSW = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosCB = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosSB = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosWB = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosDM = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosCM = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosSM = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosAM = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosWF = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosSS = New System.Windows.Forms.CheckBox()
        Me.checkBoxPosCF = New System.Windows.Forms.CheckBox()
        Me.labelRegPos = New System.Windows.Forms.Label()
        Me.comboBoxRegPosition = New System.Windows.Forms.ComboBox()
        Me.TextBoxPOSregBAL = New System.Windows.Forms.TextBox()
        Me.GroupBoxPCards = New System.Windows.Forms.GroupBox()
        Me.checkBoxfoxintheBox = New System.Windows.Forms.CheckBox()
        Me.checkBoxtalisman = New System.Windows.Forms.CheckBox()
        Me.checkBoxchasingBack = New System.Windows.Forms.CheckBox()
        Me.checkBoxextraAttacker = New System.Windows.Forms.CheckBox()
        Me.checkBoxfreeRoaming = New System.Windows.Forms.CheckBox()
        Me.checkBoxdummyRun = New System.Windows.Forms.CheckBox()
        Me.checkBoxcoalPoacer = New System.Windows.Forms.CheckBox()
        Me.checkBoxenforcer = New System.Windows.Forms.CheckBox()
        Me.checkBoxlongRanger = New System.Windows.Forms.CheckBox()
        Me.checkBoxincisiveRun = New System.Windows.Forms.CheckBox()
        Me.checkBoxcutBackPass = New System.Windows.Forms.CheckBox()
        Me.checkBoxBoxtoBox = New System.Windows.Forms.CheckBox()
        Me.checkBoxearlyCross = New System.Windows.Forms.CheckBox()
        Me.checkBoxpinpointPass = New System.Windows.Forms.CheckBox()
        Me.checkboxmazingRun = New System.Windows.Forms.CheckBox()
        Me.checkBoxspeedMerchant = New System.Windows.Forms.CheckBox()
        Me.checkBoxtrickster = New System.Windows.Forms.CheckBox()
        Me.checkBoxanchorMan = New System.Windows.Forms.CheckBox()
        Me.checkBoxclassic = New System.Windows.Forms.CheckBox()
        Me.checkBoxdeepCover = New System.Windows.Forms.CheckBox()
        Me.checkBoxoverlapping = New System.Windows.Forms.CheckBox()
        Me.checkBoxSuperSub = New System.Windows.Forms.CheckBox()
        Me.checkBoxScooping = New System.Windows.Forms.CheckBox()
        Me.checkBoxScissorsDribble = New System.Windows.Forms.CheckBox()
        Me.checkBoxCrossOverTurn = New System.Windows.Forms.CheckBox()
        Me.checkBoxElastico = New System.Windows.Forms.CheckBox()
        Me.checkBoxFootRoulette = New System.Windows.Forms.CheckBox()
        Me.checkBoxMRoulette = New System.Windows.Forms.CheckBox()
        Me.checkBoxQuickTurn = New System.Windows.Forms.CheckBox()
        Me.groupBoxSpecial = New System.Windows.Forms.GroupBox()
        Me.checkBoxPlaymaking = New System.Windows.Forms.CheckBox()
        Me.checkBoxTacticDribling = New System.Windows.Forms.CheckBox()
        Me.checkBoxPositioning = New System.Windows.Forms.CheckBox()
        Me.checkBoxSide = New System.Windows.Forms.CheckBox()
        Me.checkBoxScoring = New System.Windows.Forms.CheckBox()
        Me.checkBoxPostPlayer = New System.Windows.Forms.CheckBox()
        Me.checkBoxMidleShooting = New System.Windows.Forms.CheckBox()
        Me.checkBoxCentre = New System.Windows.Forms.CheckBox()
        Me.checkBoxLines = New System.Windows.Forms.CheckBox()
        Me.checkBox1on1Stopper = New System.Windows.Forms.CheckBox()
        Me.checkBoxPenaltyStopper = New System.Windows.Forms.CheckBox()
        Me.checkBoxDLineControl = New System.Windows.Forms.CheckBox()
        Me.checkBoxCovering = New System.Windows.Forms.CheckBox()
        Me.checkBoxSliding = New System.Windows.Forms.CheckBox()
        Me.checkBoxMarking = New System.Windows.Forms.CheckBox()
        Me.checkBoxOutside = New System.Windows.Forms.CheckBox()
        Me.checkBox1TouchPass = New System.Windows.Forms.CheckBox()
        Me.checkBoxPenalties = New System.Windows.Forms.CheckBox()
        Me.checkBoxLongThrow = New System.Windows.Forms.CheckBox()
        Me.checkBox1on1Scoring = New System.Windows.Forms.CheckBox()
        Me.checkBoxPassing = New System.Windows.Forms.CheckBox()
        Me.checkBoxReaction = New System.Windows.Forms.CheckBox()
        Me.groupBoxHiddenSkills = New System.Windows.Forms.GroupBox()
        Me.checkBoxSpecialCurling = New System.Windows.Forms.CheckBox()
        Me.checkBoxDribling = New System.Windows.Forms.CheckBox()
        Me.textBoxPfadML = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxMatch = New System.Windows.Forms.TextBox()
        Me.TextBoxTime = New System.Windows.Forms.TextBox()
        Me.TextBoxClassic = New System.Windows.Forms.TextBox()
        Me.TextBoxGeld = New System.Windows.Forms.TextBox()
        Me.TextBoxZurücksetzen = New System.Windows.Forms.TextBox()
        Me.TextBoxMarket = New System.Windows.Forms.TextBox()
        Me.TextBoxAuto = New System.Windows.Forms.TextBox()
        Me.TextBoxNationalityBAL = New System.Windows.Forms.TextBox()
        Me.TextBoxInjuryBAL = New System.Windows.Forms.TextBox()
        Me.TextBoxInjuryAbgabe = New System.Windows.Forms.TextBox()
        Me.TextBoxInjuryAbgabe1 = New System.Windows.Forms.TextBox()
        Me.TextBoxConditionAbgabe = New System.Windows.Forms.TextBox()
        Me.TextBoxCondition = New System.Windows.Forms.TextBox()
        Me.TextBoxFootFreq = New System.Windows.Forms.TextBox()
        Me.TextBoxFootAcc = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxPOSGK = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSW = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSCB = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSB = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSWB = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSDMF = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSCMF = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSMF = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSAMF = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSWF = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSS = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSCF = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSGK1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSW1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSCB1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSB1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSWB1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSDMF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSCMF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSMF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSAMF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSWF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSSS1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPOSCF1 = New System.Windows.Forms.TextBox()
        Me.ListBoxPlayerPositionen = New System.Windows.Forms.ListBox()
        Me.ListBoxTeamIDBAL = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControlBAL.SuspendLayout()
        Me.TabPageGeneralSettings.SuspendLayout()
        Me.TabPagePlayerSettings.SuspendLayout()
        Me.TabPageSpecialAbilities.SuspendLayout()
        Me.GroupBoxGeneralSettings.SuspendLayout()
        Me.GroupBoxBALSettings.SuspendLayout()
        Me.groupBoxBasicSettings.SuspendLayout()
        Me.GroupBoxAbilities.SuspendLayout()
        Me.groupBoxposition.SuspendLayout()
        Me.GroupBoxPCards.SuspendLayout()
        Me.groupBoxSpecial.SuspendLayout()
        Me.groupBoxHiddenSkills.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuToolStripMenuItem.Text = "Menu"
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.OpenToolStripMenuItem.Text = "Open"
        Me.SaveToolStripMenuItem.Text = "Save"
        Me.CloseToolStripMenuItem.Text = "Close"
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadmeToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator2, Me.PesonlinedeToolStripMenuItem, Me.ModdingwaycomToolStripMenuItem, Me.PescornernetToolStripMenuItem})
        Me.ReadmeToolStripMenuItem.Text = "Readme"
        Me.AboutToolStripMenuItem.Text = "About"
        Me.PesonlinedeToolStripMenuItem.Text = "www.pesonline.de"
        Me.ModdingwaycomToolStripMenuItem.Text = "www.moddingway.com"
        Me.PescornernetToolStripMenuItem.Text = "www.pescorner.net"
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.TabControlBAL.Controls.Add(Me.TabPageGeneralSettings)
        Me.TabControlBAL.Controls.Add(Me.TabPagePlayerSettings)
        Me.TabControlBAL.Controls.Add(Me.TabPageSpecialAbilities)
        Me.TabControlBAL.Location = New System.Drawing.Point(12, 27)
        Me.TabControlBAL.Size = New System.Drawing.Size(660, 620)
        Me.TabPageGeneralSettings.Controls.Add(Me.GroupBoxGeneralSettings)
        Me.TabPageGeneralSettings.Controls.Add(Me.GroupBoxBALSettings)
        Me.TabPageGeneralSettings.Text = "General Settings"
        Me.TabPagePlayerSettings.Controls.Add(Me.groupBoxBasicSettings)
        Me.TabPagePlayerSettings.Controls.Add(Me.GroupBoxAbilities)
        Me.TabPagePlayerSettings.Controls.Add(Me.groupBoxposition)
        Me.TabPagePlayerSettings.Text = "Player Settings"
        Me.TabPageSpecialAbilities.Controls.Add(Me.GroupBoxPCards)
        Me.TabPageSpecialAbilities.Controls.Add(Me.groupBoxSpecial)
        Me.TabPageSpecialAbilities.Controls.Add(Me.groupBoxHiddenSkills)
        Me.TabPageSpecialAbilities.Text = "Special Abilities"
        Me.GroupBoxGeneralSettings.Controls.Add(Me.Label1)
        Me.GroupBoxGeneralSettings.Controls.Add(Me.ComboBoxMatch)
        Me.GroupBoxGeneralSettings.Controls.Add(Me.Label5)
        Me.GroupBoxGeneralSettings.Controls.Add(Me.ComboBoxTime)
        Me.GroupBoxGeneralSettings.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxGeneralSettings.Size = New System.Drawing.Size(300, 85)
        Me.GroupBoxGeneralSettings.Text = "General Settings"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Text = "Match"
        Me.ComboBoxMatch.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBoxMatch.Location = New System.Drawing.Point(140, 22)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 55)
        Me.Label5.Text = "Time"
        Me.ComboBoxTime.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBoxTime.Location = New System.Drawing.Point(140, 52)
        Me.GroupBoxBALSettings.Controls.Add(Me.Label6)
        Me.GroupBoxBALSettings.Controls.Add(Me.ComboBoxAutoMove)
        Me.GroupBoxBALSettings.Controls.Add(Me.Label7)
        Me.GroupBoxBALSettings.Controls.Add(Me.ComboBoxMarket)
        Me.GroupBoxBALSettings.Controls.Add(Me.Label8)
        Me.GroupBoxBALSettings.Controls.Add(Me.ComboBoxZurücksetzen)
        Me.GroupBoxBALSettings.Controls.Add(Me.Label9)
        Me.GroupBoxBALSettings.Controls.Add(Me.ComboBoxClassic)
        Me.GroupBoxBALSettings.Controls.Add(Me.Label10)
        Me.GroupBoxBALSettings.Controls.Add(Me.ComboBoxGeld)
        Me.GroupBoxBALSettings.Location = New System.Drawing.Point(6, 97)
        Me.GroupBoxBALSettings.Size = New System.Drawing.Size(300, 175)
        Me.GroupBoxBALSettings.Text = "BAL Settings"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 25)
        Me.Label6.Text = "Auto Move"
        Me.ComboBoxAutoMove.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBoxAutoMove.Location = New System.Drawing.Point(140, 22)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 55)
        Me.Label7.Text = "Market"
        Me.ComboBoxMarket.Items.AddRange(New Object() {"2", "1", "0"})
        Me.ComboBoxMarket.Location = New System.Drawing.Point(140, 52)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 85)
        Me.Label8.Text = "Zurücksetzen"
        Me.ComboBoxZurücksetzen.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBoxZurücksetzen.Location = New System.Drawing.Point(140, 82)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 115)
        Me.Label9.Text = "Classic"
        Me.ComboBoxClassic.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBoxClassic.Location = New System.Drawing.Point(140, 112)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 145)
        Me.Label10.Text = "Geld"
        Me.ComboBoxGeld.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBoxGeld.Location = New System.Drawing.Point(140, 142)
        Me.groupBoxBasicSettings.Controls.Add(Me.label3)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxPlayerName)
        Me.groupBoxBasicSettings.Controls.Add(Me.label2)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxPlayerShirtName)
        Me.groupBoxBasicSettings.Controls.Add(Me.Label4)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxPlayerSpacing)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelPlayerID)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxPlayerID)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelAge)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxAge)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelHeight)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxHeight)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelWeight)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxWeight)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelNationality)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxNationality)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelFoot)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxFoot)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelSide)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxFavSide)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelWeakFootFreq)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxWeakFootFreq)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelWeakFootAcc)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxWeakFootAcc)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelConsistency)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxConsistency)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelCondition)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxCondition)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelInjuryTolerancy)
        Me.groupBoxBasicSettings.Controls.Add(Me.comboBoxInjuryTolerancy)
        Me.groupBoxBasicSettings.Controls.Add(Me.labelCommentary)
        Me.groupBoxBasicSettings.Controls.Add(Me.textBoxCommentary)
        Me.groupBoxBasicSettings.Location = New System.Drawing.Point(6, 6)
        Me.groupBoxBasicSettings.Size = New System.Drawing.Size(300, 480)
        Me.groupBoxBasicSettings.Text = "Basic Settings"
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(10, 25)
        Me.label3.Text = "Player Name"
        Me.textBoxPlayerName.Location = New System.Drawing.Point(140, 22)
        Me.textBoxPlayerName.Size = New System.Drawing.Size(150, 21)
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(10, 53)
        Me.label2.Text = "Shirt Name"
        Me.textBoxPlayerShirtName.Location = New System.Drawing.Point(140, 50)
        Me.textBoxPlayerShirtName.Size = New System.Drawing.Size(150, 21)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 81)
        Me.Label4.Text = "Spacing"
        Me.textBoxPlayerSpacing.Location = New System.Drawing.Point(140, 78)
        Me.textBoxPlayerSpacing.Size = New System.Drawing.Size(150, 21)
        Me.labelPlayerID.AutoSize = True
        Me.labelPlayerID.Location = New System.Drawing.Point(10, 109)
        Me.labelPlayerID.Text = "Player ID"
        Me.textBoxPlayerID.Location = New System.Drawing.Point(140, 106)
        Me.textBoxPlayerID.Size = New System.Drawing.Size(150, 21)
        Me.labelAge.AutoSize = True
        Me.labelAge.Location = New System.Drawing.Point(10, 137)
        Me.labelAge.Text = "Age"
        Me.textBoxAge.Location = New System.Drawing.Point(140, 134)
        Me.textBoxAge.Size = New System.Drawing.Size(150, 21)
        Me.labelHeight.AutoSize = True
        Me.labelHeight.Location = New System.Drawing.Point(10, 165)
        Me.labelHeight.Text = "Height"
        Me.textBoxHeight.Location = New System.Drawing.Point(140, 162)
        Me.textBoxHeight.Size = New System.Drawing.Size(150, 21)
        Me.labelWeight.AutoSize = True
        Me.labelWeight.Location = New System.Drawing.Point(10, 193)
        Me.labelWeight.Text = "Weight"
        Me.textBoxWeight.Location = New System.Drawing.Point(140, 190)
        Me.textBoxWeight.Size = New System.Drawing.Size(150, 21)
        Me.labelNationality.AutoSize = True
        Me.labelNationality.Location = New System.Drawing.Point(10, 221)
        Me.labelNationality.Text = "Nationality"
        Me.comboBoxNationality.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.comboBoxNationality.Location = New System.Drawing.Point(140, 218)
        Me.comboBoxNationality.Size = New System.Drawing.Size(150, 21)
        Me.labelFoot.AutoSize = True
        Me.labelFoot.Location = New System.Drawing.Point(10, 249)
        Me.labelFoot.Text = "Foot"
        Me.comboBoxFoot.Items.AddRange(New Object() {"Right", "Left"})
        Me.comboBoxFoot.Location = New System.Drawing.Point(140, 246)
        Me.comboBoxFoot.Size = New System.Drawing.Size(150, 21)
        Me.labelSide.AutoSize = True
        Me.labelSide.Location = New System.Drawing.Point(10, 277)
        Me.labelSide.Text = "Favoured Side"
        Me.comboBoxFavSide.Items.AddRange(New Object() {"Right", "Left", "Both"})
        Me.comboBoxFavSide.Location = New System.Drawing.Point(140, 274)
        Me.comboBoxFavSide.Size = New System.Drawing.Size(150, 21)
        Me.labelWeakFootFreq.AutoSize = True
        Me.labelWeakFootFreq.Location = New System.Drawing.Point(10, 305)
        Me.labelWeakFootFreq.Text = "Weak Foot Frequency"
        Me.comboBoxWeakFootFreq.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.comboBoxWeakFootFreq.Location = New System.Drawing.Point(140, 302)
        Me.comboBoxWeakFootFreq.Size = New System.Drawing.Size(150, 21)
        Me.labelWeakFootAcc.AutoSize = True
        Me.labelWeakFootAcc.Location = New System.Drawing.Point(10, 333)
        Me.labelWeakFootAcc.Text = "Weak Foot Accuracy"
        Me.comboBoxWeakFootAcc.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.comboBoxWeakFootAcc.Location = New System.Drawing.Point(140, 330)
        Me.comboBoxWeakFootAcc.Size = New System.Drawing.Size(150, 21)
        Me.labelConsistency.AutoSize = True
        Me.labelConsistency.Location = New System.Drawing.Point(10, 361)
        Me.labelConsistency.Text = "Consistency"
        Me.comboBoxConsistency.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.comboBoxConsistency.Location = New System.Drawing.Point(140, 358)
        Me.comboBoxConsistency.Size = New System.Drawing.Size(150, 21)
        Me.labelCondition.AutoSize = True
        Me.labelCondition.Location = New System.Drawing.Point(10, 389)
        Me.labelCondition.Text = "Condition"
        Me.comboBoxCondition.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.comboBoxCondition.Location = New System.Drawing.Point(140, 386)
        Me.comboBoxCondition.Size = New System.Drawing.Size(150, 21)
        Me.labelInjuryTolerancy.AutoSize = True
        Me.labelInjuryTolerancy.Location = New System.Drawing.Point(10, 417)
        Me.labelInjuryTolerancy.Text = "Injury Tolerance"
        Me.comboBoxInjuryTolerancy.Items.AddRange(New Object() {"A", "B", "C"})
        Me.comboBoxInjuryTolerancy.Location = New System.Drawing.Point(140, 414)
        Me.comboBoxInjuryTolerancy.Size = New System.Drawing.Size(150, 21)
        Me.labelCommentary.AutoSize = True
        Me.labelCommentary.Location = New System.Drawing.Point(10, 445)
        Me.labelCommentary.Text = "Commentary"
        Me.textBoxCommentary.Location = New System.Drawing.Point(140, 442)
        Me.textBoxCommentary.Size = New System.Drawing.Size(150, 21)
        Me.GroupBoxAbilities.Controls.Add(Me.labelAttack)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxAttack)
        Me.GroupBoxAbilities.Controls.Add(Me.labelDefence)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxDefence)
        Me.GroupBoxAbilities.Controls.Add(Me.labelBalance)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxBalance)
        Me.GroupBoxAbilities.Controls.Add(Me.labelStamina)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxStamina)
        Me.GroupBoxAbilities.Controls.Add(Me.labelSpeed)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxSpeed)
        Me.GroupBoxAbilities.Controls.Add(Me.labelAcceleration)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.labelResponse)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxResponse)
        Me.GroupBoxAbilities.Controls.Add(Me.labelAgility)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxAgility)
        Me.GroupBoxAbilities.Controls.Add(Me.labelDribleAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxDribleAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.labelDribleSpeed)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxDribleSpd)
        Me.GroupBoxAbilities.Controls.Add(Me.labelShortPassAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxShortPassAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.labelShortPassSpeed)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxShortPassSpd)
        Me.GroupBoxAbilities.Controls.Add(Me.labelLongPassAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxLongPassAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.labelLongPassSpeed)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxLongPassSpd)
        Me.GroupBoxAbilities.Controls.Add(Me.labelShotAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxShotAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.labelShotPower)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxShotPwr)
        Me.GroupBoxAbilities.Controls.Add(Me.labelShotTech)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxShotTech)
        Me.GroupBoxAbilities.Controls.Add(Me.labelFreeKickAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxFKAcc)
        Me.GroupBoxAbilities.Controls.Add(Me.labelCurlingSwerve)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxSwerveCurving)
        Me.GroupBoxAbilities.Controls.Add(Me.labelHeading)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxHeading)
        Me.GroupBoxAbilities.Controls.Add(Me.labelJump)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxJump)
        Me.GroupBoxAbilities.Controls.Add(Me.labelTechnique)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxTechnique)
        Me.GroupBoxAbilities.Controls.Add(Me.labelAgression)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxAgression)
        Me.GroupBoxAbilities.Controls.Add(Me.labelMentality)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxMentality)
        Me.GroupBoxAbilities.Controls.Add(Me.labelGKSkill)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxGKSkill)
        Me.GroupBoxAbilities.Controls.Add(Me.labelTeamWork)
        Me.GroupBoxAbilities.Controls.Add(Me.textBoxTeamWork)
        Me.GroupBoxAbilities.Location = New System.Drawing.Point(312, 6)
        Me.GroupBoxAbilities.Size = New System.Drawing.Size(330, 370)
        Me.GroupBoxAbilities.Text = "Abilities"
        Me.labelAttack.AutoSize = True
        Me.labelAttack.Location = New System.Drawing.Point(10, 25)
        Me.labelAttack.Text = "Attack"
        Me.textBoxAttack.Location = New System.Drawing.Point(115, 22)
        Me.textBoxAttack.Size = New System.Drawing.Size(40, 20)
        Me.labelDefence.AutoSize = True
        Me.labelDefence.Location = New System.Drawing.Point(10, 51)
        Me.labelDefence.Text = "Defence"
        Me.textBoxDefence.Location = New System.Drawing.Point(115, 48)
        Me.textBoxDefence.Size = New System.Drawing.Size(40, 20)
        Me.labelBalance.AutoSize = True
        Me.labelBalance.Location = New System.Drawing.Point(10, 77)
        Me.labelBalance.Text = "Balance"
        Me.textBoxBalance.Location = New System.Drawing.Point(115, 74)
        Me.textBoxBalance.Size = New System.Drawing.Size(40, 20)
        Me.labelStamina.AutoSize = True
        Me.labelStamina.Location = New System.Drawing.Point(10, 103)
        Me.labelStamina.Text = "Stamina"
        Me.textBoxStamina.Location = New System.Drawing.Point(115, 100)
        Me.textBoxStamina.Size = New System.Drawing.Size(40, 20)
        Me.labelSpeed.AutoSize = True
        Me.labelSpeed.Location = New System.Drawing.Point(10, 129)
        Me.labelSpeed.Text = "Speed"
        Me.textBoxSpeed.Location = New System.Drawing.Point(115, 126)
        Me.textBoxSpeed.Size = New System.Drawing.Size(40, 20)
        Me.labelAcceleration.AutoSize = True
        Me.labelAcceleration.Location = New System.Drawing.Point(10, 155)
        Me.labelAcceleration.Text = "Acceleration"
        Me.textBoxAcc.Location = New System.Drawing.Point(115, 152)
        Me.textBoxAcc.Size = New System.Drawing.Size(40, 20)
        Me.labelResponse.AutoSize = True
        Me.labelResponse.Location = New System.Drawing.Point(10, 181)
        Me.labelResponse.Text = "Response"
        Me.textBoxResponse.Location = New System.Drawing.Point(115, 178)
        Me.textBoxResponse.Size = New System.Drawing.Size(40, 20)
        Me.labelAgility.AutoSize = True
        Me.labelAgility.Location = New System.Drawing.Point(10, 207)
        Me.labelAgility.Text = "Agility"
        Me.textBoxAgility.Location = New System.Drawing.Point(115, 204)
        Me.textBoxAgility.Size = New System.Drawing.Size(40, 20)
        Me.labelDribleAcc.AutoSize = True
        Me.labelDribleAcc.Location = New System.Drawing.Point(10, 233)
        Me.labelDribleAcc.Text = "Drible Acc"
        Me.textBoxDribleAcc.Location = New System.Drawing.Point(115, 230)
        Me.textBoxDribleAcc.Size = New System.Drawing.Size(40, 20)
        Me.labelDribleSpeed.AutoSize = True
        Me.labelDribleSpeed.Location = New System.Drawing.Point(10, 259)
        Me.labelDribleSpeed.Text = "Drible Speed"
        Me.textBoxDribleSpd.Location = New System.Drawing.Point(115, 256)
        Me.textBoxDribleSpd.Size = New System.Drawing.Size(40, 20)
        Me.labelShortPassAcc.AutoSize = True
        Me.labelShortPassAcc.Location = New System.Drawing.Point(10, 285)
        Me.labelShortPassAcc.Text = "Short Pass Acc"
        Me.textBoxShortPassAcc.Location = New System.Drawing.Point(115, 282)
        Me.textBoxShortPassAcc.Size = New System.Drawing.Size(40, 20)
        Me.labelShortPassSpeed.AutoSize = True
        Me.labelShortPassSpeed.Location = New System.Drawing.Point(10, 311)
        Me.labelShortPassSpeed.Text = "Short Pass Speed"
        Me.textBoxShortPassSpd.Location = New System.Drawing.Point(115, 308)
        Me.textBoxShortPassSpd.Size = New System.Drawing.Size(40, 20)
        Me.labelLongPassAcc.AutoSize = True
        Me.labelLongPassAcc.Location = New System.Drawing.Point(10, 337)
        Me.labelLongPassAcc.Text = "Long Pass Acc"
        Me.textBoxLongPassAcc.Location = New System.Drawing.Point(115, 334)
        Me.textBoxLongPassAcc.Size = New System.Drawing.Size(40, 20)
        Me.labelLongPassSpeed.AutoSize = True
        Me.labelLongPassSpeed.Location = New System.Drawing.Point(170, 25)
        Me.labelLongPassSpeed.Text = "Long Pass Speed"
        Me.textBoxLongPassSpd.Location = New System.Drawing.Point(275, 22)
        Me.textBoxLongPassSpd.Size = New System.Drawing.Size(40, 20)
        Me.labelShotAcc.AutoSize = True
        Me.labelShotAcc.Location = New System.Drawing.Point(170, 51)
        Me.labelShotAcc.Text = "Shot Acc"
        Me.textBoxShotAcc.Location = New System.Drawing.Point(275, 48)
        Me.textBoxShotAcc.Size = New System.Drawing.Size(40, 20)
        Me.labelShotPower.AutoSize = True
        Me.labelShotPower.Location = New System.Drawing.Point(170, 77)
        Me.labelShotPower.Text = "Shot Power"
        Me.textBoxShotPwr.Location = New System.Drawing.Point(275, 74)
        Me.textBoxShotPwr.Size = New System.Drawing.Size(40, 20)
        Me.labelShotTech.AutoSize = True
        Me.labelShotTech.Location = New System.Drawing.Point(170, 103)
        Me.labelShotTech.Text = "Shot Tech"
        Me.textBoxShotTech.Location = New System.Drawing.Point(275, 100)
        Me.textBoxShotTech.Size = New System.Drawing.Size(40, 20)
        Me.labelFreeKickAcc.AutoSize = True
        Me.labelFreeKickAcc.Location = New System.Drawing.Point(170, 129)
        Me.labelFreeKickAcc.Text = "Free Kick Acc"
        Me.textBoxFKAcc.Location = New System.Drawing.Point(275, 126)
        Me.textBoxFKAcc.Size = New System.Drawing.Size(40, 20)
        Me.labelCurlingSwerve.AutoSize = True
        Me.labelCurlingSwerve.Location = New System.Drawing.Point(170, 155)
        Me.labelCurlingSwerve.Text = "Curling Swerve"
        Me.textBoxSwerveCurving.Location = New System.Drawing.Point(275, 152)
        Me.textBoxSwerveCurving.Size = New System.Drawing.Size(40, 20)
        Me.labelHeading.AutoSize = True
        Me.labelHeading.Location = New System.Drawing.Point(170, 181)
        Me.labelHeading.Text = "Heading"
        Me.textBoxHeading.Location = New System.Drawing.Point(275, 178)
        Me.textBoxHeading.Size = New System.Drawing.Size(40, 20)
        Me.labelJump.AutoSize = True
        Me.labelJump.Location = New System.Drawing.Point(170, 207)
        Me.labelJump.Text = "Jump"
        Me.textBoxJump.Location = New System.Drawing.Point(275, 204)
        Me.textBoxJump.Size = New System.Drawing.Size(40, 20)
        Me.labelTechnique.AutoSize = True
        Me.labelTechnique.Location = New System.Drawing.Point(170, 233)
        Me.labelTechnique.Text = "Technique"
        Me.textBoxTechnique.Location = New System.Drawing.Point(275, 230)
        Me.textBoxTechnique.Size = New System.Drawing.Size(40, 20)
        Me.labelAgression.AutoSize = True
        Me.labelAgression.Location = New System.Drawing.Point(170, 259)
        Me.labelAgression.Text = "Agression"
        Me.textBoxAgression.Location = New System.Drawing.Point(275, 256)
        Me.textBoxAgression.Size = New System.Drawing.Size(40, 20)
        Me.labelMentality.AutoSize = True
        Me.labelMentality.Location = New System.Drawing.Point(170, 285)
        Me.labelMentality.Text = "Mentality"
        Me.textBoxMentality.Location = New System.Drawing.Point(275, 282)
        Me.textBoxMentality.Size = New System.Drawing.Size(40, 20)
        Me.labelGKSkill.AutoSize = True
        Me.labelGKSkill.Location = New System.Drawing.Point(170, 311)
        Me.labelGKSkill.Text = "GK Skill"
        Me.textBoxGKSkill.Location = New System.Drawing.Point(275, 308)
        Me.textBoxGKSkill.Size = New System.Drawing.Size(40, 20)
        Me.labelTeamWork.AutoSize = True
        Me.labelTeamWork.Location = New System.Drawing.Point(170, 337)
        Me.labelTeamWork.Text = "Team Work"
        Me.textBoxTeamWork.Location = New System.Drawing.Point(275, 334)
        Me.textBoxTeamWork.Size = New System.Drawing.Size(40, 20)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosGK)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosSW)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosCB)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosSB)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosWB)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosDM)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosCM)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosSM)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosAM)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosWF)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosSS)
        Me.groupBoxposition.Controls.Add(Me.checkBoxPosCF)
        Me.groupBoxposition.Controls.Add(Me.labelRegPos)
        Me.groupBoxposition.Controls.Add(Me.comboBoxRegPosition)
        Me.groupBoxposition.Controls.Add(Me.TextBoxPOSregBAL)
        Me.groupBoxposition.Location = New System.Drawing.Point(312, 382)
        Me.groupBoxposition.Size = New System.Drawing.Size(330, 135)
        Me.groupBoxposition.Text = "Position"
        Me.checkBoxPosGK.AutoSize = True
        Me.checkBoxPosGK.Location = New System.Drawing.Point(10, 20)
        Me.checkBoxPosGK.Text = "GK"
        Me.checkBoxPosSW.AutoSize = True
        Me.checkBoxPosSW.Location = New System.Drawing.Point(90, 20)
        Me.checkBoxPosSW.Text = "SW"
        Me.checkBoxPosCB.AutoSize = True
        Me.checkBoxPosCB.Location = New System.Drawing.Point(170, 20)
        Me.checkBoxPosCB.Text = "CB"
        Me.checkBoxPosSB.AutoSize = True
        Me.checkBoxPosSB.Location = New System.Drawing.Point(250, 20)
        Me.checkBoxPosSB.Text = "SB"
        Me.checkBoxPosWB.AutoSize = True
        Me.checkBoxPosWB.Location = New System.Drawing.Point(10, 45)
        Me.checkBoxPosWB.Text = "WB"
        Me.checkBoxPosDM.AutoSize = True
        Me.checkBoxPosDM.Location = New System.Drawing.Point(90, 45)
        Me.checkBoxPosDM.Text = "DMF"
        Me.checkBoxPosCM.AutoSize = True
        Me.checkBoxPosCM.Location = New System.Drawing.Point(170, 45)
        Me.checkBoxPosCM.Text = "CMF"
        Me.checkBoxPosSM.AutoSize = True
        Me.checkBoxPosSM.Location = New System.Drawing.Point(250, 45)
        Me.checkBoxPosSM.Text = "SMF"
        Me.checkBoxPosAM.AutoSize = True
        Me.checkBoxPosAM.Location = New System.Drawing.Point(10, 70)
        Me.checkBoxPosAM.Text = "AMF"
        Me.checkBoxPosWF.AutoSize = True
        Me.checkBoxPosWF.Location = New System.Drawing.Point(90, 70)
        Me.checkBoxPosWF.Text = "WF"
        Me.checkBoxPosSS.AutoSize = True
        Me.checkBoxPosSS.Location = New System.Drawing.Point(170, 70)
        Me.checkBoxPosSS.Text = "SS"
        Me.checkBoxPosCF.AutoSize = True
        Me.checkBoxPosCF.Location = New System.Drawing.Point(250, 70)
        Me.checkBoxPosCF.Text = "CF"
        Me.labelRegPos.AutoSize = True
        Me.labelRegPos.Location = New System.Drawing.Point(10, 100)
        Me.labelRegPos.Text = "Registered Position"
        Me.comboBoxRegPosition.Items.AddRange(New Object() {"GK", "SW", "CB", "SB", "WB", "DMF", "CMF", "SMF", "AMF", "WF", "SS", "CF"})
        Me.comboBoxRegPosition.Location = New System.Drawing.Point(140, 97)
        Me.comboBoxRegPosition.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxPOSregBAL.Location = New System.Drawing.Point(220, 97)
        Me.TextBoxPOSregBAL.Size = New System.Drawing.Size(50, 20)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxfoxintheBox)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxtalisman)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxchasingBack)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxextraAttacker)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxfreeRoaming)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxdummyRun)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxcoalPoacer)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxenforcer)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxlongRanger)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxincisiveRun)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxcutBackPass)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxBoxtoBox)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxearlyCross)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxpinpointPass)
        Me.GroupBoxPCards.Controls.Add(Me.checkboxmazingRun)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxspeedMerchant)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxtrickster)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxanchorMan)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxclassic)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxdeepCover)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxoverlapping)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxSuperSub)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxScooping)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxScissorsDribble)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxCrossOverTurn)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxElastico)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxFootRoulette)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxMRoulette)
        Me.GroupBoxPCards.Controls.Add(Me.checkBoxQuickTurn)
        Me.GroupBoxPCards.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxPCards.Size = New System.Drawing.Size(640, 230)
        Me.GroupBoxPCards.Text = "P Cards"
        Me.checkBoxfoxintheBox.AutoSize = True
        Me.checkBoxfoxintheBox.Location = New System.Drawing.Point(10, 20)
        Me.checkBoxfoxintheBox.Text = "Fox in the Box"
        Me.checkBoxtalisman.AutoSize = True
        Me.checkBoxtalisman.Location = New System.Drawing.Point(165, 20)
        Me.checkBoxtalisman.Text = "Talisman"
        Me.checkBoxchasingBack.AutoSize = True
        Me.checkBoxchasingBack.Location = New System.Drawing.Point(320, 20)
        Me.checkBoxchasingBack.Text = "Chasing Back"
        Me.checkBoxextraAttacker.AutoSize = True
        Me.checkBoxextraAttacker.Location = New System.Drawing.Point(475, 20)
        Me.checkBoxextraAttacker.Text = "Extra Attacker"
        Me.checkBoxfreeRoaming.AutoSize = True
        Me.checkBoxfreeRoaming.Location = New System.Drawing.Point(10, 45)
        Me.checkBoxfreeRoaming.Text = "Free Roaming"
        Me.checkBoxdummyRun.AutoSize = True
        Me.checkBoxdummyRun.Location = New System.Drawing.Point(165, 45)
        Me.checkBoxdummyRun.Text = "Dummy Run"
        Me.checkBoxcoalPoacer.AutoSize = True
        Me.checkBoxcoalPoacer.Location = New System.Drawing.Point(320, 45)
        Me.checkBoxcoalPoacer.Text = "Coal Poacer"
        Me.checkBoxenforcer.AutoSize = True
        Me.checkBoxenforcer.Location = New System.Drawing.Point(475, 45)
        Me.checkBoxenforcer.Text = "Enforcer"
        Me.checkBoxlongRanger.AutoSize = True
        Me.checkBoxlongRanger.Location = New System.Drawing.Point(10, 70)
        Me.checkBoxlongRanger.Text = "Long Ranger"
        Me.checkBoxincisiveRun.AutoSize = True
        Me.checkBoxincisiveRun.Location = New System.Drawing.Point(165, 70)
        Me.checkBoxincisiveRun.Text = "Incisive Run"
        Me.checkBoxcutBackPass.AutoSize = True
        Me.checkBoxcutBackPass.Location = New System.Drawing.Point(320, 70)
        Me.checkBoxcutBackPass.Text = "Cut Back Pass"
        Me.checkBoxBoxtoBox.AutoSize = True
        Me.checkBoxBoxtoBox.Location = New System.Drawing.Point(475, 70)
        Me.checkBoxBoxtoBox.Text = "Box to Box"
        Me.checkBoxearlyCross.AutoSize = True
        Me.checkBoxearlyCross.Location = New System.Drawing.Point(10, 95)
        Me.checkBoxearlyCross.Text = "Early Cross"
        Me.checkBoxpinpointPass.AutoSize = True
        Me.checkBoxpinpointPass.Location = New System.Drawing.Point(165, 95)
        Me.checkBoxpinpointPass.Text = "Pinpoint Pass"
        Me.checkboxmazingRun.AutoSize = True
        Me.checkboxmazingRun.Location = New System.Drawing.Point(320, 95)
        Me.checkboxmazingRun.Text = "Mazing Run"
        Me.checkBoxspeedMerchant.AutoSize = True
        Me.checkBoxspeedMerchant.Location = New System.Drawing.Point(475, 95)
        Me.checkBoxspeedMerchant.Text = "Speed Merchant"
        Me.checkBoxtrickster.AutoSize = True
        Me.checkBoxtrickster.Location = New System.Drawing.Point(10, 120)
        Me.checkBoxtrickster.Text = "Trickster"
        Me.checkBoxanchorMan.AutoSize = True
        Me.checkBoxanchorMan.Location = New System.Drawing.Point(165, 120)
        Me.checkBoxanchorMan.Text = "Anchor Man"
        Me.checkBoxclassic.AutoSize = True
        Me.checkBoxclassic.Location = New System.Drawing.Point(320, 120)
        Me.checkBoxclassic.Text = "Classic"
        Me.checkBoxdeepCover.AutoSize = True
        Me.checkBoxdeepCover.Location = New System.Drawing.Point(475, 120)
        Me.checkBoxdeepCover.Text = "Deep Cover"
        Me.checkBoxoverlapping.AutoSize = True
        Me.checkBoxoverlapping.Location = New System.Drawing.Point(10, 145)
        Me.checkBoxoverlapping.Text = "Overlapping"
        Me.checkBoxSuperSub.AutoSize = True
        Me.checkBoxSuperSub.Location = New System.Drawing.Point(165, 145)
        Me.checkBoxSuperSub.Text = "Super Sub"
        Me.checkBoxScooping.AutoSize = True
        Me.checkBoxScooping.Location = New System.Drawing.Point(320, 145)
        Me.checkBoxScooping.Text = "Scooping"
        Me.checkBoxScissorsDribble.AutoSize = True
        Me.checkBoxScissorsDribble.Location = New System.Drawing.Point(475, 145)
        Me.checkBoxScissorsDribble.Text = "Scissors Dribble"
        Me.checkBoxCrossOverTurn.AutoSize = True
        Me.checkBoxCrossOverTurn.Location = New System.Drawing.Point(10, 170)
        Me.checkBoxCrossOverTurn.Text = "Cross Over Turn"
        Me.checkBoxElastico.AutoSize = True
        Me.checkBoxElastico.Location = New System.Drawing.Point(165, 170)
        Me.checkBoxElastico.Text = "Elastico"
        Me.checkBoxFootRoulette.AutoSize = True
        Me.checkBoxFootRoulette.Location = New System.Drawing.Point(320, 170)
        Me.checkBoxFootRoulette.Text = "Foot Roulette"
        Me.checkBoxMRoulette.AutoSize = True
        Me.checkBoxMRoulette.Location = New System.Drawing.Point(475, 170)
        Me.checkBoxMRoulette.Text = "M Roulette"
        Me.checkBoxQuickTurn.AutoSize = True
        Me.checkBoxQuickTurn.Location = New System.Drawing.Point(10, 195)
        Me.checkBoxQuickTurn.Text = "Quick Turn"
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxPlaymaking)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxTacticDribling)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxPositioning)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxSide)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxScoring)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxPostPlayer)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxMidleShooting)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxCentre)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxLines)
        Me.groupBoxSpecial.Controls.Add(Me.checkBox1on1Stopper)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxPenaltyStopper)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxDLineControl)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxCovering)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxSliding)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxMarking)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxOutside)
        Me.groupBoxSpecial.Controls.Add(Me.checkBox1TouchPass)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxPenalties)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxLongThrow)
        Me.groupBoxSpecial.Controls.Add(Me.checkBox1on1Scoring)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxPassing)
        Me.groupBoxSpecial.Controls.Add(Me.checkBoxReaction)
        Me.groupBoxSpecial.Location = New System.Drawing.Point(6, 242)
        Me.groupBoxSpecial.Size = New System.Drawing.Size(640, 180)
        Me.groupBoxSpecial.Text = "Special"
        Me.checkBoxPlaymaking.AutoSize = True
        Me.checkBoxPlaymaking.Location = New System.Drawing.Point(10, 20)
        Me.checkBoxPlaymaking.Text = "Playmaking"
        Me.checkBoxTacticDribling.AutoSize = True
        Me.checkBoxTacticDribling.Location = New System.Drawing.Point(165, 20)
        Me.checkBoxTacticDribling.Text = "Tactic Dribling"
        Me.checkBoxPositioning.AutoSize = True
        Me.checkBoxPositioning.Location = New System.Drawing.Point(320, 20)
        Me.checkBoxPositioning.Text = "Positioning"
        Me.checkBoxSide.AutoSize = True
        Me.checkBoxSide.Location = New System.Drawing.Point(475, 20)
        Me.checkBoxSide.Text = "Side"
        Me.checkBoxScoring.AutoSize = True
        Me.checkBoxScoring.Location = New System.Drawing.Point(10, 45)
        Me.checkBoxScoring.Text = "Scoring"
        Me.checkBoxPostPlayer.AutoSize = True
        Me.checkBoxPostPlayer.Location = New System.Drawing.Point(165, 45)
        Me.checkBoxPostPlayer.Text = "Post Player"
        Me.checkBoxMidleShooting.AutoSize = True
        Me.checkBoxMidleShooting.Location = New System.Drawing.Point(320, 45)
        Me.checkBoxMidleShooting.Text = "Midle Shooting"
        Me.checkBoxCentre.AutoSize = True
        Me.checkBoxCentre.Location = New System.Drawing.Point(475, 45)
        Me.checkBoxCentre.Text = "Centre"
        Me.checkBoxLines.AutoSize = True
        Me.checkBoxLines.Location = New System.Drawing.Point(10, 70)
        Me.checkBoxLines.Text = "Lines"
        Me.checkBox1on1Stopper.AutoSize = True
        Me.checkBox1on1Stopper.Location = New System.Drawing.Point(165, 70)
        Me.checkBox1on1Stopper.Text = "1 on 1 Stopper"
        Me.checkBoxPenaltyStopper.AutoSize = True
        Me.checkBoxPenaltyStopper.Location = New System.Drawing.Point(320, 70)
        Me.checkBoxPenaltyStopper.Text = "Penalty Stopper"
        Me.checkBoxDLineControl.AutoSize = True
        Me.checkBoxDLineControl.Location = New System.Drawing.Point(475, 70)
        Me.checkBoxDLineControl.Text = "D-Line Control"
        Me.checkBoxCovering.AutoSize = True
        Me.checkBoxCovering.Location = New System.Drawing.Point(10, 95)
        Me.checkBoxCovering.Text = "Covering"
        Me.checkBoxSliding.AutoSize = True
        Me.checkBoxSliding.Location = New System.Drawing.Point(165, 95)
        Me.checkBoxSliding.Text = "Sliding"
        Me.checkBoxMarking.AutoSize = True
        Me.checkBoxMarking.Location = New System.Drawing.Point(320, 95)
        Me.checkBoxMarking.Text = "Marking"
        Me.checkBoxOutside.AutoSize = True
        Me.checkBoxOutside.Location = New System.Drawing.Point(475, 95)
        Me.checkBoxOutside.Text = "Outside"
        Me.checkBox1TouchPass.AutoSize = True
        Me.checkBox1TouchPass.Location = New System.Drawing.Point(10, 120)
        Me.checkBox1TouchPass.Text = "1 Touch Pass"
        Me.checkBoxPenalties.AutoSize = True
        Me.checkBoxPenalties.Location = New System.Drawing.Point(165, 120)
        Me.checkBoxPenalties.Text = "Penalties"
        Me.checkBoxLongThrow.AutoSize = True
        Me.checkBoxLongThrow.Location = New System.Drawing.Point(320, 120)
        Me.checkBoxLongThrow.Text = "Long Throw"
        Me.checkBox1on1Scoring.AutoSize = True
        Me.checkBox1on1Scoring.Location = New System.Drawing.Point(475, 120)
        Me.checkBox1on1Scoring.Text = "1 on 1 Scoring"
        Me.checkBoxPassing.AutoSize = True
        Me.checkBoxPassing.Location = New System.Drawing.Point(10, 145)
        Me.checkBoxPassing.Text = "Passing"
        Me.checkBoxReaction.AutoSize = True
        Me.checkBoxReaction.Location = New System.Drawing.Point(165, 145)
        Me.checkBoxReaction.Text = "Reaction"
        Me.groupBoxHiddenSkills.Controls.Add(Me.checkBoxSpecialCurling)
        Me.groupBoxHiddenSkills.Controls.Add(Me.checkBoxDribling)
        Me.groupBoxHiddenSkills.Location = New System.Drawing.Point(6, 428)
        Me.groupBoxHiddenSkills.Size = New System.Drawing.Size(640, 55)
        Me.groupBoxHiddenSkills.Text = "Hidden Skills"
        Me.checkBoxSpecialCurling.AutoSize = True
        Me.checkBoxSpecialCurling.Location = New System.Drawing.Point(10, 20)
        Me.checkBoxSpecialCurling.Text = "Special Curling"
        Me.checkBoxDribling.AutoSize = True
        Me.checkBoxDribling.Location = New System.Drawing.Point(165, 20)
        Me.checkBoxDribling.Text = "Dribling"
        Me.textBoxPfadML.Location = New System.Drawing.Point(680, 27)
        Me.textBoxPfadML.Size = New System.Drawing.Size(320, 20)
        Me.GroupBox1.Controls.Add(Me.TextBoxMatch)
        Me.GroupBox1.Controls.Add(Me.TextBoxTime)
        Me.GroupBox1.Controls.Add(Me.TextBoxClassic)
        Me.GroupBox1.Controls.Add(Me.TextBoxGeld)
        Me.GroupBox1.Controls.Add(Me.TextBoxZurücksetzen)
        Me.GroupBox1.Controls.Add(Me.TextBoxMarket)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuto)
        Me.GroupBox1.Controls.Add(Me.TextBoxNationalityBAL)
        Me.GroupBox1.Controls.Add(Me.TextBoxInjuryBAL)
        Me.GroupBox1.Controls.Add(Me.TextBoxInjuryAbgabe)
        Me.GroupBox1.Controls.Add(Me.TextBoxInjuryAbgabe1)
        Me.GroupBox1.Controls.Add(Me.TextBoxConditionAbgabe)
        Me.GroupBox1.Controls.Add(Me.TextBoxCondition)
        Me.GroupBox1.Controls.Add(Me.TextBoxFootFreq)
        Me.GroupBox1.Controls.Add(Me.TextBoxFootAcc)
        Me.GroupBox1.Location = New System.Drawing.Point(680, 55)
        Me.GroupBox1.Size = New System.Drawing.Size(320, 160)
        Me.GroupBox1.Text = "Raw Values"
        Me.TextBoxMatch.Location = New System.Drawing.Point(10, 20)
        Me.TextBoxMatch.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxTime.Location = New System.Drawing.Point(113, 20)
        Me.TextBoxTime.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxClassic.Location = New System.Drawing.Point(216, 20)
        Me.TextBoxClassic.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxGeld.Location = New System.Drawing.Point(10, 46)
        Me.TextBoxGeld.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxZurücksetzen.Location = New System.Drawing.Point(113, 46)
        Me.TextBoxZurücksetzen.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxMarket.Location = New System.Drawing.Point(216, 46)
        Me.TextBoxMarket.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxAuto.Location = New System.Drawing.Point(10, 72)
        Me.TextBoxAuto.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxNationalityBAL.Location = New System.Drawing.Point(113, 72)
        Me.TextBoxNationalityBAL.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxInjuryBAL.Location = New System.Drawing.Point(216, 72)
        Me.TextBoxInjuryBAL.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxInjuryAbgabe.Location = New System.Drawing.Point(10, 98)
        Me.TextBoxInjuryAbgabe.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxInjuryAbgabe1.Location = New System.Drawing.Point(113, 98)
        Me.TextBoxInjuryAbgabe1.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxConditionAbgabe.Location = New System.Drawing.Point(216, 98)
        Me.TextBoxConditionAbgabe.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxCondition.Location = New System.Drawing.Point(10, 124)
        Me.TextBoxCondition.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxFootFreq.Location = New System.Drawing.Point(113, 124)
        Me.TextBoxFootFreq.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxFootAcc.Location = New System.Drawing.Point(216, 124)
        Me.TextBoxFootAcc.Size = New System.Drawing.Size(95, 20)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSGK)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSW)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSCB)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSB)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSWB)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSDMF)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSCMF)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSMF)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSAMF)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSWF)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSS)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSCF)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSGK1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSW1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSCB1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSB1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSWB1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSDMF1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSCMF1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSMF1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSAMF1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSWF1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSSS1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPOSCF1)
        Me.GroupBox2.Location = New System.Drawing.Point(680, 221)
        Me.GroupBox2.Size = New System.Drawing.Size(320, 185)
        Me.GroupBox2.Text = "Position Flags"
        Me.TextBoxPOSGK.Location = New System.Drawing.Point(10, 20)
        Me.TextBoxPOSGK.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSW.Location = New System.Drawing.Point(85, 20)
        Me.TextBoxPOSSW.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSCB.Location = New System.Drawing.Point(10, 46)
        Me.TextBoxPOSCB.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSB.Location = New System.Drawing.Point(85, 46)
        Me.TextBoxPOSSB.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSWB.Location = New System.Drawing.Point(10, 72)
        Me.TextBoxPOSWB.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSDMF.Location = New System.Drawing.Point(85, 72)
        Me.TextBoxPOSDMF.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSCMF.Location = New System.Drawing.Point(10, 98)
        Me.TextBoxPOSCMF.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSMF.Location = New System.Drawing.Point(85, 98)
        Me.TextBoxPOSSMF.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSAMF.Location = New System.Drawing.Point(10, 124)
        Me.TextBoxPOSAMF.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSWF.Location = New System.Drawing.Point(85, 124)
        Me.TextBoxPOSWF.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSS.Location = New System.Drawing.Point(10, 150)
        Me.TextBoxPOSSS.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSCF.Location = New System.Drawing.Point(85, 150)
        Me.TextBoxPOSCF.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSGK1.Location = New System.Drawing.Point(170, 20)
        Me.TextBoxPOSGK1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSGK1.Text = "128"
        Me.TextBoxPOSSW1.Location = New System.Drawing.Point(245, 20)
        Me.TextBoxPOSSW1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSW1.Text = "128"
        Me.TextBoxPOSCB1.Location = New System.Drawing.Point(170, 46)
        Me.TextBoxPOSCB1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSCB1.Text = "128"
        Me.TextBoxPOSSB1.Location = New System.Drawing.Point(245, 46)
        Me.TextBoxPOSSB1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSB1.Text = "128"
        Me.TextBoxPOSWB1.Location = New System.Drawing.Point(170, 72)
        Me.TextBoxPOSWB1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSWB1.Text = "128"
        Me.TextBoxPOSDMF1.Location = New System.Drawing.Point(245, 72)
        Me.TextBoxPOSDMF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSDMF1.Text = "128"
        Me.TextBoxPOSCMF1.Location = New System.Drawing.Point(170, 98)
        Me.TextBoxPOSCMF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSCMF1.Text = "128"
        Me.TextBoxPOSSMF1.Location = New System.Drawing.Point(245, 98)
        Me.TextBoxPOSSMF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSMF1.Text = "128"
        Me.TextBoxPOSAMF1.Location = New System.Drawing.Point(170, 124)
        Me.TextBoxPOSAMF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSAMF1.Text = "128"
        Me.TextBoxPOSWF1.Location = New System.Drawing.Point(245, 124)
        Me.TextBoxPOSWF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSWF1.Text = "128"
        Me.TextBoxPOSSS1.Location = New System.Drawing.Point(170, 150)
        Me.TextBoxPOSSS1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSSS1.Text = "128"
        Me.TextBoxPOSCF1.Location = New System.Drawing.Point(245, 150)
        Me.TextBoxPOSCF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPOSCF1.Text = "128"
        Me.ListBoxPlayerPositionen.Location = New System.Drawing.Point(680, 412)
        Me.ListBoxPlayerPositionen.Size = New System.Drawing.Size(100, 95)
        Me.ListBoxTeamIDBAL.Location = New System.Drawing.Point(790, 412)
        Me.ListBoxTeamIDBAL.Size = New System.Drawing.Size(100, 95)
        Me.PictureBox1.Location = New System.Drawing.Point(900, 412)
        Me.PictureBox1.Size = New System.Drawing.Size(100, 95)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 675)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControlBAL)
        Me.Controls.Add(Me.textBoxPfadML)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ListBoxPlayerPositionen)
        Me.Controls.Add(Me.ListBoxTeamIDBAL)
        Me.Controls.Add(Me.PictureBox1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "BaL"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControlBAL.ResumeLayout(False)
        Me.TabPageGeneralSettings.ResumeLayout(False)
        Me.TabPagePlayerSettings.ResumeLayout(False)
        Me.TabPageSpecialAbilities.ResumeLayout(False)
        Me.GroupBoxGeneralSettings.ResumeLayout(False)
        Me.GroupBoxGeneralSettings.PerformLayout()
        Me.GroupBoxBALSettings.ResumeLayout(False)
        Me.GroupBoxBALSettings.PerformLayout()
        Me.groupBoxBasicSettings.ResumeLayout(False)
        Me.groupBoxBasicSettings.PerformLayout()
        Me.GroupBoxAbilities.ResumeLayout(False)
        Me.GroupBoxAbilities.PerformLayout()
        Me.groupBoxposition.ResumeLayout(False)
        Me.groupBoxposition.PerformLayout()
        Me.GroupBoxPCards.ResumeLayout(False)
        Me.GroupBoxPCards.PerformLayout()
        Me.groupBoxSpecial.ResumeLayout(False)
        Me.groupBoxSpecial.PerformLayout()
        Me.groupBoxHiddenSkills.ResumeLayout(False)
        Me.groupBoxHiddenSkills.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Private WithEvents labelTeamWork As System.Windows.Forms.Label
    Private WithEvents labelGKSkill As System.Windows.Forms.Label
    Private WithEvents labelMentality As System.Windows.Forms.Label
    Private WithEvents labelAgression As System.Windows.Forms.Label
    Private WithEvents labelTechnique As System.Windows.Forms.Label
    Private WithEvents labelJump As System.Windows.Forms.Label
    Private WithEvents labelHeading As System.Windows.Forms.Label
    Private WithEvents labelCurlingSwerve As System.Windows.Forms.Label
    Private WithEvents labelFreeKickAcc As System.Windows.Forms.Label
    Private WithEvents labelShotTech As System.Windows.Forms.Label
    Private WithEvents labelShotPower As System.Windows.Forms.Label
    Private WithEvents labelShotAcc As System.Windows.Forms.Label
    Private WithEvents labelLongPassSpeed As System.Windows.Forms.Label
    Private WithEvents labelLongPassAcc As System.Windows.Forms.Label
    Private WithEvents labelShortPassSpeed As System.Windows.Forms.Label
    Private WithEvents labelShortPassAcc As System.Windows.Forms.Label
    Private WithEvents labelDribleSpeed As System.Windows.Forms.Label
    Private WithEvents labelDribleAcc As System.Windows.Forms.Label
    Private WithEvents labelAgility As System.Windows.Forms.Label
    Private WithEvents labelResponse As System.Windows.Forms.Label
    Private WithEvents labelAcceleration As System.Windows.Forms.Label
    Private WithEvents labelSpeed As System.Windows.Forms.Label
    Private WithEvents labelStamina As System.Windows.Forms.Label
    Private WithEvents labelBalance As System.Windows.Forms.Label
    Private WithEvents labelDefence As System.Windows.Forms.Label
    Private WithEvents textBoxTeamWork As System.Windows.Forms.TextBox
    Private WithEvents textBoxGKSkill As System.Windows.Forms.TextBox
    Private WithEvents textBoxMentality As System.Windows.Forms.TextBox
    Private WithEvents textBoxAgression As System.Windows.Forms.TextBox
    Private WithEvents textBoxTechnique As System.Windows.Forms.TextBox
    Private WithEvents textBoxJump As System.Windows.Forms.TextBox
    Private WithEvents textBoxHeading As System.Windows.Forms.TextBox
    Private WithEvents textBoxSwerveCurving As System.Windows.Forms.TextBox
    Private WithEvents textBoxFKAcc As System.Windows.Forms.TextBox
    Private WithEvents textBoxShotTech As System.Windows.Forms.TextBox
    Private WithEvents textBoxShotPwr As System.Windows.Forms.TextBox
    Private WithEvents textBoxShotAcc As System.Windows.Forms.TextBox
    Private WithEvents textBoxLongPassSpd As System.Windows.Forms.TextBox
    Private WithEvents textBoxLongPassAcc As System.Windows.Forms.TextBox
    Private WithEvents textBoxShortPassSpd As System.Windows.Forms.TextBox
    Private WithEvents textBoxShortPassAcc As System.Windows.Forms.TextBox
    Private WithEvents textBoxDribleSpd As System.Windows.Forms.TextBox
    Private WithEvents textBoxDribleAcc As System.Windows.Forms.TextBox
    Private WithEvents textBoxAgility As System.Windows.Forms.TextBox
    Private WithEvents textBoxResponse As System.Windows.Forms.TextBox
    Private WithEvents textBoxAcc As System.Windows.Forms.TextBox
    Private WithEvents labelAttack As System.Windows.Forms.Label
    Private WithEvents textBoxSpeed As System.Windows.Forms.TextBox
    Private WithEvents textBoxStamina As System.Windows.Forms.TextBox
    Private WithEvents textBoxBalance As System.Windows.Forms.TextBox
    Private WithEvents textBoxDefence As System.Windows.Forms.TextBox
End Class

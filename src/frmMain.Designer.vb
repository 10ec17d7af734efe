Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.grpCommand = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkCommandGrav = New System.Windows.Forms.CheckBox
        Me.cboCommandType = New System.Windows.Forms.ComboBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommandUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecceUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfantryUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfantryUpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArmouredUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AirDefenceUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArtilleryUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AircraftUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabelPoints = New System.Windows.Forms.ToolStripStatusLabel
        Me.chkStabilised = New System.Windows.Forms.CheckBox
        Me.chkHalfRange = New System.Windows.Forms.CheckBox
        Me.chkSoftAttack = New System.Windows.Forms.CheckBox
        Me.chkHardAttack = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboRange = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboAttacks = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboAttackType = New System.Windows.Forms.ComboBox
        Me.chkAntiGrav = New System.Windows.Forms.CheckBox
        Me.chkAutoLinked = New System.Windows.Forms.CheckBox
        Me.chkCryonic = New System.Windows.Forms.CheckBox
        Me.chkHighImpact = New System.Windows.Forms.CheckBox
        Me.chkSplitFire = New System.Windows.Forms.CheckBox
        Me.chkAA = New System.Windows.Forms.CheckBox
        Me.chkSlowFiring = New System.Windows.Forms.CheckBox
        Me.chkHVPenetrator = New System.Windows.Forms.CheckBox
        Me.chkPlasma = New System.Windows.Forms.CheckBox
        Me.chkPulse = New System.Windows.Forms.CheckBox
        Me.grpMovement = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboMoveValue = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cboMovementType = New System.Windows.Forms.ComboBox
        Me.grpAssault = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboAssaultValue = New System.Windows.Forms.ComboBox
        Me.grpHitsSave = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboHitsValue = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboSaveValue = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboShieldDome = New System.Windows.Forms.ComboBox
        Me.chkTeleportation = New System.Windows.Forms.CheckBox
        Me.chkTargetDesignator = New System.Windows.Forms.CheckBox
        Me.chkStealth = New System.Windows.Forms.CheckBox
        Me.chkPowerShield = New System.Windows.Forms.CheckBox
        Me.chkAdaptiveCamo = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboTechLevel = New System.Windows.Forms.ComboBox
        Me.grpUnitAttributes = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.chkTunneller = New System.Windows.Forms.CheckBox
        Me.cboCarryingCapacity = New System.Windows.Forms.ComboBox
        Me.chkTough = New System.Windows.Forms.CheckBox
        Me.chkSupportTroops = New System.Windows.Forms.CheckBox
        Me.chkStubborn = New System.Windows.Forms.CheckBox
        Me.chkRestricted = New System.Windows.Forms.CheckBox
        Me.chkRecce = New System.Windows.Forms.CheckBox
        Me.chkMassive = New System.Windows.Forms.CheckBox
        Me.chkIndependent = New System.Windows.Forms.CheckBox
        Me.chkExpendable = New System.Windows.Forms.CheckBox
        Me.chkElite = New System.Windows.Forms.CheckBox
        Me.chkDeploy = New System.Windows.Forms.CheckBox
        Me.chkConscripts = New System.Windows.Forms.CheckBox
        Me.chkAllRoundVision = New System.Windows.Forms.CheckBox
        Me.grpAttacks = New System.Windows.Forms.GroupBox
        Me.tabAttacks = New System.Windows.Forms.TabControl
        Me.tabAttacks1 = New System.Windows.Forms.TabPage
        Me.tabAttacks2 = New System.Windows.Forms.TabPage
        Me.chkCryonic2 = New System.Windows.Forms.CheckBox
        Me.chkHighImpact2 = New System.Windows.Forms.CheckBox
        Me.chkStabilised2 = New System.Windows.Forms.CheckBox
        Me.chkSplitFire2 = New System.Windows.Forms.CheckBox
        Me.cboAttackType2 = New System.Windows.Forms.ComboBox
        Me.chkSlowFiring2 = New System.Windows.Forms.CheckBox
        Me.chkHalfRange2 = New System.Windows.Forms.CheckBox
        Me.chkHVPenetrator2 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkPlasma2 = New System.Windows.Forms.CheckBox
        Me.chkSoftAttack2 = New System.Windows.Forms.CheckBox
        Me.chkPulse2 = New System.Windows.Forms.CheckBox
        Me.cboAttacks2 = New System.Windows.Forms.ComboBox
        Me.chkHardAttack2 = New System.Windows.Forms.CheckBox
        Me.chkAntiGrav2 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.chkAutoLinked2 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboRange2 = New System.Windows.Forms.ComboBox
        Me.chkAA2 = New System.Windows.Forms.CheckBox
        Me.chkIndirectFire = New System.Windows.Forms.CheckBox
        Me.chkAreaFire = New System.Windows.Forms.CheckBox
        Me.chkAreaFire2 = New System.Windows.Forms.CheckBox
        Me.chkIndirectFire2 = New System.Windows.Forms.CheckBox
        Me.grpCommand.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.grpMovement.SuspendLayout()
        Me.grpAssault.SuspendLayout()
        Me.grpHitsSave.SuspendLayout()
        Me.grpUnitAttributes.SuspendLayout()
        Me.grpAttacks.SuspendLayout()
        Me.tabAttacks.SuspendLayout()
        Me.tabAttacks1.SuspendLayout()
        Me.tabAttacks2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCommand
        '
        Me.grpCommand.Controls.Add(Me.Label3)
        Me.grpCommand.Controls.Add(Me.Label1)
        Me.grpCommand.Controls.Add(Me.chkCommandGrav)
        Me.grpCommand.Controls.Add(Me.cboCommandType)
        Me.grpCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCommand.Location = New System.Drawing.Point(10, 34)
        Me.grpCommand.Name = "grpCommand"
        Me.grpCommand.Size = New System.Drawing.Size(245, 72)
        Me.grpCommand.TabIndex = 0
        Me.grpCommand.TabStop = False
        Me.grpCommand.Text = "Command Units"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Grav"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Command Type && CV"
        '
        'chkCommandGrav
        '
        Me.chkCommandGrav.AutoSize = True
        Me.chkCommandGrav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandGrav.Location = New System.Drawing.Point(119, 46)
        Me.chkCommandGrav.Name = "chkCommandGrav"
        Me.chkCommandGrav.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCommandGrav.Size = New System.Drawing.Size(15, 14)
        Me.chkCommandGrav.TabIndex = 1
        Me.chkCommandGrav.UseVisualStyleBackColor = True
        '
        'cboCommandType
        '
        Me.cboCommandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCommandType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCommandType.FormattingEnabled = True
        Me.cboCommandType.Items.AddRange(New Object() {"", "CO, CV10", "CO, CV9", "CO, CV8", "HQ, CV10", "HQ, CV9", "HQ, CV8", "HQ, CV7", "FAO/FAC, CV9", "FAO/FAC, CV8", "FAO/FAC, CV7", "FAO/FAC, CV6"})
        Me.cboCommandType.Location = New System.Drawing.Point(119, 19)
        Me.cboCommandType.Name = "cboCommandType"
        Me.cboCommandType.Size = New System.Drawing.Size(116, 21)
        Me.cboCommandType.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(839, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommandUnitToolStripMenuItem, Me.RecceUnitToolStripMenuItem, Me.InfantryUnitToolStripMenuItem, Me.InfantryUpgradeToolStripMenuItem, Me.ArmouredUnitToolStripMenuItem, Me.AirDefenceUnitToolStripMenuItem, Me.ArtilleryUnitToolStripMenuItem, Me.AircraftUnitToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'CommandUnitToolStripMenuItem
        '
        Me.CommandUnitToolStripMenuItem.Name = "CommandUnitToolStripMenuItem"
        Me.CommandUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CommandUnitToolStripMenuItem.Text = "Command Unit"
        '
        'RecceUnitToolStripMenuItem
        '
        Me.RecceUnitToolStripMenuItem.Name = "RecceUnitToolStripMenuItem"
        Me.RecceUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.RecceUnitToolStripMenuItem.Text = "Recce Unit"
        '
        'InfantryUnitToolStripMenuItem
        '
        Me.InfantryUnitToolStripMenuItem.Name = "InfantryUnitToolStripMenuItem"
        Me.InfantryUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.InfantryUnitToolStripMenuItem.Text = "Infantry Unit"
        '
        'InfantryUpgradeToolStripMenuItem
        '
        Me.InfantryUpgradeToolStripMenuItem.Name = "InfantryUpgradeToolStripMenuItem"
        Me.InfantryUpgradeToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.InfantryUpgradeToolStripMenuItem.Text = "Infantry Upgrade"
        '
        'ArmouredUnitToolStripMenuItem
        '
        Me.ArmouredUnitToolStripMenuItem.Name = "ArmouredUnitToolStripMenuItem"
        Me.ArmouredUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ArmouredUnitToolStripMenuItem.Text = "Armoured Unit"
        '
        'AirDefenceUnitToolStripMenuItem
        '
        Me.AirDefenceUnitToolStripMenuItem.Name = "AirDefenceUnitToolStripMenuItem"
        Me.AirDefenceUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AirDefenceUnitToolStripMenuItem.Text = "Air Defence Unit"
        '
        'ArtilleryUnitToolStripMenuItem
        '
        Me.ArtilleryUnitToolStripMenuItem.Name = "ArtilleryUnitToolStripMenuItem"
        Me.ArtilleryUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ArtilleryUnitToolStripMenuItem.Text = "Artillery Unit"
        '
        'AircraftUnitToolStripMenuItem
        '
        Me.AircraftUnitToolStripMenuItem.Name = "AircraftUnitToolStripMenuItem"
        Me.AircraftUnitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AircraftUnitToolStripMenuItem.Text = "Aircraft Unit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(95, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel, Me.StatusLabelPoints})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 352)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(839, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(141, 17)
        Me.StatusLabel.Text = "MILENIA Unit Cost Calculator"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabelPoints
        '
        Me.StatusLabelPoints.Name = "StatusLabelPoints"
        Me.StatusLabelPoints.Size = New System.Drawing.Size(683, 17)
        Me.StatusLabelPoints.Spring = True
        Me.StatusLabelPoints.Text = "0 Points"
        Me.StatusLabelPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkStabilised
        '
        Me.chkStabilised.AutoSize = True
        Me.chkStabilised.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStabilised.Location = New System.Drawing.Point(11, 153)
        Me.chkStabilised.Name = "chkStabilised"
        Me.chkStabilised.Size = New System.Drawing.Size(71, 17)
        Me.chkStabilised.TabIndex = 6
        Me.chkStabilised.Text = "Stabilised"
        Me.chkStabilised.UseVisualStyleBackColor = True
        '
        'chkHalfRange
        '
        Me.chkHalfRange.AutoSize = True
        Me.chkHalfRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHalfRange.Location = New System.Drawing.Point(11, 132)
        Me.chkHalfRange.Name = "chkHalfRange"
        Me.chkHalfRange.Size = New System.Drawing.Size(117, 17)
        Me.chkHalfRange.TabIndex = 5
        Me.chkHalfRange.Text = "Half-Range vs AFV"
        Me.chkHalfRange.UseVisualStyleBackColor = True
        '
        'chkSoftAttack
        '
        Me.chkSoftAttack.AutoSize = True
        Me.chkSoftAttack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSoftAttack.Location = New System.Drawing.Point(11, 111)
        Me.chkSoftAttack.Name = "chkSoftAttack"
        Me.chkSoftAttack.Size = New System.Drawing.Size(101, 17)
        Me.chkSoftAttack.TabIndex = 4
        Me.chkSoftAttack.Text = "Soft Attack only"
        Me.chkSoftAttack.UseVisualStyleBackColor = True
        '
        'chkHardAttack
        '
        Me.chkHardAttack.AutoSize = True
        Me.chkHardAttack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHardAttack.Location = New System.Drawing.Point(11, 90)
        Me.chkHardAttack.Name = "chkHardAttack"
        Me.chkHardAttack.Size = New System.Drawing.Size(105, 17)
        Me.chkHardAttack.TabIndex = 3
        Me.chkHardAttack.Text = "Hard Attack only"
        Me.chkHardAttack.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Primary Range Value"
        '
        'cboRange
        '
        Me.cboRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRange.FormattingEnabled = True
        Me.cboRange.Items.AddRange(New Object() {"", "10cm", "20cm", "30cm", "40cm", "50cm", "60cm", "80cm", "100cm", "120cm"})
        Me.cboRange.Location = New System.Drawing.Point(149, 62)
        Me.cboRange.Name = "cboRange"
        Me.cboRange.Size = New System.Drawing.Size(116, 21)
        Me.cboRange.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Primary Attack Value"
        '
        'cboAttacks
        '
        Me.cboAttacks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttacks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAttacks.FormattingEnabled = True
        Me.cboAttacks.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboAttacks.Location = New System.Drawing.Point(149, 35)
        Me.cboAttacks.Name = "cboAttacks"
        Me.cboAttacks.Size = New System.Drawing.Size(116, 21)
        Me.cboAttacks.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Primary Attack Type"
        '
        'cboAttackType
        '
        Me.cboAttackType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttackType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAttackType.FormattingEnabled = True
        Me.cboAttackType.Items.AddRange(New Object() {"", "Direct Fire", "Mortar", "Artillery", "Air"})
        Me.cboAttackType.Location = New System.Drawing.Point(149, 8)
        Me.cboAttackType.Name = "cboAttackType"
        Me.cboAttackType.Size = New System.Drawing.Size(116, 21)
        Me.cboAttackType.TabIndex = 0
        '
        'chkAntiGrav
        '
        Me.chkAntiGrav.AutoSize = True
        Me.chkAntiGrav.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAntiGrav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAntiGrav.Location = New System.Drawing.Point(11, 195)
        Me.chkAntiGrav.Name = "chkAntiGrav"
        Me.chkAntiGrav.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAntiGrav.Size = New System.Drawing.Size(124, 17)
        Me.chkAntiGrav.TabIndex = 8
        Me.chkAntiGrav.Text = "Anti-Gravity Weapon"
        Me.chkAntiGrav.UseVisualStyleBackColor = True
        '
        'chkAutoLinked
        '
        Me.chkAutoLinked.AutoSize = True
        Me.chkAutoLinked.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAutoLinked.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoLinked.Location = New System.Drawing.Point(11, 216)
        Me.chkAutoLinked.Name = "chkAutoLinked"
        Me.chkAutoLinked.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAutoLinked.Size = New System.Drawing.Size(127, 17)
        Me.chkAutoLinked.TabIndex = 9
        Me.chkAutoLinked.Text = "Auto-Linked Weapon"
        Me.chkAutoLinked.UseVisualStyleBackColor = True
        '
        'chkCryonic
        '
        Me.chkCryonic.AutoSize = True
        Me.chkCryonic.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCryonic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCryonic.Location = New System.Drawing.Point(149, 90)
        Me.chkCryonic.Name = "chkCryonic"
        Me.chkCryonic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCryonic.Size = New System.Drawing.Size(105, 17)
        Me.chkCryonic.TabIndex = 10
        Me.chkCryonic.Text = "Cryonic Weapon"
        Me.chkCryonic.UseVisualStyleBackColor = True
        '
        'chkHighImpact
        '
        Me.chkHighImpact.AutoSize = True
        Me.chkHighImpact.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHighImpact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHighImpact.Location = New System.Drawing.Point(149, 111)
        Me.chkHighImpact.Name = "chkHighImpact"
        Me.chkHighImpact.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHighImpact.Size = New System.Drawing.Size(127, 17)
        Me.chkHighImpact.TabIndex = 11
        Me.chkHighImpact.Text = "High Impact Weapon"
        Me.chkHighImpact.UseVisualStyleBackColor = True
        '
        'chkSplitFire
        '
        Me.chkSplitFire.AutoSize = True
        Me.chkSplitFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSplitFire.Location = New System.Drawing.Point(149, 218)
        Me.chkSplitFire.Name = "chkSplitFire"
        Me.chkSplitFire.Size = New System.Drawing.Size(66, 17)
        Me.chkSplitFire.TabIndex = 16
        Me.chkSplitFire.Text = "Split Fire"
        Me.chkSplitFire.UseVisualStyleBackColor = True
        '
        'chkAA
        '
        Me.chkAA.AutoSize = True
        Me.chkAA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAA.Location = New System.Drawing.Point(11, 174)
        Me.chkAA.Name = "chkAA"
        Me.chkAA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAA.Size = New System.Drawing.Size(90, 17)
        Me.chkAA.TabIndex = 7
        Me.chkAA.Text = "A.A. Weapon"
        Me.chkAA.UseVisualStyleBackColor = True
        '
        'chkSlowFiring
        '
        Me.chkSlowFiring.AutoSize = True
        Me.chkSlowFiring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSlowFiring.Location = New System.Drawing.Point(149, 197)
        Me.chkSlowFiring.Name = "chkSlowFiring"
        Me.chkSlowFiring.Size = New System.Drawing.Size(77, 17)
        Me.chkSlowFiring.TabIndex = 15
        Me.chkSlowFiring.Text = "Slow Firing"
        Me.chkSlowFiring.UseVisualStyleBackColor = True
        '
        'chkHVPenetrator
        '
        Me.chkHVPenetrator.AutoSize = True
        Me.chkHVPenetrator.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHVPenetrator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHVPenetrator.Location = New System.Drawing.Point(149, 134)
        Me.chkHVPenetrator.Name = "chkHVPenetrator"
        Me.chkHVPenetrator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHVPenetrator.Size = New System.Drawing.Size(99, 17)
        Me.chkHVPenetrator.TabIndex = 12
        Me.chkHVPenetrator.Text = "H.V. Penetrator"
        Me.chkHVPenetrator.UseVisualStyleBackColor = True
        '
        'chkPlasma
        '
        Me.chkPlasma.AutoSize = True
        Me.chkPlasma.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPlasma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlasma.Location = New System.Drawing.Point(149, 155)
        Me.chkPlasma.Name = "chkPlasma"
        Me.chkPlasma.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPlasma.Size = New System.Drawing.Size(104, 17)
        Me.chkPlasma.TabIndex = 13
        Me.chkPlasma.Text = "Plasma Weapon"
        Me.chkPlasma.UseVisualStyleBackColor = True
        '
        'chkPulse
        '
        Me.chkPulse.AutoSize = True
        Me.chkPulse.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPulse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPulse.Location = New System.Drawing.Point(149, 176)
        Me.chkPulse.Name = "chkPulse"
        Me.chkPulse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPulse.Size = New System.Drawing.Size(96, 17)
        Me.chkPulse.TabIndex = 14
        Me.chkPulse.Text = "Pulse Weapon"
        Me.chkPulse.UseVisualStyleBackColor = True
        '
        'grpMovement
        '
        Me.grpMovement.Controls.Add(Me.Label2)
        Me.grpMovement.Controls.Add(Me.cboMoveValue)
        Me.grpMovement.Controls.Add(Me.Label11)
        Me.grpMovement.Controls.Add(Me.cboMovementType)
        Me.grpMovement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpMovement.Location = New System.Drawing.Point(10, 112)
        Me.grpMovement.Name = "grpMovement"
        Me.grpMovement.Size = New System.Drawing.Size(245, 82)
        Me.grpMovement.TabIndex = 1
        Me.grpMovement.TabStop = False
        Me.grpMovement.Text = "Movement"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Move Value"
        '
        'cboMoveValue
        '
        Me.cboMoveValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMoveValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMoveValue.FormattingEnabled = True
        Me.cboMoveValue.Items.AddRange(New Object() {"", "5cm", "10cm", "15cm", "20cm", "25cm", "30cm", "35cm", "50cm", "100cm"})
        Me.cboMoveValue.Location = New System.Drawing.Point(119, 46)
        Me.cboMoveValue.Name = "cboMoveValue"
        Me.cboMoveValue.Size = New System.Drawing.Size(116, 21)
        Me.cboMoveValue.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Movement Type"
        '
        'cboMovementType
        '
        Me.cboMovementType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMovementType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMovementType.FormattingEnabled = True
        Me.cboMovementType.Items.AddRange(New Object() {"", "Jump-Packs", "Hover", "Grav", "Air", "Towed", "Amphibious"})
        Me.cboMovementType.Location = New System.Drawing.Point(119, 19)
        Me.cboMovementType.Name = "cboMovementType"
        Me.cboMovementType.Size = New System.Drawing.Size(116, 21)
        Me.cboMovementType.TabIndex = 0
        '
        'grpAssault
        '
        Me.grpAssault.Controls.Add(Me.Label12)
        Me.grpAssault.Controls.Add(Me.cboAssaultValue)
        Me.grpAssault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAssault.Location = New System.Drawing.Point(10, 200)
        Me.grpAssault.Name = "grpAssault"
        Me.grpAssault.Size = New System.Drawing.Size(245, 56)
        Me.grpAssault.TabIndex = 2
        Me.grpAssault.TabStop = False
        Me.grpAssault.Text = "Assault"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Assault Value"
        '
        'cboAssaultValue
        '
        Me.cboAssaultValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAssaultValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAssaultValue.FormattingEnabled = True
        Me.cboAssaultValue.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cboAssaultValue.Location = New System.Drawing.Point(119, 19)
        Me.cboAssaultValue.Name = "cboAssaultValue"
        Me.cboAssaultValue.Size = New System.Drawing.Size(116, 21)
        Me.cboAssaultValue.TabIndex = 0
        '
        'grpHitsSave
        '
        Me.grpHitsSave.Controls.Add(Me.Label13)
        Me.grpHitsSave.Controls.Add(Me.cboHitsValue)
        Me.grpHitsSave.Controls.Add(Me.Label14)
        Me.grpHitsSave.Controls.Add(Me.cboSaveValue)
        Me.grpHitsSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHitsSave.Location = New System.Drawing.Point(10, 264)
        Me.grpHitsSave.Name = "grpHitsSave"
        Me.grpHitsSave.Size = New System.Drawing.Size(245, 82)
        Me.grpHitsSave.TabIndex = 3
        Me.grpHitsSave.TabStop = False
        Me.grpHitsSave.Text = "Hits && Save"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Hit Value"
        '
        'cboHitsValue
        '
        Me.cboHitsValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHitsValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHitsValue.FormattingEnabled = True
        Me.cboHitsValue.Items.AddRange(New Object() {"", "3", "4", "5", "6", "7", "8"})
        Me.cboHitsValue.Location = New System.Drawing.Point(119, 19)
        Me.cboHitsValue.Name = "cboHitsValue"
        Me.cboHitsValue.Size = New System.Drawing.Size(116, 21)
        Me.cboHitsValue.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Save Value"
        '
        'cboSaveValue
        '
        Me.cboSaveValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSaveValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSaveValue.FormattingEnabled = True
        Me.cboSaveValue.Items.AddRange(New Object() {"", "6", "5", "4", "3"})
        Me.cboSaveValue.Location = New System.Drawing.Point(119, 46)
        Me.cboSaveValue.Name = "cboSaveValue"
        Me.cboSaveValue.Size = New System.Drawing.Size(116, 21)
        Me.cboSaveValue.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Shield Dome"
        '
        'cboShieldDome
        '
        Me.cboShieldDome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShieldDome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboShieldDome.FormattingEnabled = True
        Me.cboShieldDome.Items.AddRange(New Object() {"", "Light", "Normal", "Heavy"})
        Me.cboShieldDome.Location = New System.Drawing.Point(137, 81)
        Me.cboShieldDome.Name = "cboShieldDome"
        Me.cboShieldDome.Size = New System.Drawing.Size(116, 21)
        Me.cboShieldDome.TabIndex = 2
        '
        'chkTeleportation
        '
        Me.chkTeleportation.AutoSize = True
        Me.chkTeleportation.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTeleportation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTeleportation.Location = New System.Drawing.Point(137, 240)
        Me.chkTeleportation.Name = "chkTeleportation"
        Me.chkTeleportation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTeleportation.Size = New System.Drawing.Size(88, 17)
        Me.chkTeleportation.TabIndex = 18
        Me.chkTeleportation.Text = "Teleportation"
        Me.chkTeleportation.UseVisualStyleBackColor = True
        '
        'chkTargetDesignator
        '
        Me.chkTargetDesignator.AutoSize = True
        Me.chkTargetDesignator.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTargetDesignator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTargetDesignator.Location = New System.Drawing.Point(137, 219)
        Me.chkTargetDesignator.Name = "chkTargetDesignator"
        Me.chkTargetDesignator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTargetDesignator.Size = New System.Drawing.Size(111, 17)
        Me.chkTargetDesignator.TabIndex = 17
        Me.chkTargetDesignator.Text = "Target Designator"
        Me.chkTargetDesignator.UseVisualStyleBackColor = True
        '
        'chkStealth
        '
        Me.chkStealth.AutoSize = True
        Me.chkStealth.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStealth.Location = New System.Drawing.Point(137, 156)
        Me.chkStealth.Name = "chkStealth"
        Me.chkStealth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkStealth.Size = New System.Drawing.Size(59, 17)
        Me.chkStealth.TabIndex = 14
        Me.chkStealth.Text = "Stealth"
        Me.chkStealth.UseVisualStyleBackColor = True
        '
        'chkPowerShield
        '
        Me.chkPowerShield.AutoSize = True
        Me.chkPowerShield.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPowerShield.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPowerShield.Location = New System.Drawing.Point(137, 114)
        Me.chkPowerShield.Name = "chkPowerShield"
        Me.chkPowerShield.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPowerShield.Size = New System.Drawing.Size(88, 17)
        Me.chkPowerShield.TabIndex = 12
        Me.chkPowerShield.Text = "Power Shield"
        Me.chkPowerShield.UseVisualStyleBackColor = True
        '
        'chkAdaptiveCamo
        '
        Me.chkAdaptiveCamo.AutoSize = True
        Me.chkAdaptiveCamo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAdaptiveCamo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdaptiveCamo.Location = New System.Drawing.Point(11, 114)
        Me.chkAdaptiveCamo.Name = "chkAdaptiveCamo"
        Me.chkAdaptiveCamo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAdaptiveCamo.Size = New System.Drawing.Size(98, 17)
        Me.chkAdaptiveCamo.TabIndex = 3
        Me.chkAdaptiveCamo.Text = "Adaptive Camo"
        Me.chkAdaptiveCamo.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Tech Level"
        '
        'cboTechLevel
        '
        Me.cboTechLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTechLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTechLevel.FormattingEnabled = True
        Me.cboTechLevel.Items.AddRange(New Object() {"", "Primitive", "Contemporary", "Advanced"})
        Me.cboTechLevel.Location = New System.Drawing.Point(137, 23)
        Me.cboTechLevel.Name = "cboTechLevel"
        Me.cboTechLevel.Size = New System.Drawing.Size(116, 21)
        Me.cboTechLevel.TabIndex = 0
        '
        'grpUnitAttributes
        '
        Me.grpUnitAttributes.Controls.Add(Me.Label7)
        Me.grpUnitAttributes.Controls.Add(Me.Label48)
        Me.grpUnitAttributes.Controls.Add(Me.cboShieldDome)
        Me.grpUnitAttributes.Controls.Add(Me.chkTeleportation)
        Me.grpUnitAttributes.Controls.Add(Me.chkTunneller)
        Me.grpUnitAttributes.Controls.Add(Me.cboCarryingCapacity)
        Me.grpUnitAttributes.Controls.Add(Me.chkTargetDesignator)
        Me.grpUnitAttributes.Controls.Add(Me.chkTough)
        Me.grpUnitAttributes.Controls.Add(Me.Label15)
        Me.grpUnitAttributes.Controls.Add(Me.chkStealth)
        Me.grpUnitAttributes.Controls.Add(Me.cboTechLevel)
        Me.grpUnitAttributes.Controls.Add(Me.chkSupportTroops)
        Me.grpUnitAttributes.Controls.Add(Me.chkPowerShield)
        Me.grpUnitAttributes.Controls.Add(Me.chkStubborn)
        Me.grpUnitAttributes.Controls.Add(Me.chkRestricted)
        Me.grpUnitAttributes.Controls.Add(Me.chkRecce)
        Me.grpUnitAttributes.Controls.Add(Me.chkMassive)
        Me.grpUnitAttributes.Controls.Add(Me.chkIndependent)
        Me.grpUnitAttributes.Controls.Add(Me.chkExpendable)
        Me.grpUnitAttributes.Controls.Add(Me.chkElite)
        Me.grpUnitAttributes.Controls.Add(Me.chkAdaptiveCamo)
        Me.grpUnitAttributes.Controls.Add(Me.chkDeploy)
        Me.grpUnitAttributes.Controls.Add(Me.chkConscripts)
        Me.grpUnitAttributes.Controls.Add(Me.chkAllRoundVision)
        Me.grpUnitAttributes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUnitAttributes.Location = New System.Drawing.Point(265, 34)
        Me.grpUnitAttributes.Name = "grpUnitAttributes"
        Me.grpUnitAttributes.Size = New System.Drawing.Size(259, 312)
        Me.grpUnitAttributes.TabIndex = 4
        Me.grpUnitAttributes.TabStop = False
        Me.grpUnitAttributes.Text = "Unit Attributes && Tech Upgrades"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(10, 55)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(89, 13)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "Carrying Capacity"
        '
        'chkTunneller
        '
        Me.chkTunneller.AutoSize = True
        Me.chkTunneller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTunneller.Location = New System.Drawing.Point(137, 282)
        Me.chkTunneller.Name = "chkTunneller"
        Me.chkTunneller.Size = New System.Drawing.Size(70, 17)
        Me.chkTunneller.TabIndex = 20
        Me.chkTunneller.Text = "Tunneller"
        Me.chkTunneller.UseVisualStyleBackColor = True
        '
        'cboCarryingCapacity
        '
        Me.cboCarryingCapacity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCarryingCapacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCarryingCapacity.FormattingEnabled = True
        Me.cboCarryingCapacity.Items.AddRange(New Object() {"", "1 Space", "2 Spaces", "3 Spaces", "4 Spaces", "5 Spaces", "6 Spaces", "7 Spaces", "8 Spaces", "9 Spaces", "10 Spaces", "11 Spaces", "12 Spaces"})
        Me.cboCarryingCapacity.Location = New System.Drawing.Point(137, 52)
        Me.cboCarryingCapacity.Name = "cboCarryingCapacity"
        Me.cboCarryingCapacity.Size = New System.Drawing.Size(116, 21)
        Me.cboCarryingCapacity.TabIndex = 1
        '
        'chkTough
        '
        Me.chkTough.AutoSize = True
        Me.chkTough.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTough.Location = New System.Drawing.Point(137, 261)
        Me.chkTough.Name = "chkTough"
        Me.chkTough.Size = New System.Drawing.Size(57, 17)
        Me.chkTough.TabIndex = 19
        Me.chkTough.Text = "Tough"
        Me.chkTough.UseVisualStyleBackColor = True
        '
        'chkSupportTroops
        '
        Me.chkSupportTroops.AutoSize = True
        Me.chkSupportTroops.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSupportTroops.Location = New System.Drawing.Point(137, 198)
        Me.chkSupportTroops.Name = "chkSupportTroops"
        Me.chkSupportTroops.Size = New System.Drawing.Size(99, 17)
        Me.chkSupportTroops.TabIndex = 16
        Me.chkSupportTroops.Text = "Support Troops"
        Me.chkSupportTroops.UseVisualStyleBackColor = True
        '
        'chkStubborn
        '
        Me.chkStubborn.AutoSize = True
        Me.chkStubborn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStubborn.Location = New System.Drawing.Point(137, 177)
        Me.chkStubborn.Name = "chkStubborn"
        Me.chkStubborn.Size = New System.Drawing.Size(69, 17)
        Me.chkStubborn.TabIndex = 15
        Me.chkStubborn.Text = "Stubborn"
        Me.chkStubborn.UseVisualStyleBackColor = True
        '
        'chkRestricted
        '
        Me.chkRestricted.AutoSize = True
        Me.chkRestricted.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRestricted.Location = New System.Drawing.Point(11, 282)
        Me.chkRestricted.Name = "chkRestricted"
        Me.chkRestricted.Size = New System.Drawing.Size(74, 17)
        Me.chkRestricted.TabIndex = 11
        Me.chkRestricted.Text = "Restricted"
        Me.chkRestricted.UseVisualStyleBackColor = True
        '
        'chkRecce
        '
        Me.chkRecce.AutoSize = True
        Me.chkRecce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRecce.Location = New System.Drawing.Point(137, 135)
        Me.chkRecce.Name = "chkRecce"
        Me.chkRecce.Size = New System.Drawing.Size(58, 17)
        Me.chkRecce.TabIndex = 13
        Me.chkRecce.Text = "Recce"
        Me.chkRecce.UseVisualStyleBackColor = True
        '
        'chkMassive
        '
        Me.chkMassive.AutoSize = True
        Me.chkMassive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMassive.Location = New System.Drawing.Point(11, 261)
        Me.chkMassive.Name = "chkMassive"
        Me.chkMassive.Size = New System.Drawing.Size(65, 17)
        Me.chkMassive.TabIndex = 10
        Me.chkMassive.Text = "Massive"
        Me.chkMassive.UseVisualStyleBackColor = True
        '
        'chkIndependent
        '
        Me.chkIndependent.AutoSize = True
        Me.chkIndependent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIndependent.Location = New System.Drawing.Point(11, 240)
        Me.chkIndependent.Name = "chkIndependent"
        Me.chkIndependent.Size = New System.Drawing.Size(86, 17)
        Me.chkIndependent.TabIndex = 9
        Me.chkIndependent.Text = "Independent"
        Me.chkIndependent.UseVisualStyleBackColor = True
        '
        'chkExpendable
        '
        Me.chkExpendable.AutoSize = True
        Me.chkExpendable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExpendable.Location = New System.Drawing.Point(11, 219)
        Me.chkExpendable.Name = "chkExpendable"
        Me.chkExpendable.Size = New System.Drawing.Size(82, 17)
        Me.chkExpendable.TabIndex = 8
        Me.chkExpendable.Text = "Expendable"
        Me.chkExpendable.UseVisualStyleBackColor = True
        '
        'chkElite
        '
        Me.chkElite.AutoSize = True
        Me.chkElite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkElite.Location = New System.Drawing.Point(11, 198)
        Me.chkElite.Name = "chkElite"
        Me.chkElite.Size = New System.Drawing.Size(46, 17)
        Me.chkElite.TabIndex = 7
        Me.chkElite.Text = "Elite"
        Me.chkElite.UseVisualStyleBackColor = True
        '
        'chkDeploy
        '
        Me.chkDeploy.AutoSize = True
        Me.chkDeploy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeploy.Location = New System.Drawing.Point(11, 177)
        Me.chkDeploy.Name = "chkDeploy"
        Me.chkDeploy.Size = New System.Drawing.Size(59, 17)
        Me.chkDeploy.TabIndex = 6
        Me.chkDeploy.Text = "Deploy"
        Me.chkDeploy.UseVisualStyleBackColor = True
        '
        'chkConscripts
        '
        Me.chkConscripts.AutoSize = True
        Me.chkConscripts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkConscripts.Location = New System.Drawing.Point(11, 156)
        Me.chkConscripts.Name = "chkConscripts"
        Me.chkConscripts.Size = New System.Drawing.Size(70, 17)
        Me.chkConscripts.TabIndex = 5
        Me.chkConscripts.Text = "Conscript"
        Me.chkConscripts.UseVisualStyleBackColor = True
        '
        'chkAllRoundVision
        '
        Me.chkAllRoundVision.AutoSize = True
        Me.chkAllRoundVision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllRoundVision.Location = New System.Drawing.Point(11, 135)
        Me.chkAllRoundVision.Name = "chkAllRoundVision"
        Me.chkAllRoundVision.Size = New System.Drawing.Size(103, 17)
        Me.chkAllRoundVision.TabIndex = 4
        Me.chkAllRoundVision.Text = "All-Round Vision"
        Me.chkAllRoundVision.UseVisualStyleBackColor = True
        '
        'grpAttacks
        '
        Me.grpAttacks.Controls.Add(Me.tabAttacks)
        Me.grpAttacks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAttacks.Location = New System.Drawing.Point(534, 34)
        Me.grpAttacks.Name = "grpAttacks"
        Me.grpAttacks.Size = New System.Drawing.Size(297, 312)
        Me.grpAttacks.TabIndex = 5
        Me.grpAttacks.TabStop = False
        Me.grpAttacks.Text = "Attacks"
        '
        'tabAttacks
        '
        Me.tabAttacks.Controls.Add(Me.tabAttacks1)
        Me.tabAttacks.Controls.Add(Me.tabAttacks2)
        Me.tabAttacks.Location = New System.Drawing.Point(6, 19)
        Me.tabAttacks.Name = "tabAttacks"
        Me.tabAttacks.SelectedIndex = 0
        Me.tabAttacks.Size = New System.Drawing.Size(286, 286)
        Me.tabAttacks.TabIndex = 0
        '
        'tabAttacks1
        '
        Me.tabAttacks1.BackColor = System.Drawing.Color.Transparent
        Me.tabAttacks1.Controls.Add(Me.chkAreaFire)
        Me.tabAttacks1.Controls.Add(Me.chkIndirectFire)
        Me.tabAttacks1.Controls.Add(Me.chkCryonic)
        Me.tabAttacks1.Controls.Add(Me.chkHighImpact)
        Me.tabAttacks1.Controls.Add(Me.chkStabilised)
        Me.tabAttacks1.Controls.Add(Me.chkSplitFire)
        Me.tabAttacks1.Controls.Add(Me.cboAttackType)
        Me.tabAttacks1.Controls.Add(Me.chkSlowFiring)
        Me.tabAttacks1.Controls.Add(Me.chkHalfRange)
        Me.tabAttacks1.Controls.Add(Me.chkHVPenetrator)
        Me.tabAttacks1.Controls.Add(Me.Label4)
        Me.tabAttacks1.Controls.Add(Me.chkPlasma)
        Me.tabAttacks1.Controls.Add(Me.chkSoftAttack)
        Me.tabAttacks1.Controls.Add(Me.chkPulse)
        Me.tabAttacks1.Controls.Add(Me.cboAttacks)
        Me.tabAttacks1.Controls.Add(Me.chkHardAttack)
        Me.tabAttacks1.Controls.Add(Me.chkAntiGrav)
        Me.tabAttacks1.Controls.Add(Me.Label5)
        Me.tabAttacks1.Controls.Add(Me.chkAutoLinked)
        Me.tabAttacks1.Controls.Add(Me.Label6)
        Me.tabAttacks1.Controls.Add(Me.cboRange)
        Me.tabAttacks1.Controls.Add(Me.chkAA)
        Me.tabAttacks1.Location = New System.Drawing.Point(4, 22)
        Me.tabAttacks1.Name = "tabAttacks1"
        Me.tabAttacks1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAttacks1.Size = New System.Drawing.Size(278, 260)
        Me.tabAttacks1.TabIndex = 0
        Me.tabAttacks1.Text = "Primary Weapon"
        Me.tabAttacks1.UseVisualStyleBackColor = True
        '
        'tabAttacks2
        '
        Me.tabAttacks2.BackColor = System.Drawing.Color.Transparent
        Me.tabAttacks2.Controls.Add(Me.chkAreaFire2)
        Me.tabAttacks2.Controls.Add(Me.chkIndirectFire2)
        Me.tabAttacks2.Controls.Add(Me.chkCryonic2)
        Me.tabAttacks2.Controls.Add(Me.chkHighImpact2)
        Me.tabAttacks2.Controls.Add(Me.chkStabilised2)
        Me.tabAttacks2.Controls.Add(Me.chkSplitFire2)
        Me.tabAttacks2.Controls.Add(Me.cboAttackType2)
        Me.tabAttacks2.Controls.Add(Me.chkSlowFiring2)
        Me.tabAttacks2.Controls.Add(Me.chkHalfRange2)
        Me.tabAttacks2.Controls.Add(Me.chkHVPenetrator2)
        Me.tabAttacks2.Controls.Add(Me.Label8)
        Me.tabAttacks2.Controls.Add(Me.chkPlasma2)
        Me.tabAttacks2.Controls.Add(Me.chkSoftAttack2)
        Me.tabAttacks2.Controls.Add(Me.chkPulse2)
        Me.tabAttacks2.Controls.Add(Me.cboAttacks2)
        Me.tabAttacks2.Controls.Add(Me.chkHardAttack2)
        Me.tabAttacks2.Controls.Add(Me.chkAntiGrav2)
        Me.tabAttacks2.Controls.Add(Me.Label9)
        Me.tabAttacks2.Controls.Add(Me.chkAutoLinked2)
        Me.tabAttacks2.Controls.Add(Me.Label10)
        Me.tabAttacks2.Controls.Add(Me.cboRange2)
        Me.tabAttacks2.Controls.Add(Me.chkAA2)
        Me.tabAttacks2.Location = New System.Drawing.Point(4, 22)
        Me.tabAttacks2.Name = "tabAttacks2"
        Me.tabAttacks2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAttacks2.Size = New System.Drawing.Size(278, 293)
        Me.tabAttacks2.TabIndex = 1
        Me.tabAttacks2.Text = "Secondary Weapon"
        Me.tabAttacks2.UseVisualStyleBackColor = True
        '
        'chkCryonic2
        '
        Me.chkCryonic2.AutoSize = True
        Me.chkCryonic2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCryonic2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCryonic2.Location = New System.Drawing.Point(149, 90)
        Me.chkCryonic2.Name = "chkCryonic2"
        Me.chkCryonic2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCryonic2.Size = New System.Drawing.Size(105, 17)
        Me.chkCryonic2.TabIndex = 10
        Me.chkCryonic2.Text = "Cryonic Weapon"
        Me.chkCryonic2.UseVisualStyleBackColor = True
        '
        'chkHighImpact2
        '
        Me.chkHighImpact2.AutoSize = True
        Me.chkHighImpact2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHighImpact2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHighImpact2.Location = New System.Drawing.Point(149, 111)
        Me.chkHighImpact2.Name = "chkHighImpact2"
        Me.chkHighImpact2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHighImpact2.Size = New System.Drawing.Size(127, 17)
        Me.chkHighImpact2.TabIndex = 11
        Me.chkHighImpact2.Text = "High Impact Weapon"
        Me.chkHighImpact2.UseVisualStyleBackColor = True
        '
        'chkStabilised2
        '
        Me.chkStabilised2.AutoSize = True
        Me.chkStabilised2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStabilised2.Location = New System.Drawing.Point(11, 153)
        Me.chkStabilised2.Name = "chkStabilised2"
        Me.chkStabilised2.Size = New System.Drawing.Size(71, 17)
        Me.chkStabilised2.TabIndex = 6
        Me.chkStabilised2.Text = "Stabilised"
        Me.chkStabilised2.UseVisualStyleBackColor = True
        '
        'chkSplitFire2
        '
        Me.chkSplitFire2.AutoSize = True
        Me.chkSplitFire2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSplitFire2.Location = New System.Drawing.Point(149, 218)
        Me.chkSplitFire2.Name = "chkSplitFire2"
        Me.chkSplitFire2.Size = New System.Drawing.Size(66, 17)
        Me.chkSplitFire2.TabIndex = 16
        Me.chkSplitFire2.Text = "Split Fire"
        Me.chkSplitFire2.UseVisualStyleBackColor = True
        '
        'cboAttackType2
        '
        Me.cboAttackType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttackType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAttackType2.FormattingEnabled = True
        Me.cboAttackType2.Items.AddRange(New Object() {"", "Direct Fire", "Mortar", "Artillery", "Air"})
        Me.cboAttackType2.Location = New System.Drawing.Point(149, 8)
        Me.cboAttackType2.Name = "cboAttackType2"
        Me.cboAttackType2.Size = New System.Drawing.Size(116, 21)
        Me.cboAttackType2.TabIndex = 0
        '
        'chkSlowFiring2
        '
        Me.chkSlowFiring2.AutoSize = True
        Me.chkSlowFiring2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSlowFiring2.Location = New System.Drawing.Point(149, 197)
        Me.chkSlowFiring2.Name = "chkSlowFiring2"
        Me.chkSlowFiring2.Size = New System.Drawing.Size(77, 17)
        Me.chkSlowFiring2.TabIndex = 15
        Me.chkSlowFiring2.Text = "Slow Firing"
        Me.chkSlowFiring2.UseVisualStyleBackColor = True
        '
        'chkHalfRange2
        '
        Me.chkHalfRange2.AutoSize = True
        Me.chkHalfRange2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHalfRange2.Location = New System.Drawing.Point(11, 132)
        Me.chkHalfRange2.Name = "chkHalfRange2"
        Me.chkHalfRange2.Size = New System.Drawing.Size(117, 17)
        Me.chkHalfRange2.TabIndex = 5
        Me.chkHalfRange2.Text = "Half-Range vs AFV"
        Me.chkHalfRange2.UseVisualStyleBackColor = True
        '
        'chkHVPenetrator2
        '
        Me.chkHVPenetrator2.AutoSize = True
        Me.chkHVPenetrator2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHVPenetrator2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHVPenetrator2.Location = New System.Drawing.Point(149, 134)
        Me.chkHVPenetrator2.Name = "chkHVPenetrator2"
        Me.chkHVPenetrator2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHVPenetrator2.Size = New System.Drawing.Size(99, 17)
        Me.chkHVPenetrator2.TabIndex = 12
        Me.chkHVPenetrator2.Text = "H.V. Penetrator"
        Me.chkHVPenetrator2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Secondary Attack Type"
        '
        'chkPlasma2
        '
        Me.chkPlasma2.AutoSize = True
        Me.chkPlasma2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPlasma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlasma2.Location = New System.Drawing.Point(149, 155)
        Me.chkPlasma2.Name = "chkPlasma2"
        Me.chkPlasma2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPlasma2.Size = New System.Drawing.Size(104, 17)
        Me.chkPlasma2.TabIndex = 13
        Me.chkPlasma2.Text = "Plasma Weapon"
        Me.chkPlasma2.UseVisualStyleBackColor = True
        '
        'chkSoftAttack2
        '
        Me.chkSoftAttack2.AutoSize = True
        Me.chkSoftAttack2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSoftAttack2.Location = New System.Drawing.Point(11, 111)
        Me.chkSoftAttack2.Name = "chkSoftAttack2"
        Me.chkSoftAttack2.Size = New System.Drawing.Size(101, 17)
        Me.chkSoftAttack2.TabIndex = 4
        Me.chkSoftAttack2.Text = "Soft Attack only"
        Me.chkSoftAttack2.UseVisualStyleBackColor = True
        '
        'chkPulse2
        '
        Me.chkPulse2.AutoSize = True
        Me.chkPulse2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPulse2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPulse2.Location = New System.Drawing.Point(149, 176)
        Me.chkPulse2.Name = "chkPulse2"
        Me.chkPulse2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPulse2.Size = New System.Drawing.Size(96, 17)
        Me.chkPulse2.TabIndex = 14
        Me.chkPulse2.Text = "Pulse Weapon"
        Me.chkPulse2.UseVisualStyleBackColor = True
        '
        'cboAttacks2
        '
        Me.cboAttacks2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttacks2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAttacks2.FormattingEnabled = True
        Me.cboAttacks2.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboAttacks2.Location = New System.Drawing.Point(149, 35)
        Me.cboAttacks2.Name = "cboAttacks2"
        Me.cboAttacks2.Size = New System.Drawing.Size(116, 21)
        Me.cboAttacks2.TabIndex = 1
        '
        'chkHardAttack2
        '
        Me.chkHardAttack2.AutoSize = True
        Me.chkHardAttack2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHardAttack2.Location = New System.Drawing.Point(11, 90)
        Me.chkHardAttack2.Name = "chkHardAttack2"
        Me.chkHardAttack2.Size = New System.Drawing.Size(105, 17)
        Me.chkHardAttack2.TabIndex = 3
        Me.chkHardAttack2.Text = "Hard Attack only"
        Me.chkHardAttack2.UseVisualStyleBackColor = True
        '
        'chkAntiGrav2
        '
        Me.chkAntiGrav2.AutoSize = True
        Me.chkAntiGrav2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAntiGrav2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAntiGrav2.Location = New System.Drawing.Point(11, 195)
        Me.chkAntiGrav2.Name = "chkAntiGrav2"
        Me.chkAntiGrav2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAntiGrav2.Size = New System.Drawing.Size(124, 17)
        Me.chkAntiGrav2.TabIndex = 8
        Me.chkAntiGrav2.Text = "Anti-Gravity Weapon"
        Me.chkAntiGrav2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Secondary Attack Value"
        '
        'chkAutoLinked2
        '
        Me.chkAutoLinked2.AutoSize = True
        Me.chkAutoLinked2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAutoLinked2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoLinked2.Location = New System.Drawing.Point(11, 216)
        Me.chkAutoLinked2.Name = "chkAutoLinked2"
        Me.chkAutoLinked2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAutoLinked2.Size = New System.Drawing.Size(127, 17)
        Me.chkAutoLinked2.TabIndex = 9
        Me.chkAutoLinked2.Text = "Auto-Linked Weapon"
        Me.chkAutoLinked2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 13)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Secondary Range Value"
        '
        'cboRange2
        '
        Me.cboRange2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRange2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRange2.FormattingEnabled = True
        Me.cboRange2.Items.AddRange(New Object() {"", "10cm", "20cm", "30cm", "40cm", "50cm", "60cm", "80cm", "100cm", "120cm"})
        Me.cboRange2.Location = New System.Drawing.Point(149, 62)
        Me.cboRange2.Name = "cboRange2"
        Me.cboRange2.Size = New System.Drawing.Size(116, 21)
        Me.cboRange2.TabIndex = 2
        '
        'chkAA2
        '
        Me.chkAA2.AutoSize = True
        Me.chkAA2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAA2.Location = New System.Drawing.Point(11, 174)
        Me.chkAA2.Name = "chkAA2"
        Me.chkAA2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAA2.Size = New System.Drawing.Size(90, 17)
        Me.chkAA2.TabIndex = 7
        Me.chkAA2.Text = "A.A. Weapon"
        Me.chkAA2.UseVisualStyleBackColor = True
        '
        'chkIndirectFire
        '
        Me.chkIndirectFire.AutoSize = True
        Me.chkIndirectFire.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIndirectFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIndirectFire.Location = New System.Drawing.Point(11, 237)
        Me.chkIndirectFire.Name = "chkIndirectFire"
        Me.chkIndirectFire.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkIndirectFire.Size = New System.Drawing.Size(81, 17)
        Me.chkIndirectFire.TabIndex = 17
        Me.chkIndirectFire.Text = "Indirect Fire"
        Me.chkIndirectFire.UseVisualStyleBackColor = True
        '
        'chkAreaFire
        '
        Me.chkAreaFire.AutoSize = True
        Me.chkAreaFire.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAreaFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreaFire.Location = New System.Drawing.Point(148, 239)
        Me.chkAreaFire.Name = "chkAreaFire"
        Me.chkAreaFire.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAreaFire.Size = New System.Drawing.Size(68, 17)
        Me.chkAreaFire.TabIndex = 18
        Me.chkAreaFire.Text = "Area Fire"
        Me.chkAreaFire.UseVisualStyleBackColor = True
        '
        'chkAreaFire2
        '
        Me.chkAreaFire2.AutoSize = True
        Me.chkAreaFire2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAreaFire2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreaFire2.Location = New System.Drawing.Point(148, 239)
        Me.chkAreaFire2.Name = "chkAreaFire2"
        Me.chkAreaFire2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAreaFire2.Size = New System.Drawing.Size(68, 17)
        Me.chkAreaFire2.TabIndex = 34
        Me.chkAreaFire2.Text = "Area Fire"
        Me.chkAreaFire2.UseVisualStyleBackColor = True
        '
        'chkIndirectFire2
        '
        Me.chkIndirectFire2.AutoSize = True
        Me.chkIndirectFire2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIndirectFire2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIndirectFire2.Location = New System.Drawing.Point(11, 237)
        Me.chkIndirectFire2.Name = "chkIndirectFire2"
        Me.chkIndirectFire2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkIndirectFire2.Size = New System.Drawing.Size(81, 17)
        Me.chkIndirectFire2.TabIndex = 33
        Me.chkIndirectFire2.Text = "Indirect Fire"
        Me.chkIndirectFire2.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(839, 374)
        Me.Controls.Add(Me.grpAttacks)
        Me.Controls.Add(Me.grpUnitAttributes)
        Me.Controls.Add(Me.grpHitsSave)
        Me.Controls.Add(Me.grpAssault)
        Me.Controls.Add(Me.grpMovement)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.grpCommand)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MILENIA Unit Cost Calculator"
        Me.grpCommand.ResumeLayout(False)
        Me.grpCommand.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.grpMovement.ResumeLayout(False)
        Me.grpMovement.PerformLayout()
        Me.grpAssault.ResumeLayout(False)
        Me.grpAssault.PerformLayout()
        Me.grpHitsSave.ResumeLayout(False)
        Me.grpHitsSave.PerformLayout()
        Me.grpUnitAttributes.ResumeLayout(False)
        Me.grpUnitAttributes.PerformLayout()
        Me.grpAttacks.ResumeLayout(False)
        Me.tabAttacks.ResumeLayout(False)
        Me.tabAttacks1.ResumeLayout(False)
        Me.tabAttacks1.PerformLayout()
        Me.tabAttacks2.ResumeLayout(False)
        Me.tabAttacks2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

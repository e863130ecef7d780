<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReinforcements
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReinforcements))
        Me.numStandardBattleWavesAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numStandardBattleWavesDefenders = New System.Windows.Forms.NumericUpDown()
        Me.numStandardBattleThresholdDefenders = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numStandardBattleThresholdAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numVillageRaidThresholdDefenders = New System.Windows.Forms.NumericUpDown()
        Me.numVillageRaidThresholdAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numVillageRaidWavesDefenders = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numVillageRaidWavesAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numSiegeThresholdDefenders = New System.Windows.Forms.NumericUpDown()
        Me.numSiegeThresholdAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numSiegeWavesDefenders = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numSiegeWavesAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numSiegeBelfryThresholdDefenders = New System.Windows.Forms.NumericUpDown()
        Me.numSiegeBelfryThresholdAttackers = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.numSiegeBelfryWavesDefenders = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numSiegeBelfryWavesAttackers = New System.Windows.Forms.NumericUpDown()
        CType(Me.numStandardBattleWavesAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStandardBattleWavesDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStandardBattleThresholdDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStandardBattleThresholdAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVillageRaidThresholdDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVillageRaidThresholdAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVillageRaidWavesDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVillageRaidWavesAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeThresholdDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeThresholdAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeWavesDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeWavesAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeBelfryThresholdDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeBelfryThresholdAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeBelfryWavesDefenders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeBelfryWavesAttackers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numStandardBattleWavesAttackers
        '
        Me.numStandardBattleWavesAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numStandardBattleWavesAttackers.Location = New System.Drawing.Point(154, 188)
        Me.numStandardBattleWavesAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numStandardBattleWavesAttackers.Name = "numStandardBattleWavesAttackers"
        Me.numStandardBattleWavesAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numStandardBattleWavesAttackers.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(33, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 17)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Standard Battle"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(128, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 26)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Reinforcement waves"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(57, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Attackers"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(57, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Defenders"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numStandardBattleWavesDefenders
        '
        Me.numStandardBattleWavesDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numStandardBattleWavesDefenders.Location = New System.Drawing.Point(154, 214)
        Me.numStandardBattleWavesDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numStandardBattleWavesDefenders.Name = "numStandardBattleWavesDefenders"
        Me.numStandardBattleWavesDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numStandardBattleWavesDefenders.TabIndex = 29
        '
        'numStandardBattleThresholdDefenders
        '
        Me.numStandardBattleThresholdDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numStandardBattleThresholdDefenders.Location = New System.Drawing.Point(256, 214)
        Me.numStandardBattleThresholdDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numStandardBattleThresholdDefenders.Name = "numStandardBattleThresholdDefenders"
        Me.numStandardBattleThresholdDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numStandardBattleThresholdDefenders.TabIndex = 33
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(228, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 39)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Troop threshold for adding reinforcements"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numStandardBattleThresholdAttackers
        '
        Me.numStandardBattleThresholdAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numStandardBattleThresholdAttackers.Location = New System.Drawing.Point(256, 188)
        Me.numStandardBattleThresholdAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numStandardBattleThresholdAttackers.Name = "numStandardBattleThresholdAttackers"
        Me.numStandardBattleThresholdAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numStandardBattleThresholdAttackers.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(324, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(229, 13)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "(Default is 2 waves; less than 6 troops)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(324, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(229, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "(Default is 2 waves; less than 6 troops)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(324, 292)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(229, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "(Default is 2 waves; less than 6 troops)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(324, 266)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(229, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "(Default is 2 waves; less than 6 troops)"
        '
        'numVillageRaidThresholdDefenders
        '
        Me.numVillageRaidThresholdDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numVillageRaidThresholdDefenders.Location = New System.Drawing.Point(256, 290)
        Me.numVillageRaidThresholdDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numVillageRaidThresholdDefenders.Name = "numVillageRaidThresholdDefenders"
        Me.numVillageRaidThresholdDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numVillageRaidThresholdDefenders.TabIndex = 42
        '
        'numVillageRaidThresholdAttackers
        '
        Me.numVillageRaidThresholdAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numVillageRaidThresholdAttackers.Location = New System.Drawing.Point(256, 264)
        Me.numVillageRaidThresholdAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numVillageRaidThresholdAttackers.Name = "numVillageRaidThresholdAttackers"
        Me.numVillageRaidThresholdAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numVillageRaidThresholdAttackers.TabIndex = 41
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(57, 292)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Defenders"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numVillageRaidWavesDefenders
        '
        Me.numVillageRaidWavesDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numVillageRaidWavesDefenders.Location = New System.Drawing.Point(154, 290)
        Me.numVillageRaidWavesDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numVillageRaidWavesDefenders.Name = "numVillageRaidWavesDefenders"
        Me.numVillageRaidWavesDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numVillageRaidWavesDefenders.TabIndex = 39
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(57, 266)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Attackers"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numVillageRaidWavesAttackers
        '
        Me.numVillageRaidWavesAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numVillageRaidWavesAttackers.Location = New System.Drawing.Point(154, 264)
        Me.numVillageRaidWavesAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numVillageRaidWavesAttackers.Name = "numVillageRaidWavesAttackers"
        Me.numVillageRaidWavesAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numVillageRaidWavesAttackers.TabIndex = 36
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(33, 244)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(520, 17)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Village Raid"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(33, 320)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(520, 17)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "Siege (with ladder)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(324, 368)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(229, 13)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = "(Default is 7 waves; less than 8 troops)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(324, 342)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(229, 13)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "(Default is 5 waves; less than 6 troops)"
        '
        'numSiegeThresholdDefenders
        '
        Me.numSiegeThresholdDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeThresholdDefenders.Location = New System.Drawing.Point(256, 366)
        Me.numSiegeThresholdDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeThresholdDefenders.Name = "numSiegeThresholdDefenders"
        Me.numSiegeThresholdDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeThresholdDefenders.TabIndex = 51
        '
        'numSiegeThresholdAttackers
        '
        Me.numSiegeThresholdAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeThresholdAttackers.Location = New System.Drawing.Point(256, 340)
        Me.numSiegeThresholdAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeThresholdAttackers.Name = "numSiegeThresholdAttackers"
        Me.numSiegeThresholdAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeThresholdAttackers.TabIndex = 50
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(57, 368)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Defenders"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numSiegeWavesDefenders
        '
        Me.numSiegeWavesDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeWavesDefenders.Location = New System.Drawing.Point(154, 366)
        Me.numSiegeWavesDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeWavesDefenders.Name = "numSiegeWavesDefenders"
        Me.numSiegeWavesDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeWavesDefenders.TabIndex = 48
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(57, 342)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 13)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "Attackers"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numSiegeWavesAttackers
        '
        Me.numSiegeWavesAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeWavesAttackers.Location = New System.Drawing.Point(154, 340)
        Me.numSiegeWavesAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeWavesAttackers.Name = "numSiegeWavesAttackers"
        Me.numSiegeWavesAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeWavesAttackers.TabIndex = 46
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(573, 89)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(33, 396)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(520, 17)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Siege (with belfry)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(324, 444)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(229, 13)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "(Default is 7 waves; less than 8 troops)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(324, 418)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(229, 13)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "(Default is 5 waves; less than 6 troops)"
        '
        'numSiegeBelfryThresholdDefenders
        '
        Me.numSiegeBelfryThresholdDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeBelfryThresholdDefenders.Location = New System.Drawing.Point(256, 442)
        Me.numSiegeBelfryThresholdDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeBelfryThresholdDefenders.Name = "numSiegeBelfryThresholdDefenders"
        Me.numSiegeBelfryThresholdDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeBelfryThresholdDefenders.TabIndex = 61
        '
        'numSiegeBelfryThresholdAttackers
        '
        Me.numSiegeBelfryThresholdAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeBelfryThresholdAttackers.Location = New System.Drawing.Point(256, 416)
        Me.numSiegeBelfryThresholdAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeBelfryThresholdAttackers.Name = "numSiegeBelfryThresholdAttackers"
        Me.numSiegeBelfryThresholdAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeBelfryThresholdAttackers.TabIndex = 60
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(57, 444)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 13)
        Me.Label22.TabIndex = 59
        Me.Label22.Text = "Defenders"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numSiegeBelfryWavesDefenders
        '
        Me.numSiegeBelfryWavesDefenders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeBelfryWavesDefenders.Location = New System.Drawing.Point(154, 442)
        Me.numSiegeBelfryWavesDefenders.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeBelfryWavesDefenders.Name = "numSiegeBelfryWavesDefenders"
        Me.numSiegeBelfryWavesDefenders.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeBelfryWavesDefenders.TabIndex = 58
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(57, 418)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 13)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "Attackers"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numSiegeBelfryWavesAttackers
        '
        Me.numSiegeBelfryWavesAttackers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeBelfryWavesAttackers.Location = New System.Drawing.Point(154, 416)
        Me.numSiegeBelfryWavesAttackers.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numSiegeBelfryWavesAttackers.Name = "numSiegeBelfryWavesAttackers"
        Me.numSiegeBelfryWavesAttackers.Size = New System.Drawing.Size(38, 20)
        Me.numSiegeBelfryWavesAttackers.TabIndex = 56
        '
        'ucReinforcements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numSiegeBelfryThresholdDefenders)
        Me.Controls.Add(Me.numSiegeBelfryThresholdAttackers)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.numSiegeBelfryWavesDefenders)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numSiegeBelfryWavesAttackers)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numSiegeThresholdDefenders)
        Me.Controls.Add(Me.numSiegeThresholdAttackers)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numSiegeWavesDefenders)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numSiegeWavesAttackers)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numVillageRaidThresholdDefenders)
        Me.Controls.Add(Me.numVillageRaidThresholdAttackers)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numVillageRaidWavesDefenders)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numVillageRaidWavesAttackers)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numStandardBattleThresholdDefenders)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numStandardBattleThresholdAttackers)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numStandardBattleWavesDefenders)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numStandardBattleWavesAttackers)
        Me.Name = "ucReinforcements"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numStandardBattleWavesAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStandardBattleWavesDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStandardBattleThresholdDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStandardBattleThresholdAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVillageRaidThresholdDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVillageRaidThresholdAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVillageRaidWavesDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVillageRaidWavesAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeThresholdDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeThresholdAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeWavesDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeWavesAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeBelfryThresholdDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeBelfryThresholdAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeBelfryWavesDefenders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeBelfryWavesAttackers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numStandardBattleWavesAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numStandardBattleWavesDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents numStandardBattleThresholdDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numStandardBattleThresholdAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numVillageRaidThresholdDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents numVillageRaidThresholdAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numVillageRaidWavesDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numVillageRaidWavesAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numSiegeThresholdDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSiegeThresholdAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numSiegeWavesDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numSiegeWavesAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numSiegeBelfryThresholdDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSiegeBelfryThresholdAttackers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numSiegeBelfryWavesDefenders As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numSiegeBelfryWavesAttackers As System.Windows.Forms.NumericUpDown

End Class

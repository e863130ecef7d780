<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartySizeBandits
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numLootersMin = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numLootersMax = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numManhuntersMin = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numManhuntersMax = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numSteppeBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numSteppeBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numForestBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numForestBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numMountainBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numMountainBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numSeaRaidersMin = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numSeaRaidersMax = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numDesertBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numForestBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numLootersParties = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numMountainBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numSeaRaidersParties = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numSteppeBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numTundraBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numDesertBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numDesertBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.numTundraBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numTundraBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numSpawnTime = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        CType(Me.numLootersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLootersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numManhuntersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numManhuntersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numForestBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numForestBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountainBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountainBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSeaRaidersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSeaRaidersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numForestBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLootersParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountainBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSeaRaidersParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTundraBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTundraBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTundraBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpawnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(573, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The size of bandit parties, how many of each roam the map and how often they spawn."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numLootersMin
        '
        Me.numLootersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersMin.Location = New System.Drawing.Point(17, 68)
        Me.numLootersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLootersMin.Name = "numLootersMin"
        Me.numLootersMin.Size = New System.Drawing.Size(63, 20)
        Me.numLootersMin.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Looters min"
        '
        'numLootersMax
        '
        Me.numLootersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersMax.Location = New System.Drawing.Point(17, 94)
        Me.numLootersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLootersMax.Name = "numLootersMax"
        Me.numLootersMax.Size = New System.Drawing.Size(63, 20)
        Me.numLootersMax.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Looters max"
        '
        'numManhuntersMin
        '
        Me.numManhuntersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numManhuntersMin.Location = New System.Drawing.Point(17, 120)
        Me.numManhuntersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numManhuntersMin.Name = "numManhuntersMin"
        Me.numManhuntersMin.Size = New System.Drawing.Size(63, 20)
        Me.numManhuntersMin.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Manhunters min"
        '
        'numManhuntersMax
        '
        Me.numManhuntersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numManhuntersMax.Location = New System.Drawing.Point(17, 146)
        Me.numManhuntersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numManhuntersMax.Name = "numManhuntersMax"
        Me.numManhuntersMax.Size = New System.Drawing.Size(63, 20)
        Me.numManhuntersMax.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Manhunters max"
        '
        'numSteppeBanditsMin
        '
        Me.numSteppeBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeBanditsMin.Location = New System.Drawing.Point(17, 172)
        Me.numSteppeBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeBanditsMin.Name = "numSteppeBanditsMin"
        Me.numSteppeBanditsMin.Size = New System.Drawing.Size(63, 20)
        Me.numSteppeBanditsMin.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Steppe bandits min"
        '
        'numSteppeBanditsMax
        '
        Me.numSteppeBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeBanditsMax.Location = New System.Drawing.Point(17, 198)
        Me.numSteppeBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeBanditsMax.Name = "numSteppeBanditsMax"
        Me.numSteppeBanditsMax.Size = New System.Drawing.Size(63, 20)
        Me.numSteppeBanditsMax.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Steppe bandits max"
        '
        'numForestBanditsMin
        '
        Me.numForestBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numForestBanditsMin.Location = New System.Drawing.Point(17, 224)
        Me.numForestBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numForestBanditsMin.Name = "numForestBanditsMin"
        Me.numForestBanditsMin.Size = New System.Drawing.Size(63, 20)
        Me.numForestBanditsMin.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Forest bandits min"
        '
        'numForestBanditsMax
        '
        Me.numForestBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numForestBanditsMax.Location = New System.Drawing.Point(17, 250)
        Me.numForestBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numForestBanditsMax.Name = "numForestBanditsMax"
        Me.numForestBanditsMax.Size = New System.Drawing.Size(63, 20)
        Me.numForestBanditsMax.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Forest bandits max"
        '
        'numMountainBanditsMin
        '
        Me.numMountainBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountainBanditsMin.Location = New System.Drawing.Point(17, 276)
        Me.numMountainBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountainBanditsMin.Name = "numMountainBanditsMin"
        Me.numMountainBanditsMin.Size = New System.Drawing.Size(63, 20)
        Me.numMountainBanditsMin.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Mountain bandits min"
        '
        'numMountainBanditsMax
        '
        Me.numMountainBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountainBanditsMax.Location = New System.Drawing.Point(17, 302)
        Me.numMountainBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountainBanditsMax.Name = "numMountainBanditsMax"
        Me.numMountainBanditsMax.Size = New System.Drawing.Size(63, 20)
        Me.numMountainBanditsMax.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Mountain bandits max"
        '
        'numSeaRaidersMin
        '
        Me.numSeaRaidersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSeaRaidersMin.Location = New System.Drawing.Point(17, 328)
        Me.numSeaRaidersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSeaRaidersMin.Name = "numSeaRaidersMin"
        Me.numSeaRaidersMin.Size = New System.Drawing.Size(63, 20)
        Me.numSeaRaidersMin.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(86, 330)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Sea raiders min"
        '
        'numSeaRaidersMax
        '
        Me.numSeaRaidersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSeaRaidersMax.Location = New System.Drawing.Point(17, 354)
        Me.numSeaRaidersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSeaRaidersMax.Name = "numSeaRaidersMax"
        Me.numSeaRaidersMax.Size = New System.Drawing.Size(63, 20)
        Me.numSeaRaidersMax.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(86, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Sea raiders max"
        '
        'numDesertBanditsParties
        '
        Me.numDesertBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertBanditsParties.Location = New System.Drawing.Point(312, 68)
        Me.numDesertBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertBanditsParties.Name = "numDesertBanditsParties"
        Me.numDesertBanditsParties.Size = New System.Drawing.Size(63, 20)
        Me.numDesertBanditsParties.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(381, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Desert bandits parties"
        '
        'numForestBanditsParties
        '
        Me.numForestBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numForestBanditsParties.Location = New System.Drawing.Point(312, 94)
        Me.numForestBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numForestBanditsParties.Name = "numForestBanditsParties"
        Me.numForestBanditsParties.Size = New System.Drawing.Size(63, 20)
        Me.numForestBanditsParties.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(381, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Forest bandits parties"
        '
        'numLootersParties
        '
        Me.numLootersParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersParties.Location = New System.Drawing.Point(312, 120)
        Me.numLootersParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLootersParties.Name = "numLootersParties"
        Me.numLootersParties.Size = New System.Drawing.Size(63, 20)
        Me.numLootersParties.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(381, 122)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Looters parties"
        '
        'numMountainBanditsParties
        '
        Me.numMountainBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountainBanditsParties.Location = New System.Drawing.Point(312, 146)
        Me.numMountainBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountainBanditsParties.Name = "numMountainBanditsParties"
        Me.numMountainBanditsParties.Size = New System.Drawing.Size(63, 20)
        Me.numMountainBanditsParties.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(381, 148)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Mountain bandits parties"
        '
        'numSeaRaidersParties
        '
        Me.numSeaRaidersParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSeaRaidersParties.Location = New System.Drawing.Point(312, 172)
        Me.numSeaRaidersParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSeaRaidersParties.Name = "numSeaRaidersParties"
        Me.numSeaRaidersParties.Size = New System.Drawing.Size(63, 20)
        Me.numSeaRaidersParties.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(381, 174)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Sea raiders parties"
        '
        'numSteppeBanditsParties
        '
        Me.numSteppeBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeBanditsParties.Location = New System.Drawing.Point(312, 198)
        Me.numSteppeBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeBanditsParties.Name = "numSteppeBanditsParties"
        Me.numSteppeBanditsParties.Size = New System.Drawing.Size(63, 20)
        Me.numSteppeBanditsParties.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.AutoSize = False
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(381, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(220, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Steppe bandits parties"
        '
        'numTundraBanditsParties
        '
        Me.numTundraBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTundraBanditsParties.Location = New System.Drawing.Point(312, 224)
        Me.numTundraBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTundraBanditsParties.Name = "numTundraBanditsParties"
        Me.numTundraBanditsParties.Size = New System.Drawing.Size(63, 20)
        Me.numTundraBanditsParties.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.AutoSize = False
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(381, 226)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(220, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Tundra bandits parties"
        '
        'numDesertBanditsMin
        '
        Me.numDesertBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertBanditsMin.Location = New System.Drawing.Point(312, 250)
        Me.numDesertBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertBanditsMin.Name = "numDesertBanditsMin"
        Me.numDesertBanditsMin.Size = New System.Drawing.Size(63, 20)
        Me.numDesertBanditsMin.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.AutoSize = False
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(381, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(220, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Desert bandits min"
        '
        'numDesertBanditsMax
        '
        Me.numDesertBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertBanditsMax.Location = New System.Drawing.Point(312, 276)
        Me.numDesertBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertBanditsMax.Name = "numDesertBanditsMax"
        Me.numDesertBanditsMax.Size = New System.Drawing.Size(63, 20)
        Me.numDesertBanditsMax.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.AutoSize = False
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(381, 278)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(220, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Desert bandits max"
        '
        'numTundraBanditsMin
        '
        Me.numTundraBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTundraBanditsMin.Location = New System.Drawing.Point(312, 302)
        Me.numTundraBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTundraBanditsMin.Name = "numTundraBanditsMin"
        Me.numTundraBanditsMin.Size = New System.Drawing.Size(63, 20)
        Me.numTundraBanditsMin.TabIndex = 43
        '
        'Label23
        '
        Me.Label23.AutoSize = False
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(381, 304)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(220, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Tundra bandits min"
        '
        'numTundraBanditsMax
        '
        Me.numTundraBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTundraBanditsMax.Location = New System.Drawing.Point(312, 328)
        Me.numTundraBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTundraBanditsMax.Name = "numTundraBanditsMax"
        Me.numTundraBanditsMax.Size = New System.Drawing.Size(63, 20)
        Me.numTundraBanditsMax.TabIndex = 45
        '
        'Label24
        '
        Me.Label24.AutoSize = False
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(381, 330)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(220, 13)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Tundra bandits max"
        '
        'numSpawnTime
        '
        Me.numSpawnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSpawnTime.Location = New System.Drawing.Point(312, 354)
        Me.numSpawnTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSpawnTime.Name = "numSpawnTime"
        Me.numSpawnTime.Size = New System.Drawing.Size(63, 20)
        Me.numSpawnTime.TabIndex = 47
        '
        'Label25
        '
        Me.Label25.AutoSize = False
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(381, 356)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(220, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Spawn time"
        '
        'ucPartySizeBandits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.numSpawnTime)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numTundraBanditsMax)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numTundraBanditsMin)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.numDesertBanditsMax)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numDesertBanditsMin)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numTundraBanditsParties)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numSteppeBanditsParties)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numSeaRaidersParties)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numMountainBanditsParties)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numLootersParties)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numForestBanditsParties)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numDesertBanditsParties)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numSeaRaidersMax)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numSeaRaidersMin)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numMountainBanditsMax)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numMountainBanditsMin)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numForestBanditsMax)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numForestBanditsMin)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numSteppeBanditsMax)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numSteppeBanditsMin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numManhuntersMax)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numManhuntersMin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numLootersMax)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numLootersMin)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucPartySizeBandits"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numLootersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLootersMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numManhuntersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numManhuntersMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numForestBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numForestBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountainBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountainBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSeaRaidersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSeaRaidersMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numForestBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLootersParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountainBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSeaRaidersParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTundraBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTundraBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTundraBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpawnTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numLootersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numLootersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numManhuntersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numManhuntersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numSteppeBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numSteppeBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numForestBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numForestBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numMountainBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numMountainBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numSeaRaidersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numSeaRaidersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numDesertBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numForestBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numLootersParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numMountainBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numSeaRaidersParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numSteppeBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numTundraBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numDesertBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numDesertBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numTundraBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numTundraBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numSpawnTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucArena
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
        Me.numRenown = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numRelationGainedWithTown = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numXPGained = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numBet1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numBet2 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numBet3 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numBet4 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numBet5 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numMeleeReward1 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numMeleeReward2 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numMeleeReward3 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numMeleeReward4 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numMeleeReward5 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numMeleeToDefeat1 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numMeleeToDefeat2 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numMeleeToDefeat3 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numMeleeToDefeat4 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        CType(Me.numRenown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelationGainedWithTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numXPGained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Tournament renown, relation and experience, the five bet amounts and the arena melee rewards."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numRenown
        '
        Me.numRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenown.Location = New System.Drawing.Point(17, 68)
        Me.numRenown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenown.Name = "numRenown"
        Me.numRenown.Size = New System.Drawing.Size(63, 20)
        Me.numRenown.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Renown"
        '
        'numRelationGainedWithTown
        '
        Me.numRelationGainedWithTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationGainedWithTown.Location = New System.Drawing.Point(17, 94)
        Me.numRelationGainedWithTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationGainedWithTown.Name = "numRelationGainedWithTown"
        Me.numRelationGainedWithTown.Size = New System.Drawing.Size(63, 20)
        Me.numRelationGainedWithTown.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Relation gained with town"
        '
        'numXPGained
        '
        Me.numXPGained.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numXPGained.Location = New System.Drawing.Point(17, 120)
        Me.numXPGained.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numXPGained.Name = "numXPGained"
        Me.numXPGained.Size = New System.Drawing.Size(63, 20)
        Me.numXPGained.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "XP gained"
        '
        'numBet1
        '
        Me.numBet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet1.Location = New System.Drawing.Point(17, 146)
        Me.numBet1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet1.Name = "numBet1"
        Me.numBet1.Size = New System.Drawing.Size(63, 20)
        Me.numBet1.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Bet 1"
        '
        'numBet2
        '
        Me.numBet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet2.Location = New System.Drawing.Point(17, 172)
        Me.numBet2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet2.Name = "numBet2"
        Me.numBet2.Size = New System.Drawing.Size(63, 20)
        Me.numBet2.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Bet 2"
        '
        'numBet3
        '
        Me.numBet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet3.Location = New System.Drawing.Point(17, 198)
        Me.numBet3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet3.Name = "numBet3"
        Me.numBet3.Size = New System.Drawing.Size(63, 20)
        Me.numBet3.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Bet 3"
        '
        'numBet4
        '
        Me.numBet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet4.Location = New System.Drawing.Point(17, 224)
        Me.numBet4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet4.Name = "numBet4"
        Me.numBet4.Size = New System.Drawing.Size(63, 20)
        Me.numBet4.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Bet 4"
        '
        'numBet5
        '
        Me.numBet5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet5.Location = New System.Drawing.Point(17, 250)
        Me.numBet5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet5.Name = "numBet5"
        Me.numBet5.Size = New System.Drawing.Size(63, 20)
        Me.numBet5.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Bet 5"
        '
        'numMeleeReward1
        '
        Me.numMeleeReward1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward1.Location = New System.Drawing.Point(17, 276)
        Me.numMeleeReward1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward1.Name = "numMeleeReward1"
        Me.numMeleeReward1.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeReward1.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Melee reward 1"
        '
        'numMeleeReward2
        '
        Me.numMeleeReward2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward2.Location = New System.Drawing.Point(312, 68)
        Me.numMeleeReward2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward2.Name = "numMeleeReward2"
        Me.numMeleeReward2.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeReward2.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(381, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Melee reward 2"
        '
        'numMeleeReward3
        '
        Me.numMeleeReward3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward3.Location = New System.Drawing.Point(312, 94)
        Me.numMeleeReward3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward3.Name = "numMeleeReward3"
        Me.numMeleeReward3.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeReward3.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(381, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Melee reward 3"
        '
        'numMeleeReward4
        '
        Me.numMeleeReward4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward4.Location = New System.Drawing.Point(312, 120)
        Me.numMeleeReward4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward4.Name = "numMeleeReward4"
        Me.numMeleeReward4.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeReward4.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(381, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Melee reward 4"
        '
        'numMeleeReward5
        '
        Me.numMeleeReward5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward5.Location = New System.Drawing.Point(312, 146)
        Me.numMeleeReward5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward5.Name = "numMeleeReward5"
        Me.numMeleeReward5.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeReward5.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(381, 148)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Melee reward 5"
        '
        'numMeleeToDefeat1
        '
        Me.numMeleeToDefeat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat1.Location = New System.Drawing.Point(312, 172)
        Me.numMeleeToDefeat1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat1.Name = "numMeleeToDefeat1"
        Me.numMeleeToDefeat1.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeToDefeat1.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(381, 174)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Melee to defeat 1"
        '
        'numMeleeToDefeat2
        '
        Me.numMeleeToDefeat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat2.Location = New System.Drawing.Point(312, 198)
        Me.numMeleeToDefeat2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat2.Name = "numMeleeToDefeat2"
        Me.numMeleeToDefeat2.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeToDefeat2.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(381, 200)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Melee to defeat 2"
        '
        'numMeleeToDefeat3
        '
        Me.numMeleeToDefeat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat3.Location = New System.Drawing.Point(312, 224)
        Me.numMeleeToDefeat3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat3.Name = "numMeleeToDefeat3"
        Me.numMeleeToDefeat3.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeToDefeat3.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(381, 226)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Melee to defeat 3"
        '
        'numMeleeToDefeat4
        '
        Me.numMeleeToDefeat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat4.Location = New System.Drawing.Point(312, 250)
        Me.numMeleeToDefeat4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat4.Name = "numMeleeToDefeat4"
        Me.numMeleeToDefeat4.Size = New System.Drawing.Size(63, 20)
        Me.numMeleeToDefeat4.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(381, 252)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Melee to defeat 4"
        '
        'ucArena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numMeleeToDefeat4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numMeleeToDefeat3)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numMeleeToDefeat2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numMeleeToDefeat1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numMeleeReward5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numMeleeReward4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numMeleeReward3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numMeleeReward2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numMeleeReward1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numBet5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numBet4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numBet3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numBet2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBet1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numXPGained)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numRelationGainedWithTown)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numRenown)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucArena"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numRenown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelationGainedWithTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numXPGained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numRenown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numRelationGainedWithTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numXPGained As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numBet1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBet2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numBet3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numBet4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numBet5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numMeleeToDefeat1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numMeleeToDefeat2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numMeleeToDefeat3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numMeleeToDefeat4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label

End Class

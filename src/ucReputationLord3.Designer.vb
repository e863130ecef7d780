<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationLord3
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
        Me.numBattleAttackFriend = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numBattleAvoid = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numBattleCallOffAttack = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numBattleSurrenderOrDie = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numBringCattleAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numBringCattleSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numCaptureLordFree = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numCaptureLordPrisoner = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numJoinClaimant = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numLendCompanion = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numReportForCampaign = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numRescueLordFree = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numRescueLordPrisoner = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numScoutAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numScoutSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.numBattleAttackFriend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBattleAvoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBattleCallOffAttack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBattleSurrenderOrDie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBringCattleAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBringCattleSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordPrisoner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJoinClaimant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLendCompanion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numReportForCampaign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLordFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLordPrisoner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoutAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoutSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Relation you gain or lose with a lord for battles, campaigns and other events."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBattleAttackFriend
        '
        Me.numBattleAttackFriend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleAttackFriend.Location = New System.Drawing.Point(17, 68)
        Me.numBattleAttackFriend.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleAttackFriend.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleAttackFriend.Name = "numBattleAttackFriend"
        Me.numBattleAttackFriend.Size = New System.Drawing.Size(63, 20)
        Me.numBattleAttackFriend.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Battle attack friend"
        '
        'numBattleAvoid
        '
        Me.numBattleAvoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleAvoid.Location = New System.Drawing.Point(17, 94)
        Me.numBattleAvoid.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleAvoid.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleAvoid.Name = "numBattleAvoid"
        Me.numBattleAvoid.Size = New System.Drawing.Size(63, 20)
        Me.numBattleAvoid.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Battle avoid"
        '
        'numBattleCallOffAttack
        '
        Me.numBattleCallOffAttack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleCallOffAttack.Location = New System.Drawing.Point(17, 120)
        Me.numBattleCallOffAttack.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleCallOffAttack.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleCallOffAttack.Name = "numBattleCallOffAttack"
        Me.numBattleCallOffAttack.Size = New System.Drawing.Size(63, 20)
        Me.numBattleCallOffAttack.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Battle call off attack"
        '
        'numBattleSurrenderOrDie
        '
        Me.numBattleSurrenderOrDie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleSurrenderOrDie.Location = New System.Drawing.Point(17, 146)
        Me.numBattleSurrenderOrDie.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleSurrenderOrDie.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleSurrenderOrDie.Name = "numBattleSurrenderOrDie"
        Me.numBattleSurrenderOrDie.Size = New System.Drawing.Size(63, 20)
        Me.numBattleSurrenderOrDie.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Battle surrender or die"
        '
        'numBringCattleAccept
        '
        Me.numBringCattleAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringCattleAccept.Location = New System.Drawing.Point(17, 172)
        Me.numBringCattleAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBringCattleAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBringCattleAccept.Name = "numBringCattleAccept"
        Me.numBringCattleAccept.Size = New System.Drawing.Size(63, 20)
        Me.numBringCattleAccept.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Bring cattle accept"
        '
        'numBringCattleSuccess
        '
        Me.numBringCattleSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringCattleSuccess.Location = New System.Drawing.Point(17, 198)
        Me.numBringCattleSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBringCattleSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBringCattleSuccess.Name = "numBringCattleSuccess"
        Me.numBringCattleSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numBringCattleSuccess.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Bring cattle success"
        '
        'numCaptureLordFree
        '
        Me.numCaptureLordFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordFree.Location = New System.Drawing.Point(17, 224)
        Me.numCaptureLordFree.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordFree.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordFree.Name = "numCaptureLordFree"
        Me.numCaptureLordFree.Size = New System.Drawing.Size(63, 20)
        Me.numCaptureLordFree.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Capture lord free"
        '
        'numCaptureLordPrisoner
        '
        Me.numCaptureLordPrisoner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordPrisoner.Location = New System.Drawing.Point(17, 250)
        Me.numCaptureLordPrisoner.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordPrisoner.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordPrisoner.Name = "numCaptureLordPrisoner"
        Me.numCaptureLordPrisoner.Size = New System.Drawing.Size(63, 20)
        Me.numCaptureLordPrisoner.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Capture lord prisoner"
        '
        'numJoinClaimant
        '
        Me.numJoinClaimant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJoinClaimant.Location = New System.Drawing.Point(312, 68)
        Me.numJoinClaimant.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numJoinClaimant.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numJoinClaimant.Name = "numJoinClaimant"
        Me.numJoinClaimant.Size = New System.Drawing.Size(63, 20)
        Me.numJoinClaimant.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(381, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Join claimant"
        '
        'numLendCompanion
        '
        Me.numLendCompanion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLendCompanion.Location = New System.Drawing.Point(312, 94)
        Me.numLendCompanion.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numLendCompanion.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numLendCompanion.Name = "numLendCompanion"
        Me.numLendCompanion.Size = New System.Drawing.Size(63, 20)
        Me.numLendCompanion.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(381, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Lend companion"
        '
        'numReportForCampaign
        '
        Me.numReportForCampaign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numReportForCampaign.Location = New System.Drawing.Point(312, 120)
        Me.numReportForCampaign.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numReportForCampaign.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numReportForCampaign.Name = "numReportForCampaign"
        Me.numReportForCampaign.Size = New System.Drawing.Size(63, 20)
        Me.numReportForCampaign.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(381, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Report for campaign"
        '
        'numRescueLordFree
        '
        Me.numRescueLordFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLordFree.Location = New System.Drawing.Point(312, 146)
        Me.numRescueLordFree.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numRescueLordFree.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numRescueLordFree.Name = "numRescueLordFree"
        Me.numRescueLordFree.Size = New System.Drawing.Size(63, 20)
        Me.numRescueLordFree.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(381, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Rescue lord free"
        '
        'numRescueLordPrisoner
        '
        Me.numRescueLordPrisoner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLordPrisoner.Location = New System.Drawing.Point(312, 172)
        Me.numRescueLordPrisoner.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numRescueLordPrisoner.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numRescueLordPrisoner.Name = "numRescueLordPrisoner"
        Me.numRescueLordPrisoner.Size = New System.Drawing.Size(63, 20)
        Me.numRescueLordPrisoner.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(381, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Rescue lord prisoner"
        '
        'numScoutAccept
        '
        Me.numScoutAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoutAccept.Location = New System.Drawing.Point(312, 198)
        Me.numScoutAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numScoutAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numScoutAccept.Name = "numScoutAccept"
        Me.numScoutAccept.Size = New System.Drawing.Size(63, 20)
        Me.numScoutAccept.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(381, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Scout accept"
        '
        'numScoutSuccess
        '
        Me.numScoutSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoutSuccess.Location = New System.Drawing.Point(312, 224)
        Me.numScoutSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numScoutSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numScoutSuccess.Name = "numScoutSuccess"
        Me.numScoutSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numScoutSuccess.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(381, 226)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Scout success"
        '
        'ucReputationLord3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numScoutSuccess)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numScoutAccept)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numRescueLordPrisoner)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numRescueLordFree)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numReportForCampaign)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numLendCompanion)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numJoinClaimant)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numCaptureLordPrisoner)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numCaptureLordFree)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numBringCattleSuccess)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numBringCattleAccept)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBattleSurrenderOrDie)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numBattleCallOffAttack)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numBattleAvoid)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBattleAttackFriend)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucReputationLord3"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBattleAttackFriend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBattleAvoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBattleCallOffAttack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBattleSurrenderOrDie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBringCattleAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBringCattleSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordPrisoner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJoinClaimant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLendCompanion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numReportForCampaign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLordFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLordPrisoner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoutAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoutSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBattleAttackFriend As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numBattleAvoid As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numBattleCallOffAttack As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numBattleSurrenderOrDie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBringCattleAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numBringCattleSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordFree As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordPrisoner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numJoinClaimant As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numLendCompanion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numReportForCampaign As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numRescueLordFree As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numRescueLordPrisoner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numScoutAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numScoutSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class

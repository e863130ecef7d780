<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucHonorQuests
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
        Me.numCauseProvocation = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numDefeatBandits1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numDefeatBandits2 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDuelFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numDuelSuccessNoReward = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numDuelSuccessReward = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numHuntDownFugitive = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numIncriminateRefuseSacrifice1 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numIncriminateRefuseSacrifice2 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numIncriminateReject = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numIncriminateSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numIntrigueAcceptBlame = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numIntrigueDeflectBlame = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numJoinFaction = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numMakePeace = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.numCauseProvocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDefeatBandits1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDefeatBandits2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelSuccessNoReward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelSuccessReward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHuntDownFugitive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateRefuseSacrifice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateRefuseSacrifice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntrigueAcceptBlame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntrigueDeflectBlame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJoinFaction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The Honor you gain/lose from quest-related actions."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numCauseProvocation
        '
        Me.numCauseProvocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCauseProvocation.Location = New System.Drawing.Point(17, 68)
        Me.numCauseProvocation.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCauseProvocation.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCauseProvocation.Name = "numCauseProvocation"
        Me.numCauseProvocation.Size = New System.Drawing.Size(63, 20)
        Me.numCauseProvocation.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cause provocation"
        '
        'numDefeatBandits1
        '
        Me.numDefeatBandits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDefeatBandits1.Location = New System.Drawing.Point(17, 94)
        Me.numDefeatBandits1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDefeatBandits1.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numDefeatBandits1.Name = "numDefeatBandits1"
        Me.numDefeatBandits1.Size = New System.Drawing.Size(63, 20)
        Me.numDefeatBandits1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Defeat bandits 1"
        '
        'numDefeatBandits2
        '
        Me.numDefeatBandits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDefeatBandits2.Location = New System.Drawing.Point(17, 120)
        Me.numDefeatBandits2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDefeatBandits2.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numDefeatBandits2.Name = "numDefeatBandits2"
        Me.numDefeatBandits2.Size = New System.Drawing.Size(63, 20)
        Me.numDefeatBandits2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Defeat bandits 2"
        '
        'numDuelFailed
        '
        Me.numDuelFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelFailed.Location = New System.Drawing.Point(17, 146)
        Me.numDuelFailed.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDuelFailed.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numDuelFailed.Name = "numDuelFailed"
        Me.numDuelFailed.Size = New System.Drawing.Size(63, 20)
        Me.numDuelFailed.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Duel failed"
        '
        'numDuelSuccessNoReward
        '
        Me.numDuelSuccessNoReward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelSuccessNoReward.Location = New System.Drawing.Point(17, 172)
        Me.numDuelSuccessNoReward.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDuelSuccessNoReward.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numDuelSuccessNoReward.Name = "numDuelSuccessNoReward"
        Me.numDuelSuccessNoReward.Size = New System.Drawing.Size(63, 20)
        Me.numDuelSuccessNoReward.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Duel success no reward"
        '
        'numDuelSuccessReward
        '
        Me.numDuelSuccessReward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelSuccessReward.Location = New System.Drawing.Point(17, 198)
        Me.numDuelSuccessReward.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDuelSuccessReward.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numDuelSuccessReward.Name = "numDuelSuccessReward"
        Me.numDuelSuccessReward.Size = New System.Drawing.Size(63, 20)
        Me.numDuelSuccessReward.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Duel success reward"
        '
        'numHuntDownFugitive
        '
        Me.numHuntDownFugitive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHuntDownFugitive.Location = New System.Drawing.Point(17, 224)
        Me.numHuntDownFugitive.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHuntDownFugitive.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numHuntDownFugitive.Name = "numHuntDownFugitive"
        Me.numHuntDownFugitive.Size = New System.Drawing.Size(63, 20)
        Me.numHuntDownFugitive.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Hunt down fugitive"
        '
        'numIncriminateRefuseSacrifice1
        '
        Me.numIncriminateRefuseSacrifice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateRefuseSacrifice1.Location = New System.Drawing.Point(17, 250)
        Me.numIncriminateRefuseSacrifice1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIncriminateRefuseSacrifice1.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIncriminateRefuseSacrifice1.Name = "numIncriminateRefuseSacrifice1"
        Me.numIncriminateRefuseSacrifice1.Size = New System.Drawing.Size(63, 20)
        Me.numIncriminateRefuseSacrifice1.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Incriminate refuse sacrifice 1"
        '
        'numIncriminateRefuseSacrifice2
        '
        Me.numIncriminateRefuseSacrifice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateRefuseSacrifice2.Location = New System.Drawing.Point(312, 68)
        Me.numIncriminateRefuseSacrifice2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIncriminateRefuseSacrifice2.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIncriminateRefuseSacrifice2.Name = "numIncriminateRefuseSacrifice2"
        Me.numIncriminateRefuseSacrifice2.Size = New System.Drawing.Size(63, 20)
        Me.numIncriminateRefuseSacrifice2.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(381, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Incriminate refuse sacrifice 2"
        '
        'numIncriminateReject
        '
        Me.numIncriminateReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateReject.Location = New System.Drawing.Point(312, 94)
        Me.numIncriminateReject.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIncriminateReject.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIncriminateReject.Name = "numIncriminateReject"
        Me.numIncriminateReject.Size = New System.Drawing.Size(63, 20)
        Me.numIncriminateReject.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(381, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Incriminate reject"
        '
        'numIncriminateSuccess
        '
        Me.numIncriminateSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateSuccess.Location = New System.Drawing.Point(312, 120)
        Me.numIncriminateSuccess.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIncriminateSuccess.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIncriminateSuccess.Name = "numIncriminateSuccess"
        Me.numIncriminateSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numIncriminateSuccess.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(381, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Incriminate success"
        '
        'numIntrigueAcceptBlame
        '
        Me.numIntrigueAcceptBlame.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntrigueAcceptBlame.Location = New System.Drawing.Point(312, 146)
        Me.numIntrigueAcceptBlame.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntrigueAcceptBlame.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIntrigueAcceptBlame.Name = "numIntrigueAcceptBlame"
        Me.numIntrigueAcceptBlame.Size = New System.Drawing.Size(63, 20)
        Me.numIntrigueAcceptBlame.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(381, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Intrigue accept blame"
        '
        'numIntrigueDeflectBlame
        '
        Me.numIntrigueDeflectBlame.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntrigueDeflectBlame.Location = New System.Drawing.Point(312, 172)
        Me.numIntrigueDeflectBlame.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntrigueDeflectBlame.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIntrigueDeflectBlame.Name = "numIntrigueDeflectBlame"
        Me.numIntrigueDeflectBlame.Size = New System.Drawing.Size(63, 20)
        Me.numIntrigueDeflectBlame.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(381, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Intrigue deflect blame"
        '
        'numJoinFaction
        '
        Me.numJoinFaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJoinFaction.Location = New System.Drawing.Point(312, 198)
        Me.numJoinFaction.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numJoinFaction.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numJoinFaction.Name = "numJoinFaction"
        Me.numJoinFaction.Size = New System.Drawing.Size(63, 20)
        Me.numJoinFaction.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(381, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Join faction"
        '
        'numMakePeace
        '
        Me.numMakePeace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMakePeace.Location = New System.Drawing.Point(312, 224)
        Me.numMakePeace.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMakePeace.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMakePeace.Name = "numMakePeace"
        Me.numMakePeace.Size = New System.Drawing.Size(63, 20)
        Me.numMakePeace.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(381, 226)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Make peace"
        '
        'ucHonorQuests
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numMakePeace)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numJoinFaction)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numIntrigueDeflectBlame)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numIntrigueAcceptBlame)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numIncriminateSuccess)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numIncriminateReject)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numIncriminateRefuseSacrifice2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numIncriminateRefuseSacrifice1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numHuntDownFugitive)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numDuelSuccessReward)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numDuelSuccessNoReward)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numDuelFailed)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numDefeatBandits2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDefeatBandits1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numCauseProvocation)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucHonorQuests"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCauseProvocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDefeatBandits1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDefeatBandits2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelSuccessNoReward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelSuccessReward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHuntDownFugitive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateRefuseSacrifice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateRefuseSacrifice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntrigueAcceptBlame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntrigueDeflectBlame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJoinFaction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numCauseProvocation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numDefeatBandits1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDefeatBandits2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDuelFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numDuelSuccessNoReward As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numDuelSuccessReward As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numHuntDownFugitive As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateRefuseSacrifice1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateRefuseSacrifice2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numIntrigueAcceptBlame As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numIntrigueDeflectBlame As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numJoinFaction As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numMakePeace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationLord2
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
        Me.numAskForPardonAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numAskForPardonReject = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numCaptureLordAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numCaptureLordSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numCollectDebtAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numCollectDebtSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numCollectTaxesAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numCollectTaxesFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numCollectTaxesSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numDeliverMessageEnemySuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numDeliverMessageFriendSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numDeliverMessageReject = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numKillFugitiveAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numKillFugitiveFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numKillFugitiveSuccessNoReward = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numKillFugitiveSuccessReward = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numKillMerchantLetGo = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numKillMerchantSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numTrainTroopsAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numTrainTroopsSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        CType(Me.numAskForPardonAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAskForPardonReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectDebtAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectDebtSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxesAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxesFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxesSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessageEnemySuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessageFriendSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessageReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveSuccessNoReward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveSuccessReward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillMerchantLetGo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillMerchantSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainTroopsAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainTroopsSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Relation you gain or lose with a lord for his quests."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numAskForPardonAccept
        '
        Me.numAskForPardonAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAskForPardonAccept.Location = New System.Drawing.Point(17, 68)
        Me.numAskForPardonAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numAskForPardonAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numAskForPardonAccept.Name = "numAskForPardonAccept"
        Me.numAskForPardonAccept.Size = New System.Drawing.Size(63, 20)
        Me.numAskForPardonAccept.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ask for pardon accept"
        '
        'numAskForPardonReject
        '
        Me.numAskForPardonReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAskForPardonReject.Location = New System.Drawing.Point(17, 94)
        Me.numAskForPardonReject.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numAskForPardonReject.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numAskForPardonReject.Name = "numAskForPardonReject"
        Me.numAskForPardonReject.Size = New System.Drawing.Size(63, 20)
        Me.numAskForPardonReject.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Ask for pardon reject"
        '
        'numCaptureLordAccept
        '
        Me.numCaptureLordAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordAccept.Location = New System.Drawing.Point(17, 120)
        Me.numCaptureLordAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordAccept.Name = "numCaptureLordAccept"
        Me.numCaptureLordAccept.Size = New System.Drawing.Size(63, 20)
        Me.numCaptureLordAccept.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Capture lord accept"
        '
        'numCaptureLordSuccess
        '
        Me.numCaptureLordSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordSuccess.Location = New System.Drawing.Point(17, 146)
        Me.numCaptureLordSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordSuccess.Name = "numCaptureLordSuccess"
        Me.numCaptureLordSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numCaptureLordSuccess.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Capture lord success"
        '
        'numCollectDebtAccept
        '
        Me.numCollectDebtAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectDebtAccept.Location = New System.Drawing.Point(17, 172)
        Me.numCollectDebtAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectDebtAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectDebtAccept.Name = "numCollectDebtAccept"
        Me.numCollectDebtAccept.Size = New System.Drawing.Size(63, 20)
        Me.numCollectDebtAccept.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Collect debt accept"
        '
        'numCollectDebtSuccess
        '
        Me.numCollectDebtSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectDebtSuccess.Location = New System.Drawing.Point(17, 198)
        Me.numCollectDebtSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectDebtSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectDebtSuccess.Name = "numCollectDebtSuccess"
        Me.numCollectDebtSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numCollectDebtSuccess.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Collect debt success"
        '
        'numCollectTaxesAccept
        '
        Me.numCollectTaxesAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxesAccept.Location = New System.Drawing.Point(17, 224)
        Me.numCollectTaxesAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectTaxesAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectTaxesAccept.Name = "numCollectTaxesAccept"
        Me.numCollectTaxesAccept.Size = New System.Drawing.Size(63, 20)
        Me.numCollectTaxesAccept.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Collect taxes accept"
        '
        'numCollectTaxesFailed
        '
        Me.numCollectTaxesFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxesFailed.Location = New System.Drawing.Point(17, 250)
        Me.numCollectTaxesFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectTaxesFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectTaxesFailed.Name = "numCollectTaxesFailed"
        Me.numCollectTaxesFailed.Size = New System.Drawing.Size(63, 20)
        Me.numCollectTaxesFailed.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Collect taxes failed"
        '
        'numCollectTaxesSuccess
        '
        Me.numCollectTaxesSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxesSuccess.Location = New System.Drawing.Point(17, 276)
        Me.numCollectTaxesSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectTaxesSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectTaxesSuccess.Name = "numCollectTaxesSuccess"
        Me.numCollectTaxesSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numCollectTaxesSuccess.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Collect taxes success"
        '
        'numDeliverMessageEnemySuccess
        '
        Me.numDeliverMessageEnemySuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageEnemySuccess.Location = New System.Drawing.Point(17, 302)
        Me.numDeliverMessageEnemySuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverMessageEnemySuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverMessageEnemySuccess.Name = "numDeliverMessageEnemySuccess"
        Me.numDeliverMessageEnemySuccess.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverMessageEnemySuccess.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Deliver message enemy success"
        '
        'numDeliverMessageFriendSuccess
        '
        Me.numDeliverMessageFriendSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageFriendSuccess.Location = New System.Drawing.Point(312, 68)
        Me.numDeliverMessageFriendSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverMessageFriendSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverMessageFriendSuccess.Name = "numDeliverMessageFriendSuccess"
        Me.numDeliverMessageFriendSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverMessageFriendSuccess.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(381, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Deliver message friend success"
        '
        'numDeliverMessageReject
        '
        Me.numDeliverMessageReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageReject.Location = New System.Drawing.Point(312, 94)
        Me.numDeliverMessageReject.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverMessageReject.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverMessageReject.Name = "numDeliverMessageReject"
        Me.numDeliverMessageReject.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverMessageReject.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(381, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Deliver message reject"
        '
        'numKillFugitiveAccept
        '
        Me.numKillFugitiveAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveAccept.Location = New System.Drawing.Point(312, 120)
        Me.numKillFugitiveAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveAccept.Name = "numKillFugitiveAccept"
        Me.numKillFugitiveAccept.Size = New System.Drawing.Size(63, 20)
        Me.numKillFugitiveAccept.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(381, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Kill fugitive accept"
        '
        'numKillFugitiveFailed
        '
        Me.numKillFugitiveFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveFailed.Location = New System.Drawing.Point(312, 146)
        Me.numKillFugitiveFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveFailed.Name = "numKillFugitiveFailed"
        Me.numKillFugitiveFailed.Size = New System.Drawing.Size(63, 20)
        Me.numKillFugitiveFailed.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(381, 148)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Kill fugitive failed"
        '
        'numKillFugitiveSuccessNoReward
        '
        Me.numKillFugitiveSuccessNoReward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveSuccessNoReward.Location = New System.Drawing.Point(312, 172)
        Me.numKillFugitiveSuccessNoReward.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveSuccessNoReward.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveSuccessNoReward.Name = "numKillFugitiveSuccessNoReward"
        Me.numKillFugitiveSuccessNoReward.Size = New System.Drawing.Size(63, 20)
        Me.numKillFugitiveSuccessNoReward.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(381, 174)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Kill fugitive success no reward"
        '
        'numKillFugitiveSuccessReward
        '
        Me.numKillFugitiveSuccessReward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveSuccessReward.Location = New System.Drawing.Point(312, 198)
        Me.numKillFugitiveSuccessReward.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveSuccessReward.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveSuccessReward.Name = "numKillFugitiveSuccessReward"
        Me.numKillFugitiveSuccessReward.Size = New System.Drawing.Size(63, 20)
        Me.numKillFugitiveSuccessReward.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(381, 200)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Kill fugitive success reward"
        '
        'numKillMerchantLetGo
        '
        Me.numKillMerchantLetGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillMerchantLetGo.Location = New System.Drawing.Point(312, 224)
        Me.numKillMerchantLetGo.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillMerchantLetGo.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillMerchantLetGo.Name = "numKillMerchantLetGo"
        Me.numKillMerchantLetGo.Size = New System.Drawing.Size(63, 20)
        Me.numKillMerchantLetGo.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(381, 226)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Kill merchant let go"
        '
        'numKillMerchantSuccess
        '
        Me.numKillMerchantSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillMerchantSuccess.Location = New System.Drawing.Point(312, 250)
        Me.numKillMerchantSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillMerchantSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillMerchantSuccess.Name = "numKillMerchantSuccess"
        Me.numKillMerchantSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numKillMerchantSuccess.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.AutoSize = False
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(381, 252)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(220, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Kill merchant success"
        '
        'numTrainTroopsAccept
        '
        Me.numTrainTroopsAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainTroopsAccept.Location = New System.Drawing.Point(312, 276)
        Me.numTrainTroopsAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTrainTroopsAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTrainTroopsAccept.Name = "numTrainTroopsAccept"
        Me.numTrainTroopsAccept.Size = New System.Drawing.Size(63, 20)
        Me.numTrainTroopsAccept.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.AutoSize = False
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(381, 278)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(220, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Train troops accept"
        '
        'numTrainTroopsSuccess
        '
        Me.numTrainTroopsSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainTroopsSuccess.Location = New System.Drawing.Point(312, 302)
        Me.numTrainTroopsSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTrainTroopsSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTrainTroopsSuccess.Name = "numTrainTroopsSuccess"
        Me.numTrainTroopsSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numTrainTroopsSuccess.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.AutoSize = False
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(381, 304)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(220, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Train troops success"
        '
        'ucReputationLord2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numTrainTroopsSuccess)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numTrainTroopsAccept)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numKillMerchantSuccess)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numKillMerchantLetGo)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numKillFugitiveSuccessReward)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numKillFugitiveSuccessNoReward)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numKillFugitiveFailed)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numKillFugitiveAccept)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numDeliverMessageReject)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numDeliverMessageFriendSuccess)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numDeliverMessageEnemySuccess)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numCollectTaxesSuccess)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numCollectTaxesFailed)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numCollectTaxesAccept)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numCollectDebtSuccess)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numCollectDebtAccept)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numCaptureLordSuccess)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numCaptureLordAccept)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numAskForPardonReject)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numAskForPardonAccept)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucReputationLord2"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numAskForPardonAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAskForPardonReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectDebtAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectDebtSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxesAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxesFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxesSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessageEnemySuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessageFriendSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessageReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveSuccessNoReward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveSuccessReward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillMerchantLetGo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillMerchantSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainTroopsAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainTroopsSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numAskForPardonAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numAskForPardonReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numCollectDebtAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numCollectDebtSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxesAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxesFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxesSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageEnemySuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageFriendSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveSuccessNoReward As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveSuccessReward As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numKillMerchantLetGo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numKillMerchantSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numTrainTroopsAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numTrainTroopsSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartySize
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
        Me.numBasePartySize = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numSizePerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numRenownPerTroop = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numMoraleLostPerHero = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numMoralePerLeadershipKing = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numMoralePerLeadershipNotKing = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkDisableCompanionInteraction = New System.Windows.Forms.CheckBox()
        Me.numPayTroopsTimer = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkPreventCompanionsLeaving = New System.Windows.Forms.CheckBox()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoraleLostPerHero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoralePerLeadershipKing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoralePerLeadershipNotKing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPayTroopsTimer, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The size, morale and pay of your own party."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBasePartySize
        '
        Me.numBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySize.Location = New System.Drawing.Point(17, 68)
        Me.numBasePartySize.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySize.Name = "numBasePartySize"
        Me.numBasePartySize.Size = New System.Drawing.Size(63, 20)
        Me.numBasePartySize.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Base party size"
        '
        'numSizePerLeadership
        '
        Me.numSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadership.Location = New System.Drawing.Point(17, 94)
        Me.numSizePerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadership.Name = "numSizePerLeadership"
        Me.numSizePerLeadership.Size = New System.Drawing.Size(63, 20)
        Me.numSizePerLeadership.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Size per leadership"
        '
        'numRenownPerTroop
        '
        Me.numRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroop.Location = New System.Drawing.Point(17, 120)
        Me.numRenownPerTroop.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroop.Name = "numRenownPerTroop"
        Me.numRenownPerTroop.Size = New System.Drawing.Size(63, 20)
        Me.numRenownPerTroop.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Renown per troop"
        '
        'numMoraleLostPerHero
        '
        Me.numMoraleLostPerHero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoraleLostPerHero.Location = New System.Drawing.Point(17, 146)
        Me.numMoraleLostPerHero.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoraleLostPerHero.Name = "numMoraleLostPerHero"
        Me.numMoraleLostPerHero.Size = New System.Drawing.Size(63, 20)
        Me.numMoraleLostPerHero.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Morale lost per hero"
        '
        'numMoralePerLeadershipKing
        '
        Me.numMoralePerLeadershipKing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoralePerLeadershipKing.Location = New System.Drawing.Point(17, 172)
        Me.numMoralePerLeadershipKing.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoralePerLeadershipKing.Name = "numMoralePerLeadershipKing"
        Me.numMoralePerLeadershipKing.Size = New System.Drawing.Size(63, 20)
        Me.numMoralePerLeadershipKing.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Morale per leadership king"
        '
        'numMoralePerLeadershipNotKing
        '
        Me.numMoralePerLeadershipNotKing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoralePerLeadershipNotKing.Location = New System.Drawing.Point(17, 198)
        Me.numMoralePerLeadershipNotKing.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoralePerLeadershipNotKing.Name = "numMoralePerLeadershipNotKing"
        Me.numMoralePerLeadershipNotKing.Size = New System.Drawing.Size(63, 20)
        Me.numMoralePerLeadershipNotKing.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Morale per leadership not king"
        '
        'chkDisableCompanionInteraction
        '
        Me.chkDisableCompanionInteraction.AutoSize = True
        Me.chkDisableCompanionInteraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableCompanionInteraction.Location = New System.Drawing.Point(17, 224)
        Me.chkDisableCompanionInteraction.Name = "chkDisableCompanionInteraction"
        Me.chkDisableCompanionInteraction.Size = New System.Drawing.Size(400, 17)
        Me.chkDisableCompanionInteraction.TabIndex = 13
        Me.chkDisableCompanionInteraction.Text = "Disable companion interaction"
        Me.chkDisableCompanionInteraction.UseVisualStyleBackColor = True
        '
        'numPayTroopsTimer
        '
        Me.numPayTroopsTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPayTroopsTimer.Location = New System.Drawing.Point(17, 250)
        Me.numPayTroopsTimer.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPayTroopsTimer.Name = "numPayTroopsTimer"
        Me.numPayTroopsTimer.Size = New System.Drawing.Size(63, 20)
        Me.numPayTroopsTimer.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 252)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Pay troops timer"
        '
        'chkPreventCompanionsLeaving
        '
        Me.chkPreventCompanionsLeaving.AutoSize = True
        Me.chkPreventCompanionsLeaving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPreventCompanionsLeaving.Location = New System.Drawing.Point(17, 276)
        Me.chkPreventCompanionsLeaving.Name = "chkPreventCompanionsLeaving"
        Me.chkPreventCompanionsLeaving.Size = New System.Drawing.Size(400, 17)
        Me.chkPreventCompanionsLeaving.TabIndex = 16
        Me.chkPreventCompanionsLeaving.Text = "Prevent companions leaving"
        Me.chkPreventCompanionsLeaving.UseVisualStyleBackColor = True
        '
        'ucPartySize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.chkPreventCompanionsLeaving)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numPayTroopsTimer)
        Me.Controls.Add(Me.chkDisableCompanionInteraction)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numMoralePerLeadershipNotKing)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numMoralePerLeadershipKing)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numMoraleLostPerHero)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRenownPerTroop)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numSizePerLeadership)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBasePartySize)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucPartySize"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoraleLostPerHero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoralePerLeadershipKing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoralePerLeadershipNotKing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPayTroopsTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBasePartySize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numSizePerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numRenownPerTroop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numMoraleLostPerHero As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numMoralePerLeadershipKing As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numMoralePerLeadershipNotKing As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkDisableCompanionInteraction As System.Windows.Forms.CheckBox
    Friend WithEvents numPayTroopsTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkPreventCompanionsLeaving As System.Windows.Forms.CheckBox

End Class

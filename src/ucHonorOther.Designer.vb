<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucHonorOther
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
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblDeliverWineToTown = New System.Windows.Forms.Label
        Me.numAbandonCauseOfPretender = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.numAllowPrisonerLordFree = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.numAllowDefeatedLordFree = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.numConfirmRansomDemand = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numSelectNobleBackground = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.numRejectRansom = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.numMakePeace = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.numBreakTruce = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.numDeclareWar = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.numIgnoreProvocation = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.numAttackNoProvocation = New System.Windows.Forms.NumericUpDown
        CType(Me.numAbandonCauseOfPretender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAllowPrisonerLordFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAllowDefeatedLordFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numConfirmRansomDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSelectNobleBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRejectRansom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBreakTruce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeclareWar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIgnoreProvocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAttackNoProvocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(573, 33)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "These values represent the Honor you gain/lose from various events.  There are no" & _
            " limits to the minimum/maximum Honor you can have."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDeliverWineToTown
        '
        Me.lblDeliverWineToTown.AutoSize = True
        Me.lblDeliverWineToTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeliverWineToTown.Location = New System.Drawing.Point(86, 70)
        Me.lblDeliverWineToTown.Name = "lblDeliverWineToTown"
        Me.lblDeliverWineToTown.Size = New System.Drawing.Size(289, 13)
        Me.lblDeliverWineToTown.TabIndex = 21
        Me.lblDeliverWineToTown.Text = "Abandon the cause of a pretender (Default is -20)"
        '
        'numAbandonCauseOfPretender
        '
        Me.numAbandonCauseOfPretender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAbandonCauseOfPretender.Location = New System.Drawing.Point(17, 68)
        Me.numAbandonCauseOfPretender.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numAbandonCauseOfPretender.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numAbandonCauseOfPretender.Name = "numAbandonCauseOfPretender"
        Me.numAbandonCauseOfPretender.Size = New System.Drawing.Size(63, 20)
        Me.numAbandonCauseOfPretender.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Allow prisoner lord to go free after a battle (Default is 2)"
        '
        'numAllowPrisonerLordFree
        '
        Me.numAllowPrisonerLordFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAllowPrisonerLordFree.Location = New System.Drawing.Point(17, 94)
        Me.numAllowPrisonerLordFree.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numAllowPrisonerLordFree.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numAllowPrisonerLordFree.Name = "numAllowPrisonerLordFree"
        Me.numAllowPrisonerLordFree.Size = New System.Drawing.Size(63, 20)
        Me.numAllowPrisonerLordFree.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(329, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Allow defeated lord to go free after a battle (Default is 3)"
        '
        'numAllowDefeatedLordFree
        '
        Me.numAllowDefeatedLordFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAllowDefeatedLordFree.Location = New System.Drawing.Point(17, 120)
        Me.numAllowDefeatedLordFree.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numAllowDefeatedLordFree.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numAllowDefeatedLordFree.Name = "numAllowDefeatedLordFree"
        Me.numAllowDefeatedLordFree.Size = New System.Drawing.Size(63, 20)
        Me.numAllowDefeatedLordFree.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(322, 13)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Confirm ransom demand for captured lady (Default is -2)"
        '
        'numConfirmRansomDemand
        '
        Me.numConfirmRansomDemand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numConfirmRansomDemand.Location = New System.Drawing.Point(17, 146)
        Me.numConfirmRansomDemand.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numConfirmRansomDemand.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numConfirmRansomDemand.Name = "numConfirmRansomDemand"
        Me.numConfirmRansomDemand.Size = New System.Drawing.Size(63, 20)
        Me.numConfirmRansomDemand.TabIndex = 40
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(363, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Select ""Noble"" background at character creation (Default is 3)"
        '
        'numSelectNobleBackground
        '
        Me.numSelectNobleBackground.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSelectNobleBackground.Location = New System.Drawing.Point(17, 172)
        Me.numSelectNobleBackground.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSelectNobleBackground.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numSelectNobleBackground.Name = "numSelectNobleBackground"
        Me.numSelectNobleBackground.Size = New System.Drawing.Size(63, 20)
        Me.numSelectNobleBackground.TabIndex = 42
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(292, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Reject ransom offer for prisoner lord (Default is -1)"
        '
        'numRejectRansom
        '
        Me.numRejectRansom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRejectRansom.Location = New System.Drawing.Point(17, 198)
        Me.numRejectRansom.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRejectRansom.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numRejectRansom.Name = "numRejectRansom"
        Me.numRejectRansom.Size = New System.Drawing.Size(63, 20)
        Me.numRejectRansom.TabIndex = 44
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(14, 254)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(225, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Controversial actions as faction leader"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 385)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(207, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Make peace too soon (Default is 0)"
        '
        'numMakePeace
        '
        Me.numMakePeace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMakePeace.Location = New System.Drawing.Point(17, 383)
        Me.numMakePeace.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMakePeace.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMakePeace.Name = "numMakePeace"
        Me.numMakePeace.Size = New System.Drawing.Size(63, 20)
        Me.numMakePeace.TabIndex = 55
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 359)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(279, 13)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Break truce with another kingdom (Default is -5)"
        '
        'numBreakTruce
        '
        Me.numBreakTruce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBreakTruce.Location = New System.Drawing.Point(17, 357)
        Me.numBreakTruce.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBreakTruce.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numBreakTruce.Name = "numBreakTruce"
        Me.numBreakTruce.Size = New System.Drawing.Size(63, 20)
        Me.numBreakTruce.TabIndex = 53
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 333)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(241, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Declare war with justication (Default is 0)"
        '
        'numDeclareWar
        '
        Me.numDeclareWar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeclareWar.Location = New System.Drawing.Point(17, 331)
        Me.numDeclareWar.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDeclareWar.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numDeclareWar.Name = "numDeclareWar"
        Me.numDeclareWar.Size = New System.Drawing.Size(63, 20)
        Me.numDeclareWar.TabIndex = 51
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 307)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(317, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Ignore provocation from another kingdom (Default is 0)"
        '
        'numIgnoreProvocation
        '
        Me.numIgnoreProvocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIgnoreProvocation.Location = New System.Drawing.Point(17, 305)
        Me.numIgnoreProvocation.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIgnoreProvocation.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numIgnoreProvocation.Name = "numIgnoreProvocation"
        Me.numIgnoreProvocation.Size = New System.Drawing.Size(63, 20)
        Me.numIgnoreProvocation.TabIndex = 49
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 281)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(292, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Attack kingdom without provocation (Default is -1)"
        '
        'numAttackNoProvocation
        '
        Me.numAttackNoProvocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAttackNoProvocation.Location = New System.Drawing.Point(17, 279)
        Me.numAttackNoProvocation.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numAttackNoProvocation.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numAttackNoProvocation.Name = "numAttackNoProvocation"
        Me.numAttackNoProvocation.Size = New System.Drawing.Size(63, 20)
        Me.numAttackNoProvocation.TabIndex = 47
        '
        'ucHonorOther
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numMakePeace)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numBreakTruce)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numDeclareWar)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numIgnoreProvocation)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numAttackNoProvocation)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRejectRansom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numSelectNobleBackground)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numConfirmRansomDemand)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numAllowDefeatedLordFree)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numAllowPrisonerLordFree)
        Me.Controls.Add(Me.lblDeliverWineToTown)
        Me.Controls.Add(Me.numAbandonCauseOfPretender)
        Me.Controls.Add(Me.Label12)
        Me.Name = "ucHonorOther"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numAbandonCauseOfPretender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAllowPrisonerLordFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAllowDefeatedLordFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numConfirmRansomDemand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSelectNobleBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRejectRansom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBreakTruce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeclareWar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIgnoreProvocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAttackNoProvocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblDeliverWineToTown As System.Windows.Forms.Label
    Friend WithEvents numAbandonCauseOfPretender As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numAllowPrisonerLordFree As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numAllowDefeatedLordFree As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numConfirmRansomDemand As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numSelectNobleBackground As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numRejectRansom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numMakePeace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numBreakTruce As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numDeclareWar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numIgnoreProvocation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numAttackNoProvocation As System.Windows.Forms.NumericUpDown

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMisc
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
        Me.chkDisableStatLoss = New System.Windows.Forms.CheckBox()
        Me.numHoursToReadBook = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numMercenariesAvailableMin = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMercenariesAvailableMax = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numMercenaryContractLengthInitial = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numMercenaryContractLengthRenew = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numRunAwayTime = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.numHoursToReadBook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenariesAvailableMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenariesAvailableMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenaryContractLengthInitial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenaryContractLengthRenew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRunAwayTime, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Other tweaks."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkDisableStatLoss
        '
        Me.chkDisableStatLoss.AutoSize = True
        Me.chkDisableStatLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableStatLoss.Location = New System.Drawing.Point(17, 68)
        Me.chkDisableStatLoss.Name = "chkDisableStatLoss"
        Me.chkDisableStatLoss.Size = New System.Drawing.Size(400, 17)
        Me.chkDisableStatLoss.TabIndex = 1
        Me.chkDisableStatLoss.Text = "Disable stat loss"
        Me.chkDisableStatLoss.UseVisualStyleBackColor = True
        '
        'numHoursToReadBook
        '
        Me.numHoursToReadBook.DecimalPlaces = 2
        Me.numHoursToReadBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHoursToReadBook.Location = New System.Drawing.Point(17, 94)
        Me.numHoursToReadBook.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHoursToReadBook.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHoursToReadBook.Name = "numHoursToReadBook"
        Me.numHoursToReadBook.Size = New System.Drawing.Size(63, 20)
        Me.numHoursToReadBook.TabIndex = 2
        Me.numHoursToReadBook.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Hours to read book"
        '
        'numMercenariesAvailableMin
        '
        Me.numMercenariesAvailableMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenariesAvailableMin.Location = New System.Drawing.Point(17, 120)
        Me.numMercenariesAvailableMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenariesAvailableMin.Name = "numMercenariesAvailableMin"
        Me.numMercenariesAvailableMin.Size = New System.Drawing.Size(63, 20)
        Me.numMercenariesAvailableMin.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Mercenaries available min"
        '
        'numMercenariesAvailableMax
        '
        Me.numMercenariesAvailableMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenariesAvailableMax.Location = New System.Drawing.Point(17, 146)
        Me.numMercenariesAvailableMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenariesAvailableMax.Name = "numMercenariesAvailableMax"
        Me.numMercenariesAvailableMax.Size = New System.Drawing.Size(63, 20)
        Me.numMercenariesAvailableMax.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Mercenaries available max"
        '
        'numMercenaryContractLengthInitial
        '
        Me.numMercenaryContractLengthInitial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenaryContractLengthInitial.Location = New System.Drawing.Point(17, 172)
        Me.numMercenaryContractLengthInitial.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenaryContractLengthInitial.Name = "numMercenaryContractLengthInitial"
        Me.numMercenaryContractLengthInitial.Size = New System.Drawing.Size(63, 20)
        Me.numMercenaryContractLengthInitial.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Mercenary contract length initial"
        '
        'numMercenaryContractLengthRenew
        '
        Me.numMercenaryContractLengthRenew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenaryContractLengthRenew.Location = New System.Drawing.Point(17, 198)
        Me.numMercenaryContractLengthRenew.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenaryContractLengthRenew.Name = "numMercenaryContractLengthRenew"
        Me.numMercenaryContractLengthRenew.Size = New System.Drawing.Size(63, 20)
        Me.numMercenaryContractLengthRenew.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Mercenary contract length renew"
        '
        'numRunAwayTime
        '
        Me.numRunAwayTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRunAwayTime.Location = New System.Drawing.Point(17, 224)
        Me.numRunAwayTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRunAwayTime.Name = "numRunAwayTime"
        Me.numRunAwayTime.Size = New System.Drawing.Size(63, 20)
        Me.numRunAwayTime.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Run away time"
        '
        'ucMisc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numRunAwayTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numMercenaryContractLengthRenew)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numMercenaryContractLengthInitial)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numMercenariesAvailableMax)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMercenariesAvailableMin)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numHoursToReadBook)
        Me.Controls.Add(Me.chkDisableStatLoss)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucMisc"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numHoursToReadBook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenariesAvailableMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenariesAvailableMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenaryContractLengthInitial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenaryContractLengthRenew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRunAwayTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkDisableStatLoss As System.Windows.Forms.CheckBox
    Friend WithEvents numHoursToReadBook As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMercenariesAvailableMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMercenariesAvailableMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numMercenaryContractLengthInitial As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numMercenaryContractLengthRenew As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numRunAwayTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPrisoners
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
        Me.numPrisonerSellValue = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numPrisonersPerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkTavernKeepersBuyPrisoners = New System.Windows.Forms.CheckBox()
        Me.numPrisonerLordRansomChance = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numPrisonerLordRansomTimer = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numPrisonerSellValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrisonersPerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrisonerLordRansomChance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrisonerLordRansomTimer, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Selling prisoners, prisoner limits and lord ransoms."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numPrisonerSellValue
        '
        Me.numPrisonerSellValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerSellValue.Location = New System.Drawing.Point(17, 68)
        Me.numPrisonerSellValue.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonerSellValue.Name = "numPrisonerSellValue"
        Me.numPrisonerSellValue.Size = New System.Drawing.Size(63, 20)
        Me.numPrisonerSellValue.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Prisoner sell value"
        '
        'numPrisonersPerLeadership
        '
        Me.numPrisonersPerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonersPerLeadership.Location = New System.Drawing.Point(17, 94)
        Me.numPrisonersPerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonersPerLeadership.Name = "numPrisonersPerLeadership"
        Me.numPrisonersPerLeadership.Size = New System.Drawing.Size(63, 20)
        Me.numPrisonersPerLeadership.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Prisoners per leadership"
        '
        'chkTavernKeepersBuyPrisoners
        '
        Me.chkTavernKeepersBuyPrisoners.AutoSize = True
        Me.chkTavernKeepersBuyPrisoners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTavernKeepersBuyPrisoners.Location = New System.Drawing.Point(17, 120)
        Me.chkTavernKeepersBuyPrisoners.Name = "chkTavernKeepersBuyPrisoners"
        Me.chkTavernKeepersBuyPrisoners.Size = New System.Drawing.Size(400, 17)
        Me.chkTavernKeepersBuyPrisoners.TabIndex = 5
        Me.chkTavernKeepersBuyPrisoners.Text = "Tavern keepers buy prisoners"
        Me.chkTavernKeepersBuyPrisoners.UseVisualStyleBackColor = True
        '
        'numPrisonerLordRansomChance
        '
        Me.numPrisonerLordRansomChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerLordRansomChance.Location = New System.Drawing.Point(17, 146)
        Me.numPrisonerLordRansomChance.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonerLordRansomChance.Name = "numPrisonerLordRansomChance"
        Me.numPrisonerLordRansomChance.Size = New System.Drawing.Size(63, 20)
        Me.numPrisonerLordRansomChance.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Prisoner lord ransom chance"
        '
        'numPrisonerLordRansomTimer
        '
        Me.numPrisonerLordRansomTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerLordRansomTimer.Location = New System.Drawing.Point(17, 172)
        Me.numPrisonerLordRansomTimer.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonerLordRansomTimer.Name = "numPrisonerLordRansomTimer"
        Me.numPrisonerLordRansomTimer.Size = New System.Drawing.Size(63, 20)
        Me.numPrisonerLordRansomTimer.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Prisoner lord ransom timer"
        '
        'ucPrisoners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numPrisonerLordRansomTimer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numPrisonerLordRansomChance)
        Me.Controls.Add(Me.chkTavernKeepersBuyPrisoners)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numPrisonersPerLeadership)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numPrisonerSellValue)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucPrisoners"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numPrisonerSellValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrisonersPerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrisonerLordRansomChance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrisonerLordRansomTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numPrisonerSellValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numPrisonersPerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkTavernKeepersBuyPrisoners As System.Windows.Forms.CheckBox
    Friend WithEvents numPrisonerLordRansomChance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numPrisonerLordRansomTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class

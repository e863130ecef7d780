<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMerchants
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
        Me.numArmorMax = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numArmorMin = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numArmorThreshold = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numGoodsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numGoodsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numGoodsThreshold = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numHorseMax = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numHorseMin = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numHorseThreshold = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numWeaponsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numWeaponsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numWeaponsThreshold = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.numArmorMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArmorMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArmorThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGoodsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGoodsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGoodsThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHorseMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHorseMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHorseThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWeaponsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWeaponsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWeaponsThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The money merchants have to buy from you."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numArmorMax
        '
        Me.numArmorMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArmorMax.Location = New System.Drawing.Point(17, 68)
        Me.numArmorMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArmorMax.Name = "numArmorMax"
        Me.numArmorMax.Size = New System.Drawing.Size(63, 20)
        Me.numArmorMax.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Armor max"
        '
        'numArmorMin
        '
        Me.numArmorMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArmorMin.Location = New System.Drawing.Point(17, 94)
        Me.numArmorMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArmorMin.Name = "numArmorMin"
        Me.numArmorMin.Size = New System.Drawing.Size(63, 20)
        Me.numArmorMin.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Armor min"
        '
        'numArmorThreshold
        '
        Me.numArmorThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArmorThreshold.Location = New System.Drawing.Point(17, 120)
        Me.numArmorThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArmorThreshold.Name = "numArmorThreshold"
        Me.numArmorThreshold.Size = New System.Drawing.Size(63, 20)
        Me.numArmorThreshold.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Armor threshold"
        '
        'numGoodsMax
        '
        Me.numGoodsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGoodsMax.Location = New System.Drawing.Point(17, 146)
        Me.numGoodsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGoodsMax.Name = "numGoodsMax"
        Me.numGoodsMax.Size = New System.Drawing.Size(63, 20)
        Me.numGoodsMax.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Goods max"
        '
        'numGoodsMin
        '
        Me.numGoodsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGoodsMin.Location = New System.Drawing.Point(17, 172)
        Me.numGoodsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGoodsMin.Name = "numGoodsMin"
        Me.numGoodsMin.Size = New System.Drawing.Size(63, 20)
        Me.numGoodsMin.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Goods min"
        '
        'numGoodsThreshold
        '
        Me.numGoodsThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGoodsThreshold.Location = New System.Drawing.Point(17, 198)
        Me.numGoodsThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGoodsThreshold.Name = "numGoodsThreshold"
        Me.numGoodsThreshold.Size = New System.Drawing.Size(63, 20)
        Me.numGoodsThreshold.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Goods threshold"
        '
        'numHorseMax
        '
        Me.numHorseMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHorseMax.Location = New System.Drawing.Point(17, 224)
        Me.numHorseMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHorseMax.Name = "numHorseMax"
        Me.numHorseMax.Size = New System.Drawing.Size(63, 20)
        Me.numHorseMax.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Horse max"
        '
        'numHorseMin
        '
        Me.numHorseMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHorseMin.Location = New System.Drawing.Point(17, 250)
        Me.numHorseMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHorseMin.Name = "numHorseMin"
        Me.numHorseMin.Size = New System.Drawing.Size(63, 20)
        Me.numHorseMin.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Horse min"
        '
        'numHorseThreshold
        '
        Me.numHorseThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHorseThreshold.Location = New System.Drawing.Point(17, 276)
        Me.numHorseThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHorseThreshold.Name = "numHorseThreshold"
        Me.numHorseThreshold.Size = New System.Drawing.Size(63, 20)
        Me.numHorseThreshold.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Horse threshold"
        '
        'numWeaponsMax
        '
        Me.numWeaponsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWeaponsMax.Location = New System.Drawing.Point(17, 302)
        Me.numWeaponsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWeaponsMax.Name = "numWeaponsMax"
        Me.numWeaponsMax.Size = New System.Drawing.Size(63, 20)
        Me.numWeaponsMax.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(400, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Weapons max"
        '
        'numWeaponsMin
        '
        Me.numWeaponsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWeaponsMin.Location = New System.Drawing.Point(17, 328)
        Me.numWeaponsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWeaponsMin.Name = "numWeaponsMin"
        Me.numWeaponsMin.Size = New System.Drawing.Size(63, 20)
        Me.numWeaponsMin.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(86, 330)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(400, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Weapons min"
        '
        'numWeaponsThreshold
        '
        Me.numWeaponsThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWeaponsThreshold.Location = New System.Drawing.Point(17, 354)
        Me.numWeaponsThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWeaponsThreshold.Name = "numWeaponsThreshold"
        Me.numWeaponsThreshold.Size = New System.Drawing.Size(63, 20)
        Me.numWeaponsThreshold.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(86, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(400, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Weapons threshold"
        '
        'ucMerchants
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numWeaponsThreshold)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numWeaponsMin)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numWeaponsMax)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numHorseThreshold)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numHorseMin)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numHorseMax)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numGoodsThreshold)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numGoodsMin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numGoodsMax)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numArmorThreshold)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numArmorMin)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numArmorMax)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucMerchants"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numArmorMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArmorMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArmorThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGoodsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGoodsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGoodsThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHorseMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHorseMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHorseThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWeaponsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWeaponsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWeaponsThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numArmorMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numArmorMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numArmorThreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numGoodsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numGoodsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numGoodsThreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numHorseMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numHorseMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numHorseThreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numWeaponsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numWeaponsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numWeaponsThreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProsperityVillage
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
        Me.numCompleteDeliverCattle = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numCompleteDeliverGrain = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numLooted = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numInfestedWithBandits = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numFarmerGainChance = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numFarmerGain = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numMinimumGold = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numGoldPerIncrease = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.numCompleteDeliverCattle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCompleteDeliverGrain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLooted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInfestedWithBandits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmerGainChance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmerGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinimumGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGoldPerIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Events that change the prosperity of a village."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numCompleteDeliverCattle
        '
        Me.numCompleteDeliverCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompleteDeliverCattle.Location = New System.Drawing.Point(17, 68)
        Me.numCompleteDeliverCattle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompleteDeliverCattle.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCompleteDeliverCattle.Name = "numCompleteDeliverCattle"
        Me.numCompleteDeliverCattle.Size = New System.Drawing.Size(63, 20)
        Me.numCompleteDeliverCattle.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Complete deliver cattle"
        '
        'numCompleteDeliverGrain
        '
        Me.numCompleteDeliverGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompleteDeliverGrain.Location = New System.Drawing.Point(17, 94)
        Me.numCompleteDeliverGrain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompleteDeliverGrain.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCompleteDeliverGrain.Name = "numCompleteDeliverGrain"
        Me.numCompleteDeliverGrain.Size = New System.Drawing.Size(63, 20)
        Me.numCompleteDeliverGrain.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Complete deliver grain"
        '
        'numLooted
        '
        Me.numLooted.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLooted.Location = New System.Drawing.Point(17, 120)
        Me.numLooted.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLooted.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLooted.Name = "numLooted"
        Me.numLooted.Size = New System.Drawing.Size(63, 20)
        Me.numLooted.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Looted"
        '
        'numInfestedWithBandits
        '
        Me.numInfestedWithBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numInfestedWithBandits.Location = New System.Drawing.Point(17, 146)
        Me.numInfestedWithBandits.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numInfestedWithBandits.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numInfestedWithBandits.Name = "numInfestedWithBandits"
        Me.numInfestedWithBandits.Size = New System.Drawing.Size(63, 20)
        Me.numInfestedWithBandits.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Infested with bandits"
        '
        'numFarmerGainChance
        '
        Me.numFarmerGainChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmerGainChance.Location = New System.Drawing.Point(17, 172)
        Me.numFarmerGainChance.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmerGainChance.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numFarmerGainChance.Name = "numFarmerGainChance"
        Me.numFarmerGainChance.Size = New System.Drawing.Size(63, 20)
        Me.numFarmerGainChance.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Farmer gain chance"
        '
        'numFarmerGain
        '
        Me.numFarmerGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmerGain.Location = New System.Drawing.Point(17, 198)
        Me.numFarmerGain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmerGain.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numFarmerGain.Name = "numFarmerGain"
        Me.numFarmerGain.Size = New System.Drawing.Size(63, 20)
        Me.numFarmerGain.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Farmer gain"
        '
        'numMinimumGold
        '
        Me.numMinimumGold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinimumGold.Location = New System.Drawing.Point(17, 224)
        Me.numMinimumGold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinimumGold.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMinimumGold.Name = "numMinimumGold"
        Me.numMinimumGold.Size = New System.Drawing.Size(63, 20)
        Me.numMinimumGold.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Minimum gold"
        '
        'numGoldPerIncrease
        '
        Me.numGoldPerIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGoldPerIncrease.Location = New System.Drawing.Point(17, 250)
        Me.numGoldPerIncrease.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGoldPerIncrease.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numGoldPerIncrease.Name = "numGoldPerIncrease"
        Me.numGoldPerIncrease.Size = New System.Drawing.Size(63, 20)
        Me.numGoldPerIncrease.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Gold per increase"
        '
        'ucProsperityVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numGoldPerIncrease)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numMinimumGold)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numFarmerGain)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numFarmerGainChance)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numInfestedWithBandits)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numLooted)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numCompleteDeliverGrain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numCompleteDeliverCattle)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucProsperityVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCompleteDeliverCattle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCompleteDeliverGrain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLooted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInfestedWithBandits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmerGainChance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmerGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinimumGold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGoldPerIncrease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numCompleteDeliverCattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCompleteDeliverGrain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numLooted As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numInfestedWithBandits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numFarmerGainChance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numFarmerGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numMinimumGold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numGoldPerIncrease As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTroopWages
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
        Me.numBaseWageModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numMountedModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMercenaryModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numCompanionMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numGarrisonDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numReductionPerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblDefaultWages = New System.Windows.Forms.Label()
        Me.lblCurrentWages = New System.Windows.Forms.Label()
        CType(Me.numBaseWageModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountedModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenaryModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCompanionMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGarrisonDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numReductionPerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Troop wages as a percentage of normal. The lines below show what the values mean for a troop normally paid 100."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBaseWageModifier
        '
        Me.numBaseWageModifier.DecimalPlaces = 2
        Me.numBaseWageModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseWageModifier.Location = New System.Drawing.Point(17, 68)
        Me.numBaseWageModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseWageModifier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numBaseWageModifier.Name = "numBaseWageModifier"
        Me.numBaseWageModifier.Size = New System.Drawing.Size(63, 20)
        Me.numBaseWageModifier.TabIndex = 1
        Me.numBaseWageModifier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Base wage modifier"
        '
        'numMountedModifier
        '
        Me.numMountedModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountedModifier.Location = New System.Drawing.Point(17, 94)
        Me.numMountedModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountedModifier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMountedModifier.Name = "numMountedModifier"
        Me.numMountedModifier.Size = New System.Drawing.Size(63, 20)
        Me.numMountedModifier.TabIndex = 3
        Me.numMountedModifier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Mounted modifier"
        '
        'numMercenaryModifier
        '
        Me.numMercenaryModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenaryModifier.Location = New System.Drawing.Point(17, 120)
        Me.numMercenaryModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenaryModifier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMercenaryModifier.Name = "numMercenaryModifier"
        Me.numMercenaryModifier.Size = New System.Drawing.Size(63, 20)
        Me.numMercenaryModifier.TabIndex = 5
        Me.numMercenaryModifier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Mercenary modifier"
        '
        'numCompanionMultiplier
        '
        Me.numCompanionMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompanionMultiplier.Location = New System.Drawing.Point(17, 146)
        Me.numCompanionMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompanionMultiplier.Name = "numCompanionMultiplier"
        Me.numCompanionMultiplier.Size = New System.Drawing.Size(63, 20)
        Me.numCompanionMultiplier.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Companion multiplier"
        '
        'numGarrisonDivider
        '
        Me.numGarrisonDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGarrisonDivider.Location = New System.Drawing.Point(17, 172)
        Me.numGarrisonDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGarrisonDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numGarrisonDivider.Name = "numGarrisonDivider"
        Me.numGarrisonDivider.Size = New System.Drawing.Size(63, 20)
        Me.numGarrisonDivider.TabIndex = 9
        Me.numGarrisonDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Garrison divider"
        '
        'numReductionPerLeadership
        '
        Me.numReductionPerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numReductionPerLeadership.Location = New System.Drawing.Point(17, 198)
        Me.numReductionPerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numReductionPerLeadership.Name = "numReductionPerLeadership"
        Me.numReductionPerLeadership.Size = New System.Drawing.Size(63, 20)
        Me.numReductionPerLeadership.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Reduction per leadership"
        '
        'lblDefaultWages
        '
        Me.lblDefaultWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultWages.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultWages.Location = New System.Drawing.Point(17, 234)
        Me.lblDefaultWages.Name = "lblDefaultWages"
        Me.lblDefaultWages.Size = New System.Drawing.Size(573, 60)
        Me.lblDefaultWages.TabIndex = 13
        '
        'lblCurrentWages
        '
        Me.lblCurrentWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentWages.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentWages.Location = New System.Drawing.Point(17, 300)
        Me.lblCurrentWages.Name = "lblCurrentWages"
        Me.lblCurrentWages.Size = New System.Drawing.Size(573, 60)
        Me.lblCurrentWages.TabIndex = 14
        '
        'ucTroopWages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblCurrentWages)
        Me.Controls.Add(Me.lblDefaultWages)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numReductionPerLeadership)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numGarrisonDivider)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numCompanionMultiplier)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numMercenaryModifier)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMountedModifier)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBaseWageModifier)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucTroopWages"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBaseWageModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountedModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenaryModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCompanionMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGarrisonDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numReductionPerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBaseWageModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMountedModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMercenaryModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numCompanionMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numGarrisonDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numReductionPerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultWages As System.Windows.Forms.Label
    Friend WithEvents lblCurrentWages As System.Windows.Forms.Label

End Class

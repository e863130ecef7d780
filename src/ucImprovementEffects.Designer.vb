<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucImprovementEffects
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
        Me.numMillInitialProsperityIncrease = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numMillPermanentProsperityIncrease = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numSchoolRelationGained = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numSchoolRelationGainInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numWatchTowerSpottingDistance = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numWatchTowerAdditionalLootingTime = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.numMillInitialProsperityIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMillPermanentProsperityIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSchoolRelationGained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSchoolRelationGainInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWatchTowerSpottingDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWatchTowerAdditionalLootingTime, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "What mills, schools and watch towers do once built."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numMillInitialProsperityIncrease
        '
        Me.numMillInitialProsperityIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMillInitialProsperityIncrease.Location = New System.Drawing.Point(17, 68)
        Me.numMillInitialProsperityIncrease.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMillInitialProsperityIncrease.Name = "numMillInitialProsperityIncrease"
        Me.numMillInitialProsperityIncrease.Size = New System.Drawing.Size(63, 20)
        Me.numMillInitialProsperityIncrease.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mill initial prosperity increase"
        '
        'numMillPermanentProsperityIncrease
        '
        Me.numMillPermanentProsperityIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMillPermanentProsperityIncrease.Location = New System.Drawing.Point(17, 94)
        Me.numMillPermanentProsperityIncrease.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMillPermanentProsperityIncrease.Name = "numMillPermanentProsperityIncrease"
        Me.numMillPermanentProsperityIncrease.Size = New System.Drawing.Size(63, 20)
        Me.numMillPermanentProsperityIncrease.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Mill permanent prosperity increase"
        '
        'numSchoolRelationGained
        '
        Me.numSchoolRelationGained.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSchoolRelationGained.Location = New System.Drawing.Point(17, 120)
        Me.numSchoolRelationGained.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSchoolRelationGained.Name = "numSchoolRelationGained"
        Me.numSchoolRelationGained.Size = New System.Drawing.Size(63, 20)
        Me.numSchoolRelationGained.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "School relation gained"
        '
        'numSchoolRelationGainInterval
        '
        Me.numSchoolRelationGainInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSchoolRelationGainInterval.Location = New System.Drawing.Point(17, 146)
        Me.numSchoolRelationGainInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSchoolRelationGainInterval.Name = "numSchoolRelationGainInterval"
        Me.numSchoolRelationGainInterval.Size = New System.Drawing.Size(63, 20)
        Me.numSchoolRelationGainInterval.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "School relation gain interval"
        '
        'numWatchTowerSpottingDistance
        '
        Me.numWatchTowerSpottingDistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWatchTowerSpottingDistance.Location = New System.Drawing.Point(17, 172)
        Me.numWatchTowerSpottingDistance.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWatchTowerSpottingDistance.Name = "numWatchTowerSpottingDistance"
        Me.numWatchTowerSpottingDistance.Size = New System.Drawing.Size(63, 20)
        Me.numWatchTowerSpottingDistance.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Watch tower spotting distance"
        '
        'numWatchTowerAdditionalLootingTime
        '
        Me.numWatchTowerAdditionalLootingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWatchTowerAdditionalLootingTime.Location = New System.Drawing.Point(17, 198)
        Me.numWatchTowerAdditionalLootingTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWatchTowerAdditionalLootingTime.Name = "numWatchTowerAdditionalLootingTime"
        Me.numWatchTowerAdditionalLootingTime.Size = New System.Drawing.Size(63, 20)
        Me.numWatchTowerAdditionalLootingTime.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Watch tower additional looting time"
        '
        'ucImprovementEffects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numWatchTowerAdditionalLootingTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numWatchTowerSpottingDistance)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numSchoolRelationGainInterval)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numSchoolRelationGained)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMillPermanentProsperityIncrease)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numMillInitialProsperityIncrease)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucImprovementEffects"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMillInitialProsperityIncrease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMillPermanentProsperityIncrease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSchoolRelationGained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSchoolRelationGainInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWatchTowerSpottingDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWatchTowerAdditionalLootingTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMillInitialProsperityIncrease As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMillPermanentProsperityIncrease As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numSchoolRelationGained As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numSchoolRelationGainInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numWatchTowerSpottingDistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numWatchTowerAdditionalLootingTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class

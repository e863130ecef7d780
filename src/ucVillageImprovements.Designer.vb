<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVillageImprovements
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
        Me.numBuildSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numDaysAdded = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numEngiEffect = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numEngiSkillLevel = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numBuildSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysAdded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngiEffect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngiSkillLevel, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "How long village and town improvements take to build and how much engineering speeds them up."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBuildSpeed
        '
        Me.numBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBuildSpeed.Location = New System.Drawing.Point(17, 68)
        Me.numBuildSpeed.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBuildSpeed.Name = "numBuildSpeed"
        Me.numBuildSpeed.Size = New System.Drawing.Size(63, 20)
        Me.numBuildSpeed.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Build speed"
        '
        'numDaysAdded
        '
        Me.numDaysAdded.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysAdded.Location = New System.Drawing.Point(17, 94)
        Me.numDaysAdded.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDaysAdded.Name = "numDaysAdded"
        Me.numDaysAdded.Size = New System.Drawing.Size(63, 20)
        Me.numDaysAdded.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Days added"
        '
        'numEngiEffect
        '
        Me.numEngiEffect.DecimalPlaces = 2
        Me.numEngiEffect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngiEffect.Location = New System.Drawing.Point(17, 120)
        Me.numEngiEffect.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numEngiEffect.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numEngiEffect.Name = "numEngiEffect"
        Me.numEngiEffect.Size = New System.Drawing.Size(63, 20)
        Me.numEngiEffect.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Engi effect"
        '
        'numEngiSkillLevel
        '
        Me.numEngiSkillLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngiSkillLevel.Location = New System.Drawing.Point(17, 146)
        Me.numEngiSkillLevel.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numEngiSkillLevel.Name = "numEngiSkillLevel"
        Me.numEngiSkillLevel.Size = New System.Drawing.Size(63, 20)
        Me.numEngiSkillLevel.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Engi skill level"
        '
        'ucVillageImprovements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numEngiSkillLevel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numEngiEffect)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDaysAdded)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBuildSpeed)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucVillageImprovements"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBuildSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysAdded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngiEffect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngiSkillLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBuildSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numDaysAdded As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numEngiEffect As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numEngiSkillLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class

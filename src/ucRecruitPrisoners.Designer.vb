<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRecruitPrisoners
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
        Me.numModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numMoraleLost = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numRecruitInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblRecruitChance = New System.Windows.Forms.Label()
        CType(Me.numModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoraleLost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRecruitInterval, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The chance of recruiting prisoners into your party."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numModifier
        '
        Me.numModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numModifier.Location = New System.Drawing.Point(17, 68)
        Me.numModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numModifier.Name = "numModifier"
        Me.numModifier.Size = New System.Drawing.Size(63, 20)
        Me.numModifier.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Modifier"
        '
        'numMoraleLost
        '
        Me.numMoraleLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoraleLost.Location = New System.Drawing.Point(17, 94)
        Me.numMoraleLost.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoraleLost.Name = "numMoraleLost"
        Me.numMoraleLost.Size = New System.Drawing.Size(63, 20)
        Me.numMoraleLost.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Morale lost"
        '
        'numRecruitInterval
        '
        Me.numRecruitInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRecruitInterval.Location = New System.Drawing.Point(17, 120)
        Me.numRecruitInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRecruitInterval.Name = "numRecruitInterval"
        Me.numRecruitInterval.Size = New System.Drawing.Size(63, 20)
        Me.numRecruitInterval.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Recruit interval"
        '
        'lblRecruitChance
        '
        Me.lblRecruitChance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRecruitChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecruitChance.Location = New System.Drawing.Point(17, 156)
        Me.lblRecruitChance.Name = "lblRecruitChance"
        Me.lblRecruitChance.Size = New System.Drawing.Size(573, 60)
        Me.lblRecruitChance.TabIndex = 7
        '
        'ucRecruitPrisoners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblRecruitChance)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRecruitInterval)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMoraleLost)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numModifier)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucRecruitPrisoners"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoraleLost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRecruitInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMoraleLost As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numRecruitInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblRecruitChance As System.Windows.Forms.Label

End Class

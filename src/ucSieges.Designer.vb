<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSieges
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
        Me.numSiegeTowerSpeedMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numLadderDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numSiegeTowerMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numEngiSkill = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numSiegeTowerSpeedMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLadderDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeTowerMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngiSkill, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Siege towers, ladders and the engineering they need."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numSiegeTowerSpeedMultiplier
        '
        Me.numSiegeTowerSpeedMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeTowerSpeedMultiplier.Location = New System.Drawing.Point(17, 68)
        Me.numSiegeTowerSpeedMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSiegeTowerSpeedMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSiegeTowerSpeedMultiplier.Name = "numSiegeTowerSpeedMultiplier"
        Me.numSiegeTowerSpeedMultiplier.Size = New System.Drawing.Size(63, 20)
        Me.numSiegeTowerSpeedMultiplier.TabIndex = 1
        Me.numSiegeTowerSpeedMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Siege tower speed multiplier"
        '
        'numLadderDivider
        '
        Me.numLadderDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLadderDivider.Location = New System.Drawing.Point(17, 94)
        Me.numLadderDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLadderDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLadderDivider.Name = "numLadderDivider"
        Me.numLadderDivider.Size = New System.Drawing.Size(63, 20)
        Me.numLadderDivider.TabIndex = 3
        Me.numLadderDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Ladder divider"
        '
        'numSiegeTowerMultiplier
        '
        Me.numSiegeTowerMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeTowerMultiplier.Location = New System.Drawing.Point(17, 120)
        Me.numSiegeTowerMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSiegeTowerMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSiegeTowerMultiplier.Name = "numSiegeTowerMultiplier"
        Me.numSiegeTowerMultiplier.Size = New System.Drawing.Size(63, 20)
        Me.numSiegeTowerMultiplier.TabIndex = 5
        Me.numSiegeTowerMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Siege tower multiplier"
        '
        'numEngiSkill
        '
        Me.numEngiSkill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngiSkill.Location = New System.Drawing.Point(17, 146)
        Me.numEngiSkill.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numEngiSkill.Name = "numEngiSkill"
        Me.numEngiSkill.Size = New System.Drawing.Size(63, 20)
        Me.numEngiSkill.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Engi skill"
        '
        'ucSieges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numEngiSkill)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numSiegeTowerMultiplier)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numLadderDivider)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numSiegeTowerSpeedMultiplier)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucSieges"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numSiegeTowerSpeedMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLadderDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeTowerMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngiSkill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numSiegeTowerSpeedMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numLadderDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numSiegeTowerMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numEngiSkill As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class

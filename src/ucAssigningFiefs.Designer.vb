<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAssigningFiefs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAssigningFiefs))
        Me.numRelationGained = New System.Windows.Forms.NumericUpDown
        Me.lblRenown = New System.Windows.Forms.Label
        Me.numMultiplier1_3 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.numMultiplier4_7 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numMultiplier8_15 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.numMultiplier16_31 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.numMultiplier32Plus = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.numRelationGained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMultiplier1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMultiplier4_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMultiplier8_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMultiplier16_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMultiplier32Plus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numRelationGained
        '
        Me.numRelationGained.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationGained.Location = New System.Drawing.Point(20, 23)
        Me.numRelationGained.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numRelationGained.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numRelationGained.Name = "numRelationGained"
        Me.numRelationGained.Size = New System.Drawing.Size(63, 23)
        Me.numRelationGained.TabIndex = 4
        '
        'lblRenown
        '
        Me.lblRenown.AutoSize = True
        Me.lblRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenown.Location = New System.Drawing.Point(89, 25)
        Me.lblRenown.Name = "lblRenown"
        Me.lblRenown.Size = New System.Drawing.Size(442, 16)
        Me.lblRenown.TabIndex = 3
        Me.lblRenown.Text = "Relation gained with lord you assigned the fief to (Default is 10)"
        '
        'numMultiplier1_3
        '
        Me.numMultiplier1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMultiplier1_3.Location = New System.Drawing.Point(20, 231)
        Me.numMultiplier1_3.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMultiplier1_3.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMultiplier1_3.Name = "numMultiplier1_3"
        Me.numMultiplier1_3.Size = New System.Drawing.Size(63, 23)
        Me.numMultiplier1_3.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(443, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Multiplier for relation loss when faction has between 1-3 parties (Default is 6)"
        '
        'numMultiplier4_7
        '
        Me.numMultiplier4_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMultiplier4_7.Location = New System.Drawing.Point(20, 273)
        Me.numMultiplier4_7.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMultiplier4_7.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMultiplier4_7.Name = "numMultiplier4_7"
        Me.numMultiplier4_7.Size = New System.Drawing.Size(63, 23)
        Me.numMultiplier4_7.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 277)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(443, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Multiplier for relation loss when faction has between 4-7 parties (Default is 5)"
        '
        'numMultiplier8_15
        '
        Me.numMultiplier8_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMultiplier8_15.Location = New System.Drawing.Point(20, 315)
        Me.numMultiplier8_15.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMultiplier8_15.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMultiplier8_15.Name = "numMultiplier8_15"
        Me.numMultiplier8_15.Size = New System.Drawing.Size(63, 23)
        Me.numMultiplier8_15.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 319)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(450, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Multiplier for relation loss when faction has between 8-15 parties (Default is 4)"
        '
        'numMultiplier16_31
        '
        Me.numMultiplier16_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMultiplier16_31.Location = New System.Drawing.Point(20, 357)
        Me.numMultiplier16_31.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMultiplier16_31.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMultiplier16_31.Name = "numMultiplier16_31"
        Me.numMultiplier16_31.Size = New System.Drawing.Size(63, 23)
        Me.numMultiplier16_31.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(88, 361)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(457, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Multiplier for relation loss when faction has between 16-31 parties (Default is 3" & _
            ")"
        '
        'numMultiplier32Plus
        '
        Me.numMultiplier32Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMultiplier32Plus.Location = New System.Drawing.Point(20, 399)
        Me.numMultiplier32Plus.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMultiplier32Plus.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMultiplier32Plus.Name = "numMultiplier32Plus"
        Me.numMultiplier32Plus.Size = New System.Drawing.Size(63, 23)
        Me.numMultiplier32Plus.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(88, 403)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(433, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Multiplier for relation loss when faction has 32 or more parties (Default is 2)"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(17, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(573, 96)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(573, 45)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'ucAssigningFiefs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numMultiplier32Plus)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numMultiplier16_31)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numMultiplier8_15)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMultiplier4_7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numMultiplier1_3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numRelationGained)
        Me.Controls.Add(Me.lblRenown)
        Me.Name = "ucAssigningFiefs"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numRelationGained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMultiplier1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMultiplier4_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMultiplier8_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMultiplier16_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMultiplier32Plus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numRelationGained As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRenown As System.Windows.Forms.Label
    Friend WithEvents numMultiplier1_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMultiplier4_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMultiplier8_15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMultiplier16_31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numMultiplier32Plus As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class

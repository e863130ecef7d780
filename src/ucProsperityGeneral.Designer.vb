<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProsperityGeneral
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
        Me.numLossUnderSiegeChance = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numLossUnderSiege = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numConqueredPlayerInvolved = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numConqueredPlayerNotInvolved = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numCaravanCheck1 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numCaravanCheck2 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.numLossUnderSiegeChance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLossUnderSiege, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numConqueredPlayerInvolved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numConqueredPlayerNotInvolved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaravanCheck1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaravanCheck2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Events that change the prosperity of towns and castles."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numLossUnderSiegeChance
        '
        Me.numLossUnderSiegeChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLossUnderSiegeChance.Location = New System.Drawing.Point(17, 68)
        Me.numLossUnderSiegeChance.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLossUnderSiegeChance.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLossUnderSiegeChance.Name = "numLossUnderSiegeChance"
        Me.numLossUnderSiegeChance.Size = New System.Drawing.Size(63, 20)
        Me.numLossUnderSiegeChance.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Loss under siege chance"
        '
        'numLossUnderSiege
        '
        Me.numLossUnderSiege.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLossUnderSiege.Location = New System.Drawing.Point(17, 94)
        Me.numLossUnderSiege.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLossUnderSiege.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLossUnderSiege.Name = "numLossUnderSiege"
        Me.numLossUnderSiege.Size = New System.Drawing.Size(63, 20)
        Me.numLossUnderSiege.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Loss under siege"
        '
        'numConqueredPlayerInvolved
        '
        Me.numConqueredPlayerInvolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numConqueredPlayerInvolved.Location = New System.Drawing.Point(17, 120)
        Me.numConqueredPlayerInvolved.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numConqueredPlayerInvolved.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numConqueredPlayerInvolved.Name = "numConqueredPlayerInvolved"
        Me.numConqueredPlayerInvolved.Size = New System.Drawing.Size(63, 20)
        Me.numConqueredPlayerInvolved.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Conquered player involved"
        '
        'numConqueredPlayerNotInvolved
        '
        Me.numConqueredPlayerNotInvolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numConqueredPlayerNotInvolved.Location = New System.Drawing.Point(17, 146)
        Me.numConqueredPlayerNotInvolved.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numConqueredPlayerNotInvolved.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numConqueredPlayerNotInvolved.Name = "numConqueredPlayerNotInvolved"
        Me.numConqueredPlayerNotInvolved.Size = New System.Drawing.Size(63, 20)
        Me.numConqueredPlayerNotInvolved.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Conquered player not involved"
        '
        'numCaravanCheck1
        '
        Me.numCaravanCheck1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaravanCheck1.Location = New System.Drawing.Point(17, 172)
        Me.numCaravanCheck1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCaravanCheck1.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCaravanCheck1.Name = "numCaravanCheck1"
        Me.numCaravanCheck1.Size = New System.Drawing.Size(63, 20)
        Me.numCaravanCheck1.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Caravan check 1"
        '
        'numCaravanCheck2
        '
        Me.numCaravanCheck2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaravanCheck2.Location = New System.Drawing.Point(17, 198)
        Me.numCaravanCheck2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCaravanCheck2.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCaravanCheck2.Name = "numCaravanCheck2"
        Me.numCaravanCheck2.Size = New System.Drawing.Size(63, 20)
        Me.numCaravanCheck2.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Caravan check 2"
        '
        'ucProsperityGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numCaravanCheck2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numCaravanCheck1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numConqueredPlayerNotInvolved)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numConqueredPlayerInvolved)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numLossUnderSiege)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numLossUnderSiegeChance)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucProsperityGeneral"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numLossUnderSiegeChance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLossUnderSiege, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numConqueredPlayerInvolved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numConqueredPlayerNotInvolved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaravanCheck1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaravanCheck2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numLossUnderSiegeChance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numLossUnderSiege As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numConqueredPlayerInvolved As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numConqueredPlayerNotInvolved As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numCaravanCheck1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numCaravanCheck2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEnemyLordEscapeCaptureRates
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
        Me.numLordEscapeRateAfterBattle = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numCheckInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numLordEscapePartyRate = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numLordEscapeTownNoTowerRate = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numLordEscapeTownWithTowerRate = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.numLordEscapeRateAfterBattle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCheckInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLordEscapePartyRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLordEscapeTownNoTowerRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLordEscapeTownWithTowerRate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The chance that a captured lord escapes (percent) and how often it is checked (hours)."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numLordEscapeRateAfterBattle
        '
        Me.numLordEscapeRateAfterBattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapeRateAfterBattle.Location = New System.Drawing.Point(17, 68)
        Me.numLordEscapeRateAfterBattle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLordEscapeRateAfterBattle.Name = "numLordEscapeRateAfterBattle"
        Me.numLordEscapeRateAfterBattle.Size = New System.Drawing.Size(63, 20)
        Me.numLordEscapeRateAfterBattle.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Lord escape rate after battle"
        '
        'numCheckInterval
        '
        Me.numCheckInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCheckInterval.Location = New System.Drawing.Point(17, 94)
        Me.numCheckInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCheckInterval.Name = "numCheckInterval"
        Me.numCheckInterval.Size = New System.Drawing.Size(63, 20)
        Me.numCheckInterval.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Check interval"
        '
        'numLordEscapePartyRate
        '
        Me.numLordEscapePartyRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapePartyRate.Location = New System.Drawing.Point(17, 120)
        Me.numLordEscapePartyRate.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLordEscapePartyRate.Name = "numLordEscapePartyRate"
        Me.numLordEscapePartyRate.Size = New System.Drawing.Size(63, 20)
        Me.numLordEscapePartyRate.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Lord escape party rate"
        '
        'numLordEscapeTownNoTowerRate
        '
        Me.numLordEscapeTownNoTowerRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapeTownNoTowerRate.Location = New System.Drawing.Point(17, 146)
        Me.numLordEscapeTownNoTowerRate.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLordEscapeTownNoTowerRate.Name = "numLordEscapeTownNoTowerRate"
        Me.numLordEscapeTownNoTowerRate.Size = New System.Drawing.Size(63, 20)
        Me.numLordEscapeTownNoTowerRate.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Lord escape town no tower rate"
        '
        'numLordEscapeTownWithTowerRate
        '
        Me.numLordEscapeTownWithTowerRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapeTownWithTowerRate.Location = New System.Drawing.Point(17, 172)
        Me.numLordEscapeTownWithTowerRate.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLordEscapeTownWithTowerRate.Name = "numLordEscapeTownWithTowerRate"
        Me.numLordEscapeTownWithTowerRate.Size = New System.Drawing.Size(63, 20)
        Me.numLordEscapeTownWithTowerRate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Lord escape town with tower rate"
        '
        'ucEnemyLordEscapeCaptureRates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numLordEscapeTownWithTowerRate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numLordEscapeTownNoTowerRate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numLordEscapePartyRate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numCheckInterval)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numLordEscapeRateAfterBattle)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucEnemyLordEscapeCaptureRates"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numLordEscapeRateAfterBattle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCheckInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLordEscapePartyRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLordEscapeTownNoTowerRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLordEscapeTownWithTowerRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numLordEscapeRateAfterBattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCheckInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numLordEscapePartyRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numLordEscapeTownNoTowerRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numLordEscapeTownWithTowerRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class

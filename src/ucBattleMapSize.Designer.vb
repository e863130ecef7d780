<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBattleMapSize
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
        Me.numSteppe = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numPlain = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numSnow = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDesert = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numSteppeForest = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numPlainForest = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numSnowForest = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numDesertForest = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.numSteppe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPlain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSnow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeForest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPlainForest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSnowForest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertForest, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The size of battle maps for each kind of terrain."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numSteppe
        '
        Me.numSteppe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppe.Location = New System.Drawing.Point(17, 68)
        Me.numSteppe.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppe.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSteppe.Name = "numSteppe"
        Me.numSteppe.Size = New System.Drawing.Size(63, 20)
        Me.numSteppe.TabIndex = 1
        Me.numSteppe.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Steppe"
        '
        'numPlain
        '
        Me.numPlain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPlain.Location = New System.Drawing.Point(17, 94)
        Me.numPlain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPlain.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numPlain.Name = "numPlain"
        Me.numPlain.Size = New System.Drawing.Size(63, 20)
        Me.numPlain.TabIndex = 3
        Me.numPlain.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Plain"
        '
        'numSnow
        '
        Me.numSnow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSnow.Location = New System.Drawing.Point(17, 120)
        Me.numSnow.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSnow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSnow.Name = "numSnow"
        Me.numSnow.Size = New System.Drawing.Size(63, 20)
        Me.numSnow.TabIndex = 5
        Me.numSnow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Snow"
        '
        'numDesert
        '
        Me.numDesert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesert.Location = New System.Drawing.Point(17, 146)
        Me.numDesert.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesert.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDesert.Name = "numDesert"
        Me.numDesert.Size = New System.Drawing.Size(63, 20)
        Me.numDesert.TabIndex = 7
        Me.numDesert.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Desert"
        '
        'numSteppeForest
        '
        Me.numSteppeForest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeForest.Location = New System.Drawing.Point(17, 172)
        Me.numSteppeForest.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeForest.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSteppeForest.Name = "numSteppeForest"
        Me.numSteppeForest.Size = New System.Drawing.Size(63, 20)
        Me.numSteppeForest.TabIndex = 9
        Me.numSteppeForest.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Steppe forest"
        '
        'numPlainForest
        '
        Me.numPlainForest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPlainForest.Location = New System.Drawing.Point(17, 198)
        Me.numPlainForest.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPlainForest.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numPlainForest.Name = "numPlainForest"
        Me.numPlainForest.Size = New System.Drawing.Size(63, 20)
        Me.numPlainForest.TabIndex = 11
        Me.numPlainForest.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Plain forest"
        '
        'numSnowForest
        '
        Me.numSnowForest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSnowForest.Location = New System.Drawing.Point(17, 224)
        Me.numSnowForest.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSnowForest.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSnowForest.Name = "numSnowForest"
        Me.numSnowForest.Size = New System.Drawing.Size(63, 20)
        Me.numSnowForest.TabIndex = 13
        Me.numSnowForest.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Snow forest"
        '
        'numDesertForest
        '
        Me.numDesertForest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertForest.Location = New System.Drawing.Point(17, 250)
        Me.numDesertForest.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertForest.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDesertForest.Name = "numDesertForest"
        Me.numDesertForest.Size = New System.Drawing.Size(63, 20)
        Me.numDesertForest.TabIndex = 15
        Me.numDesertForest.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Desert forest"
        '
        'ucBattleMapSize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numDesertForest)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numSnowForest)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numPlainForest)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numSteppeForest)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numDesert)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numSnow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numPlain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numSteppe)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucBattleMapSize"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numSteppe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPlain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSnow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeForest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPlainForest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSnowForest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertForest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numSteppe As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numPlain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numSnow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDesert As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numSteppeForest As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numPlainForest As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numSnowForest As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numDesertForest As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class

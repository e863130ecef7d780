<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBanditInfestations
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
        Me.numBanditsMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numChanceForInfestation = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numFarmersMin = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numFarmersMax = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numBanditsMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChanceForInfestation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmersMax, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "How villages become infested with bandits and how many farmers fight them."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBanditsMultiplier
        '
        Me.numBanditsMultiplier.DecimalPlaces = 2
        Me.numBanditsMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBanditsMultiplier.Location = New System.Drawing.Point(17, 68)
        Me.numBanditsMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBanditsMultiplier.Name = "numBanditsMultiplier"
        Me.numBanditsMultiplier.Size = New System.Drawing.Size(63, 20)
        Me.numBanditsMultiplier.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Bandits multiplier"
        '
        'numChanceForInfestation
        '
        Me.numChanceForInfestation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numChanceForInfestation.Location = New System.Drawing.Point(17, 94)
        Me.numChanceForInfestation.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numChanceForInfestation.Name = "numChanceForInfestation"
        Me.numChanceForInfestation.Size = New System.Drawing.Size(63, 20)
        Me.numChanceForInfestation.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Chance for infestation"
        '
        'numFarmersMin
        '
        Me.numFarmersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmersMin.Location = New System.Drawing.Point(17, 120)
        Me.numFarmersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmersMin.Name = "numFarmersMin"
        Me.numFarmersMin.Size = New System.Drawing.Size(63, 20)
        Me.numFarmersMin.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Farmers min"
        '
        'numFarmersMax
        '
        Me.numFarmersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmersMax.Location = New System.Drawing.Point(17, 146)
        Me.numFarmersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmersMax.Name = "numFarmersMax"
        Me.numFarmersMax.Size = New System.Drawing.Size(63, 20)
        Me.numFarmersMax.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Farmers max"
        '
        'ucBanditInfestations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numFarmersMax)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numFarmersMin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numChanceForInfestation)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBanditsMultiplier)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucBanditInfestations"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBanditsMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChanceForInfestation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmersMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBanditsMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numChanceForInfestation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numFarmersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numFarmersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class

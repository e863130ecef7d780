<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFiefIncome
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
        Me.numBaseIncomeVillage = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numBaseIncomeTown = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numBaseIncomeCastle = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numProsperity = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.numBaseIncomeVillage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBaseIncomeTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBaseIncomeCastle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numProsperity, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The income of villages, towns and castles."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBaseIncomeVillage
        '
        Me.numBaseIncomeVillage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseIncomeVillage.Location = New System.Drawing.Point(17, 68)
        Me.numBaseIncomeVillage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseIncomeVillage.Name = "numBaseIncomeVillage"
        Me.numBaseIncomeVillage.Size = New System.Drawing.Size(63, 20)
        Me.numBaseIncomeVillage.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Base income village"
        '
        'numBaseIncomeTown
        '
        Me.numBaseIncomeTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseIncomeTown.Location = New System.Drawing.Point(17, 94)
        Me.numBaseIncomeTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseIncomeTown.Name = "numBaseIncomeTown"
        Me.numBaseIncomeTown.Size = New System.Drawing.Size(63, 20)
        Me.numBaseIncomeTown.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Base income town"
        '
        'numBaseIncomeCastle
        '
        Me.numBaseIncomeCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseIncomeCastle.Location = New System.Drawing.Point(17, 120)
        Me.numBaseIncomeCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseIncomeCastle.Name = "numBaseIncomeCastle"
        Me.numBaseIncomeCastle.Size = New System.Drawing.Size(63, 20)
        Me.numBaseIncomeCastle.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Base income castle"
        '
        'numDivider
        '
        Me.numDivider.DecimalPlaces = 2
        Me.numDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDivider.Location = New System.Drawing.Point(17, 146)
        Me.numDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDivider.Name = "numDivider"
        Me.numDivider.Size = New System.Drawing.Size(63, 20)
        Me.numDivider.TabIndex = 7
        Me.numDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Divider"
        '
        'numProsperity
        '
        Me.numProsperity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numProsperity.Location = New System.Drawing.Point(17, 172)
        Me.numProsperity.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numProsperity.Name = "numProsperity"
        Me.numProsperity.Size = New System.Drawing.Size(63, 20)
        Me.numProsperity.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Prosperity"
        '
        'ucFiefIncome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numProsperity)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numDivider)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numBaseIncomeCastle)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numBaseIncomeTown)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBaseIncomeVillage)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucFiefIncome"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBaseIncomeVillage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBaseIncomeTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBaseIncomeCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numProsperity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBaseIncomeVillage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numBaseIncomeTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numBaseIncomeCastle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numProsperity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class

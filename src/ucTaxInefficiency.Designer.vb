<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTaxInefficiency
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
        Me.numCentersRequiredAverage = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numCentersRequiredGood = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numCentersRequiredPoor = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numMaxInefficiency = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numPercentInefficiencyAverage = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numPercentInefficiencyGood = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numPercentInefficiencyPoor = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.numCentersRequiredAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCentersRequiredGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCentersRequiredPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxInefficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPercentInefficiencyAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPercentInefficiencyGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPercentInefficiencyPoor, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Tax inefficiency: how many fiefs you can hold before taxes are lost, and how much is lost."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numCentersRequiredAverage
        '
        Me.numCentersRequiredAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCentersRequiredAverage.Location = New System.Drawing.Point(17, 68)
        Me.numCentersRequiredAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCentersRequiredAverage.Name = "numCentersRequiredAverage"
        Me.numCentersRequiredAverage.Size = New System.Drawing.Size(63, 20)
        Me.numCentersRequiredAverage.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Centers required average"
        '
        'numCentersRequiredGood
        '
        Me.numCentersRequiredGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCentersRequiredGood.Location = New System.Drawing.Point(17, 94)
        Me.numCentersRequiredGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCentersRequiredGood.Name = "numCentersRequiredGood"
        Me.numCentersRequiredGood.Size = New System.Drawing.Size(63, 20)
        Me.numCentersRequiredGood.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Centers required good"
        '
        'numCentersRequiredPoor
        '
        Me.numCentersRequiredPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCentersRequiredPoor.Location = New System.Drawing.Point(17, 120)
        Me.numCentersRequiredPoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCentersRequiredPoor.Name = "numCentersRequiredPoor"
        Me.numCentersRequiredPoor.Size = New System.Drawing.Size(63, 20)
        Me.numCentersRequiredPoor.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Centers required poor"
        '
        'numMaxInefficiency
        '
        Me.numMaxInefficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxInefficiency.Location = New System.Drawing.Point(17, 146)
        Me.numMaxInefficiency.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMaxInefficiency.Name = "numMaxInefficiency"
        Me.numMaxInefficiency.Size = New System.Drawing.Size(63, 20)
        Me.numMaxInefficiency.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Max inefficiency"
        '
        'numPercentInefficiencyAverage
        '
        Me.numPercentInefficiencyAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPercentInefficiencyAverage.Location = New System.Drawing.Point(17, 172)
        Me.numPercentInefficiencyAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPercentInefficiencyAverage.Name = "numPercentInefficiencyAverage"
        Me.numPercentInefficiencyAverage.Size = New System.Drawing.Size(63, 20)
        Me.numPercentInefficiencyAverage.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Percent inefficiency average"
        '
        'numPercentInefficiencyGood
        '
        Me.numPercentInefficiencyGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPercentInefficiencyGood.Location = New System.Drawing.Point(17, 198)
        Me.numPercentInefficiencyGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPercentInefficiencyGood.Name = "numPercentInefficiencyGood"
        Me.numPercentInefficiencyGood.Size = New System.Drawing.Size(63, 20)
        Me.numPercentInefficiencyGood.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Percent inefficiency good"
        '
        'numPercentInefficiencyPoor
        '
        Me.numPercentInefficiencyPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPercentInefficiencyPoor.Location = New System.Drawing.Point(17, 224)
        Me.numPercentInefficiencyPoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPercentInefficiencyPoor.Name = "numPercentInefficiencyPoor"
        Me.numPercentInefficiencyPoor.Size = New System.Drawing.Size(63, 20)
        Me.numPercentInefficiencyPoor.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Percent inefficiency poor"
        '
        'ucTaxInefficiency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numPercentInefficiencyPoor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numPercentInefficiencyGood)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numPercentInefficiencyAverage)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numMaxInefficiency)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numCentersRequiredPoor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numCentersRequiredGood)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numCentersRequiredAverage)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucTaxInefficiency"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCentersRequiredAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCentersRequiredGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCentersRequiredPoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxInefficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPercentInefficiencyAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPercentInefficiencyGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPercentInefficiencyPoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numCentersRequiredAverage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCentersRequiredGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numCentersRequiredPoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numMaxInefficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numPercentInefficiencyAverage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numPercentInefficiencyGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numPercentInefficiencyPoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class

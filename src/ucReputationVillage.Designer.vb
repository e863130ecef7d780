<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationVillage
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
        Me.numDeliverCattleAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numDeliverCattleSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numDeliverGrainAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDeliverGrainSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numTrainPeasantsAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.numDeliverCattleAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverCattleSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverGrainAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverGrainSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainPeasantsAccept, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Relation you gain or lose with a village for its elder's quests."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numDeliverCattleAccept
        '
        Me.numDeliverCattleAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverCattleAccept.Location = New System.Drawing.Point(17, 68)
        Me.numDeliverCattleAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverCattleAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverCattleAccept.Name = "numDeliverCattleAccept"
        Me.numDeliverCattleAccept.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverCattleAccept.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Deliver cattle accept"
        '
        'numDeliverCattleSuccess
        '
        Me.numDeliverCattleSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverCattleSuccess.Location = New System.Drawing.Point(17, 94)
        Me.numDeliverCattleSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverCattleSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverCattleSuccess.Name = "numDeliverCattleSuccess"
        Me.numDeliverCattleSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverCattleSuccess.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Deliver cattle success"
        '
        'numDeliverGrainAccept
        '
        Me.numDeliverGrainAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverGrainAccept.Location = New System.Drawing.Point(17, 120)
        Me.numDeliverGrainAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverGrainAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverGrainAccept.Name = "numDeliverGrainAccept"
        Me.numDeliverGrainAccept.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverGrainAccept.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Deliver grain accept"
        '
        'numDeliverGrainSuccess
        '
        Me.numDeliverGrainSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverGrainSuccess.Location = New System.Drawing.Point(17, 146)
        Me.numDeliverGrainSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverGrainSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverGrainSuccess.Name = "numDeliverGrainSuccess"
        Me.numDeliverGrainSuccess.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverGrainSuccess.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Deliver grain success"
        '
        'numTrainPeasantsAccept
        '
        Me.numTrainPeasantsAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainPeasantsAccept.Location = New System.Drawing.Point(17, 172)
        Me.numTrainPeasantsAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTrainPeasantsAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTrainPeasantsAccept.Name = "numTrainPeasantsAccept"
        Me.numTrainPeasantsAccept.Size = New System.Drawing.Size(63, 20)
        Me.numTrainPeasantsAccept.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Train peasants accept"
        '
        'ucReputationVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numTrainPeasantsAccept)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numDeliverGrainSuccess)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numDeliverGrainAccept)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDeliverCattleSuccess)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numDeliverCattleAccept)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucReputationVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numDeliverCattleAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverCattleSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverGrainAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverGrainSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainPeasantsAccept, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numDeliverCattleAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numDeliverCattleSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDeliverGrainAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDeliverGrainSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numTrainPeasantsAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class

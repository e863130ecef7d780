<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsVillage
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
        Me.numIntervalDeliverGrain = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numIntervalDeliverCattle = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numIntervalTrainVillagers = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkEldersRepeat = New System.Windows.Forms.CheckBox()
        Me.chkAddMeetToMenu = New System.Windows.Forms.CheckBox()
        CType(Me.numIntervalDeliverGrain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntervalDeliverCattle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntervalTrainVillagers, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Days before a village elder offers the same quest again."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numIntervalDeliverGrain
        '
        Me.numIntervalDeliverGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntervalDeliverGrain.Location = New System.Drawing.Point(17, 68)
        Me.numIntervalDeliverGrain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntervalDeliverGrain.Name = "numIntervalDeliverGrain"
        Me.numIntervalDeliverGrain.Size = New System.Drawing.Size(63, 20)
        Me.numIntervalDeliverGrain.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Interval deliver grain"
        '
        'numIntervalDeliverCattle
        '
        Me.numIntervalDeliverCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntervalDeliverCattle.Location = New System.Drawing.Point(17, 94)
        Me.numIntervalDeliverCattle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntervalDeliverCattle.Name = "numIntervalDeliverCattle"
        Me.numIntervalDeliverCattle.Size = New System.Drawing.Size(63, 20)
        Me.numIntervalDeliverCattle.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Interval deliver cattle"
        '
        'numIntervalTrainVillagers
        '
        Me.numIntervalTrainVillagers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntervalTrainVillagers.Location = New System.Drawing.Point(17, 120)
        Me.numIntervalTrainVillagers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntervalTrainVillagers.Name = "numIntervalTrainVillagers"
        Me.numIntervalTrainVillagers.Size = New System.Drawing.Size(63, 20)
        Me.numIntervalTrainVillagers.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Interval train villagers"
        '
        'chkEldersRepeat
        '
        Me.chkEldersRepeat.AutoSize = True
        Me.chkEldersRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEldersRepeat.Location = New System.Drawing.Point(17, 146)
        Me.chkEldersRepeat.Name = "chkEldersRepeat"
        Me.chkEldersRepeat.Size = New System.Drawing.Size(400, 17)
        Me.chkEldersRepeat.TabIndex = 7
        Me.chkEldersRepeat.Text = "Elders repeat"
        Me.chkEldersRepeat.UseVisualStyleBackColor = True
        '
        'chkAddMeetToMenu
        '
        Me.chkAddMeetToMenu.AutoSize = True
        Me.chkAddMeetToMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddMeetToMenu.Location = New System.Drawing.Point(17, 172)
        Me.chkAddMeetToMenu.Name = "chkAddMeetToMenu"
        Me.chkAddMeetToMenu.Size = New System.Drawing.Size(400, 17)
        Me.chkAddMeetToMenu.TabIndex = 8
        Me.chkAddMeetToMenu.Text = "Add meet to menu"
        Me.chkAddMeetToMenu.UseVisualStyleBackColor = True
        '
        'ucQuestsVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.chkAddMeetToMenu)
        Me.Controls.Add(Me.chkEldersRepeat)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numIntervalTrainVillagers)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numIntervalDeliverCattle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numIntervalDeliverGrain)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucQuestsVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numIntervalDeliverGrain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntervalDeliverCattle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntervalTrainVillagers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numIntervalDeliverGrain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numIntervalDeliverCattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numIntervalTrainVillagers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkEldersRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddMeetToMenu As System.Windows.Forms.CheckBox

End Class

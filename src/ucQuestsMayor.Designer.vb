<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsMayor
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
        Me.numDeliverWineToTown = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numTroublesomeBandits = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numKidnappedGirl = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numMoveCattle = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numPersuadePeace = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numDealWithLooters = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numDealWithNightBandits = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkAddMeetToMenu = New System.Windows.Forms.CheckBox()
        CType(Me.numDeliverWineToTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTroublesomeBandits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKidnappedGirl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoveCattle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPersuadePeace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDealWithLooters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDealWithNightBandits, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Days before a guild master offers the same quest again."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numDeliverWineToTown
        '
        Me.numDeliverWineToTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverWineToTown.Location = New System.Drawing.Point(17, 68)
        Me.numDeliverWineToTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDeliverWineToTown.Name = "numDeliverWineToTown"
        Me.numDeliverWineToTown.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverWineToTown.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Deliver wine to town"
        '
        'numTroublesomeBandits
        '
        Me.numTroublesomeBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTroublesomeBandits.Location = New System.Drawing.Point(17, 94)
        Me.numTroublesomeBandits.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTroublesomeBandits.Name = "numTroublesomeBandits"
        Me.numTroublesomeBandits.Size = New System.Drawing.Size(63, 20)
        Me.numTroublesomeBandits.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Troublesome bandits"
        '
        'numKidnappedGirl
        '
        Me.numKidnappedGirl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKidnappedGirl.Location = New System.Drawing.Point(17, 120)
        Me.numKidnappedGirl.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numKidnappedGirl.Name = "numKidnappedGirl"
        Me.numKidnappedGirl.Size = New System.Drawing.Size(63, 20)
        Me.numKidnappedGirl.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Kidnapped girl"
        '
        'numMoveCattle
        '
        Me.numMoveCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoveCattle.Location = New System.Drawing.Point(17, 146)
        Me.numMoveCattle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoveCattle.Name = "numMoveCattle"
        Me.numMoveCattle.Size = New System.Drawing.Size(63, 20)
        Me.numMoveCattle.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Move cattle"
        '
        'numPersuadePeace
        '
        Me.numPersuadePeace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPersuadePeace.Location = New System.Drawing.Point(17, 172)
        Me.numPersuadePeace.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPersuadePeace.Name = "numPersuadePeace"
        Me.numPersuadePeace.Size = New System.Drawing.Size(63, 20)
        Me.numPersuadePeace.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Persuade peace"
        '
        'numDealWithLooters
        '
        Me.numDealWithLooters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDealWithLooters.Location = New System.Drawing.Point(17, 198)
        Me.numDealWithLooters.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDealWithLooters.Name = "numDealWithLooters"
        Me.numDealWithLooters.Size = New System.Drawing.Size(63, 20)
        Me.numDealWithLooters.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Deal with looters"
        '
        'numDealWithNightBandits
        '
        Me.numDealWithNightBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDealWithNightBandits.Location = New System.Drawing.Point(17, 224)
        Me.numDealWithNightBandits.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDealWithNightBandits.Name = "numDealWithNightBandits"
        Me.numDealWithNightBandits.Size = New System.Drawing.Size(63, 20)
        Me.numDealWithNightBandits.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Deal with night bandits"
        '
        'chkAddMeetToMenu
        '
        Me.chkAddMeetToMenu.AutoSize = True
        Me.chkAddMeetToMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddMeetToMenu.Location = New System.Drawing.Point(17, 250)
        Me.chkAddMeetToMenu.Name = "chkAddMeetToMenu"
        Me.chkAddMeetToMenu.Size = New System.Drawing.Size(400, 17)
        Me.chkAddMeetToMenu.TabIndex = 15
        Me.chkAddMeetToMenu.Text = "Add meet to menu"
        Me.chkAddMeetToMenu.UseVisualStyleBackColor = True
        '
        'ucQuestsMayor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.chkAddMeetToMenu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numDealWithNightBandits)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numDealWithLooters)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numPersuadePeace)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numMoveCattle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numKidnappedGirl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numTroublesomeBandits)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numDeliverWineToTown)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucQuestsMayor"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numDeliverWineToTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTroublesomeBandits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKidnappedGirl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoveCattle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPersuadePeace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDealWithLooters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDealWithNightBandits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numDeliverWineToTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numTroublesomeBandits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numKidnappedGirl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numMoveCattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numPersuadePeace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numDealWithLooters As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numDealWithNightBandits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkAddMeetToMenu As System.Windows.Forms.CheckBox

End Class

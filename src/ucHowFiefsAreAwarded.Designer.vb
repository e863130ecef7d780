<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucHowFiefsAreAwarded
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
        Me.num1Controversy = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.num1RelationAssignedToSelf = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.num2Controversy = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.num2RenownPerCenterPoint = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.num3Controversy = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.num3MinimumRelationship = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.num3RenownPerCenterPoint = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.num4Controversy = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.num4MinimumRelationship = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numNotAwardedCompensation = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numScoreTown = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numScoreVillageCastle = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.num1Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num1RelationAssignedToSelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num2Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num2RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num3Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num3MinimumRelationship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num3RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num4Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num4MinimumRelationship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNotAwardedCompensation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoreTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoreVillageCastle, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "How a faction chooses the lord who receives a conquered fief."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num1Controversy
        '
        Me.num1Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num1Controversy.Location = New System.Drawing.Point(17, 68)
        Me.num1Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num1Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num1Controversy.Name = "num1Controversy"
        Me.num1Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num1Controversy.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "1 controversy"
        '
        'num1RelationAssignedToSelf
        '
        Me.num1RelationAssignedToSelf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num1RelationAssignedToSelf.Location = New System.Drawing.Point(17, 94)
        Me.num1RelationAssignedToSelf.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num1RelationAssignedToSelf.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num1RelationAssignedToSelf.Name = "num1RelationAssignedToSelf"
        Me.num1RelationAssignedToSelf.Size = New System.Drawing.Size(63, 20)
        Me.num1RelationAssignedToSelf.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "1 relation assigned to self"
        '
        'num2Controversy
        '
        Me.num2Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num2Controversy.Location = New System.Drawing.Point(17, 120)
        Me.num2Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num2Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num2Controversy.Name = "num2Controversy"
        Me.num2Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num2Controversy.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "2 controversy"
        '
        'num2RenownPerCenterPoint
        '
        Me.num2RenownPerCenterPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num2RenownPerCenterPoint.Location = New System.Drawing.Point(17, 146)
        Me.num2RenownPerCenterPoint.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num2RenownPerCenterPoint.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num2RenownPerCenterPoint.Name = "num2RenownPerCenterPoint"
        Me.num2RenownPerCenterPoint.Size = New System.Drawing.Size(63, 20)
        Me.num2RenownPerCenterPoint.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "2 renown per center point"
        '
        'num3Controversy
        '
        Me.num3Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num3Controversy.Location = New System.Drawing.Point(17, 172)
        Me.num3Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num3Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num3Controversy.Name = "num3Controversy"
        Me.num3Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num3Controversy.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "3 controversy"
        '
        'num3MinimumRelationship
        '
        Me.num3MinimumRelationship.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num3MinimumRelationship.Location = New System.Drawing.Point(17, 198)
        Me.num3MinimumRelationship.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num3MinimumRelationship.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num3MinimumRelationship.Name = "num3MinimumRelationship"
        Me.num3MinimumRelationship.Size = New System.Drawing.Size(63, 20)
        Me.num3MinimumRelationship.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "3 minimum relationship"
        '
        'num3RenownPerCenterPoint
        '
        Me.num3RenownPerCenterPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num3RenownPerCenterPoint.Location = New System.Drawing.Point(17, 224)
        Me.num3RenownPerCenterPoint.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num3RenownPerCenterPoint.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num3RenownPerCenterPoint.Name = "num3RenownPerCenterPoint"
        Me.num3RenownPerCenterPoint.Size = New System.Drawing.Size(63, 20)
        Me.num3RenownPerCenterPoint.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "3 renown per center point"
        '
        'num4Controversy
        '
        Me.num4Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num4Controversy.Location = New System.Drawing.Point(17, 250)
        Me.num4Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num4Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num4Controversy.Name = "num4Controversy"
        Me.num4Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num4Controversy.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "4 controversy"
        '
        'num4MinimumRelationship
        '
        Me.num4MinimumRelationship.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num4MinimumRelationship.Location = New System.Drawing.Point(17, 276)
        Me.num4MinimumRelationship.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num4MinimumRelationship.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num4MinimumRelationship.Name = "num4MinimumRelationship"
        Me.num4MinimumRelationship.Size = New System.Drawing.Size(63, 20)
        Me.num4MinimumRelationship.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "4 minimum relationship"
        '
        'numNotAwardedCompensation
        '
        Me.numNotAwardedCompensation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNotAwardedCompensation.Location = New System.Drawing.Point(17, 302)
        Me.numNotAwardedCompensation.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numNotAwardedCompensation.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numNotAwardedCompensation.Name = "numNotAwardedCompensation"
        Me.numNotAwardedCompensation.Size = New System.Drawing.Size(63, 20)
        Me.numNotAwardedCompensation.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(400, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Not awarded compensation"
        '
        'numScoreTown
        '
        Me.numScoreTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoreTown.Location = New System.Drawing.Point(17, 328)
        Me.numScoreTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numScoreTown.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numScoreTown.Name = "numScoreTown"
        Me.numScoreTown.Size = New System.Drawing.Size(63, 20)
        Me.numScoreTown.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(86, 330)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(400, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Score town"
        '
        'numScoreVillageCastle
        '
        Me.numScoreVillageCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoreVillageCastle.Location = New System.Drawing.Point(17, 354)
        Me.numScoreVillageCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numScoreVillageCastle.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numScoreVillageCastle.Name = "numScoreVillageCastle"
        Me.numScoreVillageCastle.Size = New System.Drawing.Size(63, 20)
        Me.numScoreVillageCastle.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(86, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(400, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Score village castle"
        '
        'ucHowFiefsAreAwarded
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numScoreVillageCastle)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numScoreTown)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numNotAwardedCompensation)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.num4MinimumRelationship)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.num4Controversy)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.num3RenownPerCenterPoint)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.num3MinimumRelationship)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.num3Controversy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.num2RenownPerCenterPoint)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.num2Controversy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.num1RelationAssignedToSelf)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.num1Controversy)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucHowFiefsAreAwarded"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.num1Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num1RelationAssignedToSelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num2Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num2RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num3Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num3MinimumRelationship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num3RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num4Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num4MinimumRelationship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNotAwardedCompensation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoreTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoreVillageCastle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents num1Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents num1RelationAssignedToSelf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents num2Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents num2RenownPerCenterPoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents num3Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents num3MinimumRelationship As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents num3RenownPerCenterPoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents num4Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents num4MinimumRelationship As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numNotAwardedCompensation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numScoreTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numScoreVillageCastle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTroopRecruitment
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
        Me.numMinRelationForLargeRecruitment = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numMaxTroopsSmallRecruitment = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMinTroopRecruitment = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numRelationPerTier = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numChanceOfGettingHigherTier = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numLargeRecruitmentDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numLargeRecruitmentAdd = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numSetVillageRelation = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblVillageRecruitment = New System.Windows.Forms.Label()
        CType(Me.numMinRelationForLargeRecruitment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxTroopsSmallRecruitment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinTroopRecruitment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelationPerTier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChanceOfGettingHigherTier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLargeRecruitmentDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLargeRecruitmentAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetVillageRelation, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "How many volunteers villages offer and of which tier. Set a village relation to see what it gives."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numMinRelationForLargeRecruitment
        '
        Me.numMinRelationForLargeRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinRelationForLargeRecruitment.Location = New System.Drawing.Point(17, 68)
        Me.numMinRelationForLargeRecruitment.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinRelationForLargeRecruitment.Name = "numMinRelationForLargeRecruitment"
        Me.numMinRelationForLargeRecruitment.Size = New System.Drawing.Size(63, 20)
        Me.numMinRelationForLargeRecruitment.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Min relation for large recruitment"
        '
        'numMaxTroopsSmallRecruitment
        '
        Me.numMaxTroopsSmallRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxTroopsSmallRecruitment.Location = New System.Drawing.Point(17, 94)
        Me.numMaxTroopsSmallRecruitment.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMaxTroopsSmallRecruitment.Name = "numMaxTroopsSmallRecruitment"
        Me.numMaxTroopsSmallRecruitment.Size = New System.Drawing.Size(63, 20)
        Me.numMaxTroopsSmallRecruitment.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Max troops small recruitment"
        '
        'numMinTroopRecruitment
        '
        Me.numMinTroopRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinTroopRecruitment.Location = New System.Drawing.Point(17, 120)
        Me.numMinTroopRecruitment.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinTroopRecruitment.Name = "numMinTroopRecruitment"
        Me.numMinTroopRecruitment.Size = New System.Drawing.Size(63, 20)
        Me.numMinTroopRecruitment.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Min troop recruitment"
        '
        'numRelationPerTier
        '
        Me.numRelationPerTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationPerTier.Location = New System.Drawing.Point(17, 146)
        Me.numRelationPerTier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationPerTier.Name = "numRelationPerTier"
        Me.numRelationPerTier.Size = New System.Drawing.Size(63, 20)
        Me.numRelationPerTier.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Relation per tier"
        '
        'numChanceOfGettingHigherTier
        '
        Me.numChanceOfGettingHigherTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numChanceOfGettingHigherTier.Location = New System.Drawing.Point(17, 172)
        Me.numChanceOfGettingHigherTier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numChanceOfGettingHigherTier.Name = "numChanceOfGettingHigherTier"
        Me.numChanceOfGettingHigherTier.Size = New System.Drawing.Size(63, 20)
        Me.numChanceOfGettingHigherTier.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Chance of getting higher tier"
        '
        'numLargeRecruitmentDivider
        '
        Me.numLargeRecruitmentDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLargeRecruitmentDivider.Location = New System.Drawing.Point(17, 198)
        Me.numLargeRecruitmentDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLargeRecruitmentDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLargeRecruitmentDivider.Name = "numLargeRecruitmentDivider"
        Me.numLargeRecruitmentDivider.Size = New System.Drawing.Size(63, 20)
        Me.numLargeRecruitmentDivider.TabIndex = 11
        Me.numLargeRecruitmentDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Large recruitment divider"
        '
        'numLargeRecruitmentAdd
        '
        Me.numLargeRecruitmentAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLargeRecruitmentAdd.Location = New System.Drawing.Point(17, 224)
        Me.numLargeRecruitmentAdd.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLargeRecruitmentAdd.Name = "numLargeRecruitmentAdd"
        Me.numLargeRecruitmentAdd.Size = New System.Drawing.Size(63, 20)
        Me.numLargeRecruitmentAdd.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Large recruitment add"
        '
        'numSetVillageRelation
        '
        Me.numSetVillageRelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSetVillageRelation.Location = New System.Drawing.Point(17, 250)
        Me.numSetVillageRelation.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numSetVillageRelation.Name = "numSetVillageRelation"
        Me.numSetVillageRelation.Size = New System.Drawing.Size(63, 20)
        Me.numSetVillageRelation.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Set village relation"
        '
        'lblVillageRecruitment
        '
        Me.lblVillageRecruitment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVillageRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVillageRecruitment.Location = New System.Drawing.Point(17, 286)
        Me.lblVillageRecruitment.Name = "lblVillageRecruitment"
        Me.lblVillageRecruitment.Size = New System.Drawing.Size(573, 60)
        Me.lblVillageRecruitment.TabIndex = 17
        '
        'ucTroopRecruitment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblVillageRecruitment)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numSetVillageRelation)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numLargeRecruitmentAdd)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numLargeRecruitmentDivider)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numChanceOfGettingHigherTier)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numRelationPerTier)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numMinTroopRecruitment)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMaxTroopsSmallRecruitment)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numMinRelationForLargeRecruitment)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucTroopRecruitment"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMinRelationForLargeRecruitment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxTroopsSmallRecruitment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinTroopRecruitment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelationPerTier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChanceOfGettingHigherTier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLargeRecruitmentDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLargeRecruitmentAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetVillageRelation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMinRelationForLargeRecruitment As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMaxTroopsSmallRecruitment As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMinTroopRecruitment As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numRelationPerTier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numChanceOfGettingHigherTier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numLargeRecruitmentDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numLargeRecruitmentAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numSetVillageRelation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblVillageRecruitment As System.Windows.Forms.Label

End Class

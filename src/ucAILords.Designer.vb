<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAILords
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
        Me.numBasePartySize = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numBonusSizeForLeader = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numBonusSizeForMarshall = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numBonusSizeForEachCastle = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numLevelModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numRenownPerTroop = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numSizePerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBonusSizeForLeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBonusSizeForMarshall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBonusSizeForEachCastle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLevelModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "The size of the parties AI lords lead."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numBasePartySize
        '
        Me.numBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySize.Location = New System.Drawing.Point(17, 68)
        Me.numBasePartySize.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySize.Name = "numBasePartySize"
        Me.numBasePartySize.Size = New System.Drawing.Size(63, 20)
        Me.numBasePartySize.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Base party size"
        '
        'numBonusSizeForLeader
        '
        Me.numBonusSizeForLeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForLeader.Location = New System.Drawing.Point(17, 94)
        Me.numBonusSizeForLeader.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForLeader.Name = "numBonusSizeForLeader"
        Me.numBonusSizeForLeader.Size = New System.Drawing.Size(63, 20)
        Me.numBonusSizeForLeader.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Bonus size for leader"
        '
        'numBonusSizeForMarshall
        '
        Me.numBonusSizeForMarshall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForMarshall.Location = New System.Drawing.Point(17, 120)
        Me.numBonusSizeForMarshall.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForMarshall.Name = "numBonusSizeForMarshall"
        Me.numBonusSizeForMarshall.Size = New System.Drawing.Size(63, 20)
        Me.numBonusSizeForMarshall.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Bonus size for marshall"
        '
        'numBonusSizeForEachCastle
        '
        Me.numBonusSizeForEachCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForEachCastle.Location = New System.Drawing.Point(17, 146)
        Me.numBonusSizeForEachCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForEachCastle.Name = "numBonusSizeForEachCastle"
        Me.numBonusSizeForEachCastle.Size = New System.Drawing.Size(63, 20)
        Me.numBonusSizeForEachCastle.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Bonus size for each castle"
        '
        'numDivider
        '
        Me.numDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDivider.Location = New System.Drawing.Point(17, 172)
        Me.numDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDivider.Name = "numDivider"
        Me.numDivider.Size = New System.Drawing.Size(63, 20)
        Me.numDivider.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Divider"
        '
        'numLevelModifier
        '
        Me.numLevelModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLevelModifier.Location = New System.Drawing.Point(17, 198)
        Me.numLevelModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLevelModifier.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLevelModifier.Name = "numLevelModifier"
        Me.numLevelModifier.Size = New System.Drawing.Size(63, 20)
        Me.numLevelModifier.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Level modifier"
        '
        'numRenownPerTroop
        '
        Me.numRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroop.Location = New System.Drawing.Point(17, 224)
        Me.numRenownPerTroop.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroop.Name = "numRenownPerTroop"
        Me.numRenownPerTroop.Size = New System.Drawing.Size(63, 20)
        Me.numRenownPerTroop.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Renown per troop"
        '
        'numSizePerLeadership
        '
        Me.numSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadership.Location = New System.Drawing.Point(17, 250)
        Me.numSizePerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadership.Name = "numSizePerLeadership"
        Me.numSizePerLeadership.Size = New System.Drawing.Size(63, 20)
        Me.numSizePerLeadership.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Size per leadership"
        '
        'ucAILords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numSizePerLeadership)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numRenownPerTroop)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numLevelModifier)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numDivider)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBonusSizeForEachCastle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numBonusSizeForMarshall)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numBonusSizeForLeader)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBasePartySize)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucAILords"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForLeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForMarshall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForEachCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLevelModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBasePartySize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numBonusSizeForLeader As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numBonusSizeForMarshall As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numBonusSizeForEachCastle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numLevelModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numRenownPerTroop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numSizePerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class

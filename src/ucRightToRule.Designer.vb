<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRightToRule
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
        Me.numCompanionReturnsSpreadWord = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numCompanionReturnsWithLetter = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMakePeace = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numRecruitLord = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numResolveDisputeAborted = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numGetMarried = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.numCompanionReturnsSpreadWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCompanionReturnsWithLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRecruitLord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numResolveDisputeAborted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGetMarried, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Right to Rule gained from events."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numCompanionReturnsSpreadWord
        '
        Me.numCompanionReturnsSpreadWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompanionReturnsSpreadWord.Location = New System.Drawing.Point(17, 68)
        Me.numCompanionReturnsSpreadWord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompanionReturnsSpreadWord.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCompanionReturnsSpreadWord.Name = "numCompanionReturnsSpreadWord"
        Me.numCompanionReturnsSpreadWord.Size = New System.Drawing.Size(63, 20)
        Me.numCompanionReturnsSpreadWord.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Companion returns spread word"
        '
        'numCompanionReturnsWithLetter
        '
        Me.numCompanionReturnsWithLetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompanionReturnsWithLetter.Location = New System.Drawing.Point(17, 94)
        Me.numCompanionReturnsWithLetter.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompanionReturnsWithLetter.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCompanionReturnsWithLetter.Name = "numCompanionReturnsWithLetter"
        Me.numCompanionReturnsWithLetter.Size = New System.Drawing.Size(63, 20)
        Me.numCompanionReturnsWithLetter.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Companion returns with letter"
        '
        'numMakePeace
        '
        Me.numMakePeace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMakePeace.Location = New System.Drawing.Point(17, 120)
        Me.numMakePeace.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMakePeace.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMakePeace.Name = "numMakePeace"
        Me.numMakePeace.Size = New System.Drawing.Size(63, 20)
        Me.numMakePeace.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Make peace"
        '
        'numRecruitLord
        '
        Me.numRecruitLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRecruitLord.Location = New System.Drawing.Point(17, 146)
        Me.numRecruitLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRecruitLord.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numRecruitLord.Name = "numRecruitLord"
        Me.numRecruitLord.Size = New System.Drawing.Size(63, 20)
        Me.numRecruitLord.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Recruit lord"
        '
        'numResolveDisputeAborted
        '
        Me.numResolveDisputeAborted.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numResolveDisputeAborted.Location = New System.Drawing.Point(17, 172)
        Me.numResolveDisputeAborted.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numResolveDisputeAborted.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numResolveDisputeAborted.Name = "numResolveDisputeAborted"
        Me.numResolveDisputeAborted.Size = New System.Drawing.Size(63, 20)
        Me.numResolveDisputeAborted.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Resolve dispute aborted"
        '
        'numGetMarried
        '
        Me.numGetMarried.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGetMarried.Location = New System.Drawing.Point(17, 198)
        Me.numGetMarried.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGetMarried.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numGetMarried.Name = "numGetMarried"
        Me.numGetMarried.Size = New System.Drawing.Size(63, 20)
        Me.numGetMarried.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Get married"
        '
        'ucRightToRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numGetMarried)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numResolveDisputeAborted)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numRecruitLord)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numMakePeace)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numCompanionReturnsWithLetter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numCompanionReturnsSpreadWord)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucRightToRule"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCompanionReturnsSpreadWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCompanionReturnsWithLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRecruitLord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numResolveDisputeAborted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGetMarried, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numCompanionReturnsSpreadWord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCompanionReturnsWithLetter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMakePeace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numRecruitLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numResolveDisputeAborted As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numGetMarried As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class

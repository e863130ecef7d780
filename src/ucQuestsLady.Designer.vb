<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsLady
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
        Me.numDeliverMessageToPrisonerLord = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numDuelForLady = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numRescueLord = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.numDeliverMessageToPrisonerLord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelForLady, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLord, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Days before a lady offers the same quest again."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numDeliverMessageToPrisonerLord
        '
        Me.numDeliverMessageToPrisonerLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageToPrisonerLord.Location = New System.Drawing.Point(17, 68)
        Me.numDeliverMessageToPrisonerLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDeliverMessageToPrisonerLord.Name = "numDeliverMessageToPrisonerLord"
        Me.numDeliverMessageToPrisonerLord.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverMessageToPrisonerLord.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Deliver message to prisoner lord"
        '
        'numDuelForLady
        '
        Me.numDuelForLady.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelForLady.Location = New System.Drawing.Point(17, 94)
        Me.numDuelForLady.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDuelForLady.Name = "numDuelForLady"
        Me.numDuelForLady.Size = New System.Drawing.Size(63, 20)
        Me.numDuelForLady.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Duel for lady"
        '
        'numRescueLord
        '
        Me.numRescueLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLord.Location = New System.Drawing.Point(17, 120)
        Me.numRescueLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRescueLord.Name = "numRescueLord"
        Me.numRescueLord.Size = New System.Drawing.Size(63, 20)
        Me.numRescueLord.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Rescue lord"
        '
        'ucQuestsLady
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRescueLord)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDuelForLady)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numDeliverMessageToPrisonerLord)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucQuestsLady"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numDeliverMessageToPrisonerLord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelForLady, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageToPrisonerLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numDuelForLady As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numRescueLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class

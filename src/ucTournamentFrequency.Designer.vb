<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTournamentFrequency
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
        Me.numChanceOfGettingTournament = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numMaxDays = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMinDays = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numThresholdForAddingTournament = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numChanceOfGettingTournament, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThresholdForAddingTournament, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "How often towns hold tournaments."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numChanceOfGettingTournament
        '
        Me.numChanceOfGettingTournament.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numChanceOfGettingTournament.Location = New System.Drawing.Point(17, 68)
        Me.numChanceOfGettingTournament.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numChanceOfGettingTournament.Name = "numChanceOfGettingTournament"
        Me.numChanceOfGettingTournament.Size = New System.Drawing.Size(63, 20)
        Me.numChanceOfGettingTournament.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Chance of getting tournament"
        '
        'numMaxDays
        '
        Me.numMaxDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxDays.Location = New System.Drawing.Point(17, 94)
        Me.numMaxDays.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMaxDays.Name = "numMaxDays"
        Me.numMaxDays.Size = New System.Drawing.Size(63, 20)
        Me.numMaxDays.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Max days"
        '
        'numMinDays
        '
        Me.numMinDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinDays.Location = New System.Drawing.Point(17, 120)
        Me.numMinDays.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinDays.Name = "numMinDays"
        Me.numMinDays.Size = New System.Drawing.Size(63, 20)
        Me.numMinDays.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Min days"
        '
        'numThresholdForAddingTournament
        '
        Me.numThresholdForAddingTournament.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThresholdForAddingTournament.Location = New System.Drawing.Point(17, 146)
        Me.numThresholdForAddingTournament.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThresholdForAddingTournament.Name = "numThresholdForAddingTournament"
        Me.numThresholdForAddingTournament.Size = New System.Drawing.Size(63, 20)
        Me.numThresholdForAddingTournament.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Threshold for adding tournament"
        '
        'ucTournamentFrequency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numThresholdForAddingTournament)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numMinDays)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMaxDays)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numChanceOfGettingTournament)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucTournamentFrequency"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numChanceOfGettingTournament, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThresholdForAddingTournament, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numChanceOfGettingTournament As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numMaxDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMinDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numThresholdForAddingTournament As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class

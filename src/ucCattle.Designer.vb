<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCattle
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
        Me.chkCattleMoveSpeed = New System.Windows.Forms.CheckBox()
        Me.chkCattleMoveType = New System.Windows.Forms.CheckBox()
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
        Me.Label1.Text = "How cattle herds move on the world map."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCattleMoveSpeed
        '
        Me.chkCattleMoveSpeed.AutoSize = True
        Me.chkCattleMoveSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCattleMoveSpeed.Location = New System.Drawing.Point(17, 68)
        Me.chkCattleMoveSpeed.Name = "chkCattleMoveSpeed"
        Me.chkCattleMoveSpeed.Size = New System.Drawing.Size(400, 17)
        Me.chkCattleMoveSpeed.TabIndex = 1
        Me.chkCattleMoveSpeed.Text = "Cattle move speed"
        Me.chkCattleMoveSpeed.UseVisualStyleBackColor = True
        '
        'chkCattleMoveType
        '
        Me.chkCattleMoveType.AutoSize = True
        Me.chkCattleMoveType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCattleMoveType.Location = New System.Drawing.Point(17, 94)
        Me.chkCattleMoveType.Name = "chkCattleMoveType"
        Me.chkCattleMoveType.Size = New System.Drawing.Size(400, 17)
        Me.chkCattleMoveType.TabIndex = 2
        Me.chkCattleMoveType.Text = "Cattle move type"
        Me.chkCattleMoveType.UseVisualStyleBackColor = True
        '
        'ucCattle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.chkCattleMoveType)
        Me.Controls.Add(Me.chkCattleMoveSpeed)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucCattle"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkCattleMoveSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents chkCattleMoveType As System.Windows.Forms.CheckBox

End Class

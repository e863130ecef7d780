<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationLord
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numIncriminateCommanderReject = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numIncriminateCommanderAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numIncriminateCommanderFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numIncriminateCommanderSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numMeetSpySuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numMeetSpyAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numRaidCaravanSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numFollowSpyCaptureFacilitator = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numFollowSpyCaptureSpy = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numFollowSpyAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numFollowSpyCaptureNeither = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numFollowSpyCaptureBoth = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.numSerfsLetGo = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.numSerfsFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.numSerfsSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.numDealWithBanditsFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.numDealWithBanditsSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.numDealWithBanditsAccept = New System.Windows.Forms.NumericUpDown()
        CType(Me.numIncriminateCommanderReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateCommanderAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateCommanderFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateCommanderSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeetSpySuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeetSpyAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRaidCaravanSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFollowSpyCaptureFacilitator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFollowSpyCaptureSpy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFollowSpyAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFollowSpyCaptureNeither, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFollowSpyCaptureBoth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSerfsLetGo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSerfsFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSerfsSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDealWithBanditsFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDealWithBanditsSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDealWithBanditsAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(60, 263)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Reject quest (Default is -5)"
        '
        'numIncriminateCommanderReject
        '
        Me.numIncriminateCommanderReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateCommanderReject.Location = New System.Drawing.Point(13, 261)
        Me.numIncriminateCommanderReject.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numIncriminateCommanderReject.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numIncriminateCommanderReject.Name = "numIncriminateCommanderReject"
        Me.numIncriminateCommanderReject.Size = New System.Drawing.Size(41, 20)
        Me.numIncriminateCommanderReject.TabIndex = 44
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(60, 237)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Accept quest (Default is 2)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(10, 206)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(175, 17)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Incriminate commander"
        '
        'numIncriminateCommanderAccept
        '
        Me.numIncriminateCommanderAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateCommanderAccept.Location = New System.Drawing.Point(13, 235)
        Me.numIncriminateCommanderAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numIncriminateCommanderAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numIncriminateCommanderAccept.Name = "numIncriminateCommanderAccept"
        Me.numIncriminateCommanderAccept.Size = New System.Drawing.Size(41, 20)
        Me.numIncriminateCommanderAccept.TabIndex = 41
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(60, 315)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Failed (Default is -5)"
        '
        'numIncriminateCommanderFailed
        '
        Me.numIncriminateCommanderFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateCommanderFailed.Location = New System.Drawing.Point(13, 313)
        Me.numIncriminateCommanderFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numIncriminateCommanderFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numIncriminateCommanderFailed.Name = "numIncriminateCommanderFailed"
        Me.numIncriminateCommanderFailed.Size = New System.Drawing.Size(41, 20)
        Me.numIncriminateCommanderFailed.TabIndex = 48
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(60, 289)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(216, 13)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "Completed successfully (Default is 5)"
        '
        'numIncriminateCommanderSuccess
        '
        Me.numIncriminateCommanderSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateCommanderSuccess.Location = New System.Drawing.Point(13, 287)
        Me.numIncriminateCommanderSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numIncriminateCommanderSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numIncriminateCommanderSuccess.Name = "numIncriminateCommanderSuccess"
        Me.numIncriminateCommanderSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numIncriminateCommanderSuccess.TabIndex = 46
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(60, 180)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(216, 13)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Completed successfully (Default is 3)"
        '
        'numMeetSpySuccess
        '
        Me.numMeetSpySuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeetSpySuccess.Location = New System.Drawing.Point(13, 178)
        Me.numMeetSpySuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numMeetSpySuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numMeetSpySuccess.Name = "numMeetSpySuccess"
        Me.numMeetSpySuccess.Size = New System.Drawing.Size(41, 20)
        Me.numMeetSpySuccess.TabIndex = 53
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(60, 154)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(159, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Accept quest (Default is 1)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(10, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(181, 17)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Meet spy in enemy town"
        '
        'numMeetSpyAccept
        '
        Me.numMeetSpyAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeetSpyAccept.Location = New System.Drawing.Point(13, 152)
        Me.numMeetSpyAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numMeetSpyAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numMeetSpyAccept.Name = "numMeetSpyAccept"
        Me.numMeetSpyAccept.Size = New System.Drawing.Size(41, 20)
        Me.numMeetSpyAccept.TabIndex = 50
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(62, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(223, 13)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "Completed successfully (Default is 10)"
        '
        'numRaidCaravanSuccess
        '
        Me.numRaidCaravanSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRaidCaravanSuccess.Location = New System.Drawing.Point(15, 42)
        Me.numRaidCaravanSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numRaidCaravanSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numRaidCaravanSuccess.Name = "numRaidCaravanSuccess"
        Me.numRaidCaravanSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numRaidCaravanSuccess.TabIndex = 60
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(12, 13)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(191, 17)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "Raid caravan to start war"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(360, 122)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(201, 13)
        Me.Label17.TabIndex = 72
        Me.Label17.Text = "Capture handler only (Default is 1)"
        '
        'numFollowSpyCaptureFacilitator
        '
        Me.numFollowSpyCaptureFacilitator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFollowSpyCaptureFacilitator.Location = New System.Drawing.Point(313, 120)
        Me.numFollowSpyCaptureFacilitator.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFollowSpyCaptureFacilitator.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFollowSpyCaptureFacilitator.Name = "numFollowSpyCaptureFacilitator"
        Me.numFollowSpyCaptureFacilitator.Size = New System.Drawing.Size(41, 20)
        Me.numFollowSpyCaptureFacilitator.TabIndex = 71
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(360, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(182, 13)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Capture spy only (Default is -1)"
        '
        'numFollowSpyCaptureSpy
        '
        Me.numFollowSpyCaptureSpy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFollowSpyCaptureSpy.Location = New System.Drawing.Point(313, 94)
        Me.numFollowSpyCaptureSpy.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFollowSpyCaptureSpy.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFollowSpyCaptureSpy.Name = "numFollowSpyCaptureSpy"
        Me.numFollowSpyCaptureSpy.Size = New System.Drawing.Size(41, 20)
        Me.numFollowSpyCaptureSpy.TabIndex = 69
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(360, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 13)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Accept quest (Default is 1)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(310, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(175, 17)
        Me.Label23.TabIndex = 65
        Me.Label23.Text = "Follow and capture spy"
        '
        'numFollowSpyAccept
        '
        Me.numFollowSpyAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFollowSpyAccept.Location = New System.Drawing.Point(313, 42)
        Me.numFollowSpyAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFollowSpyAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFollowSpyAccept.Name = "numFollowSpyAccept"
        Me.numFollowSpyAccept.Size = New System.Drawing.Size(41, 20)
        Me.numFollowSpyAccept.TabIndex = 64
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(360, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(175, 13)
        Me.Label21.TabIndex = 74
        Me.Label21.Text = "Capture neither (Default is -2)"
        '
        'numFollowSpyCaptureNeither
        '
        Me.numFollowSpyCaptureNeither.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFollowSpyCaptureNeither.Location = New System.Drawing.Point(313, 146)
        Me.numFollowSpyCaptureNeither.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFollowSpyCaptureNeither.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFollowSpyCaptureNeither.Name = "numFollowSpyCaptureNeither"
        Me.numFollowSpyCaptureNeither.Size = New System.Drawing.Size(41, 20)
        Me.numFollowSpyCaptureNeither.TabIndex = 73
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(360, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(222, 13)
        Me.Label24.TabIndex = 76
        Me.Label24.Text = "Capture spy and handler (Default is 4)"
        '
        'numFollowSpyCaptureBoth
        '
        Me.numFollowSpyCaptureBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFollowSpyCaptureBoth.Location = New System.Drawing.Point(313, 68)
        Me.numFollowSpyCaptureBoth.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFollowSpyCaptureBoth.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFollowSpyCaptureBoth.Name = "numFollowSpyCaptureBoth"
        Me.numFollowSpyCaptureBoth.Size = New System.Drawing.Size(41, 20)
        Me.numFollowSpyCaptureBoth.TabIndex = 75
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(360, 259)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(162, 13)
        Me.Label25.TabIndex = 83
        Me.Label25.Text = "Let serfs go (Default is -10)"
        '
        'numSerfsLetGo
        '
        Me.numSerfsLetGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSerfsLetGo.Location = New System.Drawing.Point(313, 257)
        Me.numSerfsLetGo.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numSerfsLetGo.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numSerfsLetGo.Name = "numSerfsLetGo"
        Me.numSerfsLetGo.Size = New System.Drawing.Size(41, 20)
        Me.numSerfsLetGo.TabIndex = 82
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(360, 233)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(187, 13)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "Fail to bring back (Default is -1)"
        '
        'numSerfsFailed
        '
        Me.numSerfsFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSerfsFailed.Location = New System.Drawing.Point(313, 231)
        Me.numSerfsFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numSerfsFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numSerfsFailed.Name = "numSerfsFailed"
        Me.numSerfsFailed.Size = New System.Drawing.Size(41, 20)
        Me.numSerfsFailed.TabIndex = 80
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(360, 207)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(212, 13)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "All serfs brought back (Default is 2) "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(310, 176)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(126, 17)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Bring back serfs"
        '
        'numSerfsSuccess
        '
        Me.numSerfsSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSerfsSuccess.Location = New System.Drawing.Point(313, 205)
        Me.numSerfsSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numSerfsSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numSerfsSuccess.Name = "numSerfsSuccess"
        Me.numSerfsSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numSerfsSuccess.TabIndex = 77
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(60, 429)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(122, 13)
        Me.Label29.TabIndex = 90
        Me.Label29.Text = "Failed (Default is -5)"
        '
        'numDealWithBanditsFailed
        '
        Me.numDealWithBanditsFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDealWithBanditsFailed.Location = New System.Drawing.Point(13, 427)
        Me.numDealWithBanditsFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDealWithBanditsFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDealWithBanditsFailed.Name = "numDealWithBanditsFailed"
        Me.numDealWithBanditsFailed.Size = New System.Drawing.Size(41, 20)
        Me.numDealWithBanditsFailed.TabIndex = 89
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(60, 403)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(216, 13)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "Completed successfully (Default is 3)"
        '
        'numDealWithBanditsSuccess
        '
        Me.numDealWithBanditsSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDealWithBanditsSuccess.Location = New System.Drawing.Point(13, 401)
        Me.numDealWithBanditsSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDealWithBanditsSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDealWithBanditsSuccess.Name = "numDealWithBanditsSuccess"
        Me.numDealWithBanditsSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numDealWithBanditsSuccess.TabIndex = 87
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(60, 377)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(159, 13)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Accept quest (Default is 1)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(10, 346)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(202, 17)
        Me.Label32.TabIndex = 85
        Me.Label32.Text = "Deal with bandits in village"
        '
        'numDealWithBanditsAccept
        '
        Me.numDealWithBanditsAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDealWithBanditsAccept.Location = New System.Drawing.Point(13, 375)
        Me.numDealWithBanditsAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDealWithBanditsAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDealWithBanditsAccept.Name = "numDealWithBanditsAccept"
        Me.numDealWithBanditsAccept.Size = New System.Drawing.Size(41, 20)
        Me.numDealWithBanditsAccept.TabIndex = 84
        '
        'ucReputationLord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.numDealWithBanditsFailed)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.numDealWithBanditsSuccess)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.numDealWithBanditsAccept)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.numSerfsLetGo)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.numSerfsFailed)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.numSerfsSuccess)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numFollowSpyCaptureBoth)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numFollowSpyCaptureNeither)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numFollowSpyCaptureFacilitator)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numFollowSpyCaptureSpy)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numFollowSpyAccept)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numRaidCaravanSuccess)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numMeetSpySuccess)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numMeetSpyAccept)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numIncriminateCommanderFailed)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numIncriminateCommanderSuccess)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numIncriminateCommanderReject)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numIncriminateCommanderAccept)
        Me.Name = "ucReputationLord"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numIncriminateCommanderReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateCommanderAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateCommanderFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateCommanderSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeetSpySuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeetSpyAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRaidCaravanSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFollowSpyCaptureFacilitator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFollowSpyCaptureSpy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFollowSpyAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFollowSpyCaptureNeither, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFollowSpyCaptureBoth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSerfsLetGo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSerfsFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSerfsSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDealWithBanditsFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDealWithBanditsSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDealWithBanditsAccept, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateCommanderReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateCommanderAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateCommanderFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateCommanderSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numMeetSpySuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numMeetSpyAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numRaidCaravanSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numFollowSpyCaptureFacilitator As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numFollowSpyCaptureSpy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numFollowSpyAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numFollowSpyCaptureNeither As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numFollowSpyCaptureBoth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents numSerfsLetGo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents numSerfsFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents numSerfsSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents numDealWithBanditsFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents numDealWithBanditsSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents numDealWithBanditsAccept As System.Windows.Forms.NumericUpDown

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAmmo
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
        Me.numArenaArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numArenaArrows2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numBarbedArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numBodkinArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numDarts = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numHeavyThrowingAxes = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numJarids = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numJavelins = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numKhergitArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numLightThrowingAxes = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numPracticeArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numPracticeArrows2 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numPracticeBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numPracticeBolts2 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numPracticeDaggers = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numPracticeDaggers2 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numPracticeJavelins = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numSteelBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numThrowingAxes = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.numThrowingDaggers = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numThrowingKnives = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numThrowingSpears = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.numTutorialArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.numTutorialBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.numTutorialDaggers = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.numWarDarts = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.numCartridges = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        CType(Me.numArenaArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArenaArrows2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBarbedArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBodkinArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDarts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHeavyThrowingAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJarids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJavelins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKhergitArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLightThrowingAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeArrows2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeBolts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeDaggers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeDaggers2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeJavelins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteelBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingDaggers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingKnives, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingSpears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTutorialArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTutorialBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTutorialDaggers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWarDarts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCartridges, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "How many pieces of ammunition each quiver, bag or stack holds."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numArenaArrows
        '
        Me.numArenaArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArenaArrows.Location = New System.Drawing.Point(17, 68)
        Me.numArenaArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArenaArrows.Name = "numArenaArrows"
        Me.numArenaArrows.Size = New System.Drawing.Size(63, 20)
        Me.numArenaArrows.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Arena arrows"
        '
        'numArenaArrows2
        '
        Me.numArenaArrows2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArenaArrows2.Location = New System.Drawing.Point(17, 94)
        Me.numArenaArrows2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArenaArrows2.Name = "numArenaArrows2"
        Me.numArenaArrows2.Size = New System.Drawing.Size(63, 20)
        Me.numArenaArrows2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Arena arrows 2"
        '
        'numArrows
        '
        Me.numArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArrows.Location = New System.Drawing.Point(17, 120)
        Me.numArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArrows.Name = "numArrows"
        Me.numArrows.Size = New System.Drawing.Size(63, 20)
        Me.numArrows.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Arrows"
        '
        'numBarbedArrows
        '
        Me.numBarbedArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBarbedArrows.Location = New System.Drawing.Point(17, 146)
        Me.numBarbedArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBarbedArrows.Name = "numBarbedArrows"
        Me.numBarbedArrows.Size = New System.Drawing.Size(63, 20)
        Me.numBarbedArrows.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Barbed arrows"
        '
        'numBodkinArrows
        '
        Me.numBodkinArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBodkinArrows.Location = New System.Drawing.Point(17, 172)
        Me.numBodkinArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBodkinArrows.Name = "numBodkinArrows"
        Me.numBodkinArrows.Size = New System.Drawing.Size(63, 20)
        Me.numBodkinArrows.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Bodkin arrows"
        '
        'numBolts
        '
        Me.numBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBolts.Location = New System.Drawing.Point(17, 198)
        Me.numBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBolts.Name = "numBolts"
        Me.numBolts.Size = New System.Drawing.Size(63, 20)
        Me.numBolts.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(86, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Bolts"
        '
        'numDarts
        '
        Me.numDarts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDarts.Location = New System.Drawing.Point(17, 224)
        Me.numDarts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDarts.Name = "numDarts"
        Me.numDarts.Size = New System.Drawing.Size(63, 20)
        Me.numDarts.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(86, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Darts"
        '
        'numHeavyThrowingAxes
        '
        Me.numHeavyThrowingAxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHeavyThrowingAxes.Location = New System.Drawing.Point(17, 250)
        Me.numHeavyThrowingAxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHeavyThrowingAxes.Name = "numHeavyThrowingAxes"
        Me.numHeavyThrowingAxes.Size = New System.Drawing.Size(63, 20)
        Me.numHeavyThrowingAxes.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Heavy throwing axes"
        '
        'numJarids
        '
        Me.numJarids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJarids.Location = New System.Drawing.Point(17, 276)
        Me.numJarids.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numJarids.Name = "numJarids"
        Me.numJarids.Size = New System.Drawing.Size(63, 20)
        Me.numJarids.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Jarids"
        '
        'numJavelins
        '
        Me.numJavelins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJavelins.Location = New System.Drawing.Point(17, 302)
        Me.numJavelins.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numJavelins.Name = "numJavelins"
        Me.numJavelins.Size = New System.Drawing.Size(63, 20)
        Me.numJavelins.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(86, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Javelins"
        '
        'numKhergitArrows
        '
        Me.numKhergitArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKhergitArrows.Location = New System.Drawing.Point(17, 328)
        Me.numKhergitArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numKhergitArrows.Name = "numKhergitArrows"
        Me.numKhergitArrows.Size = New System.Drawing.Size(63, 20)
        Me.numKhergitArrows.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(86, 330)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Khergit arrows"
        '
        'numLightThrowingAxes
        '
        Me.numLightThrowingAxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLightThrowingAxes.Location = New System.Drawing.Point(17, 354)
        Me.numLightThrowingAxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLightThrowingAxes.Name = "numLightThrowingAxes"
        Me.numLightThrowingAxes.Size = New System.Drawing.Size(63, 20)
        Me.numLightThrowingAxes.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(86, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Light throwing axes"
        '
        'numPracticeArrows
        '
        Me.numPracticeArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeArrows.Location = New System.Drawing.Point(17, 380)
        Me.numPracticeArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeArrows.Name = "numPracticeArrows"
        Me.numPracticeArrows.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeArrows.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(86, 382)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Practice arrows"
        '
        'numPracticeArrows2
        '
        Me.numPracticeArrows2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeArrows2.Location = New System.Drawing.Point(17, 406)
        Me.numPracticeArrows2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeArrows2.Name = "numPracticeArrows2"
        Me.numPracticeArrows2.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeArrows2.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(86, 408)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Practice arrows 2"
        '
        'numPracticeBolts
        '
        Me.numPracticeBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeBolts.Location = New System.Drawing.Point(17, 432)
        Me.numPracticeBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeBolts.Name = "numPracticeBolts"
        Me.numPracticeBolts.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeBolts.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(86, 434)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Practice bolts"
        '
        'numPracticeBolts2
        '
        Me.numPracticeBolts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeBolts2.Location = New System.Drawing.Point(312, 68)
        Me.numPracticeBolts2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeBolts2.Name = "numPracticeBolts2"
        Me.numPracticeBolts2.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeBolts2.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(381, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Practice bolts 2"
        '
        'numPracticeDaggers
        '
        Me.numPracticeDaggers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeDaggers.Location = New System.Drawing.Point(312, 94)
        Me.numPracticeDaggers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeDaggers.Name = "numPracticeDaggers"
        Me.numPracticeDaggers.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeDaggers.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(381, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Practice daggers"
        '
        'numPracticeDaggers2
        '
        Me.numPracticeDaggers2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeDaggers2.Location = New System.Drawing.Point(312, 120)
        Me.numPracticeDaggers2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeDaggers2.Name = "numPracticeDaggers2"
        Me.numPracticeDaggers2.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeDaggers2.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.AutoSize = False
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(381, 122)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(220, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Practice daggers 2"
        '
        'numPracticeJavelins
        '
        Me.numPracticeJavelins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeJavelins.Location = New System.Drawing.Point(312, 146)
        Me.numPracticeJavelins.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeJavelins.Name = "numPracticeJavelins"
        Me.numPracticeJavelins.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeJavelins.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.AutoSize = False
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(381, 148)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(220, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Practice javelins"
        '
        'numSteelBolts
        '
        Me.numSteelBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteelBolts.Location = New System.Drawing.Point(312, 172)
        Me.numSteelBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteelBolts.Name = "numSteelBolts"
        Me.numSteelBolts.Size = New System.Drawing.Size(63, 20)
        Me.numSteelBolts.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.AutoSize = False
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(381, 174)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(220, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Steel bolts"
        '
        'numThrowingAxes
        '
        Me.numThrowingAxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingAxes.Location = New System.Drawing.Point(312, 198)
        Me.numThrowingAxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingAxes.Name = "numThrowingAxes"
        Me.numThrowingAxes.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingAxes.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.AutoSize = False
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(381, 200)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(220, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Throwing axes"
        '
        'numThrowingDaggers
        '
        Me.numThrowingDaggers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingDaggers.Location = New System.Drawing.Point(312, 224)
        Me.numThrowingDaggers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingDaggers.Name = "numThrowingDaggers"
        Me.numThrowingDaggers.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingDaggers.TabIndex = 43
        '
        'Label23
        '
        Me.Label23.AutoSize = False
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(381, 226)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(220, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Throwing daggers"
        '
        'numThrowingKnives
        '
        Me.numThrowingKnives.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingKnives.Location = New System.Drawing.Point(312, 250)
        Me.numThrowingKnives.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingKnives.Name = "numThrowingKnives"
        Me.numThrowingKnives.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingKnives.TabIndex = 45
        '
        'Label24
        '
        Me.Label24.AutoSize = False
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(381, 252)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(220, 13)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Throwing knives"
        '
        'numThrowingSpears
        '
        Me.numThrowingSpears.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingSpears.Location = New System.Drawing.Point(312, 276)
        Me.numThrowingSpears.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingSpears.Name = "numThrowingSpears"
        Me.numThrowingSpears.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingSpears.TabIndex = 47
        '
        'Label25
        '
        Me.Label25.AutoSize = False
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(381, 278)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(220, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Throwing spears"
        '
        'numTutorialArrows
        '
        Me.numTutorialArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTutorialArrows.Location = New System.Drawing.Point(312, 302)
        Me.numTutorialArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTutorialArrows.Name = "numTutorialArrows"
        Me.numTutorialArrows.Size = New System.Drawing.Size(63, 20)
        Me.numTutorialArrows.TabIndex = 49
        '
        'Label26
        '
        Me.Label26.AutoSize = False
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(381, 304)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(220, 13)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Tutorial arrows"
        '
        'numTutorialBolts
        '
        Me.numTutorialBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTutorialBolts.Location = New System.Drawing.Point(312, 328)
        Me.numTutorialBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTutorialBolts.Name = "numTutorialBolts"
        Me.numTutorialBolts.Size = New System.Drawing.Size(63, 20)
        Me.numTutorialBolts.TabIndex = 51
        '
        'Label27
        '
        Me.Label27.AutoSize = False
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(381, 330)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(220, 13)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Tutorial bolts"
        '
        'numTutorialDaggers
        '
        Me.numTutorialDaggers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTutorialDaggers.Location = New System.Drawing.Point(312, 354)
        Me.numTutorialDaggers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTutorialDaggers.Name = "numTutorialDaggers"
        Me.numTutorialDaggers.Size = New System.Drawing.Size(63, 20)
        Me.numTutorialDaggers.TabIndex = 53
        '
        'Label28
        '
        Me.Label28.AutoSize = False
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(381, 356)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(220, 13)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "Tutorial daggers"
        '
        'numWarDarts
        '
        Me.numWarDarts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWarDarts.Location = New System.Drawing.Point(312, 380)
        Me.numWarDarts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWarDarts.Name = "numWarDarts"
        Me.numWarDarts.Size = New System.Drawing.Size(63, 20)
        Me.numWarDarts.TabIndex = 55
        '
        'Label29
        '
        Me.Label29.AutoSize = False
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(381, 382)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(220, 13)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "War darts"
        '
        'numCartridges
        '
        Me.numCartridges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCartridges.Location = New System.Drawing.Point(312, 406)
        Me.numCartridges.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCartridges.Name = "numCartridges"
        Me.numCartridges.Size = New System.Drawing.Size(63, 20)
        Me.numCartridges.TabIndex = 57
        '
        'Label30
        '
        Me.Label30.AutoSize = False
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(381, 408)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(220, 13)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "Cartridges"
        '
        'ucAmmo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.numCartridges)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.numWarDarts)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.numTutorialDaggers)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.numTutorialBolts)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.numTutorialArrows)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.numThrowingSpears)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numThrowingKnives)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numThrowingDaggers)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.numThrowingAxes)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numSteelBolts)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numPracticeJavelins)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numPracticeDaggers2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numPracticeDaggers)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numPracticeBolts2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numPracticeBolts)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numPracticeArrows2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numPracticeArrows)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numLightThrowingAxes)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numKhergitArrows)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numJavelins)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numJarids)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numHeavyThrowingAxes)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numDarts)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numBolts)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numBodkinArrows)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBarbedArrows)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numArrows)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numArenaArrows2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numArenaArrows)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucAmmo"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numArenaArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArenaArrows2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBarbedArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBodkinArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDarts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHeavyThrowingAxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJarids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJavelins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKhergitArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLightThrowingAxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeArrows2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeBolts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeDaggers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeDaggers2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeJavelins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteelBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingAxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingDaggers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingKnives, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingSpears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTutorialArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTutorialBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTutorialDaggers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWarDarts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCartridges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numArenaArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numArenaArrows2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numBarbedArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBodkinArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numDarts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numHeavyThrowingAxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numJarids As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numJavelins As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numKhergitArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numLightThrowingAxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numPracticeArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numPracticeArrows2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numPracticeBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numPracticeBolts2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numPracticeDaggers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numPracticeDaggers2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numPracticeJavelins As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numSteelBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numThrowingAxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numThrowingDaggers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numThrowingKnives As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numThrowingSpears As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents numTutorialArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents numTutorialBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents numTutorialDaggers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents numWarDarts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents numCartridges As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label

End Class

Partial Class FormSimu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle406 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle407 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle408 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AlleleFrequencyUpdateRadioButton2 = New System.Windows.Forms.RadioButton
        Me.AlleleFrequencyUpdateRadioButton1 = New System.Windows.Forms.RadioButton
        Me.NumRunNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.NumRunLabel = New System.Windows.Forms.Label
        Me.RandomNumberSeed = New System.Windows.Forms.NumericUpDown
        Me.SeedLabel = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SibshipComplexityPriorRadioButton = New System.Windows.Forms.RadioButton
        Me.WithoutSibshipPriorRadioButton = New System.Windows.Forms.RadioButton
        Me.MaternalSibshipLabel = New System.Windows.Forms.Label
        Me.MaternalSibshipSizeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.PaternalSibshipLabel = New System.Windows.Forms.Label
        Me.PaternalSibshipSizeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.SibshipSizePriorRadioButton = New System.Windows.Forms.RadioButton
        Me.FemaleMatingSystem = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.MalePolygamy = New System.Windows.Forms.RadioButton
        Me.MaleMonogamy = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.FemalePolygamy = New System.Windows.Forms.RadioButton
        Me.FemaleMonogamy = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.ProjectNote = New System.Windows.Forms.RichTextBox
        Me.LengthOfRun = New System.Windows.Forms.GroupBox
        Me.VeryLongRun = New System.Windows.Forms.RadioButton
        Me.LongRun = New System.Windows.Forms.RadioButton
        Me.MediumRun = New System.Windows.Forms.RadioButton
        Me.ShortRun = New System.Windows.Forms.RadioButton
        Me.RunLength = New System.Windows.Forms.Label
        Me.MaleMatingSystem = New System.Windows.Forms.GroupBox
        Me.RadioButtonOutbreeding = New System.Windows.Forms.RadioButton
        Me.RadioButtonInbreeding = New System.Windows.Forms.RadioButton
        Me.SpeciesPloidy = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Monoecious = New System.Windows.Forms.RadioButton
        Me.Dioecious = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.HaploDiploid = New System.Windows.Forms.RadioButton
        Me.Diploid = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LoadKnownDadMum = New System.Windows.Forms.RadioButton
        Me.LoadMatingStruct = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ComboBoxScale = New System.Windows.Forms.ComboBox
        Me.ComboBoxClone = New System.Windows.Forms.ComboBox
        Me.NumericUpDownReplicate = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label28 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.LoadMarkerTypes = New System.Windows.Forms.Button
        Me.DataGridView6 = New System.Windows.Forms.DataGridView
        Me.DataGridView5 = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label29 = New System.Windows.Forms.Label
        Me.DataGridView7 = New System.Windows.Forms.DataGridView
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumRunNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RandomNumberSeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FemaleMatingSystem.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.LengthOfRun.SuspendLayout()
        Me.MaleMatingSystem.SuspendLayout()
        Me.SpeciesPloidy.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDownReplicate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.RadioButton12)
        Me.GroupBox4.Controls.Add(Me.RadioButton11)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(304, 201)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Likelihood Precision"
        'RadioButton12
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(30, 25)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton12.TabIndex = 16
        Me.RadioButton12.Text = "Very high"
        Me.RadioButton12.UseVisualStyleBackColor = True
        'RadioButton11
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(30, 107)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(65, 24)
        Me.RadioButton11.TabIndex = 16
        Me.RadioButton11.Text = "Low"
        Me.RadioButton11.UseVisualStyleBackColor = True
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(30, 80)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(93, 24)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Medium"
        Me.RadioButton1.UseVisualStyleBackColor = True
        'RadioButton6
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(30, 52)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(69, 24)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.Text = "High"
        Me.RadioButton6.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.AlleleFrequencyUpdateRadioButton2)
        Me.GroupBox2.Controls.Add(Me.AlleleFrequencyUpdateRadioButton1)
        Me.GroupBox2.Controls.Add(Me.NumRunNumericUpDown)
        Me.GroupBox2.Controls.Add(Me.NumRunLabel)
        Me.GroupBox2.Controls.Add(Me.RandomNumberSeed)
        Me.GroupBox2.Controls.Add(Me.SeedLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(554, 201)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 133)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Run Specifications"
        'AlleleFrequencyUpdateRadioButton2
        Me.AlleleFrequencyUpdateRadioButton2.AutoSize = True
        Me.AlleleFrequencyUpdateRadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlleleFrequencyUpdateRadioButton2.Location = New System.Drawing.Point(7, 46)
        Me.AlleleFrequencyUpdateRadioButton2.Name = "AlleleFrequencyUpdateRadioButton2"
        Me.AlleleFrequencyUpdateRadioButton2.Size = New System.Drawing.Size(261, 24)
        Me.AlleleFrequencyUpdateRadioButton2.TabIndex = 17
        Me.AlleleFrequencyUpdateRadioButton2.TabStop = True
        Me.AlleleFrequencyUpdateRadioButton2.Text = "Do not update allele frequency"
        Me.AlleleFrequencyUpdateRadioButton2.UseVisualStyleBackColor = True
        'AlleleFrequencyUpdateRadioButton1
        Me.AlleleFrequencyUpdateRadioButton1.AutoSize = True
        Me.AlleleFrequencyUpdateRadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlleleFrequencyUpdateRadioButton1.Location = New System.Drawing.Point(7, 24)
        Me.AlleleFrequencyUpdateRadioButton1.Name = "AlleleFrequencyUpdateRadioButton1"
        Me.AlleleFrequencyUpdateRadioButton1.Size = New System.Drawing.Size(209, 24)
        Me.AlleleFrequencyUpdateRadioButton1.TabIndex = 16
        Me.AlleleFrequencyUpdateRadioButton1.TabStop = True
        Me.AlleleFrequencyUpdateRadioButton1.Text = "Update allele frequency"
        Me.AlleleFrequencyUpdateRadioButton1.UseVisualStyleBackColor = True
        'NumRunNumericUpDown
        Me.NumRunNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumRunNumericUpDown.Location = New System.Drawing.Point(6, 79)
        Me.NumRunNumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumRunNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumRunNumericUpDown.Name = "NumRunNumericUpDown"
        Me.NumRunNumericUpDown.Size = New System.Drawing.Size(60, 23)
        Me.NumRunNumericUpDown.TabIndex = 14
        Me.NumRunNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumRunLabel
        Me.NumRunLabel.AutoSize = True
        Me.NumRunLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumRunLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumRunLabel.Location = New System.Drawing.Point(67, 82)
        Me.NumRunLabel.Name = "NumRunLabel"
        Me.NumRunLabel.Size = New System.Drawing.Size(122, 20)
        Me.NumRunLabel.TabIndex = 15
        Me.NumRunLabel.Text = "Number of Run"
        'RandomNumberSeed
        Me.RandomNumberSeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomNumberSeed.Location = New System.Drawing.Point(6, 109)
        Me.RandomNumberSeed.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.RandomNumberSeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RandomNumberSeed.Name = "RandomNumberSeed"
        Me.RandomNumberSeed.Size = New System.Drawing.Size(60, 23)
        Me.RandomNumberSeed.TabIndex = 8
        Me.RandomNumberSeed.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        'SeedLabel
        Me.SeedLabel.AutoSize = True
        Me.SeedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeedLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SeedLabel.Location = New System.Drawing.Point(67, 111)
        Me.SeedLabel.Name = "SeedLabel"
        Me.SeedLabel.Size = New System.Drawing.Size(178, 20)
        Me.SeedLabel.TabIndex = 9
        Me.SeedLabel.Text = "Random Number Seed"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.SibshipComplexityPriorRadioButton)
        Me.GroupBox1.Controls.Add(Me.WithoutSibshipPriorRadioButton)
        Me.GroupBox1.Controls.Add(Me.MaternalSibshipLabel)
        Me.GroupBox1.Controls.Add(Me.MaternalSibshipSizeNumericUpDown)
        Me.GroupBox1.Controls.Add(Me.PaternalSibshipLabel)
        Me.GroupBox1.Controls.Add(Me.PaternalSibshipSizeNumericUpDown)
        Me.GroupBox1.Controls.Add(Me.SibshipSizePriorRadioButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(809, 201)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(177, 144)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sibship Prior"
        'SibshipComplexityPriorRadioButton
        Me.SibshipComplexityPriorRadioButton.AutoSize = True
        Me.SibshipComplexityPriorRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SibshipComplexityPriorRadioButton.Location = New System.Drawing.Point(13, 26)
        Me.SibshipComplexityPriorRadioButton.Name = "SibshipComplexityPriorRadioButton"
        Me.SibshipComplexityPriorRadioButton.Size = New System.Drawing.Size(157, 24)
        Me.SibshipComplexityPriorRadioButton.TabIndex = 16
        Me.SibshipComplexityPriorRadioButton.TabStop = True
        Me.SibshipComplexityPriorRadioButton.Text = "Complexity Prior"
        Me.SibshipComplexityPriorRadioButton.UseVisualStyleBackColor = True
        'WithoutSibshipPriorRadioButton
        Me.WithoutSibshipPriorRadioButton.AutoSize = True
        Me.WithoutSibshipPriorRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WithoutSibshipPriorRadioButton.Location = New System.Drawing.Point(12, 71)
        Me.WithoutSibshipPriorRadioButton.Name = "WithoutSibshipPriorRadioButton"
        Me.WithoutSibshipPriorRadioButton.Size = New System.Drawing.Size(96, 24)
        Me.WithoutSibshipPriorRadioButton.TabIndex = 14
        Me.WithoutSibshipPriorRadioButton.TabStop = True
        Me.WithoutSibshipPriorRadioButton.Text = "No Prior"
        Me.WithoutSibshipPriorRadioButton.UseVisualStyleBackColor = True
        'MaternalSibshipLabel
        Me.MaternalSibshipLabel.AutoSize = True
        Me.MaternalSibshipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaternalSibshipLabel.ForeColor = System.Drawing.SystemColors.InfoText
        Me.MaternalSibshipLabel.Location = New System.Drawing.Point(90, 115)
        Me.MaternalSibshipLabel.Name = "MaternalSibshipLabel"
        Me.MaternalSibshipLabel.Size = New System.Drawing.Size(102, 40)
        Me.MaternalSibshipLabel.TabIndex = 15
        Me.MaternalSibshipLabel.Text = "Maternal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sibship Size"
        'MaternalSibshipSizeNumericUpDown
        Me.MaternalSibshipSizeNumericUpDown.DecimalPlaces = 1
        Me.MaternalSibshipSizeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaternalSibshipSizeNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.MaternalSibshipSizeNumericUpDown.Location = New System.Drawing.Point(12, 119)
        Me.MaternalSibshipSizeNumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.MaternalSibshipSizeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MaternalSibshipSizeNumericUpDown.Name = "MaternalSibshipSizeNumericUpDown"
        Me.MaternalSibshipSizeNumericUpDown.Size = New System.Drawing.Size(70, 26)
        Me.MaternalSibshipSizeNumericUpDown.TabIndex = 14
        Me.MaternalSibshipSizeNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'PaternalSibshipLabel
        Me.PaternalSibshipLabel.AutoSize = True
        Me.PaternalSibshipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaternalSibshipLabel.ForeColor = System.Drawing.SystemColors.InfoText
        Me.PaternalSibshipLabel.Location = New System.Drawing.Point(91, 87)
        Me.PaternalSibshipLabel.Name = "PaternalSibshipLabel"
        Me.PaternalSibshipLabel.Size = New System.Drawing.Size(102, 40)
        Me.PaternalSibshipLabel.TabIndex = 11
        Me.PaternalSibshipLabel.Text = "Paternal " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sibship Size"
        'PaternalSibshipSizeNumericUpDown
        Me.PaternalSibshipSizeNumericUpDown.DecimalPlaces = 1
        Me.PaternalSibshipSizeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaternalSibshipSizeNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.PaternalSibshipSizeNumericUpDown.Location = New System.Drawing.Point(12, 92)
        Me.PaternalSibshipSizeNumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.PaternalSibshipSizeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PaternalSibshipSizeNumericUpDown.Name = "PaternalSibshipSizeNumericUpDown"
        Me.PaternalSibshipSizeNumericUpDown.Size = New System.Drawing.Size(70, 26)
        Me.PaternalSibshipSizeNumericUpDown.TabIndex = 11
        Me.PaternalSibshipSizeNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'SibshipSizePriorRadioButton
        Me.SibshipSizePriorRadioButton.AutoSize = True
        Me.SibshipSizePriorRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SibshipSizePriorRadioButton.Location = New System.Drawing.Point(12, 49)
        Me.SibshipSizePriorRadioButton.Name = "SibshipSizePriorRadioButton"
        Me.SibshipSizePriorRadioButton.Size = New System.Drawing.Size(108, 24)
        Me.SibshipSizePriorRadioButton.TabIndex = 1
        Me.SibshipSizePriorRadioButton.TabStop = True
        Me.SibshipSizePriorRadioButton.Text = "Size Prior"
        Me.SibshipSizePriorRadioButton.UseVisualStyleBackColor = True
        'FemaleMatingSystem
        Me.FemaleMatingSystem.Controls.Add(Me.Panel5)
        Me.FemaleMatingSystem.Controls.Add(Me.Panel4)
        Me.FemaleMatingSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemaleMatingSystem.Location = New System.Drawing.Point(48, 41)
        Me.FemaleMatingSystem.Name = "FemaleMatingSystem"
        Me.FemaleMatingSystem.Size = New System.Drawing.Size(162, 114)
        Me.FemaleMatingSystem.TabIndex = 3
        Me.FemaleMatingSystem.TabStop = False
        Me.FemaleMatingSystem.Text = "Mating System - I"
        'Panel5
        Me.Panel5.Controls.Add(Me.MalePolygamy)
        Me.Panel5.Controls.Add(Me.MaleMonogamy)
        Me.Panel5.Location = New System.Drawing.Point(6, 64)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(128, 49)
        Me.Panel5.TabIndex = 17
        'MalePolygamy
        Me.MalePolygamy.AutoSize = True
        Me.MalePolygamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MalePolygamy.Location = New System.Drawing.Point(7, 26)
        Me.MalePolygamy.Name = "MalePolygamy"
        Me.MalePolygamy.Size = New System.Drawing.Size(147, 24)
        Me.MalePolygamy.TabIndex = 1
        Me.MalePolygamy.TabStop = True
        Me.MalePolygamy.Text = "Male Polygamy"
        Me.MalePolygamy.UseVisualStyleBackColor = True
        'MaleMonogamy
        Me.MaleMonogamy.AutoSize = True
        Me.MaleMonogamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaleMonogamy.Location = New System.Drawing.Point(7, 5)
        Me.MaleMonogamy.Name = "MaleMonogamy"
        Me.MaleMonogamy.Size = New System.Drawing.Size(156, 24)
        Me.MaleMonogamy.TabIndex = 2
        Me.MaleMonogamy.TabStop = True
        Me.MaleMonogamy.Text = "Male Monogamy"
        Me.MaleMonogamy.UseVisualStyleBackColor = True
        'Panel4
        Me.Panel4.Controls.Add(Me.FemalePolygamy)
        Me.Panel4.Controls.Add(Me.FemaleMonogamy)
        Me.Panel4.Location = New System.Drawing.Point(6, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(128, 47)
        Me.Panel4.TabIndex = 16
        'FemalePolygamy
        Me.FemalePolygamy.AutoSize = True
        Me.FemalePolygamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemalePolygamy.Location = New System.Drawing.Point(7, 24)
        Me.FemalePolygamy.Name = "FemalePolygamy"
        Me.FemalePolygamy.Size = New System.Drawing.Size(166, 24)
        Me.FemalePolygamy.TabIndex = 1
        Me.FemalePolygamy.TabStop = True
        Me.FemalePolygamy.Text = "Female Polygamy"
        Me.FemalePolygamy.UseVisualStyleBackColor = True
        'FemaleMonogamy
        Me.FemaleMonogamy.AutoSize = True
        Me.FemaleMonogamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemaleMonogamy.Location = New System.Drawing.Point(7, 3)
        Me.FemaleMonogamy.Name = "FemaleMonogamy"
        Me.FemaleMonogamy.Size = New System.Drawing.Size(175, 24)
        Me.FemaleMonogamy.TabIndex = 2
        Me.FemaleMonogamy.TabStop = True
        Me.FemaleMonogamy.Text = "Female Monogamy"
        Me.FemaleMonogamy.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(48, 201)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(164, 136)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Analysis Method"
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(23, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(194, 24)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "Pair-Likelihood Score"
        Me.RadioButton2.UseVisualStyleBackColor = True
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(23, 46)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(142, 24)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Full-Likelihood"
        Me.RadioButton3.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(0, 383)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 18)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Note for the Project"
        'ProjectNote
        Me.ProjectNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ProjectNote.BackColor = System.Drawing.Color.Azure
        Me.ProjectNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProjectNote.Location = New System.Drawing.Point(-2, 404)
        Me.ProjectNote.Name = "ProjectNote"
        Me.ProjectNote.Size = New System.Drawing.Size(1037, 171)
        Me.ProjectNote.TabIndex = 11
        Me.ProjectNote.Text = ""
        'LengthOfRun
        Me.LengthOfRun.Controls.Add(Me.VeryLongRun)
        Me.LengthOfRun.Controls.Add(Me.LongRun)
        Me.LengthOfRun.Controls.Add(Me.MediumRun)
        Me.LengthOfRun.Controls.Add(Me.ShortRun)
        Me.LengthOfRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthOfRun.Location = New System.Drawing.Point(809, 41)
        Me.LengthOfRun.Name = "LengthOfRun"
        Me.LengthOfRun.Size = New System.Drawing.Size(177, 114)
        Me.LengthOfRun.TabIndex = 6
        Me.LengthOfRun.TabStop = False
        Me.LengthOfRun.Text = "Length of Run"
        'VeryLongRun
        Me.VeryLongRun.AutoSize = True
        Me.VeryLongRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VeryLongRun.Location = New System.Drawing.Point(21, 95)
        Me.VeryLongRun.Name = "VeryLongRun"
        Me.VeryLongRun.Size = New System.Drawing.Size(110, 24)
        Me.VeryLongRun.TabIndex = 16
        Me.VeryLongRun.TabStop = True
        Me.VeryLongRun.Text = "Very Long"
        Me.VeryLongRun.UseVisualStyleBackColor = True
        'LongRun
        Me.LongRun.AutoSize = True
        Me.LongRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongRun.Location = New System.Drawing.Point(21, 72)
        Me.LongRun.Name = "LongRun"
        Me.LongRun.Size = New System.Drawing.Size(71, 24)
        Me.LongRun.TabIndex = 7
        Me.LongRun.TabStop = True
        Me.LongRun.Text = "Long"
        Me.LongRun.UseVisualStyleBackColor = True
        'MediumRun
        Me.MediumRun.AutoSize = True
        Me.MediumRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MediumRun.Location = New System.Drawing.Point(21, 49)
        Me.MediumRun.Name = "MediumRun"
        Me.MediumRun.Size = New System.Drawing.Size(93, 24)
        Me.MediumRun.TabIndex = 2
        Me.MediumRun.TabStop = True
        Me.MediumRun.Text = "Medium"
        Me.MediumRun.UseVisualStyleBackColor = True
        'ShortRun
        Me.ShortRun.AutoSize = True
        Me.ShortRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortRun.Location = New System.Drawing.Point(21, 26)
        Me.ShortRun.Name = "ShortRun"
        Me.ShortRun.Size = New System.Drawing.Size(74, 24)
        Me.ShortRun.TabIndex = 1
        Me.ShortRun.TabStop = True
        Me.ShortRun.Text = "Short"
        Me.ShortRun.UseVisualStyleBackColor = True
        'RunLength
        Me.RunLength.AutoSize = True
        Me.RunLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLength.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.RunLength.Location = New System.Drawing.Point(29, 275)
        Me.RunLength.Name = "RunLength"
        Me.RunLength.Size = New System.Drawing.Size(0, 20)
        Me.RunLength.TabIndex = 5
        'MaleMatingSystem
        Me.MaleMatingSystem.Controls.Add(Me.RadioButtonOutbreeding)
        Me.MaleMatingSystem.Controls.Add(Me.RadioButtonInbreeding)
        Me.MaleMatingSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaleMatingSystem.Location = New System.Drawing.Point(304, 41)
        Me.MaleMatingSystem.Name = "MaleMatingSystem"
        Me.MaleMatingSystem.Size = New System.Drawing.Size(164, 114)
        Me.MaleMatingSystem.TabIndex = 2
        Me.MaleMatingSystem.TabStop = False
        Me.MaleMatingSystem.Text = "Mating System - II"
        'RadioButtonOutbreeding
        Me.RadioButtonOutbreeding.AutoSize = True
        Me.RadioButtonOutbreeding.Checked = True
        Me.RadioButtonOutbreeding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonOutbreeding.Location = New System.Drawing.Point(17, 36)
        Me.RadioButtonOutbreeding.Name = "RadioButtonOutbreeding"
        Me.RadioButtonOutbreeding.Size = New System.Drawing.Size(173, 24)
        Me.RadioButtonOutbreeding.TabIndex = 16
        Me.RadioButtonOutbreeding.TabStop = True
        Me.RadioButtonOutbreeding.Text = "Without Inbreeding"
        Me.RadioButtonOutbreeding.UseVisualStyleBackColor = True
        'RadioButtonInbreeding
        Me.RadioButtonInbreeding.AutoSize = True
        Me.RadioButtonInbreeding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonInbreeding.Location = New System.Drawing.Point(17, 70)
        Me.RadioButtonInbreeding.Name = "RadioButtonInbreeding"
        Me.RadioButtonInbreeding.Size = New System.Drawing.Size(150, 24)
        Me.RadioButtonInbreeding.TabIndex = 0
        Me.RadioButtonInbreeding.Text = "With Inbreeding"
        Me.RadioButtonInbreeding.UseVisualStyleBackColor = True
        'SpeciesPloidy
        Me.SpeciesPloidy.Controls.Add(Me.Panel3)
        Me.SpeciesPloidy.Controls.Add(Me.Panel2)
        Me.SpeciesPloidy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeciesPloidy.Location = New System.Drawing.Point(554, 41)
        Me.SpeciesPloidy.Name = "SpeciesPloidy"
        Me.SpeciesPloidy.Size = New System.Drawing.Size(184, 114)
        Me.SpeciesPloidy.TabIndex = 0
        Me.SpeciesPloidy.TabStop = False
        Me.SpeciesPloidy.Text = "  Species"
        'Panel3
        Me.Panel3.Controls.Add(Me.Monoecious)
        Me.Panel3.Controls.Add(Me.Dioecious)
        Me.Panel3.Location = New System.Drawing.Point(14, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(130, 45)
        Me.Panel3.TabIndex = 17
        'Monoecious
        Me.Monoecious.AutoSize = True
        Me.Monoecious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monoecious.Location = New System.Drawing.Point(18, 25)
        Me.Monoecious.Name = "Monoecious"
        Me.Monoecious.Size = New System.Drawing.Size(124, 24)
        Me.Monoecious.TabIndex = 2
        Me.Monoecious.TabStop = True
        Me.Monoecious.Text = "Monoecious"
        Me.Monoecious.UseVisualStyleBackColor = True
        'Dioecious
        Me.Dioecious.AutoSize = True
        Me.Dioecious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dioecious.Location = New System.Drawing.Point(18, 7)
        Me.Dioecious.Name = "Dioecious"
        Me.Dioecious.Size = New System.Drawing.Size(109, 24)
        Me.Dioecious.TabIndex = 1
        Me.Dioecious.TabStop = True
        Me.Dioecious.Text = "Dioecious"
        Me.Dioecious.UseVisualStyleBackColor = True
        'Panel2
        Me.Panel2.Controls.Add(Me.HaploDiploid)
        Me.Panel2.Controls.Add(Me.Diploid)
        Me.Panel2.Location = New System.Drawing.Point(14, 63)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(130, 45)
        Me.Panel2.TabIndex = 16
        'HaploDiploid
        Me.HaploDiploid.AutoSize = True
        Me.HaploDiploid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HaploDiploid.Location = New System.Drawing.Point(18, 25)
        Me.HaploDiploid.Name = "HaploDiploid"
        Me.HaploDiploid.Size = New System.Drawing.Size(130, 24)
        Me.HaploDiploid.TabIndex = 2
        Me.HaploDiploid.TabStop = True
        Me.HaploDiploid.Text = "HaploDiploid"
        Me.HaploDiploid.UseVisualStyleBackColor = True
        'Diploid
        Me.Diploid.AutoSize = True
        Me.Diploid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diploid.Location = New System.Drawing.Point(18, 7)
        Me.Diploid.Name = "Diploid"
        Me.Diploid.Size = New System.Drawing.Size(86, 24)
        Me.Diploid.TabIndex = 1
        Me.Diploid.TabStop = True
        Me.Diploid.Text = "Diploid"
        Me.Diploid.UseVisualStyleBackColor = True
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(720, 401)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(194, 25)
        Me.Label16.TabIndex = 78
        Me.Label16.Text = "Parental Selfing Rate"
        Me.ToolTip1.SetToolTip(Me.Label16, "Simulations: The selfing rate of parents, monoecious only")
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(720, 226)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 25)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Parental F"
        Me.ToolTip1.SetToolTip(Me.Label4, "Simulations: The inbreeding coefficient of parents, dioecious only")
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(1058, 401)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 25)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Genetic Map Length (M)"
        Me.ToolTip1.SetToolTip(Me.Label3, "Simulations: Markers are equally spaced on the map length (in Morgans) specified." & _
                "  < 0 for unlinked markers")
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Green
        Me.Label15.Location = New System.Drawing.Point(1058, 226)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(202, 25)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "Maternal Sibship Size"
        Me.ToolTip1.SetToolTip(Me.Label15, "Analysis: Average size for a maternal sibship")
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(1058, 51)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(198, 25)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "Paternal Sibship Size"
        Me.ToolTip1.SetToolTip(Me.Label14, "Analysis: Average size for a paternal sibship")
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(720, 576)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 25)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Sibship Prior"
        Me.ToolTip1.SetToolTip(Me.Label13, "Analysis: Sibship prior specification")
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(720, 51)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(158, 25)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "Allele Frequency"
        Me.ToolTip1.SetToolTip(Me.Label12, "Analysis: Options for allele frequency")
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(1058, 576)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 25)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Random Seed"
        Me.ToolTip1.SetToolTip(Me.Label2, "Analysis: The seed for random number generator")
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(382, 226)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(185, 25)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "Likelihood Precision"
        Me.ToolTip1.SetToolTip(Me.Label11, "Analysis: Precision for the full likelihood method")
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(382, 401)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 25)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Number of Run"
        Me.ToolTip1.SetToolTip(Me.Label1, "Analysis: Number of replicate runs")
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(382, 51)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(157, 25)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "Analysis Method"
        Me.ToolTip1.SetToolTip(Me.Label10, "Analysis: Options of the analysis methods")
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(382, 576)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 25)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Length of Run"
        Me.ToolTip1.SetToolTip(Me.Label9, "Analysis: Length of a single replicate run")
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(34, 576)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 25)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Species"
        Me.ToolTip1.SetToolTip(Me.Label8, "Analysis & Simulation: Species types")
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(34, 401)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 25)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Mating System - II"
        Me.ToolTip1.SetToolTip(Me.Label7, "Analysis: Specify whether inbreeding is accounted for or not ")
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(34, 226)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 25)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Mating System - I"
        Me.ToolTip1.SetToolTip(Me.Label6, "Analysis & simulations: Options of mating systems")
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(3, 15)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(166, 25)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "# Mating Matrices"
        Me.ToolTip1.SetToolTip(Me.Label17, "Simulation: Number of mating matrixes")
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(201, 15)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(168, 25)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "# Dads in a Matrix"
        Me.ToolTip1.SetToolTip(Me.Label18, "Simulation: Number of dads  in a single mating matrix")
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(408, 15)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 25)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "# Mums in a Matrix"
        Me.ToolTip1.SetToolTip(Me.Label19, "Simulation: Number of mums in a single mating matrix")
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(606, 15)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 25)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "# Candidate Males"
        Me.ToolTip1.SetToolTip(Me.Label20, "Simulation: Number of unrelated candidate males")
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(802, 15)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(198, 25)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "# Candidate Females"
        Me.ToolTip1.SetToolTip(Me.Label21, "Simulation: Number of unrelated candidate females")
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.Location = New System.Drawing.Point(1043, 15)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(115, 25)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Prob of Dad"
        Me.ToolTip1.SetToolTip(Me.Label22, "Analayis: The probability that a dad is included in the male candidates")
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(1241, 15)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(123, 25)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Prob of Mum"
        Me.ToolTip1.SetToolTip(Me.Label23, "Analayis: The probability that a mum is included in the female candidates")
        'LoadKnownDadMum
        Me.LoadKnownDadMum.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadKnownDadMum.BackColor = System.Drawing.Color.Lavender
        Me.LoadKnownDadMum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadKnownDadMum.ForeColor = System.Drawing.Color.Blue
        Me.LoadKnownDadMum.Location = New System.Drawing.Point(470, 5)
        Me.LoadKnownDadMum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadKnownDadMum.Name = "LoadKnownDadMum"
        Me.LoadKnownDadMum.Size = New System.Drawing.Size(395, 40)
        Me.LoadKnownDadMum.TabIndex = 70
        Me.LoadKnownDadMum.TabStop = True
        Me.LoadKnownDadMum.Text = "Load #Offspring of Known Dad and Mum"
        Me.LoadKnownDadMum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LoadKnownDadMum, "Left (right) click to load (clear) the #offspring with known dad and mum")
        Me.LoadKnownDadMum.UseVisualStyleBackColor = False
        'LoadMatingStruct
        Me.LoadMatingStruct.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadMatingStruct.BackColor = System.Drawing.Color.Lavender
        Me.LoadMatingStruct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadMatingStruct.ForeColor = System.Drawing.Color.Blue
        Me.LoadMatingStruct.Location = New System.Drawing.Point(4, 5)
        Me.LoadMatingStruct.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadMatingStruct.Name = "LoadMatingStruct"
        Me.LoadMatingStruct.Size = New System.Drawing.Size(340, 40)
        Me.LoadMatingStruct.TabIndex = 69
        Me.LoadMatingStruct.TabStop = True
        Me.LoadMatingStruct.Text = "Load a Single Mating Matrix"
        Me.LoadMatingStruct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LoadMatingStruct, "Left (right) click to load (clear) the male (in row) * female (in column) mating " & _
                "matrix")
        Me.LoadMatingStruct.UseVisualStyleBackColor = False
        'RadioButton4
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton4.Location = New System.Drawing.Point(936, 5)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(334, 40)
        Me.RadioButton4.TabIndex = 74
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Load #Offspring of Known Dad Only"
        Me.RadioButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Left (right) click to load (clear) the #offspring with known dad only")
        Me.RadioButton4.UseVisualStyleBackColor = False
        'RadioButton5
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton5.Location = New System.Drawing.Point(4, 366)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(340, 40)
        Me.RadioButton5.TabIndex = 76
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Load #Offspring of Known Mum Only"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Left (right) click to load (clear) the #offspring with known mum only")
        Me.RadioButton5.UseVisualStyleBackColor = False
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(186, 21)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 25)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "# Loci"
        Me.ToolTip1.SetToolTip(Me.Label24, "Simulation: Number of mating matrixes")
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(613, 19)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(211, 25)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "Allele Freq. Distribution"
        Me.ToolTip1.SetToolTip(Me.Label25, "Analysis & simulations: Options of mating systems")
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(1108, 21)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(149, 25)
        Me.Label26.TabIndex = 68
        Me.Label26.Text = "G Missing Freq."
        Me.ToolTip1.SetToolTip(Me.Label26, "Prob. of missing genotypes for offspring and candidates")
        'RadioButton7
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(128, 9)
        Me.RadioButton7.TabIndex = 69
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Load a Single Mating Matrix"
        Me.RadioButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton7, "Simulation: Load the male (in row) * female (in column) mating matrix")
        Me.RadioButton7.UseVisualStyleBackColor = False
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(34, 51)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(197, 25)
        Me.Label30.TabIndex = 80
        Me.Label30.Text = "Number of Replicates"
        Me.ToolTip1.SetToolTip(Me.Label30, "Simulation: Number of replicate datasets to be simulated and analyzed")
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Green
        Me.Label31.Location = New System.Drawing.Point(34, 739)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 25)
        Me.Label31.TabIndex = 82
        Me.Label31.Text = "Inferring clones"
        Me.ToolTip1.SetToolTip(Me.Label31, "Analysis: whether to infer clones (duplicated individuals) or not")
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Green
        Me.Label32.Location = New System.Drawing.Point(382, 741)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(183, 25)
        Me.Label32.TabIndex = 84
        Me.Label32.Text = "Sibship size scaling"
        Me.ToolTip1.SetToolTip(Me.Label32, "Analysis: Whether to scale full sibship size or not")
        'NumericUpDown16
        Me.NumericUpDown16.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown16.DecimalPlaces = 2
        Me.NumericUpDown16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown16.Location = New System.Drawing.Point(1113, 48)
        Me.NumericUpDown16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown16.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.NumericUpDown16, "Prob. of missing genotypes for offspring and candidates")
        'TabControl1
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1404, 882)
        Me.TabControl1.TabIndex = 49
        'TabPage1
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.ComboBoxScale)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.ComboBoxClone)
        Me.TabPage1.Controls.Add(Me.NumericUpDownReplicate)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.NumericUpDown7)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.NumericUpDown6)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.NumericUpDown5)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.NumericUpDown3)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.ComboBox8)
        Me.TabPage1.Controls.Add(Me.NumericUpDown4)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.ComboBox7)
        Me.TabPage1.Controls.Add(Me.NumericUpDown2)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ComboBox6)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.ComboBox5)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage1.Size = New System.Drawing.Size(1396, 844)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Parameters"
        Me.TabPage1.UseVisualStyleBackColor = True
        'ComboBoxScale
        Me.ComboBoxScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBoxScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxScale.FormattingEnabled = True
        Me.ComboBoxScale.Items.AddRange(New Object() {"No", "Yes"})
        Me.ComboBoxScale.Location = New System.Drawing.Point(382, 772)
        Me.ComboBoxScale.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBoxScale.Name = "ComboBoxScale"
        Me.ComboBoxScale.Size = New System.Drawing.Size(277, 33)
        Me.ComboBoxScale.TabIndex = 83
        'ComboBoxClone
        Me.ComboBoxClone.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBoxClone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxClone.FormattingEnabled = True
        Me.ComboBoxClone.Items.AddRange(New Object() {"No", "Yes"})
        Me.ComboBoxClone.Location = New System.Drawing.Point(34, 772)
        Me.ComboBoxClone.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBoxClone.Name = "ComboBoxClone"
        Me.ComboBoxClone.Size = New System.Drawing.Size(277, 33)
        Me.ComboBoxClone.TabIndex = 81
        'NumericUpDownReplicate
        Me.NumericUpDownReplicate.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownReplicate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownReplicate.Location = New System.Drawing.Point(34, 82)
        Me.NumericUpDownReplicate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDownReplicate.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownReplicate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownReplicate.Name = "NumericUpDownReplicate"
        Me.NumericUpDownReplicate.Size = New System.Drawing.Size(279, 31)
        Me.NumericUpDownReplicate.TabIndex = 79
        Me.NumericUpDownReplicate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown7
        Me.NumericUpDown7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown7.DecimalPlaces = 2
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown7.Location = New System.Drawing.Point(720, 432)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(282, 31)
        Me.NumericUpDown7.TabIndex = 77
        'NumericUpDown6
        Me.NumericUpDown6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown6.DecimalPlaces = 2
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown6.Location = New System.Drawing.Point(720, 258)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(279, 31)
        Me.NumericUpDown6.TabIndex = 75
        'NumericUpDown5
        Me.NumericUpDown5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown5.DecimalPlaces = 1
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5.Location = New System.Drawing.Point(1058, 432)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(279, 31)
        Me.NumericUpDown5.TabIndex = 73
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        'NumericUpDown3
        Me.NumericUpDown3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3.Location = New System.Drawing.Point(1058, 258)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(279, 31)
        Me.NumericUpDown3.TabIndex = 52
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'ComboBox8
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"No Prior", "Weak Prior", "Medium Prior", "Strong Prior"})
        Me.ComboBox8.Location = New System.Drawing.Point(720, 608)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(277, 33)
        Me.ComboBox8.TabIndex = 69
        'NumericUpDown4
        Me.NumericUpDown4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown4.DecimalPlaces = 1
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4.Location = New System.Drawing.Point(1058, 82)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(279, 31)
        Me.NumericUpDown4.TabIndex = 51
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'ComboBox7
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Known", "Unknown, No update", "Unknown, Update"})
        Me.ComboBox7.Location = New System.Drawing.Point(720, 82)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(277, 33)
        Me.ComboBox7.TabIndex = 67
        'NumericUpDown2
        Me.NumericUpDown2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(1058, 608)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(282, 31)
        Me.NumericUpDown2.TabIndex = 49
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        'NumericUpDown1
        Me.NumericUpDown1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(382, 432)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(279, 31)
        Me.NumericUpDown1.TabIndex = 53
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'ComboBox6
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Low", "Medium", "High", "Very High"})
        Me.ComboBox6.Location = New System.Drawing.Point(382, 258)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(277, 33)
        Me.ComboBox6.TabIndex = 65
        'ComboBox5
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Pair Likelihood Score (PLS)", "Full Likelihood (FL)", "FL-PLS combined (FPLS)"})
        Me.ComboBox5.Location = New System.Drawing.Point(382, 82)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(277, 33)
        Me.ComboBox5.TabIndex = 63
        'ComboBox4
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Very Short", "Short", "Medium", "Long", "Very Long"})
        Me.ComboBox4.Location = New System.Drawing.Point(382, 608)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(277, 33)
        Me.ComboBox4.TabIndex = 61
        'ComboBox3
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Dioecious, Diploid", "Dioecious, HaploDiploid", "Monoecious, Diploid"})
        Me.ComboBox3.Location = New System.Drawing.Point(34, 608)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(277, 33)
        Me.ComboBox3.TabIndex = 59
        'ComboBox2
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Without Inbreeding", "With Inbreeding"})
        Me.ComboBox2.Location = New System.Drawing.Point(34, 432)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(281, 33)
        Me.ComboBox2.TabIndex = 57
        'ComboBox1
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Male monogamy, Female monogamy", "Male monogamy, Female polygamy", "Male polygamy, Female monogamy", "Male  polygamy, Female polygamy"})
        Me.ComboBox1.Location = New System.Drawing.Point(34, 258)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(281, 28)
        Me.ComboBox1.TabIndex = 55
        'TabPage2
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage2.Controls.Add(Me.NumericUpDown14)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.NumericUpDown13)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.NumericUpDown12)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.NumericUpDown11)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.NumericUpDown10)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.NumericUpDown9)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.NumericUpDown8)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage2.Size = New System.Drawing.Size(1396, 844)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Matings"
        Me.TabPage2.UseVisualStyleBackColor = True
        'TableLayoutPanel1
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LoadMatingStruct, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LoadKnownDadMum, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckedListBox1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckedListBox2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 1, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 118)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1400, 724)
        Me.TableLayoutPanel1.TabIndex = 84
        'Label28
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Lavender
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(935, 361)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(344, 50)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "Set Sampled Mums in a Mating Matrix"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DataGridView1
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 55)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(458, 301)
        Me.DataGridView1.TabIndex = 72
        'DataGridView2
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(470, 55)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(458, 301)
        Me.DataGridView2.TabIndex = 73
        'DataGridView4
        Me.DataGridView4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(4, 416)
        Me.DataGridView4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowTemplate.Height = 24
        Me.DataGridView4.Size = New System.Drawing.Size(458, 303)
        Me.DataGridView4.TabIndex = 77
        'DataGridView3
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(936, 55)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 24
        Me.DataGridView3.Size = New System.Drawing.Size(460, 301)
        Me.DataGridView3.TabIndex = 75
        'CheckedListBox1
        Me.CheckedListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(469, 415)
        Me.CheckedListBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(460, 304)
        Me.CheckedListBox1.TabIndex = 86
        'CheckedListBox2
        Me.CheckedListBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckedListBox2.CheckOnClick = True
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Location = New System.Drawing.Point(935, 415)
        Me.CheckedListBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(462, 304)
        Me.CheckedListBox2.TabIndex = 87
        'Label27
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Lavender
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(469, 361)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(371, 50)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "Set Sampled Dads in a Mating Matrix       "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'NumericUpDown14
        Me.NumericUpDown14.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown14.DecimalPlaces = 2
        Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown14.Location = New System.Drawing.Point(1238, 45)
        Me.NumericUpDown14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown14.TabIndex = 67
        Me.NumericUpDown14.Value = New Decimal(New Integer() {50, 0, 0, 131072})
        'NumericUpDown13
        Me.NumericUpDown13.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown13.DecimalPlaces = 2
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown13.Location = New System.Drawing.Point(1027, 45)
        Me.NumericUpDown13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown13.TabIndex = 65
        Me.NumericUpDown13.Value = New Decimal(New Integer() {50, 0, 0, 131072})
        'NumericUpDown12
        Me.NumericUpDown12.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.Location = New System.Drawing.Point(827, 45)
        Me.NumericUpDown12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown12.TabIndex = 63
        'NumericUpDown11
        Me.NumericUpDown11.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Location = New System.Drawing.Point(621, 45)
        Me.NumericUpDown11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown11.TabIndex = 61
        'NumericUpDown10
        Me.NumericUpDown10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(415, 45)
        Me.NumericUpDown10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown10.TabIndex = 59
        Me.NumericUpDown10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown9
        Me.NumericUpDown9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(210, 45)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown9.TabIndex = 57
        Me.NumericUpDown9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'NumericUpDown8
        Me.NumericUpDown8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(4, 45)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown8.TabIndex = 55
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TabPage3
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Controls.Add(Me.NumericUpDown16)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.ComboBox9)
        Me.TabPage3.Controls.Add(Me.NumericUpDown15)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage3.Size = New System.Drawing.Size(1396, 844)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Markers"
        Me.TabPage3.UseVisualStyleBackColor = True
        'TableLayoutPanel3
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LoadMarkerTypes, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.DataGridView6, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.DataGridView5, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 149)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 93.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1395, 692)
        Me.TableLayoutPanel3.TabIndex = 77
        'LoadMarkerTypes
        Me.LoadMarkerTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadMarkerTypes.ForeColor = System.Drawing.Color.Red
        Me.LoadMarkerTypes.Location = New System.Drawing.Point(4, 5)
        Me.LoadMarkerTypes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadMarkerTypes.Name = "LoadMarkerTypes"
        Me.LoadMarkerTypes.Size = New System.Drawing.Size(289, 35)
        Me.LoadMarkerTypes.TabIndex = 69
        Me.LoadMarkerTypes.Text = "Load Marker Types and Error Rate"
        Me.LoadMarkerTypes.UseVisualStyleBackColor = True
        'DataGridView6
        Me.DataGridView6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(701, 53)
        Me.DataGridView6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowTemplate.Height = 24
        Me.DataGridView6.Size = New System.Drawing.Size(690, 634)
        Me.DataGridView6.TabIndex = 76
        'DataGridView5
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(4, 53)
        Me.DataGridView5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowTemplate.Height = 24
        Me.DataGridView5.Size = New System.Drawing.Size(689, 634)
        Me.DataGridView5.TabIndex = 73
        'Button1
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(701, 5)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(289, 35)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "Load Allele Frequency"
        Me.Button1.UseVisualStyleBackColor = True
        'ComboBox9
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Uniform", "Equal", "Triangular", "Empirical"})
        Me.ComboBox9.Location = New System.Drawing.Point(616, 48)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(201, 28)
        Me.ComboBox9.TabIndex = 59
        'NumericUpDown15
        Me.NumericUpDown15.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDown15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown15.Location = New System.Drawing.Point(154, 45)
        Me.NumericUpDown15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(152, 31)
        Me.NumericUpDown15.TabIndex = 57
        Me.NumericUpDown15.Value = New Decimal(New Integer() {10, 0, 0, 0})
        'TabPage4
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage4.Size = New System.Drawing.Size(1396, 844)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Save Data"
        Me.TabPage4.UseVisualStyleBackColor = True
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(576, 311)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 25)
        Me.Label33.TabIndex = 76
        'Button2
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(576, 161)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(273, 45)
        Me.Button2.TabIndex = 75
        Me.Button2.Text = "Save Data"
        Me.Button2.UseVisualStyleBackColor = True
        'OpenFileDialog1
        Me.OpenFileDialog1.Filter = "Text files(*.txt)|*.txt|All files(*,*)|*.*"
        'TableLayoutPanel2
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView7, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        'Label29
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.PaleGreen
        Me.Label29.Location = New System.Drawing.Point(135, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 60)
        Me.Label29.TabIndex = 85
        Me.Label29.Text = "Set Sampled Mums in a Mating Matrix"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DataGridView7
        Me.DataGridView7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle406.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle406.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle406.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle406.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle406.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle406.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle406.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle406
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle407.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle407.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle407.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle407.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle407.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle407.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle407.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle407
        Me.DataGridView7.Location = New System.Drawing.Point(4, 24)
        Me.DataGridView7.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        DataGridViewCellStyle408.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle408.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle408.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle408.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle408.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle408.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle408.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.RowHeadersDefaultCellStyle = DataGridViewCellStyle408
        Me.DataGridView7.RowTemplate.Height = 24
        Me.DataGridView7.Size = New System.Drawing.Size(58, 12)
        Me.DataGridView7.TabIndex = 72
        'FormSimu
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1404, 879)
        Me.Controls.Add(Me.TabControl1)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "FormSimu"
        Me.Text = "Simulation: Project setting and running"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumRunNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RandomNumberSeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FemaleMatingSystem.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.LengthOfRun.ResumeLayout(False)
        Me.LengthOfRun.PerformLayout()
        Me.MaleMatingSystem.ResumeLayout(False)
        Me.MaleMatingSystem.PerformLayout()
        Me.SpeciesPloidy.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDownReplicate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

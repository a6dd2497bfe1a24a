Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListView6 = New System.Windows.Forms.ListView()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.ListView7 = New System.Windows.Forms.ListView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ListView8 = New System.Windows.Forms.ListView()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.FemaleGenotypes = New System.Windows.Forms.TabPage()
        Me.MotherInCndProbLabel = New System.Windows.Forms.Label()
        Me.MotherInCndProb = New System.Windows.Forms.TextBox()
        Me.FemaleGtypeLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.FemaleGTypeRadioButtonCheck = New System.Windows.Forms.RadioButton()
        Me.FemaleGTypeRadioButtonLoad = New System.Windows.Forms.RadioButton()
        Me.FemaleGTypeTextBox = New System.Windows.Forms.TextBox()
        Me.FemaleGTypeListView = New System.Windows.Forms.ListView()
        Me.OffspringGenotypes = New System.Windows.Forms.TabPage()
        Me.OffGTypeNumLabel = New System.Windows.Forms.Label()
        Me.OffGTypeRadioButtonCheck = New System.Windows.Forms.RadioButton()
        Me.OffGTypeRadioButtonLoad = New System.Windows.Forms.RadioButton()
        Me.OffGTypeTextBox = New System.Windows.Forms.TextBox()
        Me.OffGTypeLabel = New System.Windows.Forms.Label()
        Me.OffGTypeListView = New System.Windows.Forms.ListView()
        Me.Markers = New System.Windows.Forms.TabPage()
        Me.CheckDataRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LoadMarkerTypes = New System.Windows.Forms.Button()
        Me.AlleleFrequencyListView = New System.Windows.Forms.ListView()
        Me.MarkerTypeListView = New System.Windows.Forms.ListView()
        Me.NumberOfMarker = New System.Windows.Forms.TextBox()
        Me.AlleleFrequency = New System.Windows.Forms.GroupBox()
        Me.AlleleFrequencyUnknown = New System.Windows.Forms.RadioButton()
        Me.AlleleFrequencyKnown = New System.Windows.Forms.RadioButton()
        Me.KnownAlleleFrequencyLoad = New System.Windows.Forms.Button()
        Me.NumberOfLoci = New System.Windows.Forms.Label()
        Me.Parameters = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBoxSibshipScale = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxUpdateAlleleFre = New System.Windows.Forms.ComboBox()
        Me.NumRunNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.NumRunLabel = New System.Windows.Forms.Label()
        Me.RandomNumberSeed = New System.Windows.Forms.NumericUpDown()
        Me.SeedLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProjectNote = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MaternalSibshipLabel = New System.Windows.Forms.Label()
        Me.MaternalSibshipSizeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ListBoxPrior = New System.Windows.Forms.ListBox()
        Me.PaternalSibshipLabel = New System.Windows.Forms.Label()
        Me.PaternalSibshipSizeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LengthOfRun = New System.Windows.Forms.GroupBox()
        Me.VeryLongRun = New System.Windows.Forms.RadioButton()
        Me.LongRun = New System.Windows.Forms.RadioButton()
        Me.MediumRun = New System.Windows.Forms.RadioButton()
        Me.ShortRun = New System.Windows.Forms.RadioButton()
        Me.RunLength = New System.Windows.Forms.Label()
        Me.FemaleMatingSystem = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.MalePolygamy = New System.Windows.Forms.RadioButton()
        Me.MaleMonogamy = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.FemalePolygamy = New System.Windows.Forms.RadioButton()
        Me.FemaleMonogamy = New System.Windows.Forms.RadioButton()
        Me.MaleMatingSystem = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RadioButtonClone = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNoClone = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButtonInbreeding = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOutbreeding = New System.Windows.Forms.RadioButton()
        Me.SpeciesPloidy = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Monoecious = New System.Windows.Forms.RadioButton()
        Me.Dioecious = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HaploDiploid = New System.Windows.Forms.RadioButton()
        Me.Diploid = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.MaleGenotypes = New System.Windows.Forms.TabPage()
        Me.FatherInCndProbLabel = New System.Windows.Forms.Label()
        Me.FatherInCndProb = New System.Windows.Forms.TextBox()
        Me.MaleGTypeNumLabel = New System.Windows.Forms.Label()
        Me.MaleGTypeRadioButtonCheck = New System.Windows.Forms.RadioButton()
        Me.MaleGTypeRadioButtonLoad = New System.Windows.Forms.RadioButton()
        Me.MaleGTypeTextBox = New System.Windows.Forms.TextBox()
        Me.MaleGTypeLabel = New System.Windows.Forms.Label()
        Me.MaleGTypeListView = New System.Windows.Forms.ListView()
        Me.KnownPaternalSibs = New System.Windows.Forms.TabPage()
        Me.PaternityExcTxt = New System.Windows.Forms.Label()
        Me.PaternityExcThreshold = New System.Windows.Forms.TextBox()
        Me.KnownPaternityLabel = New System.Windows.Forms.Label()
        Me.NumberKnownPaternity = New System.Windows.Forms.Label()
        Me.CheckPaternity = New System.Windows.Forms.RadioButton()
        Me.LoadPaternity = New System.Windows.Forms.RadioButton()
        Me.PaternityTextBox = New System.Windows.Forms.TextBox()
        Me.PaternityListView = New System.Windows.Forms.ListView()
        Me.KnownMaternalSibs = New System.Windows.Forms.TabPage()
        Me.MaternityExcTxt = New System.Windows.Forms.Label()
        Me.MaternityExcThreshold = New System.Windows.Forms.TextBox()
        Me.KnownMaternityLabel = New System.Windows.Forms.Label()
        Me.NumberKnownMaternity = New System.Windows.Forms.Label()
        Me.CheckMaternity = New System.Windows.Forms.RadioButton()
        Me.LoadMaternity = New System.Windows.Forms.RadioButton()
        Me.MaternityTextBox = New System.Windows.Forms.TextBox()
        Me.MaternityListView = New System.Windows.Forms.ListView()
        Me.ExcludedPaternity = New System.Windows.Forms.TabPage()
        Me.ExcPaternityLabel = New System.Windows.Forms.Label()
        Me.NumExcPaternityLabel = New System.Windows.Forms.Label()
        Me.CheckExcPaternityRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadExcPaternityRadioButton = New System.Windows.Forms.RadioButton()
        Me.NumExcPaternityTextBox = New System.Windows.Forms.TextBox()
        Me.ExcPaternityListView = New System.Windows.Forms.ListView()
        Me.ExcludedMaternity = New System.Windows.Forms.TabPage()
        Me.ExcMaternityLabel = New System.Windows.Forms.Label()
        Me.NumExcMaternityLabel = New System.Windows.Forms.Label()
        Me.CheckExcMaternityRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadExcMaternityRadioButton = New System.Windows.Forms.RadioButton()
        Me.NumExcMaternityTextBox = New System.Windows.Forms.TextBox()
        Me.ExcMaternityListView = New System.Windows.Forms.ListView()
        Me.ExcludedPaternalSibs = New System.Windows.Forms.TabPage()
        Me.ExcPaternalSibsLabel = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckExcPaternalSibsRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadExcPaternalSibsRadioButton = New System.Windows.Forms.RadioButton()
        Me.NumExcPaternalSibsTextBox = New System.Windows.Forms.TextBox()
        Me.ExcPaternalSibshipListView = New System.Windows.Forms.ListView()
        Me.ExcludedMaternalSibs = New System.Windows.Forms.TabPage()
        Me.ExcMaternalSibsLabel = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckExcMaternalSibsRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadExcMaternalSibsRadioButton = New System.Windows.Forms.RadioButton()
        Me.NumExcMaternalSibsTextBox = New System.Windows.Forms.TextBox()
        Me.ExcMaternalSibshipListView = New System.Windows.Forms.ListView()
        Me.Save = New System.Windows.Forms.TabPage()
        Me.SaveRadioButton = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip4 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar4 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.FemaleGenotypes.SuspendLayout()
        Me.OffspringGenotypes.SuspendLayout()
        Me.Markers.SuspendLayout()
        Me.AlleleFrequency.SuspendLayout()
        Me.Parameters.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumRunNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RandomNumberSeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LengthOfRun.SuspendLayout()
        Me.FemaleMatingSystem.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.MaleMatingSystem.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SpeciesPloidy.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.MaleGenotypes.SuspendLayout()
        Me.KnownPaternalSibs.SuspendLayout()
        Me.KnownMaternalSibs.SuspendLayout()
        Me.ExcludedPaternity.SuspendLayout()
        Me.ExcludedMaternity.SuspendLayout()
        Me.ExcludedPaternalSibs.SuspendLayout()
        Me.ExcludedMaternalSibs.SuspendLayout()
        Me.Save.SuspendLayout()
        Me.StatusStrip4.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files(*.txt)|*.txt|All files(*,*)|*.*"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Location = New System.Drawing.Point(328, 78)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(215, 42)
        Me.Panel1.TabIndex = 7
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(108, 9)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(119, 29)
        Me.RadioButton5.TabIndex = 9
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Unknown"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(3, 9)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(98, 29)
        Me.RadioButton4.TabIndex = 8
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Known"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(139, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Allele Frequency"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(328, 347)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(215, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Load"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(328, 206)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(215, 23)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Load"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(139, 350)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(171, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Allele Frequency per Locus"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(139, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Number of Alleles per Locus"
        '
        'ListView3
        '
        Me.ListView3.BackColor = System.Drawing.Color.AliceBlue
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListView3.Location = New System.Drawing.Point(3, 377)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(680, 181)
        Me.ListView3.TabIndex = 9
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.Location = New System.Drawing.Point(3, 241)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(674, 83)
        Me.ListView2.TabIndex = 8
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(139, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Number of Individuals"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(139, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Number of Loci"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(328, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(215, 30)
        Me.TextBox1.TabIndex = 2
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.RadioButton7)
        Me.TabPage5.Controls.Add(Me.RadioButton8)
        Me.TabPage5.Controls.Add(Me.TextBox6)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.ListView6)
        Me.TabPage5.ForeColor = System.Drawing.Color.Gainsboro
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(872, 497)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Offspring Genotypes"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Location = New System.Drawing.Point(742, 12)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(111, 25)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Check Genotypes"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.Location = New System.Drawing.Point(370, 12)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(111, 25)
        Me.RadioButton8.TabIndex = 5
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Load Genotypes"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(8, 15)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(111, 26)
        Me.TextBox6.TabIndex = 7
        Me.TextBox6.Text = "Number of Offspring"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(402, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 37)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'ListView6
        '
        Me.ListView6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ListView6.FullRowSelect = True
        Me.ListView6.GridLines = True
        Me.ListView6.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView6.Location = New System.Drawing.Point(0, 60)
        Me.ListView6.Name = "ListView6"
        Me.ListView6.Size = New System.Drawing.Size(870, 432)
        Me.ListView6.TabIndex = 0
        Me.ListView6.UseCompatibleStateImageBehavior = False
        Me.ListView6.View = System.Windows.Forms.View.Details
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.RadioButton9)
        Me.TabPage6.Controls.Add(Me.RadioButton10)
        Me.TabPage6.Controls.Add(Me.ListView7)
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(872, 497)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Allele Frequency"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Location = New System.Drawing.Point(565, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 25)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Label11"
        Me.Label11.Visible = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(313, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Check Allele Frequency"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(50, 19)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(196, 29)
        Me.RadioButton9.TabIndex = 8
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Known Frequency"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(50, 60)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(217, 29)
        Me.RadioButton10.TabIndex = 9
        Me.RadioButton10.Text = "Unknown Frequency"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'ListView7
        '
        Me.ListView7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView7.BackColor = System.Drawing.Color.Lavender
        Me.ListView7.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView7.Location = New System.Drawing.Point(3, 111)
        Me.ListView7.Name = "ListView7"
        Me.ListView7.Size = New System.Drawing.Size(869, 383)
        Me.ListView7.TabIndex = 11
        Me.ListView7.UseCompatibleStateImageBehavior = False
        Me.ListView7.View = System.Windows.Forms.View.Details
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(313, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Load Allele Frequency"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button9)
        Me.TabPage7.Controls.Add(Me.Button10)
        Me.TabPage7.Controls.Add(Me.ListView8)
        Me.TabPage7.Controls.Add(Me.CheckBox3)
        Me.TabPage7.Controls.Add(Me.TextBox7)
        Me.TabPage7.Controls.Add(Me.Label12)
        Me.TabPage7.Controls.Add(Me.TextBox8)
        Me.TabPage7.Controls.Add(Me.CheckBox4)
        Me.TabPage7.Controls.Add(Me.Label13)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(872, 497)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Parameters"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(327, 257)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(222, 29)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "Load Genotyping Error Data"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(327, 329)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(158, 29)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "Check and Save"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ListView8
        '
        Me.ListView8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView8.GridLines = True
        Me.ListView8.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView8.HideSelection = False
        Me.ListView8.Location = New System.Drawing.Point(0, 384)
        Me.ListView8.Name = "ListView8"
        Me.ListView8.Size = New System.Drawing.Size(872, 113)
        Me.ListView8.TabIndex = 8
        Me.ListView8.UseCompatibleStateImageBehavior = False
        Me.ListView8.View = System.Windows.Forms.View.Details
        Me.ListView8.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(327, 194)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(461, 33)
        Me.CheckBox3.TabIndex = 7
        Me.CheckBox3.Text = "                 Account for Genotyping Errors"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(327, 138)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(49, 26)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.Text = "100"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(411, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(371, 29)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Number of Bootstrapping Sample"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(327, 80)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(49, 26)
        Me.TextBox8.TabIndex = 4
        Me.TextBox8.Text = "100"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(327, 24)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(382, 33)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "                 Account for Inbreeding"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(411, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(364, 29)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Number of Reference Individuals"
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(872, 497)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "TabPage4"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'FemaleGenotypes
        '
        Me.FemaleGenotypes.Controls.Add(Me.MotherInCndProbLabel)
        Me.FemaleGenotypes.Controls.Add(Me.MotherInCndProb)
        Me.FemaleGenotypes.Controls.Add(Me.FemaleGtypeLabel)
        Me.FemaleGenotypes.Controls.Add(Me.Label14)
        Me.FemaleGenotypes.Controls.Add(Me.FemaleGTypeRadioButtonCheck)
        Me.FemaleGenotypes.Controls.Add(Me.FemaleGTypeRadioButtonLoad)
        Me.FemaleGenotypes.Controls.Add(Me.FemaleGTypeTextBox)
        Me.FemaleGenotypes.Controls.Add(Me.FemaleGTypeListView)
        Me.FemaleGenotypes.Location = New System.Drawing.Point(4, 29)
        Me.FemaleGenotypes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleGenotypes.Name = "FemaleGenotypes"
        Me.FemaleGenotypes.Size = New System.Drawing.Size(1556, 886)
        Me.FemaleGenotypes.TabIndex = 6
        Me.FemaleGenotypes.Text = "Female Genotypes"
        Me.FemaleGenotypes.UseVisualStyleBackColor = True
        '
        'MotherInCndProbLabel
        '
        Me.MotherInCndProbLabel.AutoSize = True
        Me.MotherInCndProbLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotherInCndProbLabel.Location = New System.Drawing.Point(955, 25)
        Me.MotherInCndProbLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MotherInCndProbLabel.Name = "MotherInCndProbLabel"
        Me.MotherInCndProbLabel.Size = New System.Drawing.Size(241, 22)
        Me.MotherInCndProbLabel.TabIndex = 21
        Me.MotherInCndProbLabel.Text = "Prob of a Mum in Candidates"
        Me.ToolTip1.SetToolTip(Me.MotherInCndProbLabel, "The prior probability that a mother is included in the candidate females")
        '
        'MotherInCndProb
        '
        Me.MotherInCndProb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotherInCndProb.Location = New System.Drawing.Point(870, 22)
        Me.MotherInCndProb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MotherInCndProb.Name = "MotherInCndProb"
        Me.MotherInCndProb.Size = New System.Drawing.Size(79, 28)
        Me.MotherInCndProb.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.MotherInCndProb, "The prior probability that a mother is included in the candidate females")
        '
        'FemaleGtypeLabel
        '
        Me.FemaleGtypeLabel.AutoSize = True
        Me.FemaleGtypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemaleGtypeLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.FemaleGtypeLabel.Location = New System.Drawing.Point(648, 375)
        Me.FemaleGtypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FemaleGtypeLabel.Name = "FemaleGtypeLabel"
        Me.FemaleGtypeLabel.Size = New System.Drawing.Size(285, 37)
        Me.FemaleGtypeLabel.TabIndex = 19
        Me.FemaleGtypeLabel.Text = "FemaleGtypeLabel"
        Me.FemaleGtypeLabel.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(186, 29)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(148, 20)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Number of Females"
        Me.ToolTip1.SetToolTip(Me.Label14, "Number of females as candidate mothers")
        '
        'FemaleGTypeRadioButtonCheck
        '
        Me.FemaleGTypeRadioButtonCheck.Appearance = System.Windows.Forms.Appearance.Button
        Me.FemaleGTypeRadioButtonCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FemaleGTypeRadioButtonCheck.Location = New System.Drawing.Point(1302, 20)
        Me.FemaleGTypeRadioButtonCheck.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleGTypeRadioButtonCheck.Name = "FemaleGTypeRadioButtonCheck"
        Me.FemaleGTypeRadioButtonCheck.Size = New System.Drawing.Size(125, 39)
        Me.FemaleGTypeRadioButtonCheck.TabIndex = 16
        Me.FemaleGTypeRadioButtonCheck.TabStop = True
        Me.FemaleGTypeRadioButtonCheck.Text = "Check Data"
        Me.ToolTip1.SetToolTip(Me.FemaleGTypeRadioButtonCheck, "Checking the input data of this page")
        Me.FemaleGTypeRadioButtonCheck.UseVisualStyleBackColor = True
        '
        'FemaleGTypeRadioButtonLoad
        '
        Me.FemaleGTypeRadioButtonLoad.Appearance = System.Windows.Forms.Appearance.Button
        Me.FemaleGTypeRadioButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FemaleGTypeRadioButtonLoad.Location = New System.Drawing.Point(507, 20)
        Me.FemaleGTypeRadioButtonLoad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleGTypeRadioButtonLoad.Name = "FemaleGTypeRadioButtonLoad"
        Me.FemaleGTypeRadioButtonLoad.Size = New System.Drawing.Size(145, 39)
        Me.FemaleGTypeRadioButtonLoad.TabIndex = 15
        Me.FemaleGTypeRadioButtonLoad.TabStop = True
        Me.FemaleGTypeRadioButtonLoad.Text = "Load Genotypes"
        Me.ToolTip1.SetToolTip(Me.FemaleGTypeRadioButtonLoad, "Loading the genotypes of females as candidate mothers")
        Me.FemaleGTypeRadioButtonLoad.UseVisualStyleBackColor = True
        '
        'FemaleGTypeTextBox
        '
        Me.FemaleGTypeTextBox.Location = New System.Drawing.Point(99, 25)
        Me.FemaleGTypeTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleGTypeTextBox.Name = "FemaleGTypeTextBox"
        Me.FemaleGTypeTextBox.Size = New System.Drawing.Size(79, 26)
        Me.FemaleGTypeTextBox.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.FemaleGTypeTextBox, "Number of females as candidate mothers")
        '
        'FemaleGTypeListView
        '
        Me.FemaleGTypeListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FemaleGTypeListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.FemaleGTypeListView.FullRowSelect = True
        Me.FemaleGTypeListView.GridLines = True
        Me.FemaleGTypeListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FemaleGTypeListView.Location = New System.Drawing.Point(0, 81)
        Me.FemaleGTypeListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleGTypeListView.Name = "FemaleGTypeListView"
        Me.FemaleGTypeListView.Size = New System.Drawing.Size(1554, 805)
        Me.FemaleGTypeListView.TabIndex = 14
        Me.FemaleGTypeListView.UseCompatibleStateImageBehavior = False
        Me.FemaleGTypeListView.View = System.Windows.Forms.View.Details
        '
        'OffspringGenotypes
        '
        Me.OffspringGenotypes.Controls.Add(Me.OffGTypeNumLabel)
        Me.OffspringGenotypes.Controls.Add(Me.OffGTypeRadioButtonCheck)
        Me.OffspringGenotypes.Controls.Add(Me.OffGTypeRadioButtonLoad)
        Me.OffspringGenotypes.Controls.Add(Me.OffGTypeTextBox)
        Me.OffspringGenotypes.Controls.Add(Me.OffGTypeLabel)
        Me.OffspringGenotypes.Controls.Add(Me.OffGTypeListView)
        Me.OffspringGenotypes.Location = New System.Drawing.Point(4, 29)
        Me.OffspringGenotypes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OffspringGenotypes.Name = "OffspringGenotypes"
        Me.OffspringGenotypes.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OffspringGenotypes.Size = New System.Drawing.Size(1556, 886)
        Me.OffspringGenotypes.TabIndex = 0
        Me.OffspringGenotypes.Text = "Offspring Genotypes"
        Me.OffspringGenotypes.UseVisualStyleBackColor = True
        '
        'OffGTypeNumLabel
        '
        Me.OffGTypeNumLabel.AutoSize = True
        Me.OffGTypeNumLabel.Location = New System.Drawing.Point(192, 26)
        Me.OffGTypeNumLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OffGTypeNumLabel.Name = "OffGTypeNumLabel"
        Me.OffGTypeNumLabel.Size = New System.Drawing.Size(152, 20)
        Me.OffGTypeNumLabel.TabIndex = 8
        Me.OffGTypeNumLabel.Text = "Number of Offspring"
        Me.ToolTip1.SetToolTip(Me.OffGTypeNumLabel, "Number of sampled offspring to be analysed")
        '
        'OffGTypeRadioButtonCheck
        '
        Me.OffGTypeRadioButtonCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OffGTypeRadioButtonCheck.Appearance = System.Windows.Forms.Appearance.Button
        Me.OffGTypeRadioButtonCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OffGTypeRadioButtonCheck.Location = New System.Drawing.Point(1337, 19)
        Me.OffGTypeRadioButtonCheck.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OffGTypeRadioButtonCheck.Name = "OffGTypeRadioButtonCheck"
        Me.OffGTypeRadioButtonCheck.Size = New System.Drawing.Size(125, 39)
        Me.OffGTypeRadioButtonCheck.TabIndex = 6
        Me.OffGTypeRadioButtonCheck.TabStop = True
        Me.OffGTypeRadioButtonCheck.Text = "Check Data"
        Me.ToolTip1.SetToolTip(Me.OffGTypeRadioButtonCheck, "Checking the input of this page")
        Me.OffGTypeRadioButtonCheck.UseVisualStyleBackColor = True
        '
        'OffGTypeRadioButtonLoad
        '
        Me.OffGTypeRadioButtonLoad.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OffGTypeRadioButtonLoad.Appearance = System.Windows.Forms.Appearance.Button
        Me.OffGTypeRadioButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OffGTypeRadioButtonLoad.Location = New System.Drawing.Point(771, 18)
        Me.OffGTypeRadioButtonLoad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OffGTypeRadioButtonLoad.Name = "OffGTypeRadioButtonLoad"
        Me.OffGTypeRadioButtonLoad.Size = New System.Drawing.Size(145, 39)
        Me.OffGTypeRadioButtonLoad.TabIndex = 5
        Me.OffGTypeRadioButtonLoad.TabStop = True
        Me.OffGTypeRadioButtonLoad.Text = "Load Genotypes"
        Me.ToolTip1.SetToolTip(Me.OffGTypeRadioButtonLoad, "Loading offspring genotypes")
        Me.OffGTypeRadioButtonLoad.UseVisualStyleBackColor = True
        '
        'OffGTypeTextBox
        '
        Me.OffGTypeTextBox.Location = New System.Drawing.Point(102, 22)
        Me.OffGTypeTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OffGTypeTextBox.Name = "OffGTypeTextBox"
        Me.OffGTypeTextBox.Size = New System.Drawing.Size(85, 26)
        Me.OffGTypeTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.OffGTypeTextBox, "Number of sampled offspring to be analysed")
        '
        'OffGTypeLabel
        '
        Me.OffGTypeLabel.AutoSize = True
        Me.OffGTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffGTypeLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.OffGTypeLabel.Location = New System.Drawing.Point(603, 439)
        Me.OffGTypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OffGTypeLabel.Name = "OffGTypeLabel"
        Me.OffGTypeLabel.Size = New System.Drawing.Size(233, 37)
        Me.OffGTypeLabel.TabIndex = 4
        Me.OffGTypeLabel.Text = "OffGTypeLabel"
        Me.OffGTypeLabel.Visible = False
        '
        'OffGTypeListView
        '
        Me.OffGTypeListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OffGTypeListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.OffGTypeListView.FullRowSelect = True
        Me.OffGTypeListView.GridLines = True
        Me.OffGTypeListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.OffGTypeListView.Location = New System.Drawing.Point(2, 91)
        Me.OffGTypeListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OffGTypeListView.Name = "OffGTypeListView"
        Me.OffGTypeListView.Size = New System.Drawing.Size(1571, 790)
        Me.OffGTypeListView.TabIndex = 0
        Me.OffGTypeListView.UseCompatibleStateImageBehavior = False
        Me.OffGTypeListView.View = System.Windows.Forms.View.Details
        '
        'Markers
        '
        Me.Markers.Controls.Add(Me.CheckDataRadioButton)
        Me.Markers.Controls.Add(Me.Label10)
        Me.Markers.Controls.Add(Me.LoadMarkerTypes)
        Me.Markers.Controls.Add(Me.AlleleFrequencyListView)
        Me.Markers.Controls.Add(Me.MarkerTypeListView)
        Me.Markers.Controls.Add(Me.NumberOfMarker)
        Me.Markers.Controls.Add(Me.AlleleFrequency)
        Me.Markers.Controls.Add(Me.NumberOfLoci)
        Me.Markers.Location = New System.Drawing.Point(4, 29)
        Me.Markers.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Markers.Name = "Markers"
        Me.Markers.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Markers.Size = New System.Drawing.Size(1556, 886)
        Me.Markers.TabIndex = 5
        Me.Markers.Text = "Markers"
        Me.Markers.UseVisualStyleBackColor = True
        '
        'CheckDataRadioButton
        '
        Me.CheckDataRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckDataRadioButton.AutoSize = True
        Me.CheckDataRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckDataRadioButton.Location = New System.Drawing.Point(1137, 59)
        Me.CheckDataRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckDataRadioButton.Name = "CheckDataRadioButton"
        Me.CheckDataRadioButton.Size = New System.Drawing.Size(105, 32)
        Me.CheckDataRadioButton.TabIndex = 19
        Me.CheckDataRadioButton.TabStop = True
        Me.CheckDataRadioButton.Text = "Check Data"
        Me.ToolTip1.SetToolTip(Me.CheckDataRadioButton, "Checking the input of this page")
        Me.CheckDataRadioButton.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(369, 21)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(221, 20)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Marker Types and Error Rates"
        Me.ToolTip1.SetToolTip(Me.Label10, "Loading marker ID, type (codom/dom), and error rates")
        '
        'LoadMarkerTypes
        '
        Me.LoadMarkerTypes.Location = New System.Drawing.Point(437, 59)
        Me.LoadMarkerTypes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadMarkerTypes.Name = "LoadMarkerTypes"
        Me.LoadMarkerTypes.Size = New System.Drawing.Size(80, 35)
        Me.LoadMarkerTypes.TabIndex = 14
        Me.LoadMarkerTypes.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.LoadMarkerTypes, "Loading marker ID, type (codom/dom), and error rates")
        Me.LoadMarkerTypes.UseVisualStyleBackColor = True
        '
        'AlleleFrequencyListView
        '
        Me.AlleleFrequencyListView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlleleFrequencyListView.BackColor = System.Drawing.Color.Lavender
        Me.AlleleFrequencyListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AlleleFrequencyListView.Location = New System.Drawing.Point(0, 141)
        Me.AlleleFrequencyListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AlleleFrequencyListView.Name = "AlleleFrequencyListView"
        Me.AlleleFrequencyListView.Size = New System.Drawing.Size(1560, 355)
        Me.AlleleFrequencyListView.TabIndex = 13
        Me.AlleleFrequencyListView.UseCompatibleStateImageBehavior = False
        Me.AlleleFrequencyListView.View = System.Windows.Forms.View.Details
        '
        'MarkerTypeListView
        '
        Me.MarkerTypeListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkerTypeListView.BackColor = System.Drawing.Color.Azure
        Me.MarkerTypeListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.MarkerTypeListView.Location = New System.Drawing.Point(0, 501)
        Me.MarkerTypeListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MarkerTypeListView.Name = "MarkerTypeListView"
        Me.MarkerTypeListView.Size = New System.Drawing.Size(1560, 387)
        Me.MarkerTypeListView.TabIndex = 12
        Me.MarkerTypeListView.UseCompatibleStateImageBehavior = False
        Me.MarkerTypeListView.View = System.Windows.Forms.View.Details
        '
        'NumberOfMarker
        '
        Me.NumberOfMarker.Location = New System.Drawing.Point(90, 58)
        Me.NumberOfMarker.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumberOfMarker.Name = "NumberOfMarker"
        Me.NumberOfMarker.Size = New System.Drawing.Size(115, 26)
        Me.NumberOfMarker.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.NumberOfMarker, "Number of markers")
        '
        'AlleleFrequency
        '
        Me.AlleleFrequency.Controls.Add(Me.AlleleFrequencyUnknown)
        Me.AlleleFrequency.Controls.Add(Me.AlleleFrequencyKnown)
        Me.AlleleFrequency.Controls.Add(Me.KnownAlleleFrequencyLoad)
        Me.AlleleFrequency.Location = New System.Drawing.Point(712, 21)
        Me.AlleleFrequency.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AlleleFrequency.Name = "AlleleFrequency"
        Me.AlleleFrequency.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AlleleFrequency.Size = New System.Drawing.Size(291, 80)
        Me.AlleleFrequency.TabIndex = 3
        Me.AlleleFrequency.TabStop = False
        Me.AlleleFrequency.Text = "  Allele  Frequency"
        '
        'AlleleFrequencyUnknown
        '
        Me.AlleleFrequencyUnknown.AutoSize = True
        Me.AlleleFrequencyUnknown.Location = New System.Drawing.Point(105, 41)
        Me.AlleleFrequencyUnknown.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AlleleFrequencyUnknown.Name = "AlleleFrequencyUnknown"
        Me.AlleleFrequencyUnknown.Size = New System.Drawing.Size(101, 24)
        Me.AlleleFrequencyUnknown.TabIndex = 4
        Me.AlleleFrequencyUnknown.TabStop = True
        Me.AlleleFrequencyUnknown.Text = "Unknown"
        Me.ToolTip1.SetToolTip(Me.AlleleFrequencyUnknown, "Allele frequencies unknown, to be calculated")
        Me.AlleleFrequencyUnknown.UseVisualStyleBackColor = True
        '
        'AlleleFrequencyKnown
        '
        Me.AlleleFrequencyKnown.AutoSize = True
        Me.AlleleFrequencyKnown.Location = New System.Drawing.Point(9, 41)
        Me.AlleleFrequencyKnown.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AlleleFrequencyKnown.Name = "AlleleFrequencyKnown"
        Me.AlleleFrequencyKnown.Size = New System.Drawing.Size(82, 24)
        Me.AlleleFrequencyKnown.TabIndex = 2
        Me.AlleleFrequencyKnown.TabStop = True
        Me.AlleleFrequencyKnown.Text = "Known"
        Me.ToolTip1.SetToolTip(Me.AlleleFrequencyKnown, "Allele frequencies known, to be loaded")
        Me.AlleleFrequencyKnown.UseVisualStyleBackColor = True
        '
        'KnownAlleleFrequencyLoad
        '
        Me.KnownAlleleFrequencyLoad.Location = New System.Drawing.Point(216, 35)
        Me.KnownAlleleFrequencyLoad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KnownAlleleFrequencyLoad.Name = "KnownAlleleFrequencyLoad"
        Me.KnownAlleleFrequencyLoad.Size = New System.Drawing.Size(66, 38)
        Me.KnownAlleleFrequencyLoad.TabIndex = 17
        Me.KnownAlleleFrequencyLoad.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.KnownAlleleFrequencyLoad, "Loading the known allele frequencies")
        Me.KnownAlleleFrequencyLoad.UseVisualStyleBackColor = True
        '
        'NumberOfLoci
        '
        Me.NumberOfLoci.AutoSize = True
        Me.NumberOfLoci.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NumberOfLoci.Location = New System.Drawing.Point(86, 21)
        Me.NumberOfLoci.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NumberOfLoci.Name = "NumberOfLoci"
        Me.NumberOfLoci.Size = New System.Drawing.Size(116, 20)
        Me.NumberOfLoci.TabIndex = 0
        Me.NumberOfLoci.Text = "Number of Loci"
        Me.ToolTip1.SetToolTip(Me.NumberOfLoci, "Number of markers")
        '
        'Parameters
        '
        Me.Parameters.Controls.Add(Me.Label9)
        Me.Parameters.Controls.Add(Me.ComboBoxSibshipScale)
        Me.Parameters.Controls.Add(Me.Label8)
        Me.Parameters.Controls.Add(Me.GroupBox4)
        Me.Parameters.Controls.Add(Me.GroupBox3)
        Me.Parameters.Controls.Add(Me.GroupBox2)
        Me.Parameters.Controls.Add(Me.Label5)
        Me.Parameters.Controls.Add(Me.ProjectNote)
        Me.Parameters.Controls.Add(Me.GroupBox1)
        Me.Parameters.Controls.Add(Me.LengthOfRun)
        Me.Parameters.Controls.Add(Me.RunLength)
        Me.Parameters.Controls.Add(Me.FemaleMatingSystem)
        Me.Parameters.Controls.Add(Me.MaleMatingSystem)
        Me.Parameters.Controls.Add(Me.SpeciesPloidy)
        Me.Parameters.Location = New System.Drawing.Point(4, 29)
        Me.Parameters.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Parameters.Name = "Parameters"
        Me.Parameters.Size = New System.Drawing.Size(1556, 886)
        Me.Parameters.TabIndex = 4
        Me.Parameters.Text = "Parameters"
        Me.Parameters.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(834, 396)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Sibship Scaling"
        '
        'ComboBoxSibshipScale
        '
        Me.ComboBoxSibshipScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSibshipScale.FormattingEnabled = True
        Me.ComboBoxSibshipScale.Items.AddRange(New Object() {"No", "Yes"})
        Me.ComboBoxSibshipScale.Location = New System.Drawing.Point(741, 391)
        Me.ComboBoxSibshipScale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxSibshipScale.Name = "ComboBoxSibshipScale"
        Me.ComboBoxSibshipScale.Size = New System.Drawing.Size(90, 28)
        Me.ComboBoxSibshipScale.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(834, 352)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(191, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Update Allele Frequency"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton12)
        Me.GroupBox4.Controls.Add(Me.RadioButton11)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(399, 309)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox4.Size = New System.Drawing.Size(246, 205)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Likelihood Precision"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(45, 39)
        Me.RadioButton12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton12.TabIndex = 16
        Me.RadioButton12.Text = "Very high"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(45, 165)
        Me.RadioButton11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(65, 24)
        Me.RadioButton11.TabIndex = 16
        Me.RadioButton11.Text = "Low"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(45, 122)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(93, 24)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Medium"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(45, 80)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(69, 24)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.Text = "High"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton13)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(72, 309)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(246, 209)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Analysis Method"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(9, 165)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(228, 24)
        Me.RadioButton13.TabIndex = 16
        Me.RadioButton13.Text = "FL-PLS combined (FPLS)"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(9, 114)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(243, 24)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "Pair-Likelihood Score (PLS)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(9, 66)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(179, 24)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Full-Likelihood (FL)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxUpdateAlleleFre)
        Me.GroupBox2.Controls.Add(Me.NumRunNumericUpDown)
        Me.GroupBox2.Controls.Add(Me.NumRunLabel)
        Me.GroupBox2.Controls.Add(Me.RandomNumberSeed)
        Me.GroupBox2.Controls.Add(Me.SeedLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(731, 309)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(278, 205)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Run Specifications"
        '
        'ComboBoxUpdateAlleleFre
        '
        Me.ComboBoxUpdateAlleleFre.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUpdateAlleleFre.FormattingEnabled = True
        Me.ComboBoxUpdateAlleleFre.Items.AddRange(New Object() {"No", "Yes"})
        Me.ComboBoxUpdateAlleleFre.Location = New System.Drawing.Point(9, 39)
        Me.ComboBoxUpdateAlleleFre.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxUpdateAlleleFre.Name = "ComboBoxUpdateAlleleFre"
        Me.ComboBoxUpdateAlleleFre.Size = New System.Drawing.Size(90, 28)
        Me.ComboBoxUpdateAlleleFre.TabIndex = 16
        '
        'NumRunNumericUpDown
        '
        Me.NumRunNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumRunNumericUpDown.Location = New System.Drawing.Point(9, 125)
        Me.NumRunNumericUpDown.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumRunNumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumRunNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumRunNumericUpDown.Name = "NumRunNumericUpDown"
        Me.NumRunNumericUpDown.Size = New System.Drawing.Size(90, 23)
        Me.NumRunNumericUpDown.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.NumRunNumericUpDown, "Number of replicate runs for the project")
        Me.NumRunNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumRunLabel
        '
        Me.NumRunLabel.AutoSize = True
        Me.NumRunLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumRunLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumRunLabel.Location = New System.Drawing.Point(100, 130)
        Me.NumRunLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NumRunLabel.Name = "NumRunLabel"
        Me.NumRunLabel.Size = New System.Drawing.Size(122, 20)
        Me.NumRunLabel.TabIndex = 15
        Me.NumRunLabel.Text = "Number of Run"
        '
        'RandomNumberSeed
        '
        Me.RandomNumberSeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomNumberSeed.Location = New System.Drawing.Point(9, 168)
        Me.RandomNumberSeed.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RandomNumberSeed.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.RandomNumberSeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RandomNumberSeed.Name = "RandomNumberSeed"
        Me.RandomNumberSeed.Size = New System.Drawing.Size(90, 23)
        Me.RandomNumberSeed.TabIndex = 8
        Me.RandomNumberSeed.Value = New Decimal(New Integer() {1234, 0, 0, 0})
        '
        'SeedLabel
        '
        Me.SeedLabel.AutoSize = True
        Me.SeedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeedLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SeedLabel.Location = New System.Drawing.Point(100, 171)
        Me.SeedLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SeedLabel.Name = "SeedLabel"
        Me.SeedLabel.Size = New System.Drawing.Size(178, 20)
        Me.SeedLabel.TabIndex = 9
        Me.SeedLabel.Text = "Random Number Seed"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(0, 589)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 29)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Note for the Project"
        Me.ToolTip1.SetToolTip(Me.Label5, "You can write any notes below, which are not read by COLONY")
        '
        'ProjectNote
        '
        Me.ProjectNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProjectNote.BackColor = System.Drawing.Color.Azure
        Me.ProjectNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProjectNote.Location = New System.Drawing.Point(-3, 621)
        Me.ProjectNote.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ProjectNote.Name = "ProjectNote"
        Me.ProjectNote.Size = New System.Drawing.Size(1554, 255)
        Me.ProjectNote.TabIndex = 11
        Me.ProjectNote.Text = ""
        Me.ToolTip1.SetToolTip(Me.ProjectNote, "Notes to the project")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MaternalSibshipLabel)
        Me.GroupBox1.Controls.Add(Me.MaternalSibshipSizeNumericUpDown)
        Me.GroupBox1.Controls.Add(Me.ListBoxPrior)
        Me.GroupBox1.Controls.Add(Me.PaternalSibshipLabel)
        Me.GroupBox1.Controls.Add(Me.PaternalSibshipSizeNumericUpDown)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1106, 309)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(266, 205)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sibship Prior"
        '
        'MaternalSibshipLabel
        '
        Me.MaternalSibshipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaternalSibshipLabel.ForeColor = System.Drawing.SystemColors.InfoText
        Me.MaternalSibshipLabel.Location = New System.Drawing.Point(135, 148)
        Me.MaternalSibshipLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaternalSibshipLabel.Name = "MaternalSibshipLabel"
        Me.MaternalSibshipLabel.Size = New System.Drawing.Size(96, 42)
        Me.MaternalSibshipLabel.TabIndex = 15
        Me.MaternalSibshipLabel.Text = "Maternal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sibship Size"
        Me.ToolTip1.SetToolTip(Me.MaternalSibshipLabel, "Average number of offspring in a maternal sibship ")
        '
        'MaternalSibshipSizeNumericUpDown
        '
        Me.MaternalSibshipSizeNumericUpDown.DecimalPlaces = 1
        Me.MaternalSibshipSizeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaternalSibshipSizeNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.MaternalSibshipSizeNumericUpDown.Location = New System.Drawing.Point(18, 153)
        Me.MaternalSibshipSizeNumericUpDown.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaternalSibshipSizeNumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.MaternalSibshipSizeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MaternalSibshipSizeNumericUpDown.Name = "MaternalSibshipSizeNumericUpDown"
        Me.MaternalSibshipSizeNumericUpDown.Size = New System.Drawing.Size(105, 26)
        Me.MaternalSibshipSizeNumericUpDown.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.MaternalSibshipSizeNumericUpDown, "Average number of offspring in a maternal sibship")
        Me.MaternalSibshipSizeNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ListBoxPrior
        '
        Me.ListBoxPrior.AllowDrop = True
        Me.ListBoxPrior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxPrior.FormattingEnabled = True
        Me.ListBoxPrior.IntegralHeight = False
        Me.ListBoxPrior.ItemHeight = 20
        Me.ListBoxPrior.Items.AddRange(New Object() {"No Prior", "Weak Prior", "Medium Prior", "Strong Prior", "Optimal Prior for Ne"})
        Me.ListBoxPrior.Location = New System.Drawing.Point(18, 44)
        Me.ListBoxPrior.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBoxPrior.Name = "ListBoxPrior"
        Me.ListBoxPrior.Size = New System.Drawing.Size(169, 30)
        Me.ListBoxPrior.TabIndex = 16
        '
        'PaternalSibshipLabel
        '
        Me.PaternalSibshipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaternalSibshipLabel.ForeColor = System.Drawing.SystemColors.InfoText
        Me.PaternalSibshipLabel.Location = New System.Drawing.Point(136, 91)
        Me.PaternalSibshipLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaternalSibshipLabel.Name = "PaternalSibshipLabel"
        Me.PaternalSibshipLabel.Size = New System.Drawing.Size(96, 42)
        Me.PaternalSibshipLabel.TabIndex = 11
        Me.PaternalSibshipLabel.Text = "Paternal " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sibship Size"
        Me.ToolTip1.SetToolTip(Me.PaternalSibshipLabel, "Average number of offspring in a paternal sibship ")
        '
        'PaternalSibshipSizeNumericUpDown
        '
        Me.PaternalSibshipSizeNumericUpDown.DecimalPlaces = 1
        Me.PaternalSibshipSizeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaternalSibshipSizeNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.PaternalSibshipSizeNumericUpDown.Location = New System.Drawing.Point(18, 99)
        Me.PaternalSibshipSizeNumericUpDown.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PaternalSibshipSizeNumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.PaternalSibshipSizeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PaternalSibshipSizeNumericUpDown.Name = "PaternalSibshipSizeNumericUpDown"
        Me.PaternalSibshipSizeNumericUpDown.Size = New System.Drawing.Size(105, 26)
        Me.PaternalSibshipSizeNumericUpDown.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.PaternalSibshipSizeNumericUpDown, "Average number of offspring in a paternal sibship ")
        Me.PaternalSibshipSizeNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LengthOfRun
        '
        Me.LengthOfRun.Controls.Add(Me.VeryLongRun)
        Me.LengthOfRun.Controls.Add(Me.LongRun)
        Me.LengthOfRun.Controls.Add(Me.MediumRun)
        Me.LengthOfRun.Controls.Add(Me.ShortRun)
        Me.LengthOfRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthOfRun.Location = New System.Drawing.Point(1106, 62)
        Me.LengthOfRun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LengthOfRun.Name = "LengthOfRun"
        Me.LengthOfRun.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LengthOfRun.Size = New System.Drawing.Size(266, 175)
        Me.LengthOfRun.TabIndex = 6
        Me.LengthOfRun.TabStop = False
        Me.LengthOfRun.Text = "Length of Run"
        '
        'VeryLongRun
        '
        Me.VeryLongRun.AutoSize = True
        Me.VeryLongRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VeryLongRun.Location = New System.Drawing.Point(32, 146)
        Me.VeryLongRun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VeryLongRun.Name = "VeryLongRun"
        Me.VeryLongRun.Size = New System.Drawing.Size(110, 24)
        Me.VeryLongRun.TabIndex = 16
        Me.VeryLongRun.TabStop = True
        Me.VeryLongRun.Text = "Very Long"
        Me.VeryLongRun.UseVisualStyleBackColor = True
        '
        'LongRun
        '
        Me.LongRun.AutoSize = True
        Me.LongRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongRun.Location = New System.Drawing.Point(32, 111)
        Me.LongRun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LongRun.Name = "LongRun"
        Me.LongRun.Size = New System.Drawing.Size(71, 24)
        Me.LongRun.TabIndex = 7
        Me.LongRun.TabStop = True
        Me.LongRun.Text = "Long"
        Me.LongRun.UseVisualStyleBackColor = True
        '
        'MediumRun
        '
        Me.MediumRun.AutoSize = True
        Me.MediumRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MediumRun.Location = New System.Drawing.Point(32, 75)
        Me.MediumRun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MediumRun.Name = "MediumRun"
        Me.MediumRun.Size = New System.Drawing.Size(93, 24)
        Me.MediumRun.TabIndex = 2
        Me.MediumRun.TabStop = True
        Me.MediumRun.Text = "Medium"
        Me.MediumRun.UseVisualStyleBackColor = True
        '
        'ShortRun
        '
        Me.ShortRun.AutoSize = True
        Me.ShortRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortRun.Location = New System.Drawing.Point(32, 40)
        Me.ShortRun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ShortRun.Name = "ShortRun"
        Me.ShortRun.Size = New System.Drawing.Size(74, 24)
        Me.ShortRun.TabIndex = 1
        Me.ShortRun.TabStop = True
        Me.ShortRun.Text = "Short"
        Me.ShortRun.UseVisualStyleBackColor = True
        '
        'RunLength
        '
        Me.RunLength.AutoSize = True
        Me.RunLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLength.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.RunLength.Location = New System.Drawing.Point(44, 422)
        Me.RunLength.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RunLength.Name = "RunLength"
        Me.RunLength.Size = New System.Drawing.Size(0, 29)
        Me.RunLength.TabIndex = 5
        '
        'FemaleMatingSystem
        '
        Me.FemaleMatingSystem.Controls.Add(Me.Panel5)
        Me.FemaleMatingSystem.Controls.Add(Me.Panel4)
        Me.FemaleMatingSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemaleMatingSystem.Location = New System.Drawing.Point(72, 62)
        Me.FemaleMatingSystem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleMatingSystem.Name = "FemaleMatingSystem"
        Me.FemaleMatingSystem.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleMatingSystem.Size = New System.Drawing.Size(243, 175)
        Me.FemaleMatingSystem.TabIndex = 3
        Me.FemaleMatingSystem.TabStop = False
        Me.FemaleMatingSystem.Text = "Mating System - I"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.MalePolygamy)
        Me.Panel5.Controls.Add(Me.MaleMonogamy)
        Me.Panel5.Location = New System.Drawing.Point(9, 99)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(192, 75)
        Me.Panel5.TabIndex = 17
        '
        'MalePolygamy
        '
        Me.MalePolygamy.AutoSize = True
        Me.MalePolygamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MalePolygamy.Location = New System.Drawing.Point(10, 40)
        Me.MalePolygamy.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MalePolygamy.Name = "MalePolygamy"
        Me.MalePolygamy.Size = New System.Drawing.Size(147, 24)
        Me.MalePolygamy.TabIndex = 1
        Me.MalePolygamy.TabStop = True
        Me.MalePolygamy.Text = "Male Polygamy"
        Me.MalePolygamy.UseVisualStyleBackColor = True
        '
        'MaleMonogamy
        '
        Me.MaleMonogamy.AutoSize = True
        Me.MaleMonogamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaleMonogamy.Location = New System.Drawing.Point(10, 8)
        Me.MaleMonogamy.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleMonogamy.Name = "MaleMonogamy"
        Me.MaleMonogamy.Size = New System.Drawing.Size(156, 24)
        Me.MaleMonogamy.TabIndex = 2
        Me.MaleMonogamy.TabStop = True
        Me.MaleMonogamy.Text = "Male Monogamy"
        Me.MaleMonogamy.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.FemalePolygamy)
        Me.Panel4.Controls.Add(Me.FemaleMonogamy)
        Me.Panel4.Location = New System.Drawing.Point(9, 29)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(192, 72)
        Me.Panel4.TabIndex = 16
        '
        'FemalePolygamy
        '
        Me.FemalePolygamy.AutoSize = True
        Me.FemalePolygamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemalePolygamy.Location = New System.Drawing.Point(10, 38)
        Me.FemalePolygamy.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemalePolygamy.Name = "FemalePolygamy"
        Me.FemalePolygamy.Size = New System.Drawing.Size(166, 24)
        Me.FemalePolygamy.TabIndex = 1
        Me.FemalePolygamy.TabStop = True
        Me.FemalePolygamy.Text = "Female Polygamy"
        Me.FemalePolygamy.UseVisualStyleBackColor = True
        '
        'FemaleMonogamy
        '
        Me.FemaleMonogamy.AutoSize = True
        Me.FemaleMonogamy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemaleMonogamy.Location = New System.Drawing.Point(10, 5)
        Me.FemaleMonogamy.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FemaleMonogamy.Name = "FemaleMonogamy"
        Me.FemaleMonogamy.Size = New System.Drawing.Size(175, 24)
        Me.FemaleMonogamy.TabIndex = 2
        Me.FemaleMonogamy.TabStop = True
        Me.FemaleMonogamy.Text = "Female Monogamy"
        Me.FemaleMonogamy.UseVisualStyleBackColor = True
        '
        'MaleMatingSystem
        '
        Me.MaleMatingSystem.Controls.Add(Me.Panel7)
        Me.MaleMatingSystem.Controls.Add(Me.Panel6)
        Me.MaleMatingSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaleMatingSystem.Location = New System.Drawing.Point(399, 62)
        Me.MaleMatingSystem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleMatingSystem.Name = "MaleMatingSystem"
        Me.MaleMatingSystem.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleMatingSystem.Size = New System.Drawing.Size(246, 175)
        Me.MaleMatingSystem.TabIndex = 2
        Me.MaleMatingSystem.TabStop = False
        Me.MaleMatingSystem.Text = "Mating System - II"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButtonClone)
        Me.Panel7.Controls.Add(Me.RadioButtonNoClone)
        Me.Panel7.Location = New System.Drawing.Point(15, 98)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(195, 69)
        Me.Panel7.TabIndex = 18
        '
        'RadioButtonClone
        '
        Me.RadioButtonClone.AutoSize = True
        Me.RadioButtonClone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonClone.Location = New System.Drawing.Point(21, 39)
        Me.RadioButtonClone.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButtonClone.Name = "RadioButtonClone"
        Me.RadioButtonClone.Size = New System.Drawing.Size(116, 24)
        Me.RadioButtonClone.TabIndex = 2
        Me.RadioButtonClone.Text = "With Clone"
        Me.RadioButtonClone.UseVisualStyleBackColor = True
        '
        'RadioButtonNoClone
        '
        Me.RadioButtonNoClone.AutoSize = True
        Me.RadioButtonNoClone.Checked = True
        Me.RadioButtonNoClone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonNoClone.Location = New System.Drawing.Point(21, 11)
        Me.RadioButtonNoClone.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButtonNoClone.Name = "RadioButtonNoClone"
        Me.RadioButtonNoClone.Size = New System.Drawing.Size(139, 24)
        Me.RadioButtonNoClone.TabIndex = 1
        Me.RadioButtonNoClone.TabStop = True
        Me.RadioButtonNoClone.Text = "Without Clone"
        Me.ToolTip1.SetToolTip(Me.RadioButtonNoClone, "No inference of clone or duplicated individuals")
        Me.RadioButtonNoClone.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RadioButtonInbreeding)
        Me.Panel6.Controls.Add(Me.RadioButtonOutbreeding)
        Me.Panel6.Location = New System.Drawing.Point(15, 29)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(195, 69)
        Me.Panel6.TabIndex = 19
        '
        'RadioButtonInbreeding
        '
        Me.RadioButtonInbreeding.AutoSize = True
        Me.RadioButtonInbreeding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonInbreeding.Location = New System.Drawing.Point(21, 38)
        Me.RadioButtonInbreeding.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButtonInbreeding.Name = "RadioButtonInbreeding"
        Me.RadioButtonInbreeding.Size = New System.Drawing.Size(150, 24)
        Me.RadioButtonInbreeding.TabIndex = 0
        Me.RadioButtonInbreeding.Text = "With Inbreeding"
        Me.RadioButtonInbreeding.UseVisualStyleBackColor = True
        '
        'RadioButtonOutbreeding
        '
        Me.RadioButtonOutbreeding.AutoSize = True
        Me.RadioButtonOutbreeding.Checked = True
        Me.RadioButtonOutbreeding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonOutbreeding.Location = New System.Drawing.Point(21, 6)
        Me.RadioButtonOutbreeding.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButtonOutbreeding.Name = "RadioButtonOutbreeding"
        Me.RadioButtonOutbreeding.Size = New System.Drawing.Size(173, 24)
        Me.RadioButtonOutbreeding.TabIndex = 16
        Me.RadioButtonOutbreeding.TabStop = True
        Me.RadioButtonOutbreeding.Text = "Without Inbreeding"
        Me.RadioButtonOutbreeding.UseVisualStyleBackColor = True
        '
        'SpeciesPloidy
        '
        Me.SpeciesPloidy.Controls.Add(Me.Panel3)
        Me.SpeciesPloidy.Controls.Add(Me.Panel2)
        Me.SpeciesPloidy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeciesPloidy.Location = New System.Drawing.Point(731, 62)
        Me.SpeciesPloidy.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SpeciesPloidy.Name = "SpeciesPloidy"
        Me.SpeciesPloidy.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SpeciesPloidy.Size = New System.Drawing.Size(276, 175)
        Me.SpeciesPloidy.TabIndex = 0
        Me.SpeciesPloidy.TabStop = False
        Me.SpeciesPloidy.Text = "  Species"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Monoecious)
        Me.Panel3.Controls.Add(Me.Dioecious)
        Me.Panel3.Location = New System.Drawing.Point(21, 29)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(195, 69)
        Me.Panel3.TabIndex = 17
        '
        'Monoecious
        '
        Me.Monoecious.AutoSize = True
        Me.Monoecious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monoecious.Location = New System.Drawing.Point(27, 39)
        Me.Monoecious.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Monoecious.Name = "Monoecious"
        Me.Monoecious.Size = New System.Drawing.Size(124, 24)
        Me.Monoecious.TabIndex = 2
        Me.Monoecious.TabStop = True
        Me.Monoecious.Text = "Monoecious"
        Me.Monoecious.UseVisualStyleBackColor = True
        '
        'Dioecious
        '
        Me.Dioecious.AutoSize = True
        Me.Dioecious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dioecious.Location = New System.Drawing.Point(27, 11)
        Me.Dioecious.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Dioecious.Name = "Dioecious"
        Me.Dioecious.Size = New System.Drawing.Size(109, 24)
        Me.Dioecious.TabIndex = 1
        Me.Dioecious.TabStop = True
        Me.Dioecious.Text = "Dioecious"
        Me.Dioecious.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.HaploDiploid)
        Me.Panel2.Controls.Add(Me.Diploid)
        Me.Panel2.Location = New System.Drawing.Point(21, 98)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(195, 69)
        Me.Panel2.TabIndex = 16
        '
        'HaploDiploid
        '
        Me.HaploDiploid.AutoSize = True
        Me.HaploDiploid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HaploDiploid.Location = New System.Drawing.Point(27, 39)
        Me.HaploDiploid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HaploDiploid.Name = "HaploDiploid"
        Me.HaploDiploid.Size = New System.Drawing.Size(130, 24)
        Me.HaploDiploid.TabIndex = 2
        Me.HaploDiploid.TabStop = True
        Me.HaploDiploid.Text = "HaploDiploid"
        Me.HaploDiploid.UseVisualStyleBackColor = True
        '
        'Diploid
        '
        Me.Diploid.AutoSize = True
        Me.Diploid.Checked = True
        Me.Diploid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diploid.Location = New System.Drawing.Point(27, 11)
        Me.Diploid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Diploid.Name = "Diploid"
        Me.Diploid.Size = New System.Drawing.Size(86, 24)
        Me.Diploid.TabIndex = 1
        Me.Diploid.TabStop = True
        Me.Diploid.Text = "Diploid"
        Me.Diploid.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Parameters)
        Me.TabControl1.Controls.Add(Me.Markers)
        Me.TabControl1.Controls.Add(Me.OffspringGenotypes)
        Me.TabControl1.Controls.Add(Me.MaleGenotypes)
        Me.TabControl1.Controls.Add(Me.FemaleGenotypes)
        Me.TabControl1.Controls.Add(Me.KnownPaternalSibs)
        Me.TabControl1.Controls.Add(Me.KnownMaternalSibs)
        Me.TabControl1.Controls.Add(Me.ExcludedPaternity)
        Me.TabControl1.Controls.Add(Me.ExcludedMaternity)
        Me.TabControl1.Controls.Add(Me.ExcludedPaternalSibs)
        Me.TabControl1.Controls.Add(Me.ExcludedMaternalSibs)
        Me.TabControl1.Controls.Add(Me.Save)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1564, 919)
        Me.TabControl1.TabIndex = 2
        '
        'MaleGenotypes
        '
        Me.MaleGenotypes.Controls.Add(Me.FatherInCndProbLabel)
        Me.MaleGenotypes.Controls.Add(Me.FatherInCndProb)
        Me.MaleGenotypes.Controls.Add(Me.MaleGTypeNumLabel)
        Me.MaleGenotypes.Controls.Add(Me.MaleGTypeRadioButtonCheck)
        Me.MaleGenotypes.Controls.Add(Me.MaleGTypeRadioButtonLoad)
        Me.MaleGenotypes.Controls.Add(Me.MaleGTypeTextBox)
        Me.MaleGenotypes.Controls.Add(Me.MaleGTypeLabel)
        Me.MaleGenotypes.Controls.Add(Me.MaleGTypeListView)
        Me.MaleGenotypes.Location = New System.Drawing.Point(4, 29)
        Me.MaleGenotypes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleGenotypes.Name = "MaleGenotypes"
        Me.MaleGenotypes.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleGenotypes.Size = New System.Drawing.Size(1556, 886)
        Me.MaleGenotypes.TabIndex = 3
        Me.MaleGenotypes.Text = "Male Genotypes"
        Me.MaleGenotypes.UseVisualStyleBackColor = True
        '
        'FatherInCndProbLabel
        '
        Me.FatherInCndProbLabel.AutoSize = True
        Me.FatherInCndProbLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FatherInCndProbLabel.Location = New System.Drawing.Point(955, 25)
        Me.FatherInCndProbLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FatherInCndProbLabel.Name = "FatherInCndProbLabel"
        Me.FatherInCndProbLabel.Size = New System.Drawing.Size(236, 22)
        Me.FatherInCndProbLabel.TabIndex = 15
        Me.FatherInCndProbLabel.Text = "Prob of a Dad in Candidates"
        Me.ToolTip1.SetToolTip(Me.FatherInCndProbLabel, "The prior probability that a father is included in the candidate males")
        '
        'FatherInCndProb
        '
        Me.FatherInCndProb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FatherInCndProb.Location = New System.Drawing.Point(870, 22)
        Me.FatherInCndProb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FatherInCndProb.Name = "FatherInCndProb"
        Me.FatherInCndProb.Size = New System.Drawing.Size(79, 28)
        Me.FatherInCndProb.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.FatherInCndProb, "The prior probability that a father is included in the candidate males")
        '
        'MaleGTypeNumLabel
        '
        Me.MaleGTypeNumLabel.AutoSize = True
        Me.MaleGTypeNumLabel.Location = New System.Drawing.Point(186, 29)
        Me.MaleGTypeNumLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaleGTypeNumLabel.Name = "MaleGTypeNumLabel"
        Me.MaleGTypeNumLabel.Size = New System.Drawing.Size(129, 20)
        Me.MaleGTypeNumLabel.TabIndex = 13
        Me.MaleGTypeNumLabel.Text = "Number of Males"
        Me.ToolTip1.SetToolTip(Me.MaleGTypeNumLabel, "Number of males as candidate fathers")
        '
        'MaleGTypeRadioButtonCheck
        '
        Me.MaleGTypeRadioButtonCheck.Appearance = System.Windows.Forms.Appearance.Button
        Me.MaleGTypeRadioButtonCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaleGTypeRadioButtonCheck.Location = New System.Drawing.Point(1302, 20)
        Me.MaleGTypeRadioButtonCheck.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleGTypeRadioButtonCheck.Name = "MaleGTypeRadioButtonCheck"
        Me.MaleGTypeRadioButtonCheck.Size = New System.Drawing.Size(125, 39)
        Me.MaleGTypeRadioButtonCheck.TabIndex = 11
        Me.MaleGTypeRadioButtonCheck.TabStop = True
        Me.MaleGTypeRadioButtonCheck.Text = "Check Data"
        Me.ToolTip1.SetToolTip(Me.MaleGTypeRadioButtonCheck, "Checking the input data of this page")
        Me.MaleGTypeRadioButtonCheck.UseVisualStyleBackColor = True
        '
        'MaleGTypeRadioButtonLoad
        '
        Me.MaleGTypeRadioButtonLoad.Appearance = System.Windows.Forms.Appearance.Button
        Me.MaleGTypeRadioButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaleGTypeRadioButtonLoad.Location = New System.Drawing.Point(507, 20)
        Me.MaleGTypeRadioButtonLoad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleGTypeRadioButtonLoad.Name = "MaleGTypeRadioButtonLoad"
        Me.MaleGTypeRadioButtonLoad.Size = New System.Drawing.Size(145, 39)
        Me.MaleGTypeRadioButtonLoad.TabIndex = 10
        Me.MaleGTypeRadioButtonLoad.TabStop = True
        Me.MaleGTypeRadioButtonLoad.Text = "Load Genotypes"
        Me.ToolTip1.SetToolTip(Me.MaleGTypeRadioButtonLoad, "Loading the genotypes of males as candidate fathers")
        Me.MaleGTypeRadioButtonLoad.UseVisualStyleBackColor = True
        '
        'MaleGTypeTextBox
        '
        Me.MaleGTypeTextBox.Location = New System.Drawing.Point(99, 25)
        Me.MaleGTypeTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleGTypeTextBox.Name = "MaleGTypeTextBox"
        Me.MaleGTypeTextBox.Size = New System.Drawing.Size(79, 26)
        Me.MaleGTypeTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.MaleGTypeTextBox, "Number of males as candidate fathers")
        '
        'MaleGTypeLabel
        '
        Me.MaleGTypeLabel.AutoSize = True
        Me.MaleGTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaleGTypeLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MaleGTypeLabel.Location = New System.Drawing.Point(648, 375)
        Me.MaleGTypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaleGTypeLabel.Name = "MaleGTypeLabel"
        Me.MaleGTypeLabel.Size = New System.Drawing.Size(258, 37)
        Me.MaleGTypeLabel.TabIndex = 9
        Me.MaleGTypeLabel.Text = "MaleGTypeLabel"
        Me.MaleGTypeLabel.Visible = False
        '
        'MaleGTypeListView
        '
        Me.MaleGTypeListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaleGTypeListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.MaleGTypeListView.FullRowSelect = True
        Me.MaleGTypeListView.GridLines = True
        Me.MaleGTypeListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.MaleGTypeListView.Location = New System.Drawing.Point(-13, 88)
        Me.MaleGTypeListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaleGTypeListView.Name = "MaleGTypeListView"
        Me.MaleGTypeListView.Size = New System.Drawing.Size(1573, 798)
        Me.MaleGTypeListView.TabIndex = 8
        Me.MaleGTypeListView.UseCompatibleStateImageBehavior = False
        Me.MaleGTypeListView.View = System.Windows.Forms.View.Details
        '
        'KnownPaternalSibs
        '
        Me.KnownPaternalSibs.Controls.Add(Me.PaternityExcTxt)
        Me.KnownPaternalSibs.Controls.Add(Me.PaternityExcThreshold)
        Me.KnownPaternalSibs.Controls.Add(Me.KnownPaternityLabel)
        Me.KnownPaternalSibs.Controls.Add(Me.NumberKnownPaternity)
        Me.KnownPaternalSibs.Controls.Add(Me.CheckPaternity)
        Me.KnownPaternalSibs.Controls.Add(Me.LoadPaternity)
        Me.KnownPaternalSibs.Controls.Add(Me.PaternityTextBox)
        Me.KnownPaternalSibs.Controls.Add(Me.PaternityListView)
        Me.KnownPaternalSibs.Location = New System.Drawing.Point(4, 29)
        Me.KnownPaternalSibs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KnownPaternalSibs.Name = "KnownPaternalSibs"
        Me.KnownPaternalSibs.Size = New System.Drawing.Size(1556, 886)
        Me.KnownPaternalSibs.TabIndex = 7
        Me.KnownPaternalSibs.Text = "Known PaternalSibs"
        Me.KnownPaternalSibs.UseVisualStyleBackColor = True
        '
        'PaternityExcTxt
        '
        Me.PaternityExcTxt.AutoSize = True
        Me.PaternityExcTxt.Location = New System.Drawing.Point(558, 22)
        Me.PaternityExcTxt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaternityExcTxt.Name = "PaternityExcTxt"
        Me.PaternityExcTxt.Size = New System.Drawing.Size(175, 20)
        Me.PaternityExcTxt.TabIndex = 27
        Me.PaternityExcTxt.Text = "Paternity Exc Threshold"
        Me.ToolTip1.SetToolTip(Me.PaternityExcTxt, "Maximum # mismatches (Threshold) allowed for known father-offspring dyad")
        '
        'PaternityExcThreshold
        '
        Me.PaternityExcThreshold.Location = New System.Drawing.Point(468, 18)
        Me.PaternityExcThreshold.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PaternityExcThreshold.Name = "PaternityExcThreshold"
        Me.PaternityExcThreshold.Size = New System.Drawing.Size(79, 26)
        Me.PaternityExcThreshold.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.PaternityExcThreshold, "Maximum # mismatches (Threshold) allowed for known father-offspring dyad")
        '
        'KnownPaternityLabel
        '
        Me.KnownPaternityLabel.AutoSize = True
        Me.KnownPaternityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KnownPaternityLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KnownPaternityLabel.Location = New System.Drawing.Point(648, 375)
        Me.KnownPaternityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KnownPaternityLabel.Name = "KnownPaternityLabel"
        Me.KnownPaternityLabel.Size = New System.Drawing.Size(249, 37)
        Me.KnownPaternityLabel.TabIndex = 25
        Me.KnownPaternityLabel.Text = "Known Paternity"
        Me.KnownPaternityLabel.Visible = False
        '
        'NumberKnownPaternity
        '
        Me.NumberKnownPaternity.AutoSize = True
        Me.NumberKnownPaternity.Location = New System.Drawing.Point(136, 25)
        Me.NumberKnownPaternity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NumberKnownPaternity.Name = "NumberKnownPaternity"
        Me.NumberKnownPaternity.Size = New System.Drawing.Size(65, 20)
        Me.NumberKnownPaternity.TabIndex = 24
        Me.NumberKnownPaternity.Text = "Number"
        Me.ToolTip1.SetToolTip(Me.NumberKnownPaternity, "Number of Known Paternal Sibship/Paternity")
        '
        'CheckPaternity
        '
        Me.CheckPaternity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckPaternity.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPaternity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckPaternity.Location = New System.Drawing.Point(1459, 18)
        Me.CheckPaternity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckPaternity.Name = "CheckPaternity"
        Me.CheckPaternity.Size = New System.Drawing.Size(81, 38)
        Me.CheckPaternity.TabIndex = 22
        Me.CheckPaternity.TabStop = True
        Me.CheckPaternity.Text = "Check"
        Me.ToolTip1.SetToolTip(Me.CheckPaternity, "Check Known Paternal Sibship/Paternity Data")
        Me.CheckPaternity.UseVisualStyleBackColor = True
        '
        'LoadPaternity
        '
        Me.LoadPaternity.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoadPaternity.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadPaternity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadPaternity.Location = New System.Drawing.Point(998, 15)
        Me.LoadPaternity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadPaternity.Name = "LoadPaternity"
        Me.LoadPaternity.Size = New System.Drawing.Size(81, 38)
        Me.LoadPaternity.TabIndex = 21
        Me.LoadPaternity.TabStop = True
        Me.LoadPaternity.Text = "  Load"
        Me.ToolTip1.SetToolTip(Me.LoadPaternity, "Load paternity and/or paternal sibship data")
        Me.LoadPaternity.UseVisualStyleBackColor = True
        '
        'PaternityTextBox
        '
        Me.PaternityTextBox.Location = New System.Drawing.Point(46, 20)
        Me.PaternityTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PaternityTextBox.Name = "PaternityTextBox"
        Me.PaternityTextBox.Size = New System.Drawing.Size(79, 26)
        Me.PaternityTextBox.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.PaternityTextBox, "Number of Known Paternity/Paternal Sibship")
        '
        'PaternityListView
        '
        Me.PaternityListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaternityListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PaternityListView.FullRowSelect = True
        Me.PaternityListView.GridLines = True
        Me.PaternityListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.PaternityListView.Location = New System.Drawing.Point(-3, 71)
        Me.PaternityListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PaternityListView.Name = "PaternityListView"
        Me.PaternityListView.Size = New System.Drawing.Size(1581, 810)
        Me.PaternityListView.TabIndex = 20
        Me.PaternityListView.UseCompatibleStateImageBehavior = False
        Me.PaternityListView.View = System.Windows.Forms.View.Details
        '
        'KnownMaternalSibs
        '
        Me.KnownMaternalSibs.BackColor = System.Drawing.Color.Transparent
        Me.KnownMaternalSibs.Controls.Add(Me.MaternityExcTxt)
        Me.KnownMaternalSibs.Controls.Add(Me.MaternityExcThreshold)
        Me.KnownMaternalSibs.Controls.Add(Me.KnownMaternityLabel)
        Me.KnownMaternalSibs.Controls.Add(Me.NumberKnownMaternity)
        Me.KnownMaternalSibs.Controls.Add(Me.CheckMaternity)
        Me.KnownMaternalSibs.Controls.Add(Me.LoadMaternity)
        Me.KnownMaternalSibs.Controls.Add(Me.MaternityTextBox)
        Me.KnownMaternalSibs.Controls.Add(Me.MaternityListView)
        Me.KnownMaternalSibs.Location = New System.Drawing.Point(4, 29)
        Me.KnownMaternalSibs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KnownMaternalSibs.Name = "KnownMaternalSibs"
        Me.KnownMaternalSibs.Size = New System.Drawing.Size(1556, 886)
        Me.KnownMaternalSibs.TabIndex = 8
        Me.KnownMaternalSibs.Text = "Known MaternalSibs"
        Me.KnownMaternalSibs.UseVisualStyleBackColor = True
        '
        'MaternityExcTxt
        '
        Me.MaternityExcTxt.AutoSize = True
        Me.MaternityExcTxt.Location = New System.Drawing.Point(525, 24)
        Me.MaternityExcTxt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaternityExcTxt.Name = "MaternityExcTxt"
        Me.MaternityExcTxt.Size = New System.Drawing.Size(178, 20)
        Me.MaternityExcTxt.TabIndex = 33
        Me.MaternityExcTxt.Text = "Maternity Exc Threshold"
        Me.ToolTip1.SetToolTip(Me.MaternityExcTxt, "Maximum # mismatches (Threshold) allowed for known mother-offspring dyad")
        '
        'MaternityExcThreshold
        '
        Me.MaternityExcThreshold.Location = New System.Drawing.Point(435, 19)
        Me.MaternityExcThreshold.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaternityExcThreshold.Name = "MaternityExcThreshold"
        Me.MaternityExcThreshold.Size = New System.Drawing.Size(79, 26)
        Me.MaternityExcThreshold.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.MaternityExcThreshold, "Maximum # mismatches (Threshold) allowed for known mother-offspring dyad")
        '
        'KnownMaternityLabel
        '
        Me.KnownMaternityLabel.AutoSize = True
        Me.KnownMaternityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KnownMaternityLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KnownMaternityLabel.Location = New System.Drawing.Point(648, 375)
        Me.KnownMaternityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KnownMaternityLabel.Name = "KnownMaternityLabel"
        Me.KnownMaternityLabel.Size = New System.Drawing.Size(254, 37)
        Me.KnownMaternityLabel.TabIndex = 31
        Me.KnownMaternityLabel.Text = "Known Maternity"
        Me.KnownMaternityLabel.Visible = False
        '
        'NumberKnownMaternity
        '
        Me.NumberKnownMaternity.AutoSize = True
        Me.NumberKnownMaternity.Location = New System.Drawing.Point(136, 25)
        Me.NumberKnownMaternity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NumberKnownMaternity.Name = "NumberKnownMaternity"
        Me.NumberKnownMaternity.Size = New System.Drawing.Size(65, 20)
        Me.NumberKnownMaternity.TabIndex = 30
        Me.NumberKnownMaternity.Text = "Number"
        Me.ToolTip1.SetToolTip(Me.NumberKnownMaternity, "Number of Known Maternity/Maternal Sibship")
        '
        'CheckMaternity
        '
        Me.CheckMaternity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckMaternity.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMaternity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMaternity.Location = New System.Drawing.Point(1459, 18)
        Me.CheckMaternity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckMaternity.Name = "CheckMaternity"
        Me.CheckMaternity.Size = New System.Drawing.Size(81, 38)
        Me.CheckMaternity.TabIndex = 28
        Me.CheckMaternity.TabStop = True
        Me.CheckMaternity.Text = "Check"
        Me.ToolTip1.SetToolTip(Me.CheckMaternity, "Check Maternity and/or Maternal Sibship Data")
        Me.CheckMaternity.UseVisualStyleBackColor = True
        '
        'LoadMaternity
        '
        Me.LoadMaternity.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoadMaternity.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadMaternity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadMaternity.Location = New System.Drawing.Point(1005, 15)
        Me.LoadMaternity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadMaternity.Name = "LoadMaternity"
        Me.LoadMaternity.Size = New System.Drawing.Size(81, 38)
        Me.LoadMaternity.TabIndex = 27
        Me.LoadMaternity.TabStop = True
        Me.LoadMaternity.Text = "  Load"
        Me.ToolTip1.SetToolTip(Me.LoadMaternity, "Load Maternity and/or Maternal Sibship Data")
        Me.LoadMaternity.UseVisualStyleBackColor = True
        '
        'MaternityTextBox
        '
        Me.MaternityTextBox.Location = New System.Drawing.Point(46, 20)
        Me.MaternityTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaternityTextBox.Name = "MaternityTextBox"
        Me.MaternityTextBox.Size = New System.Drawing.Size(79, 26)
        Me.MaternityTextBox.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.MaternityTextBox, "Number of Known Maternity/Maternal Sibship")
        '
        'MaternityListView
        '
        Me.MaternityListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaternityListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.MaternityListView.FullRowSelect = True
        Me.MaternityListView.GridLines = True
        Me.MaternityListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.MaternityListView.Location = New System.Drawing.Point(-3, 71)
        Me.MaternityListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaternityListView.Name = "MaternityListView"
        Me.MaternityListView.Size = New System.Drawing.Size(1577, 815)
        Me.MaternityListView.TabIndex = 26
        Me.MaternityListView.UseCompatibleStateImageBehavior = False
        Me.MaternityListView.View = System.Windows.Forms.View.Details
        '
        'ExcludedPaternity
        '
        Me.ExcludedPaternity.Controls.Add(Me.ExcPaternityLabel)
        Me.ExcludedPaternity.Controls.Add(Me.NumExcPaternityLabel)
        Me.ExcludedPaternity.Controls.Add(Me.CheckExcPaternityRadioButton)
        Me.ExcludedPaternity.Controls.Add(Me.LoadExcPaternityRadioButton)
        Me.ExcludedPaternity.Controls.Add(Me.NumExcPaternityTextBox)
        Me.ExcludedPaternity.Controls.Add(Me.ExcPaternityListView)
        Me.ExcludedPaternity.Location = New System.Drawing.Point(4, 29)
        Me.ExcludedPaternity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcludedPaternity.Name = "ExcludedPaternity"
        Me.ExcludedPaternity.Size = New System.Drawing.Size(1556, 886)
        Me.ExcludedPaternity.TabIndex = 9
        Me.ExcludedPaternity.Text = "Exc. Paternity"
        Me.ExcludedPaternity.UseVisualStyleBackColor = True
        '
        'ExcPaternityLabel
        '
        Me.ExcPaternityLabel.AutoSize = True
        Me.ExcPaternityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcPaternityLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ExcPaternityLabel.Location = New System.Drawing.Point(648, 375)
        Me.ExcPaternityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ExcPaternityLabel.Name = "ExcPaternityLabel"
        Me.ExcPaternityLabel.Size = New System.Drawing.Size(281, 37)
        Me.ExcPaternityLabel.TabIndex = 31
        Me.ExcPaternityLabel.Text = "Excluded Paternity"
        Me.ExcPaternityLabel.Visible = False
        '
        'NumExcPaternityLabel
        '
        Me.NumExcPaternityLabel.AutoSize = True
        Me.NumExcPaternityLabel.Location = New System.Drawing.Point(136, 25)
        Me.NumExcPaternityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NumExcPaternityLabel.Name = "NumExcPaternityLabel"
        Me.NumExcPaternityLabel.Size = New System.Drawing.Size(65, 20)
        Me.NumExcPaternityLabel.TabIndex = 30
        Me.NumExcPaternityLabel.Text = "Number"
        Me.ToolTip1.SetToolTip(Me.NumExcPaternityLabel, "Number of offspring with excluded paternity")
        '
        'CheckExcPaternityRadioButton
        '
        Me.CheckExcPaternityRadioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckExcPaternityRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckExcPaternityRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckExcPaternityRadioButton.Location = New System.Drawing.Point(1459, 18)
        Me.CheckExcPaternityRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckExcPaternityRadioButton.Name = "CheckExcPaternityRadioButton"
        Me.CheckExcPaternityRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.CheckExcPaternityRadioButton.TabIndex = 28
        Me.CheckExcPaternityRadioButton.TabStop = True
        Me.CheckExcPaternityRadioButton.Text = "Check"
        Me.ToolTip1.SetToolTip(Me.CheckExcPaternityRadioButton, "Check offspring with excluded paternity")
        Me.CheckExcPaternityRadioButton.UseVisualStyleBackColor = True
        '
        'LoadExcPaternityRadioButton
        '
        Me.LoadExcPaternityRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoadExcPaternityRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadExcPaternityRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadExcPaternityRadioButton.Location = New System.Drawing.Point(758, 15)
        Me.LoadExcPaternityRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadExcPaternityRadioButton.Name = "LoadExcPaternityRadioButton"
        Me.LoadExcPaternityRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.LoadExcPaternityRadioButton.TabIndex = 27
        Me.LoadExcPaternityRadioButton.TabStop = True
        Me.LoadExcPaternityRadioButton.Text = "  Load"
        Me.ToolTip1.SetToolTip(Me.LoadExcPaternityRadioButton, "Load offspring with excluded paternity")
        Me.LoadExcPaternityRadioButton.UseVisualStyleBackColor = True
        '
        'NumExcPaternityTextBox
        '
        Me.NumExcPaternityTextBox.Location = New System.Drawing.Point(46, 20)
        Me.NumExcPaternityTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumExcPaternityTextBox.Name = "NumExcPaternityTextBox"
        Me.NumExcPaternityTextBox.Size = New System.Drawing.Size(79, 26)
        Me.NumExcPaternityTextBox.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.NumExcPaternityTextBox, "Number of offspring with excluded paternity")
        '
        'ExcPaternityListView
        '
        Me.ExcPaternityListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcPaternityListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ExcPaternityListView.FullRowSelect = True
        Me.ExcPaternityListView.GridLines = True
        Me.ExcPaternityListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ExcPaternityListView.Location = New System.Drawing.Point(-3, 71)
        Me.ExcPaternityListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcPaternityListView.Name = "ExcPaternityListView"
        Me.ExcPaternityListView.Size = New System.Drawing.Size(1581, 810)
        Me.ExcPaternityListView.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ExcPaternityListView, "Offspring with excluded paternity")
        Me.ExcPaternityListView.UseCompatibleStateImageBehavior = False
        Me.ExcPaternityListView.View = System.Windows.Forms.View.Details
        '
        'ExcludedMaternity
        '
        Me.ExcludedMaternity.Controls.Add(Me.ExcMaternityLabel)
        Me.ExcludedMaternity.Controls.Add(Me.NumExcMaternityLabel)
        Me.ExcludedMaternity.Controls.Add(Me.CheckExcMaternityRadioButton)
        Me.ExcludedMaternity.Controls.Add(Me.LoadExcMaternityRadioButton)
        Me.ExcludedMaternity.Controls.Add(Me.NumExcMaternityTextBox)
        Me.ExcludedMaternity.Controls.Add(Me.ExcMaternityListView)
        Me.ExcludedMaternity.Location = New System.Drawing.Point(4, 29)
        Me.ExcludedMaternity.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcludedMaternity.Name = "ExcludedMaternity"
        Me.ExcludedMaternity.Size = New System.Drawing.Size(1556, 886)
        Me.ExcludedMaternity.TabIndex = 10
        Me.ExcludedMaternity.Text = "Exc. Maternity"
        Me.ExcludedMaternity.UseVisualStyleBackColor = True
        '
        'ExcMaternityLabel
        '
        Me.ExcMaternityLabel.AutoSize = True
        Me.ExcMaternityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcMaternityLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ExcMaternityLabel.Location = New System.Drawing.Point(648, 375)
        Me.ExcMaternityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ExcMaternityLabel.Name = "ExcMaternityLabel"
        Me.ExcMaternityLabel.Size = New System.Drawing.Size(286, 37)
        Me.ExcMaternityLabel.TabIndex = 37
        Me.ExcMaternityLabel.Text = "Excluded Maternity"
        Me.ExcMaternityLabel.Visible = False
        '
        'NumExcMaternityLabel
        '
        Me.NumExcMaternityLabel.AutoSize = True
        Me.NumExcMaternityLabel.Location = New System.Drawing.Point(136, 25)
        Me.NumExcMaternityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NumExcMaternityLabel.Name = "NumExcMaternityLabel"
        Me.NumExcMaternityLabel.Size = New System.Drawing.Size(65, 20)
        Me.NumExcMaternityLabel.TabIndex = 36
        Me.NumExcMaternityLabel.Text = "Number"
        Me.ToolTip1.SetToolTip(Me.NumExcMaternityLabel, "Number of offspring with excluded maternity")
        '
        'CheckExcMaternityRadioButton
        '
        Me.CheckExcMaternityRadioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckExcMaternityRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckExcMaternityRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckExcMaternityRadioButton.Location = New System.Drawing.Point(1459, 18)
        Me.CheckExcMaternityRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckExcMaternityRadioButton.Name = "CheckExcMaternityRadioButton"
        Me.CheckExcMaternityRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.CheckExcMaternityRadioButton.TabIndex = 34
        Me.CheckExcMaternityRadioButton.TabStop = True
        Me.CheckExcMaternityRadioButton.Text = "Check"
        Me.ToolTip1.SetToolTip(Me.CheckExcMaternityRadioButton, "Check offspring with excluded maternity")
        Me.CheckExcMaternityRadioButton.UseVisualStyleBackColor = True
        '
        'LoadExcMaternityRadioButton
        '
        Me.LoadExcMaternityRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoadExcMaternityRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadExcMaternityRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadExcMaternityRadioButton.Location = New System.Drawing.Point(758, 15)
        Me.LoadExcMaternityRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadExcMaternityRadioButton.Name = "LoadExcMaternityRadioButton"
        Me.LoadExcMaternityRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.LoadExcMaternityRadioButton.TabIndex = 33
        Me.LoadExcMaternityRadioButton.TabStop = True
        Me.LoadExcMaternityRadioButton.Text = "  Load"
        Me.ToolTip1.SetToolTip(Me.LoadExcMaternityRadioButton, "Load offspring with excluded maternity")
        Me.LoadExcMaternityRadioButton.UseVisualStyleBackColor = True
        '
        'NumExcMaternityTextBox
        '
        Me.NumExcMaternityTextBox.Location = New System.Drawing.Point(46, 20)
        Me.NumExcMaternityTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumExcMaternityTextBox.Name = "NumExcMaternityTextBox"
        Me.NumExcMaternityTextBox.Size = New System.Drawing.Size(79, 26)
        Me.NumExcMaternityTextBox.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.NumExcMaternityTextBox, "Number of offspring with excluded maternity")
        '
        'ExcMaternityListView
        '
        Me.ExcMaternityListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcMaternityListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ExcMaternityListView.FullRowSelect = True
        Me.ExcMaternityListView.GridLines = True
        Me.ExcMaternityListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ExcMaternityListView.Location = New System.Drawing.Point(-3, 71)
        Me.ExcMaternityListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcMaternityListView.Name = "ExcMaternityListView"
        Me.ExcMaternityListView.Size = New System.Drawing.Size(1577, 805)
        Me.ExcMaternityListView.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.ExcMaternityListView, "Offspring with excluded maternity")
        Me.ExcMaternityListView.UseCompatibleStateImageBehavior = False
        Me.ExcMaternityListView.View = System.Windows.Forms.View.Details
        '
        'ExcludedPaternalSibs
        '
        Me.ExcludedPaternalSibs.Controls.Add(Me.ExcPaternalSibsLabel)
        Me.ExcludedPaternalSibs.Controls.Add(Me.Label15)
        Me.ExcludedPaternalSibs.Controls.Add(Me.CheckExcPaternalSibsRadioButton)
        Me.ExcludedPaternalSibs.Controls.Add(Me.LoadExcPaternalSibsRadioButton)
        Me.ExcludedPaternalSibs.Controls.Add(Me.NumExcPaternalSibsTextBox)
        Me.ExcludedPaternalSibs.Controls.Add(Me.ExcPaternalSibshipListView)
        Me.ExcludedPaternalSibs.Location = New System.Drawing.Point(4, 29)
        Me.ExcludedPaternalSibs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcludedPaternalSibs.Name = "ExcludedPaternalSibs"
        Me.ExcludedPaternalSibs.Size = New System.Drawing.Size(1556, 886)
        Me.ExcludedPaternalSibs.TabIndex = 12
        Me.ExcludedPaternalSibs.Text = "Exc. PaternalSibs"
        Me.ExcludedPaternalSibs.UseVisualStyleBackColor = True
        '
        'ExcPaternalSibsLabel
        '
        Me.ExcPaternalSibsLabel.AutoSize = True
        Me.ExcPaternalSibsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcPaternalSibsLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ExcPaternalSibsLabel.Location = New System.Drawing.Point(648, 375)
        Me.ExcPaternalSibsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ExcPaternalSibsLabel.Name = "ExcPaternalSibsLabel"
        Me.ExcPaternalSibsLabel.Size = New System.Drawing.Size(405, 37)
        Me.ExcPaternalSibsLabel.TabIndex = 37
        Me.ExcPaternalSibsLabel.Text = "Excluded Paternal Sibships"
        Me.ExcPaternalSibsLabel.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(136, 25)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 20)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Number"
        Me.ToolTip1.SetToolTip(Me.Label15, "Number of offspring with excluded paternal sibships")
        '
        'CheckExcPaternalSibsRadioButton
        '
        Me.CheckExcPaternalSibsRadioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckExcPaternalSibsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckExcPaternalSibsRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckExcPaternalSibsRadioButton.Location = New System.Drawing.Point(1459, 18)
        Me.CheckExcPaternalSibsRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckExcPaternalSibsRadioButton.Name = "CheckExcPaternalSibsRadioButton"
        Me.CheckExcPaternalSibsRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.CheckExcPaternalSibsRadioButton.TabIndex = 34
        Me.CheckExcPaternalSibsRadioButton.TabStop = True
        Me.CheckExcPaternalSibsRadioButton.Text = "Check"
        Me.ToolTip1.SetToolTip(Me.CheckExcPaternalSibsRadioButton, "Check offspring with excluded paternal sibships")
        Me.CheckExcPaternalSibsRadioButton.UseVisualStyleBackColor = True
        '
        'LoadExcPaternalSibsRadioButton
        '
        Me.LoadExcPaternalSibsRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoadExcPaternalSibsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadExcPaternalSibsRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadExcPaternalSibsRadioButton.Location = New System.Drawing.Point(758, 15)
        Me.LoadExcPaternalSibsRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadExcPaternalSibsRadioButton.Name = "LoadExcPaternalSibsRadioButton"
        Me.LoadExcPaternalSibsRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.LoadExcPaternalSibsRadioButton.TabIndex = 33
        Me.LoadExcPaternalSibsRadioButton.TabStop = True
        Me.LoadExcPaternalSibsRadioButton.Text = "  Load"
        Me.ToolTip1.SetToolTip(Me.LoadExcPaternalSibsRadioButton, "Load offspring with excluded paternal sibships")
        Me.LoadExcPaternalSibsRadioButton.UseVisualStyleBackColor = True
        '
        'NumExcPaternalSibsTextBox
        '
        Me.NumExcPaternalSibsTextBox.Location = New System.Drawing.Point(46, 20)
        Me.NumExcPaternalSibsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumExcPaternalSibsTextBox.Name = "NumExcPaternalSibsTextBox"
        Me.NumExcPaternalSibsTextBox.Size = New System.Drawing.Size(79, 26)
        Me.NumExcPaternalSibsTextBox.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.NumExcPaternalSibsTextBox, "Number of offspring with excluded paternal sibships")
        '
        'ExcPaternalSibshipListView
        '
        Me.ExcPaternalSibshipListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcPaternalSibshipListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ExcPaternalSibshipListView.FullRowSelect = True
        Me.ExcPaternalSibshipListView.GridLines = True
        Me.ExcPaternalSibshipListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ExcPaternalSibshipListView.Location = New System.Drawing.Point(-3, 71)
        Me.ExcPaternalSibshipListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcPaternalSibshipListView.Name = "ExcPaternalSibshipListView"
        Me.ExcPaternalSibshipListView.Size = New System.Drawing.Size(1577, 815)
        Me.ExcPaternalSibshipListView.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.ExcPaternalSibshipListView, "Offspring with excluded paternal sibships")
        Me.ExcPaternalSibshipListView.UseCompatibleStateImageBehavior = False
        Me.ExcPaternalSibshipListView.View = System.Windows.Forms.View.Details
        '
        'ExcludedMaternalSibs
        '
        Me.ExcludedMaternalSibs.Controls.Add(Me.ExcMaternalSibsLabel)
        Me.ExcludedMaternalSibs.Controls.Add(Me.Label17)
        Me.ExcludedMaternalSibs.Controls.Add(Me.CheckExcMaternalSibsRadioButton)
        Me.ExcludedMaternalSibs.Controls.Add(Me.LoadExcMaternalSibsRadioButton)
        Me.ExcludedMaternalSibs.Controls.Add(Me.NumExcMaternalSibsTextBox)
        Me.ExcludedMaternalSibs.Controls.Add(Me.ExcMaternalSibshipListView)
        Me.ExcludedMaternalSibs.Location = New System.Drawing.Point(4, 29)
        Me.ExcludedMaternalSibs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcludedMaternalSibs.Name = "ExcludedMaternalSibs"
        Me.ExcludedMaternalSibs.Size = New System.Drawing.Size(1556, 886)
        Me.ExcludedMaternalSibs.TabIndex = 13
        Me.ExcludedMaternalSibs.Text = "Exc. MaternalSibs"
        Me.ExcludedMaternalSibs.UseVisualStyleBackColor = True
        '
        'ExcMaternalSibsLabel
        '
        Me.ExcMaternalSibsLabel.AutoSize = True
        Me.ExcMaternalSibsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcMaternalSibsLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ExcMaternalSibsLabel.Location = New System.Drawing.Point(648, 375)
        Me.ExcMaternalSibsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ExcMaternalSibsLabel.Name = "ExcMaternalSibsLabel"
        Me.ExcMaternalSibsLabel.Size = New System.Drawing.Size(410, 37)
        Me.ExcMaternalSibsLabel.TabIndex = 37
        Me.ExcMaternalSibsLabel.Text = "Excluded Maternal Sibships"
        Me.ExcMaternalSibsLabel.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(136, 25)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 20)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Number"
        Me.ToolTip1.SetToolTip(Me.Label17, "Number of offspring with excluded maternal sibships")
        '
        'CheckExcMaternalSibsRadioButton
        '
        Me.CheckExcMaternalSibsRadioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckExcMaternalSibsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckExcMaternalSibsRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckExcMaternalSibsRadioButton.Location = New System.Drawing.Point(1459, 18)
        Me.CheckExcMaternalSibsRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckExcMaternalSibsRadioButton.Name = "CheckExcMaternalSibsRadioButton"
        Me.CheckExcMaternalSibsRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.CheckExcMaternalSibsRadioButton.TabIndex = 34
        Me.CheckExcMaternalSibsRadioButton.TabStop = True
        Me.CheckExcMaternalSibsRadioButton.Text = "Check"
        Me.ToolTip1.SetToolTip(Me.CheckExcMaternalSibsRadioButton, "Check offspring with excluded maternal sibships")
        Me.CheckExcMaternalSibsRadioButton.UseVisualStyleBackColor = True
        '
        'LoadExcMaternalSibsRadioButton
        '
        Me.LoadExcMaternalSibsRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoadExcMaternalSibsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.LoadExcMaternalSibsRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadExcMaternalSibsRadioButton.Location = New System.Drawing.Point(758, 15)
        Me.LoadExcMaternalSibsRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LoadExcMaternalSibsRadioButton.Name = "LoadExcMaternalSibsRadioButton"
        Me.LoadExcMaternalSibsRadioButton.Size = New System.Drawing.Size(81, 38)
        Me.LoadExcMaternalSibsRadioButton.TabIndex = 33
        Me.LoadExcMaternalSibsRadioButton.TabStop = True
        Me.LoadExcMaternalSibsRadioButton.Text = "  Load"
        Me.ToolTip1.SetToolTip(Me.LoadExcMaternalSibsRadioButton, "Load offspring with excluded maternal sibships")
        Me.LoadExcMaternalSibsRadioButton.UseVisualStyleBackColor = True
        '
        'NumExcMaternalSibsTextBox
        '
        Me.NumExcMaternalSibsTextBox.Location = New System.Drawing.Point(46, 20)
        Me.NumExcMaternalSibsTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NumExcMaternalSibsTextBox.Name = "NumExcMaternalSibsTextBox"
        Me.NumExcMaternalSibsTextBox.Size = New System.Drawing.Size(79, 26)
        Me.NumExcMaternalSibsTextBox.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.NumExcMaternalSibsTextBox, "Number of offspring with excluded maternal sibships")
        '
        'ExcMaternalSibshipListView
        '
        Me.ExcMaternalSibshipListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcMaternalSibshipListView.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ExcMaternalSibshipListView.FullRowSelect = True
        Me.ExcMaternalSibshipListView.GridLines = True
        Me.ExcMaternalSibshipListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ExcMaternalSibshipListView.Location = New System.Drawing.Point(-3, 71)
        Me.ExcMaternalSibshipListView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ExcMaternalSibshipListView.Name = "ExcMaternalSibshipListView"
        Me.ExcMaternalSibshipListView.Size = New System.Drawing.Size(1577, 810)
        Me.ExcMaternalSibshipListView.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.ExcMaternalSibshipListView, "Offspring with excluded maternal sibships")
        Me.ExcMaternalSibshipListView.UseCompatibleStateImageBehavior = False
        Me.ExcMaternalSibshipListView.View = System.Windows.Forms.View.Details
        '
        'Save
        '
        Me.Save.Controls.Add(Me.SaveRadioButton)
        Me.Save.Location = New System.Drawing.Point(4, 29)
        Me.Save.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(1556, 886)
        Me.Save.TabIndex = 11
        Me.Save.Text = "Save Data"
        Me.Save.UseVisualStyleBackColor = True
        '
        'SaveRadioButton
        '
        Me.SaveRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.SaveRadioButton.AutoSize = True
        Me.SaveRadioButton.Checked = True
        Me.SaveRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveRadioButton.ForeColor = System.Drawing.Color.Blue
        Me.SaveRadioButton.Location = New System.Drawing.Point(717, 326)
        Me.SaveRadioButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SaveRadioButton.Name = "SaveRadioButton"
        Me.SaveRadioButton.Size = New System.Drawing.Size(177, 49)
        Me.SaveRadioButton.TabIndex = 0
        Me.SaveRadioButton.TabStop = True
        Me.SaveRadioButton.Text = "Save Data"
        Me.ToolTip1.SetToolTip(Me.SaveRadioButton, "Saving all input data to files")
        Me.SaveRadioButton.UseVisualStyleBackColor = True
        '
        'StatusStrip4
        '
        Me.StatusStrip4.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.ToolStripProgressBar4})
        Me.StatusStrip4.Location = New System.Drawing.Point(0, 891)
        Me.StatusStrip4.Name = "StatusStrip4"
        Me.StatusStrip4.Size = New System.Drawing.Size(1564, 28)
        Me.StatusStrip4.TabIndex = 3
        Me.StatusStrip4.Text = "StatusStrip4"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 23)
        '
        'ToolStripProgressBar4
        '
        Me.ToolStripProgressBar4.Name = "ToolStripProgressBar4"
        Me.ToolStripProgressBar4.Size = New System.Drawing.Size(500, 22)
        Me.ToolStripProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1564, 919)
        Me.Controls.Add(Me.StatusStrip4)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Project Wizard (Input an empirical dataset)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.FemaleGenotypes.ResumeLayout(False)
        Me.FemaleGenotypes.PerformLayout()
        Me.OffspringGenotypes.ResumeLayout(False)
        Me.OffspringGenotypes.PerformLayout()
        Me.Markers.ResumeLayout(False)
        Me.Markers.PerformLayout()
        Me.AlleleFrequency.ResumeLayout(False)
        Me.AlleleFrequency.PerformLayout()
        Me.Parameters.ResumeLayout(False)
        Me.Parameters.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumRunNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RandomNumberSeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.MaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaternalSibshipSizeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LengthOfRun.ResumeLayout(False)
        Me.LengthOfRun.PerformLayout()
        Me.FemaleMatingSystem.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MaleMatingSystem.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.SpeciesPloidy.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.MaleGenotypes.ResumeLayout(False)
        Me.MaleGenotypes.PerformLayout()
        Me.KnownPaternalSibs.ResumeLayout(False)
        Me.KnownPaternalSibs.PerformLayout()
        Me.KnownMaternalSibs.ResumeLayout(False)
        Me.KnownMaternalSibs.PerformLayout()
        Me.ExcludedPaternity.ResumeLayout(False)
        Me.ExcludedPaternity.PerformLayout()
        Me.ExcludedMaternity.ResumeLayout(False)
        Me.ExcludedMaternity.PerformLayout()
        Me.ExcludedPaternalSibs.ResumeLayout(False)
        Me.ExcludedPaternalSibs.PerformLayout()
        Me.ExcludedMaternalSibs.ResumeLayout(False)
        Me.ExcludedMaternalSibs.PerformLayout()
        Me.Save.ResumeLayout(False)
        Me.Save.PerformLayout()
        Me.StatusStrip4.ResumeLayout(False)
        Me.StatusStrip4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' OpenFileDialog1 and the other WithEvents fields let procedures declared with a Handles
    ''' clause receive their events. Assigning a new control to such a field detaches those handlers
    ''' from the old instance and attaches them to the new one. Only one dialog component is
    ''' declared, so every file choice on the form would have to go through it.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' WinForms makes radio buttons mutually exclusive only within the same parent container, as
    ''' long as AutoCheck keeps its default of True. Whether RadioButton5 and RadioButton4 exclude
    ''' each other therefore depends on the control that holds them, not on the order they are
    ''' declared here.
    ''' </summary>
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListView shows subitems only in Details view, and only up to the number of columns in its
    ''' Columns collection. Subitems beyond the last column stay in the item but are not drawn.
    ''' </summary>
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' An ErrorProvider draws an icon with a tooltip message beside whichever control it is given
    ''' an error for. It does not stop input or focus changes, so any check that must block an
    ''' action has to test the values itself.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection. Controls on
    ''' a page that is not selected still exist and keep their values.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents ListView7 As System.Windows.Forms.ListView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ListView8 As System.Windows.Forms.ListView
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TabControl1 shows one page at a time. Switching tabs does not reset controls on the other
    ''' pages, so settings entered on any tab persist until changed.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Parameters As System.Windows.Forms.TabPage
    Friend WithEvents SeedLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that is always kept between Minimum and Maximum. Setting it
    ''' outside that range throws ArgumentOutOfRangeException, and using it as an integer seed needs
    ''' an explicit conversion.
    ''' </summary>
    Friend WithEvents RandomNumberSeed As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A GroupBox forms its own radio-button set. For example, checking one run-length button
    ''' clears the other buttons inside this box but leaves buttons in FemaleMatingSystem or
    ''' SpeciesPloidy unchanged.
    ''' </summary>
    Friend WithEvents LengthOfRun As System.Windows.Forms.GroupBox
    Friend WithEvents LongRun As System.Windows.Forms.RadioButton
    Friend WithEvents MediumRun As System.Windows.Forms.RadioButton
    Friend WithEvents ShortRun As System.Windows.Forms.RadioButton
    Friend WithEvents RunLength As System.Windows.Forms.Label
    Friend WithEvents FemaleMatingSystem As System.Windows.Forms.GroupBox
    Friend WithEvents FemaleMonogamy As System.Windows.Forms.RadioButton
    Friend WithEvents FemalePolygamy As System.Windows.Forms.RadioButton
    Friend WithEvents MaleMatingSystem As System.Windows.Forms.GroupBox
    Friend WithEvents MaleMonogamy As System.Windows.Forms.RadioButton
    Friend WithEvents MalePolygamy As System.Windows.Forms.RadioButton
    Friend WithEvents SpeciesPloidy As System.Windows.Forms.GroupBox
    Friend WithEvents HaploDiploid As System.Windows.Forms.RadioButton
    Friend WithEvents Diploid As System.Windows.Forms.RadioButton
    Friend WithEvents Markers As System.Windows.Forms.TabPage
    Friend WithEvents CheckDataRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents KnownAlleleFrequencyLoad As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LoadMarkerTypes As System.Windows.Forms.Button
    Friend WithEvents AlleleFrequencyListView As System.Windows.Forms.ListView
    Friend WithEvents MarkerTypeListView As System.Windows.Forms.ListView
    ''' <summary>
    ''' TextBox.Text is always a String. Any count typed here must be parsed, and non-numeric or
    ''' empty text makes a plain numeric conversion throw.
    ''' </summary>
    Friend WithEvents NumberOfMarker As System.Windows.Forms.TextBox
    Friend WithEvents AlleleFrequency As System.Windows.Forms.GroupBox
    Friend WithEvents AlleleFrequencyUnknown As System.Windows.Forms.RadioButton
    Friend WithEvents AlleleFrequencyKnown As System.Windows.Forms.RadioButton
    Friend WithEvents NumberOfLoci As System.Windows.Forms.Label
    Friend WithEvents OffspringGenotypes As System.Windows.Forms.TabPage
    Friend WithEvents OffGTypeNumLabel As System.Windows.Forms.Label
    Friend WithEvents MaternalSibshipLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Like RandomNumberSeed, this Value is a Decimal clamped to the control's Minimum–Maximum
    ''' range.
    ''' </summary>
    Friend WithEvents MaternalSibshipSizeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ExcludedPaternalSibs As System.Windows.Forms.TabPage
    Friend WithEvents ExcPaternalSibsLabel As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckExcPaternalSibsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LoadExcPaternalSibsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NumExcPaternalSibsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExcPaternalSibshipListView As System.Windows.Forms.ListView
    Friend WithEvents ExcludedMaternalSibs As System.Windows.Forms.TabPage
    Friend WithEvents ExcMaternalSibsLabel As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckExcMaternalSibsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LoadExcMaternalSibsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NumExcMaternalSibsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExcMaternalSibshipListView As System.Windows.Forms.ListView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents VeryLongRun As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Panel groups radio buttons into an exclusive set just as a GroupBox does, only without a
    ''' caption. That is why Monoecious and Dioecious can sit in one panel while the inbreeding
    ''' buttons sit in another.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Monoecious As System.Windows.Forms.RadioButton
    Friend WithEvents Dioecious As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonOutbreeding As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonInbreeding As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' ListBox.SelectedIndex is -1 while nothing is selected, so reading SelectedItem in that state
    ''' returns Nothing.
    ''' </summary>
    Friend WithEvents ListBoxPrior As System.Windows.Forms.ListBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonClone As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNoClone As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 when no list item is chosen. If its DropDownStyle allows
    ''' typing, Text can hold a value that matches no item.
    ''' </summary>
    Friend WithEvents ComboBoxUpdateAlleleFre As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSibshipScale As System.Windows.Forms.ComboBox
    Friend WithEvents PaternityExcTxt As System.Windows.Forms.Label
    ''' <summary>
    ''' Threshold text boxes hold strings, so a value such as 0.05 has to be parsed. Parsing with
    ''' the current culture can read the decimal separator differently on other locales.
    ''' </summary>
    Friend WithEvents PaternityExcThreshold As System.Windows.Forms.TextBox
    Friend WithEvents MaternityExcTxt As System.Windows.Forms.Label
    Friend WithEvents MaternityExcThreshold As System.Windows.Forms.TextBox
    Friend WithEvents MaleGenotypes As System.Windows.Forms.TabPage
    Friend WithEvents FatherInCndProbLabel As System.Windows.Forms.Label
    Friend WithEvents FatherInCndProb As System.Windows.Forms.TextBox
    Friend WithEvents MaleGTypeNumLabel As System.Windows.Forms.Label
    Friend WithEvents MaleGTypeRadioButtonCheck As System.Windows.Forms.RadioButton
    Friend WithEvents MaleGTypeRadioButtonLoad As System.Windows.Forms.RadioButton
    Friend WithEvents MaleGTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaleGTypeLabel As System.Windows.Forms.Label
    Friend WithEvents MaleGTypeListView As System.Windows.Forms.ListView
    ''' <summary>
    ''' StatusStrip4 hosts the status label and progress bar below it. ToolStripProgressBar.Value
    ''' must stay within Minimum and Maximum, or assigning it throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents StatusStrip4 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar4 As System.Windows.Forms.ToolStripProgressBar

    ''' <summary>
    ''' Each form instance has its own copy of this flag. It starts as False until code sets it.
    ''' </summary>
    Private TextBoxChangeRespond As Boolean

    ''' <summary>
    ''' These fields hold one marker's settings per form instance. A String field starts as Nothing,
    ''' and the numeric fields start at zero.
    ''' </summary>
    Private SameMarkerID As String
    ''' <summary>
    ''' A Byte holds only 0 to 255. Converting a larger or negative value into it raises
    ''' OverflowException.
    ''' </summary>
    Private SameMarkerType As Byte
    ''' <summary>
    ''' A Single keeps about seven significant digits. For example, a rate stored here and then
    ''' widened to Double may print extra trailing digits.
    ''' </summary>
    Private SameDropRate As Single
    Private SameFalseRate As Single
    ''' <summary>
    ''' Each of these file name fields stays Nothing until a path is assigned, and the path is kept
    ''' for the lifetime of this form instance.
    ''' </summary>
    Private MarkerFileName As String
    Private OffGtypeFileName As String
    Private MaleGtypeFileName As String
    Private FemaleGtypeFileName As String
    Private PaternityFileName As String
    Private MaternityFileName As String
    Private PaternalSibFileName As String
    Private MaternalSibFileName As String
    Private KnownPSibFileName As String
    Private KnownMSibFileName As String
End Class

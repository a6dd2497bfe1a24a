Imports System.ComponentModel
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend WithEvents, so any code in the same assembly can reach it by
    ''' name, and methods of the form can bind to its events with a Handles clause instead of
    ''' calling AddHandler.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A WithEvents field is compiled as a property, so assigning a new menu item to it detaches
    ''' Handles-bound handlers from the old item and attaches them to the new one, while assigning
    ''' Nothing detaches them all.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecentProjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator only draws a dividing line and has no click behaviour of its own; being a named
    ''' field just makes it reachable, so renaming it must be matched everywhere it is referenced.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ToolStripMenuItem1, ToolStripMenuItem2, ToolStripMenuItem5 and ToolStripMenuItem7 keep
    ''' generic names, so their role has to be read from the text and handlers given to them, not
    ''' from the field name.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStrip distinct from MenuStrip1; a toolbar button and a menu item that look alike are
    ''' separate objects, so each needs its own handler, or one method whose Handles clause lists
    ''' both events.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' The recent-project slots are six fixed fields, Project1 through Project6, not a collection,
    ''' so looping over them needs an array built from the six, and holding more entries needs more
    ''' fields.
    ''' </summary>
    Friend WithEvents Project1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Project2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Project3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Project4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Project5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Project6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A PrintDialog only collects printer and page-range choices; those reach the printing code
    ''' through the PrinterSettings of whichever PrintDocument is set as the dialog's Document.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Calling Print on a PrintDocument raises BeginPrint, then PrintPage once per page until a
    ''' handler sets HasMorePages to False, and then EndPrint; the print-state fields at the bottom
    ''' are what a PrintPage handler reads and advances.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A print preview runs the same PrintDocument event sequence as real printing, so if a
    ''' PrintPage handler advances the print-state fields, a preview leaves them at their end values
    ''' before any print that follows.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' A PageSetupDialog edits paper size, orientation and margins in a PageSettings object; the
    ''' edits affect output only when that same object is the one the printed document uses.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents RunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartRunningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopRunningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem can be a parent holding DropDownItems and still raise Click when
    ''' selected, so a handler on a parent item runs even though that item also opens a submenu.
    ''' </summary>
    Friend WithEvents ViewDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffspringGenotypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlleleFrequencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarkerTypeErrorRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowRunningStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullSibshipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaternityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaternityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BestConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BestClusterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BestFSFamilyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffGTypeEstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DadGtypeEstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' For FolderBrowserDialog, SaveFileDialog and OpenFileDialog, the chosen path is meaningful
    ''' only when ShowDialog returns DialogResult.OK; after Cancel the path property is not a fresh
    ''' user choice.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ParametersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MumGtypeEstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutColonyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A NotifyIcon shows nothing in the notification area until its Icon is set and Visible is
    ''' True.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Toolbar buttons raise Click just as menu items do, so a button and a menu entry can share
    ''' one handler through a single Handles clause.
    ''' </summary>
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaleGenotypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FemaleGenotypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KnownPaternalSibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KnownMaternalSibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcPaternityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcMaternityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DistributionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrequencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalfSibshipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripButton1 keeps a generic name, so its purpose has to be read from its image, tooltip
    ''' or handler rather than from the field name.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents IntermediateResultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAssignmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowRunningStatusPlotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SibshipPlotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaternityPlotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaternityPlotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PairwiseFullsibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PairwiseHalfsibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PairwisePaternityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PairwiseMaternityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubStructureMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcPaternalSibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcMaternalSibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NeFromSibshipAssignmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InbreedingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelfingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueDadGtypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueMumGtypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueMaleGtypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueFemaleGtypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrueOffGtypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimulationInputDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimulationAccuracyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParentPairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MistypingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BestCloneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' MidResultPlot is a ToolStripMenuItem like its neighbours even though its name lacks the
    ''' usual suffix.
    ''' </summary>
    Friend WithEvents MidResultPlot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimatesInTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DropoutsInGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherErrorsInGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'To indicate process running 
    '--- Variables for printing ---'
    ''' <summary>
    ''' These are fields rather than locals because PrintDocument raises PrintPage once per page.
    ''' The text, font and position must survive from one call to the next.
    ''' </summary>
    Private StringToPrint As String
    ''' <summary>
    ''' ColumnWidth starts as Nothing, so reading an element before the array has been allocated
    ''' raises a NullReferenceException, and indexing past its length raises an
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private ColumnWidth() As Integer
    ''' <summary>
    ''' As an Integer field it starts at 0 and keeps its last value after a job ends, so a second
    ''' job that does not reset it resumes from where the first one stopped.
    ''' </summary>
    Private CurrentLineNumber As Integer
    ''' <summary>
    ''' Each of the three is an Integer that starts at 0, so before assignment a range reads as page
    ''' 0 to page 0; for FirstPage = 2 and LastPage = 4 the range spans 4 - 2 + 1 = 3 pages.
    ''' </summary>
    Private currPage As Integer, FirstPage As Integer, LastPage As Integer
    ''' <summary>
    ''' A plain field, not WithEvents, so no Handles clause can bind to it; it starts as Nothing,
    ''' and any member access on it before assignment raises a NullReferenceException.
    ''' </summary>
    Private MyListView As ListView
    ''' <summary>
    ''' DataGridView is a reference type, so this field holds a reference rather than a snapshot,
    ''' and changes made to the grid between PrintPage calls appear on later pages; like the
    ''' ListView field, it starts as Nothing.
    ''' </summary>
    Private MyDataGridView As DataGridView

End Class

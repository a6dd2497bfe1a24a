Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecentProjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Project1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Project2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Project3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Project4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Project5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Project6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartRunningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopRunningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowRunningStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowRunningStatusPlotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowAssignmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OffspringGenotypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaleGenotypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FemaleGenotypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.KnownPaternalSibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KnownMaternalSibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcPaternityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcMaternityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcPaternalSibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcMaternalSibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AlleleFrequencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarkerTypeErrorRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.TrueDadGtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrueMumGtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrueMaleGtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrueFemaleGtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrueOffGtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.AllDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimulationInputDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BestConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BestClusterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BestFSFamilyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BestCloneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.SibshipPlotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PaternityPlotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaternityPlotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.FullSibshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HalfSibshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PaternityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaternityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParentPairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelfingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubStructureMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.OffGTypeEstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DadGtypeEstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MumGtypeEstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MistypingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstimatesInTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DropoutsInGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherErrorsInGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InbreedingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.DistributionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FrequencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstimatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArchiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntermediateResultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MidResultPlot = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.PairwiseFullsibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PairwiseHalfsibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PairwisePaternityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PairwiseMaternityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.NeFromSibshipAssignmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimulationAccuracyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutColonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RunToolStripMenuItem, Me.ViewDataToolStripMenuItem, Me.ViewResultsToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1003, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewProjectToolStripMenuItem, Me.OpenProjectToolStripMenuItem, Me.RecentProjectsToolStripMenuItem, Me.CloseProjectToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator1, Me.PageSetupToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintToolStripMenuItem1, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "&File"
        'NewProjectToolStripMenuItem
        Me.NewProjectToolStripMenuItem.Image = CType(resources.GetObject("NewProjectToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewProjectToolStripMenuItem.Name = "NewProjectToolStripMenuItem"
        Me.NewProjectToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.NewProjectToolStripMenuItem.Text = "&New Project"
        'OpenProjectToolStripMenuItem
        Me.OpenProjectToolStripMenuItem.Image = CType(resources.GetObject("OpenProjectToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenProjectToolStripMenuItem.Name = "OpenProjectToolStripMenuItem"
        Me.OpenProjectToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.OpenProjectToolStripMenuItem.Text = "&Open Project"
        'RecentProjectsToolStripMenuItem
        Me.RecentProjectsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Project1ToolStripMenuItem, Me.Project2ToolStripMenuItem, Me.Project3ToolStripMenuItem, Me.Project4ToolStripMenuItem, Me.Project5ToolStripMenuItem, Me.Project6ToolStripMenuItem})
        Me.RecentProjectsToolStripMenuItem.Name = "RecentProjectsToolStripMenuItem"
        Me.RecentProjectsToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.RecentProjectsToolStripMenuItem.Text = "&Recent Projects"
        'Project1ToolStripMenuItem
        Me.Project1ToolStripMenuItem.Name = "Project1ToolStripMenuItem"
        Me.Project1ToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.Project1ToolStripMenuItem.Tag = "1"
        Me.Project1ToolStripMenuItem.Text = "Project 1"
        'Project2ToolStripMenuItem
        Me.Project2ToolStripMenuItem.Name = "Project2ToolStripMenuItem"
        Me.Project2ToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.Project2ToolStripMenuItem.Tag = "2"
        Me.Project2ToolStripMenuItem.Text = "Project 2"
        'Project3ToolStripMenuItem
        Me.Project3ToolStripMenuItem.Name = "Project3ToolStripMenuItem"
        Me.Project3ToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.Project3ToolStripMenuItem.Text = "Project 3"
        'Project4ToolStripMenuItem
        Me.Project4ToolStripMenuItem.Name = "Project4ToolStripMenuItem"
        Me.Project4ToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.Project4ToolStripMenuItem.Text = "Project 4"
        'Project5ToolStripMenuItem
        Me.Project5ToolStripMenuItem.Name = "Project5ToolStripMenuItem"
        Me.Project5ToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.Project5ToolStripMenuItem.Text = "Project 5"
        'Project6ToolStripMenuItem
        Me.Project6ToolStripMenuItem.Name = "Project6ToolStripMenuItem"
        Me.Project6ToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.Project6ToolStripMenuItem.Text = "Project 6"
        'CloseProjectToolStripMenuItem
        Me.CloseProjectToolStripMenuItem.Name = "CloseProjectToolStripMenuItem"
        Me.CloseProjectToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.CloseProjectToolStripMenuItem.Text = "&Close Project"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(179, 24)
        Me.ToolStripMenuItem5.Text = "Open &File"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 24)
        Me.ToolStripMenuItem1.Text = "&Save"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(179, 24)
        Me.ToolStripMenuItem2.Text = "Save &As"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        'PageSetupToolStripMenuItem
        Me.PageSetupToolStripMenuItem.Image = CType(resources.GetObject("PageSetupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PageSetupToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Silver
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.PageSetupToolStripMenuItem.Text = "Page Set&up"
        'PrintToolStripMenuItem
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.PrintToolStripMenuItem.Text = "Print Pre&view"
        'PrintToolStripMenuItem1
        Me.PrintToolStripMenuItem1.Image = CType(resources.GetObject("PrintToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(179, 24)
        Me.PrintToolStripMenuItem1.Text = "&Print"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(176, 6)
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        'RunToolStripMenuItem
        Me.RunToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartRunningToolStripMenuItem, Me.StopRunningToolStripMenuItem, Me.ToolStripSeparator9, Me.ShowRunningStatusToolStripMenuItem, Me.ShowRunningStatusPlotToolStripMenuItem, Me.ShowAssignmentsToolStripMenuItem})
        Me.RunToolStripMenuItem.Name = "RunToolStripMenuItem"
        Me.RunToolStripMenuItem.Size = New System.Drawing.Size(46, 24)
        Me.RunToolStripMenuItem.Text = "&Run"
        'StartRunningToolStripMenuItem
        Me.StartRunningToolStripMenuItem.Image = CType(resources.GetObject("StartRunningToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StartRunningToolStripMenuItem.Name = "StartRunningToolStripMenuItem"
        Me.StartRunningToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.StartRunningToolStripMenuItem.Text = "&Start Running"
        'StopRunningToolStripMenuItem
        Me.StopRunningToolStripMenuItem.Image = CType(resources.GetObject("StopRunningToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StopRunningToolStripMenuItem.Name = "StopRunningToolStripMenuItem"
        Me.StopRunningToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.StopRunningToolStripMenuItem.Text = "Sto&p Running"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(243, 6)
        'ShowRunningStatusToolStripMenuItem
        Me.ShowRunningStatusToolStripMenuItem.Name = "ShowRunningStatusToolStripMenuItem"
        Me.ShowRunningStatusToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.ShowRunningStatusToolStripMenuItem.Text = "Sho&w Running Status"
        'ShowRunningStatusPlotToolStripMenuItem
        Me.ShowRunningStatusPlotToolStripMenuItem.Name = "ShowRunningStatusPlotToolStripMenuItem"
        Me.ShowRunningStatusPlotToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.ShowRunningStatusPlotToolStripMenuItem.Text = "Show &Running Status Plot"
        'ShowAssignmentsToolStripMenuItem
        Me.ShowAssignmentsToolStripMenuItem.Name = "ShowAssignmentsToolStripMenuItem"
        Me.ShowAssignmentsToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.ShowAssignmentsToolStripMenuItem.Text = "Show &Assignments Plot"
        'ViewDataToolStripMenuItem
        Me.ViewDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OffspringGenotypeToolStripMenuItem, Me.MaleGenotypeToolStripMenuItem, Me.FemaleGenotypeToolStripMenuItem, Me.ToolStripSeparator7, Me.KnownPaternalSibToolStripMenuItem, Me.KnownMaternalSibToolStripMenuItem, Me.ExcPaternityToolStripMenuItem, Me.ExcMaternityToolStripMenuItem, Me.ExcPaternalSibToolStripMenuItem, Me.ExcMaternalSibToolStripMenuItem, Me.ToolStripSeparator8, Me.AlleleFrequencyToolStripMenuItem, Me.MarkerTypeErrorRateToolStripMenuItem, Me.ParametersToolStripMenuItem, Me.ToolStripSeparator15, Me.TrueDadGtypeToolStripMenuItem, Me.TrueMumGtypeToolStripMenuItem, Me.TrueMaleGtypeToolStripMenuItem, Me.TrueFemaleGtypeToolStripMenuItem, Me.TrueOffGtypeToolStripMenuItem, Me.ToolStripSeparator16, Me.AllDataToolStripMenuItem, Me.SimulationInputDataToolStripMenuItem})
        Me.ViewDataToolStripMenuItem.Name = "ViewDataToolStripMenuItem"
        Me.ViewDataToolStripMenuItem.Size = New System.Drawing.Size(89, 24)
        Me.ViewDataToolStripMenuItem.Text = "&View Data"
        'OffspringGenotypeToolStripMenuItem
        Me.OffspringGenotypeToolStripMenuItem.Name = "OffspringGenotypeToolStripMenuItem"
        Me.OffspringGenotypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.OffspringGenotypeToolStripMenuItem.Text = "Offspring Genotype"
        'MaleGenotypeToolStripMenuItem
        Me.MaleGenotypeToolStripMenuItem.Name = "MaleGenotypeToolStripMenuItem"
        Me.MaleGenotypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.MaleGenotypeToolStripMenuItem.Text = "Male Genotype"
        'FemaleGenotypeToolStripMenuItem
        Me.FemaleGenotypeToolStripMenuItem.Name = "FemaleGenotypeToolStripMenuItem"
        Me.FemaleGenotypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.FemaleGenotypeToolStripMenuItem.Text = "Female Genotype"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(256, 6)
        'KnownPaternalSibToolStripMenuItem
        Me.KnownPaternalSibToolStripMenuItem.Name = "KnownPaternalSibToolStripMenuItem"
        Me.KnownPaternalSibToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.KnownPaternalSibToolStripMenuItem.Text = "Known Paternal Sibship"
        'KnownMaternalSibToolStripMenuItem
        Me.KnownMaternalSibToolStripMenuItem.Name = "KnownMaternalSibToolStripMenuItem"
        Me.KnownMaternalSibToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.KnownMaternalSibToolStripMenuItem.Text = "Known Maternal Sibship"
        'ExcPaternityToolStripMenuItem
        Me.ExcPaternityToolStripMenuItem.Name = "ExcPaternityToolStripMenuItem"
        Me.ExcPaternityToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ExcPaternityToolStripMenuItem.Text = "Excluded Paternity"
        'ExcMaternityToolStripMenuItem
        Me.ExcMaternityToolStripMenuItem.Name = "ExcMaternityToolStripMenuItem"
        Me.ExcMaternityToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ExcMaternityToolStripMenuItem.Text = "Excluded Maternity"
        'ExcPaternalSibToolStripMenuItem
        Me.ExcPaternalSibToolStripMenuItem.Name = "ExcPaternalSibToolStripMenuItem"
        Me.ExcPaternalSibToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ExcPaternalSibToolStripMenuItem.Text = "Excluded Paternal Sibship"
        'ExcMaternalSibToolStripMenuItem
        Me.ExcMaternalSibToolStripMenuItem.Name = "ExcMaternalSibToolStripMenuItem"
        Me.ExcMaternalSibToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ExcMaternalSibToolStripMenuItem.Text = "Excluded Maternal Sibship"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(256, 6)
        'AlleleFrequencyToolStripMenuItem
        Me.AlleleFrequencyToolStripMenuItem.Name = "AlleleFrequencyToolStripMenuItem"
        Me.AlleleFrequencyToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.AlleleFrequencyToolStripMenuItem.Text = "Allele Frequency"
        'MarkerTypeErrorRateToolStripMenuItem
        Me.MarkerTypeErrorRateToolStripMenuItem.Name = "MarkerTypeErrorRateToolStripMenuItem"
        Me.MarkerTypeErrorRateToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.MarkerTypeErrorRateToolStripMenuItem.Text = "Marker Type and Error Rate"
        'ParametersToolStripMenuItem
        Me.ParametersToolStripMenuItem.Name = "ParametersToolStripMenuItem"
        Me.ParametersToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ParametersToolStripMenuItem.Text = "Analysis Parameters"
        'ToolStripSeparator15
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(256, 6)
        'TrueDadGtypeToolStripMenuItem
        Me.TrueDadGtypeToolStripMenuItem.Name = "TrueDadGtypeToolStripMenuItem"
        Me.TrueDadGtypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.TrueDadGtypeToolStripMenuItem.Text = "True Dad Genotype"
        'TrueMumGtypeToolStripMenuItem
        Me.TrueMumGtypeToolStripMenuItem.Name = "TrueMumGtypeToolStripMenuItem"
        Me.TrueMumGtypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.TrueMumGtypeToolStripMenuItem.Text = "True Mum Genotype"
        'TrueMaleGtypeToolStripMenuItem
        Me.TrueMaleGtypeToolStripMenuItem.Name = "TrueMaleGtypeToolStripMenuItem"
        Me.TrueMaleGtypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.TrueMaleGtypeToolStripMenuItem.Text = "True Male Genotype"
        'TrueFemaleGtypeToolStripMenuItem
        Me.TrueFemaleGtypeToolStripMenuItem.Name = "TrueFemaleGtypeToolStripMenuItem"
        Me.TrueFemaleGtypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.TrueFemaleGtypeToolStripMenuItem.Text = "True Female Genotype"
        'TrueOffGtypeToolStripMenuItem
        Me.TrueOffGtypeToolStripMenuItem.Name = "TrueOffGtypeToolStripMenuItem"
        Me.TrueOffGtypeToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.TrueOffGtypeToolStripMenuItem.Text = "True Offspring Genotype"
        'ToolStripSeparator16
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(256, 6)
        'AllDataToolStripMenuItem
        Me.AllDataToolStripMenuItem.Name = "AllDataToolStripMenuItem"
        Me.AllDataToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.AllDataToolStripMenuItem.Text = "Colony Input Data"
        'SimulationInputDataToolStripMenuItem
        Me.SimulationInputDataToolStripMenuItem.Name = "SimulationInputDataToolStripMenuItem"
        Me.SimulationInputDataToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.SimulationInputDataToolStripMenuItem.Text = "Simulation Input Data"
        'ViewResultsToolStripMenuItem
        Me.ViewResultsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BestConfigToolStripMenuItem, Me.BestClusterToolStripMenuItem, Me.BestFSFamilyToolStripMenuItem, Me.BestCloneToolStripMenuItem, Me.ToolStripSeparator10, Me.SibshipPlotToolStripMenuItem, Me.PaternityPlotToolStripMenuItem, Me.MaternityPlotToolStripMenuItem, Me.ToolStripSeparator3, Me.FullSibshipToolStripMenuItem, Me.HalfSibshipToolStripMenuItem, Me.PaternityToolStripMenuItem, Me.MaternityToolStripMenuItem, Me.ParentPairToolStripMenuItem, Me.SelfingToolStripMenuItem, Me.SubStructureMenuItem, Me.ToolStripSeparator5, Me.OffGTypeEstToolStripMenuItem, Me.DadGtypeEstToolStripMenuItem, Me.MumGtypeEstToolStripMenuItem, Me.MistypingToolStripMenuItem, Me.InbreedingToolStripMenuItem, Me.ToolStripSeparator6, Me.DistributionToolStripMenuItem, Me.FrequencyToolStripMenuItem, Me.ArchiveToolStripMenuItem, Me.IntermediateResultToolStripMenuItem, Me.MidResultPlot, Me.ToolStripSeparator11, Me.ToolStripSeparator12, Me.PairwiseFullsibToolStripMenuItem, Me.PairwiseHalfsibToolStripMenuItem, Me.PairwisePaternityToolStripMenuItem, Me.PairwiseMaternityToolStripMenuItem, Me.ToolStripSeparator14, Me.ToolStripSeparator13, Me.NeFromSibshipAssignmentToolStripMenuItem, Me.SimulationAccuracyToolStripMenuItem})
        Me.ViewResultsToolStripMenuItem.Name = "ViewResultsToolStripMenuItem"
        Me.ViewResultsToolStripMenuItem.Size = New System.Drawing.Size(103, 24)
        Me.ViewResultsToolStripMenuItem.Text = "Vie&w Results"
        'BestConfigToolStripMenuItem
        Me.BestConfigToolStripMenuItem.Name = "BestConfigToolStripMenuItem"
        Me.BestConfigToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.BestConfigToolStripMenuItem.Text = "Best (ML) Configuration"
        'BestClusterToolStripMenuItem
        Me.BestClusterToolStripMenuItem.Name = "BestClusterToolStripMenuItem"
        Me.BestClusterToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.BestClusterToolStripMenuItem.Text = "Best (ML) Cluster"
        'BestFSFamilyToolStripMenuItem
        Me.BestFSFamilyToolStripMenuItem.Name = "BestFSFamilyToolStripMenuItem"
        Me.BestFSFamilyToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.BestFSFamilyToolStripMenuItem.Text = "Best (ML) Fullsib Family"
        'BestCloneToolStripMenuItem
        Me.BestCloneToolStripMenuItem.Name = "BestCloneToolStripMenuItem"
        Me.BestCloneToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.BestCloneToolStripMenuItem.Text = "Best (ML) Clone"
        'ToolStripSeparator10
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(315, 6)
        'SibshipPlotToolStripMenuItem
        Me.SibshipPlotToolStripMenuItem.Name = "SibshipPlotToolStripMenuItem"
        Me.SibshipPlotToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.SibshipPlotToolStripMenuItem.Text = "Best (ML) Sibship Assignment Plot"
        'PaternityPlotToolStripMenuItem
        Me.PaternityPlotToolStripMenuItem.Name = "PaternityPlotToolStripMenuItem"
        Me.PaternityPlotToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.PaternityPlotToolStripMenuItem.Text = "Best (ML) Paternity Assignment Plot"
        'MaternityPlotToolStripMenuItem
        Me.MaternityPlotToolStripMenuItem.Name = "MaternityPlotToolStripMenuItem"
        Me.MaternityPlotToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.MaternityPlotToolStripMenuItem.Text = "Best (ML) Maternity Assignment Plot"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(315, 6)
        'FullSibshipToolStripMenuItem
        Me.FullSibshipToolStripMenuItem.Name = "FullSibshipToolStripMenuItem"
        Me.FullSibshipToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.FullSibshipToolStripMenuItem.Text = "Fullsib Dyad"
        'HalfSibshipToolStripMenuItem
        Me.HalfSibshipToolStripMenuItem.Name = "HalfSibshipToolStripMenuItem"
        Me.HalfSibshipToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.HalfSibshipToolStripMenuItem.Text = "Halfsib Dyad"
        'PaternityToolStripMenuItem
        Me.PaternityToolStripMenuItem.Name = "PaternityToolStripMenuItem"
        Me.PaternityToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.PaternityToolStripMenuItem.Text = "Paternity"
        'MaternityToolStripMenuItem
        Me.MaternityToolStripMenuItem.Name = "MaternityToolStripMenuItem"
        Me.MaternityToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.MaternityToolStripMenuItem.Text = "Maternity"
        'ParentPairToolStripMenuItem
        Me.ParentPairToolStripMenuItem.Name = "ParentPairToolStripMenuItem"
        Me.ParentPairToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.ParentPairToolStripMenuItem.Text = "ParentPair"
        'SelfingToolStripMenuItem
        Me.SelfingToolStripMenuItem.Name = "SelfingToolStripMenuItem"
        Me.SelfingToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.SelfingToolStripMenuItem.Text = "Selfing Individual"
        'SubStructureMenuItem
        Me.SubStructureMenuItem.Name = "SubStructureMenuItem"
        Me.SubStructureMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.SubStructureMenuItem.Text = "SubStructure Probability"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(315, 6)
        'OffGTypeEstToolStripMenuItem
        Me.OffGTypeEstToolStripMenuItem.Enabled = False
        Me.OffGTypeEstToolStripMenuItem.Name = "OffGTypeEstToolStripMenuItem"
        Me.OffGTypeEstToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.OffGTypeEstToolStripMenuItem.Text = "Inferred Offspring Genotypes"
        'DadGtypeEstToolStripMenuItem
        Me.DadGtypeEstToolStripMenuItem.Name = "DadGtypeEstToolStripMenuItem"
        Me.DadGtypeEstToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.DadGtypeEstToolStripMenuItem.Text = "Inferred Father Genotypes"
        'MumGtypeEstToolStripMenuItem
        Me.MumGtypeEstToolStripMenuItem.Name = "MumGtypeEstToolStripMenuItem"
        Me.MumGtypeEstToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.MumGtypeEstToolStripMenuItem.Text = "Inferred Mother Genotypes"
        'MistypingToolStripMenuItem
        Me.MistypingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EstimatesInTableToolStripMenuItem, Me.DropoutsInGraphToolStripMenuItem, Me.OtherErrorsInGraphToolStripMenuItem})
        Me.MistypingToolStripMenuItem.Name = "MistypingToolStripMenuItem"
        Me.MistypingToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.MistypingToolStripMenuItem.Text = "Mistyping Rate"
        'EstimatesInTableToolStripMenuItem
        Me.EstimatesInTableToolStripMenuItem.Name = "EstimatesInTableToolStripMenuItem"
        Me.EstimatesInTableToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.EstimatesInTableToolStripMenuItem.Text = "Estimates in Table"
        'DropoutsInGraphToolStripMenuItem
        Me.DropoutsInGraphToolStripMenuItem.Name = "DropoutsInGraphToolStripMenuItem"
        Me.DropoutsInGraphToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.DropoutsInGraphToolStripMenuItem.Text = "Dropouts in Graph"
        'OtherErrorsInGraphToolStripMenuItem
        Me.OtherErrorsInGraphToolStripMenuItem.Name = "OtherErrorsInGraphToolStripMenuItem"
        Me.OtherErrorsInGraphToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.OtherErrorsInGraphToolStripMenuItem.Text = "OtherErrors in Graph"
        'InbreedingToolStripMenuItem
        Me.InbreedingToolStripMenuItem.Name = "InbreedingToolStripMenuItem"
        Me.InbreedingToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.InbreedingToolStripMenuItem.Text = "Inbreeding"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(315, 6)
        'DistributionToolStripMenuItem
        Me.DistributionToolStripMenuItem.Name = "DistributionToolStripMenuItem"
        Me.DistributionToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.DistributionToolStripMenuItem.Text = "Distribution"
        'FrequencyToolStripMenuItem
        Me.FrequencyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EstimatesToolStripMenuItem, Me.GraphToolStripMenuItem})
        Me.FrequencyToolStripMenuItem.Name = "FrequencyToolStripMenuItem"
        Me.FrequencyToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.FrequencyToolStripMenuItem.Text = "Inferred Allele Frequency"
        'EstimatesToolStripMenuItem
        Me.EstimatesToolStripMenuItem.Name = "EstimatesToolStripMenuItem"
        Me.EstimatesToolStripMenuItem.Size = New System.Drawing.Size(141, 24)
        Me.EstimatesToolStripMenuItem.Text = "Estimates"
        'GraphToolStripMenuItem
        Me.GraphToolStripMenuItem.Name = "GraphToolStripMenuItem"
        Me.GraphToolStripMenuItem.Size = New System.Drawing.Size(141, 24)
        Me.GraphToolStripMenuItem.Text = "Graph"
        'ArchiveToolStripMenuItem
        Me.ArchiveToolStripMenuItem.Name = "ArchiveToolStripMenuItem"
        Me.ArchiveToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.ArchiveToolStripMenuItem.Text = "Archived Configuration"
        'IntermediateResultToolStripMenuItem
        Me.IntermediateResultToolStripMenuItem.Name = "IntermediateResultToolStripMenuItem"
        Me.IntermediateResultToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.IntermediateResultToolStripMenuItem.Text = "Intermediate Result"
        'MidResultPlot
        Me.MidResultPlot.Name = "MidResultPlot"
        Me.MidResultPlot.Size = New System.Drawing.Size(318, 24)
        Me.MidResultPlot.Text = "Intermediate Result Plot"
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(315, 6)
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(315, 6)
        'PairwiseFullsibToolStripMenuItem
        Me.PairwiseFullsibToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PairwiseFullsibToolStripMenuItem.Name = "PairwiseFullsibToolStripMenuItem"
        Me.PairwiseFullsibToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.PairwiseFullsibToolStripMenuItem.Text = "Fullsib Dyad (Pairwise Method)"
        'PairwiseHalfsibToolStripMenuItem
        Me.PairwiseHalfsibToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PairwiseHalfsibToolStripMenuItem.Name = "PairwiseHalfsibToolStripMenuItem"
        Me.PairwiseHalfsibToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.PairwiseHalfsibToolStripMenuItem.Text = "Halfsib Dyad (Pairwise Method)"
        'PairwisePaternityToolStripMenuItem
        Me.PairwisePaternityToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PairwisePaternityToolStripMenuItem.Name = "PairwisePaternityToolStripMenuItem"
        Me.PairwisePaternityToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.PairwisePaternityToolStripMenuItem.Text = "Paternity Dyad (Pairwise Method)"
        'PairwiseMaternityToolStripMenuItem
        Me.PairwiseMaternityToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PairwiseMaternityToolStripMenuItem.Name = "PairwiseMaternityToolStripMenuItem"
        Me.PairwiseMaternityToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.PairwiseMaternityToolStripMenuItem.Text = "Maternity Dyad (Pairwise Method)"
        'ToolStripSeparator14
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(315, 6)
        'ToolStripSeparator13
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(315, 6)
        'NeFromSibshipAssignmentToolStripMenuItem
        Me.NeFromSibshipAssignmentToolStripMenuItem.Name = "NeFromSibshipAssignmentToolStripMenuItem"
        Me.NeFromSibshipAssignmentToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.NeFromSibshipAssignmentToolStripMenuItem.Text = "Ne from Sibship Assignment"
        'SimulationAccuracyToolStripMenuItem
        Me.SimulationAccuracyToolStripMenuItem.Name = "SimulationAccuracyToolStripMenuItem"
        Me.SimulationAccuracyToolStripMenuItem.Size = New System.Drawing.Size(318, 24)
        Me.SimulationAccuracyToolStripMenuItem.Text = "Simulation Accuracy"
        'EditToolStripMenuItem
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(47, 24)
        Me.EditToolStripMenuItem.Text = "&Edit"
        Me.EditToolStripMenuItem.Visible = False
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(114, 24)
        Me.ToolStripMenuItem7.Text = "&Undo"
        'CutToolStripMenuItem
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(114, 24)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        'CopyToolStripMenuItem
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(114, 24)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        'PasteToolStripMenuItem
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(114, 24)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        'HelpToolStripMenuItem1
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutColonyToolStripMenuItem, Me.GuideToolStripMenuItem, Me.UpdateHistoryToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        'AboutColonyToolStripMenuItem
        Me.AboutColonyToolStripMenuItem.Image = CType(resources.GetObject("AboutColonyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutColonyToolStripMenuItem.Name = "AboutColonyToolStripMenuItem"
        Me.AboutColonyToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.AboutColonyToolStripMenuItem.Text = "&About Colony"
        'GuideToolStripMenuItem
        Me.GuideToolStripMenuItem.Image = CType(resources.GetObject("GuideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuideToolStripMenuItem.Name = "GuideToolStripMenuItem"
        Me.GuideToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.GuideToolStripMenuItem.Text = "&Guide"
        'UpdateHistoryToolStripMenuItem
        Me.UpdateHistoryToolStripMenuItem.Name = "UpdateHistoryToolStripMenuItem"
        Me.UpdateHistoryToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.UpdateHistoryToolStripMenuItem.Text = "Update History"
        'ToolStrip1
        Me.ToolStrip1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.HelpToolStripButton, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1003, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        'NewToolStripButton
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        Me.NewToolStripButton.ToolTipText = "Open a New Project"
        'OpenToolStripButton
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        Me.OpenToolStripButton.ToolTipText = "Open an Existing Project"
        'SaveToolStripButton
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        'PrintToolStripButton
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        'CutToolStripButton
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Enabled = False
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        'CopyToolStripButton
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Enabled = False
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        'PasteToolStripButton
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Enabled = False
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        'HelpToolStripButton
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.SlateGray
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "About Colony"
        'PrintDialog1
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.ShowHelp = True
        Me.PrintDialog1.UseEXDialog = True
        'PrintPreviewDialog1
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        'FolderBrowserDialog1
        Me.FolderBrowserDialog1.Description = "Select the folder of an existing project"
        'SaveFileDialog1
        Me.SaveFileDialog1.Title = "Save File as"
        'OpenFileDialog1
        Me.OpenFileDialog1.Filter = "Text files(*.txt)|*.txt|All files(*,*)|*.*"
        'NotifyIcon1
        Me.NotifyIcon1.BalloonTipText = "Colony"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Colony"
        Me.NotifyIcon1.Visible = True
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 673)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "Colony"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

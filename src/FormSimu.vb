<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormSimu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public workTable As System.Data.DataTable
    ''' <summary>
    ''' WithEvents lets Handles clauses bind here; assigning another label moves those handlers to
    ''' it.
    ''' </summary>
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until ReDim or assignment.
    ''' </summary>
    Public MyMarker() As Object
End Class

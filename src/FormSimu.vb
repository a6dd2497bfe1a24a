<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormSimu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' workTable is Public and not WithEvents, so code in other classes can replace or change it,
    ''' and no Handles clause can bind to its events. It holds Nothing until something assigns a
    ''' DataTable, so readers should check for Nothing before touching its Rows or Columns.
    ''' </summary>
    Public workTable As System.Data.DataTable
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' MyMarker is a public array declared with no size, so it is Nothing until code assigns it.
    ''' Check for Nothing before reading Length or indexing it. Its elements are typed Object, so
    ''' every reader must cast them, and a wrong cast fails only at run time. Because the field is
    ''' public, any class can swap the whole array, and readers holding the old reference will not
    ''' see the change.
    ''' </summary>
    Public MyMarker() As Object
End Class

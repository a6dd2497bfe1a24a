Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim NumPages As Integer = 12
    ''' <summary>
    ''' PageChecked gets one flag per page, so with NumPages at 12 its indexes run 0 to 11.
    ''' </summary>
    Dim PageChecked(NumPages - 1) As Boolean

    ''' <summary>
    ''' Each of these marker arrays has an upper bound of 1, which gives two slots.
    ''' </summary>
    Private MarkerID(1) As String
    Private MarkerDom(1) As Byte
    Private DropRate(1) As Single
    Private FalseRate(1) As Single

    Private KnownKinFileName(5) As String
    ''' <summary>
    ''' KnownSibship starts as a 1-by-1 array.
    ''' </summary>
    Private KnownSibship(0, 0) As Integer
    Private NumKnownSibship(1) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The contained components are released only on an explicit Dispose, not from the
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

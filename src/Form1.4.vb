Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Project files"
    ''' <summary>
    ''' ListViewFileName becomes ProjectPath\Name Ext where that file exists. Otherwise a replicate
    ''' Name_1 Ext, Name_2 Ext ...: the only one, or the one the user picks. Otherwise it is ""
    ''' and a message names the missing file. Name may start with "\".
    ''' </summary>
    Friend Sub CheckFileExist(ByVal Name As String, ByVal Ext As String)
        Dim BaseName As String = ProjectPath & "\" & Name.TrimStart("\"c)
        ListViewFileName = BaseName & Ext
        If System.IO.File.Exists(ListViewFileName) Then Exit Sub
        Dim NumReplicate As Integer = 0
        Do While System.IO.File.Exists(BaseName & "_" & (NumReplicate + 1).ToString & Ext)
            NumReplicate += 1
        Loop
        If NumReplicate = 0 Then
            ListViewFileName = ""
            MyErrorMsgBox(BaseName & Ext & " does not exist!")
        ElseIf NumReplicate = 1 Then
            ListViewFileName = BaseName & "_1" & Ext
        Else
            Dim str As Object = ""
            GraphAssignment.myInputBoxInt(str, "Enter the replicate (1 to " & NumReplicate.ToString & ") to show", "Select a replicate", "1", 1, NumReplicate)
            ListViewFileName = If(str Is "", "", BaseName & "_" & CStr(str) & Ext)
        End If
    End Sub

    ''' <summary>
    ''' Appends the name of the file shown to a window title, e.g. "Paternity (File=P.Paternity)".
    ''' </summary>
    Private Sub SetHeadString(ByRef HeadString As String, ByVal FileName As String)
        HeadString = HeadString & " (File=" & FileName.Substring(FileName.LastIndexOfAny({"\"c, "/"c}) + 1) & ")"
    End Sub
#End Region

End Class

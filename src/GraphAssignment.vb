Module GraphAssignment

    ''' <summary>
    ''' Asks until the answer is Y, y, N or n, which str receives. Cancel or an empty answer sets
    ''' str to the literal "", which callers test with Is "".
    ''' </summary>
    Public Sub myInputBoxYesNo(ByRef str As Object, ByVal message As String, ByVal caption As String, ByVal DefaultValue As String)
        Do
            str = InputBox(message, caption, DefaultValue)
            If str = "" Then
                str = ""
                Exit Sub
            End If
        Loop Until str = "Y" Or str = "y" Or str = "N" Or str = "n"
    End Sub

    ''' <summary>
    ''' Asks until the answer is a whole number from MinValue to MaxValue, which str receives. Cancel
    ''' or an empty answer sets str to the literal "".
    ''' </summary>
    Public Sub myInputBoxInt(ByRef str As Object, ByVal message As String, ByVal caption As String, ByVal DefaultValue As String, ByVal MinValue As Integer, ByVal MaxValue As Integer)
        Dim Value As Integer
        Do
            str = InputBox(message, caption, DefaultValue)
            If str = "" Then
                str = ""
                Exit Sub
            End If
        Loop Until Integer.TryParse(str, Value) AndAlso Value >= MinValue AndAlso Value <= MaxValue
    End Sub

End Module

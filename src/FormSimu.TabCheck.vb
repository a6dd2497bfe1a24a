' Stops a tab change when the two sibship sizes don't fit the mating system chosen in ComboBox1,
' and shows the reason. Index 2 needs NumericUpDown4 >= NumericUpDown3, index 1 needs the reverse,
' and index 0 needs them equal.
Partial Public Class FormSimu
    Inherits System.Windows.Forms.Form

    Private Sub TabControl1_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
        With TabControl1
            Dim errinfo As String
            ' The check runs only when ComboBox8 is past its first item; at index 0 any sizes
            ' pass.
            If ComboBox8.SelectedIndex > 0 Then  'If parentage assign rate <100%, then
                errinfo = ""
                If ComboBox1.SelectedIndex = 2 Then
                    ' For example, NumericUpDown4 = 3 and NumericUpDown3 = 5 fail here, but 5 and
                    ' 5 pass.
                    If NumericUpDown4.Value < NumericUpDown3.Value Then errinfo = "Paternal sibship size must >= maternal sibship size, because" & vbCrLf & " male is polygamous and female is monogamous!"
                ElseIf ComboBox1.SelectedIndex = 1 Then
                    If NumericUpDown4.Value > NumericUpDown3.Value Then errinfo = "Maternal sibship size must >= paternal sibship size, because" & vbCrLf & " female is polygamous and male is monogamous!"
                ElseIf ComboBox1.SelectedIndex = 0 Then
                    If NumericUpDown4.Value <> NumericUpDown3.Value Then errinfo = "Paternal & Maternal sibship sizes must be the same, because" & vbCrLf & " both male & female are monogamous!"
                End If
                If errinfo.Length > 0 Then
                    ' The message appears only while a tab other than the first is selected, but
                    ' the change is still blocked.
                    If TabControl1.SelectedIndex > 0 Then MsgBox(errinfo, MsgBoxStyle.Information, "Information")
                    ' Under Mono the selection has moved when the event comes: cancel it, not nest another.
                    If e Is Nothing Then TabControl1.SelectedTab = TabPage1 Else e.Cancel = e.TabPage IsNot TabPage1
                    ' Leaving straight after cancelling keeps any later handler code from acting
                    ' on the blocked change.
                    Exit Sub
                End If
            End If
        End With
    End Sub
End Class

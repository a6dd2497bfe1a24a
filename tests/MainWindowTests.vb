Public Class MainWindowTests
    <Fact>
    Public Sub MainFormStartsWithItsMenus()
        UI.Run(Sub()
                   Dim main = Colony.My.MyProject.Forms.Form1
                   main.Show()
                   Assert.Equal("Colony", main.Text)
                   Dim menus = main.MenuStrip1.Items.Cast(Of ToolStripItem)().Where(Function(m) m.Visible).Select(Function(m) m.Text.Replace("&", ""))
                   Assert.Equal({"File", "Run", "View Data", "View Results", "Help"}, menus)
               End Sub)
    End Sub
End Class

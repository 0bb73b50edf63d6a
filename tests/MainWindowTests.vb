Imports System.Reflection

Public Class MainWindowTests
    <Fact> Sub StartsWithItsMenusCaptioned()
        ' The program's start: the application framework asks for its main window.
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim start As New Global.draftsman.My.MyApplication()
        ' OnCreateMainForm is protected, so it is invoked by reflection. MainForm is then read the
        ' same way to get the window it created.
        start.GetType().GetMethod("OnCreateMainForm", flags).Invoke(start, Nothing)
        Dim main = Assert.IsType(Of Global.draftsman.main_Renamed)(start.GetType().GetProperty("MainForm", flags).GetValue(start))
        main.Show()
        Assert.Equal("حاسبات هندسية", main.Text)
        Assert.NotNull(main.BackgroundImage)
        Dim uncaptioned = MenuItems(main.MainMenu1.Items).Where(Function(item) item.Text = "").Select(Function(item) item.Name)
        ' Exactly one menu item in the whole tree is left without a caption.
        Assert.Equal({"ToolStripMenuItem1"}, uncaptioned)
        Assert.Equal("ملف", main.file.Text)
        Assert.Equal("بين تاريخين", main.datesmenu.Text)
    End Sub

End Class

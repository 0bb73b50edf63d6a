Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user does: opens a window through its main-menu item and
''' types into its boxes, raising the events that the handlers listen to.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' Opens a fresh copy of the window that the main menu's item (by its Name) shows.
    ''' </summary>
    Function Open(Of T As Form)(ByVal item As String) As T
        For Each old As T In Application.OpenForms.OfType(Of T)().ToList()
            old.Close()
        Next
        Dim main = Global.draftsman.My.MyProject.Forms.main_Renamed
        main.Show()
        MenuItems(main.MainMenu1.Items).Single(Function(menuItem) menuItem.Name = item).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Every menu item of a menu, submenus included.
    ''' </summary>
    Function MenuItems(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        Return items.OfType(Of ToolStripMenuItem)().SelectMany(Function(item) {item}.Concat(MenuItems(item.DropDownItems)))
    End Function

    ''' <summary>
    ''' Types text into a box: its Text changes, then a key is released in it.
    ''' </summary>
    Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub
End Module

Imports System.IO

Public Class FilesWindowTests
    <Fact> Sub SearchesAFolderTreeAndAppendsTheListToDataTxt()
        ' A unique folder under the temp path is made for each run, so files from earlier runs
        ' never reach the search.
        Dim root = Path.Combine(Path.GetTempPath(), "draftsman-files-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "one"))
        Directory.CreateDirectory(Path.Combine(root, "two"))
        File.WriteAllText(Path.Combine(root, "plan.dwg"), "")
        File.WriteAllText(Path.Combine(root, "one", "detail.dwg"), "")
        File.WriteAllText(Path.Combine(root, "one", "notes.txt"), "")
        Dim window = Open(Of Global.draftsman.files)("fiiles")
        window.Dir1.Path = root
        ' With filter index 0, the two .dwg files match and notes.txt does not.
        window.text2.SelectedIndex = 0
        window.Command2.PerformClick()
        ' The root's file comes before the subfolder's. The message's 2 counts the files found,
        ' and its 3 counts the root plus one and two.
        Assert.Equal({"plan.dwg", "detail.dwg"}, window.List1.Items.Cast(Of String)())
        Assert.Equal(" عدد الملفات التى وجدت هو >> 2 عدد المجلدات هو >> 3", window.Text3.Text)

        Dim data = Global.draftsman.My.MyProject.Application.Info.DirectoryPath & "\data.txt"
        ' The file is read first because Command1 appends, so any earlier content must stay in
        ' front of the new list.
        Dim before = If(File.Exists(data), File.ReadAllText(data), "")
        window.Command1.PerformClick()
        Assert.Equal(before & "plan.dwg" & vbCrLf & "detail.dwg" & vbCrLf, File.ReadAllText(data))
        window.Close()
        ' Closing the files window brings the main window back.
        Assert.True(Global.draftsman.My.MyProject.Forms.main_Renamed.Visible)
    End Sub

    <Fact> Sub AFoundSysFileWhoseSizeCannotBeReadLeavesTheSearchGoing()
        Dim root = Path.Combine(Path.GetTempPath(), "draftsman-sys-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "sub"))
        File.WriteAllText(Path.Combine(root, "sub", "c.sys"), "")
        ' Under MONO_IOMAP=all the backslash in this name reads as a folder, so its size can't be read.
        Process.Start("touch", """" & root & "/x\y.sys""").WaitForExit()
        Dim window = Open(Of Global.draftsman.files)("fiiles")
        window.Dir1.Path = root
        window.text2.Text = "*.sys"
        ' A message box that stops the search is closed, so that the assertion below fails.
        Dim closer As New Timer With {.Interval = 2000, .Enabled = True}
        AddHandler closer.Tick, Sub() Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
        ' PerformClick runs the search on this thread, so the timer's Tick can fire only inside a
        ' message loop such as a modal box's.
        window.Command2.PerformClick()
        closer.Dispose()
        ' The file whose size cannot be read is still listed, ahead of the one in sub.
        Assert.Equal({"x\y.sys", "c.sys"}, window.List1.Items.Cast(Of String)())
    End Sub
End Class

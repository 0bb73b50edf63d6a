Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Friend Partial Class files
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Recursive search. FileCount and DirCount are ByRef and add up across all levels, so the
	''' caller must start them at zero. Counts above 32767 overflow Short and end in ErrHand.
	''' </summary>
	Private Function FindFiles(ByRef path As String, ByRef SearchStr As String, ByRef FileCount As Short, ByRef DirCount As Short)
		On Error GoTo ErrHand

        If Strings.Right(path, 1) <> "\" Then path = path & "\"

        Dim SubDir() As String ' Define an array with 0 items

        Dim Filename, tempName As String
        Dim SearchSubDir As Short
        Dim SubDirCount As Short


        SubDirCount = 0

        ReDim SubDir(SubDirCount)


        ' Dir keeps one shared enumeration, and each call with a path restarts it. So all
        ' subfolder names are collected here before any recursive call.
        Filename = Dir(path, FileAttribute.Hidden Or FileAttribute.Directory)   ' Setup the first subdir name
        ' -----  Start building the SubDir array with a list of sub directories in the curentDir
        Do Until Len(Filename) = 0
            If Filename <> "." And Filename <> ".." Then

                If GetAttr(path & Filename) And vbDirectory Then  ' Indicates this item is a subdirectory
                    SubDir(SubDirCount) = Filename
                    DirCount = DirCount + 1     ' Acumulate the total number of directories
                    SubDirCount = SubDirCount + 1
                    ' The array always holds one spare empty slot past SubDirCount, so only
                    ' indexes 0 to SubDirCount - 1 are read.
                    ReDim Preserve SubDir(SubDirCount)
                End If
            Else
                ' Do Nothing - just skip
            End If
NextEntry:
            Filename = Dir
        Loop


        ' =========  Now just gather the rest of the 'searchStr' files in this directory  =========
        tempName = Dir(path & SearchStr, FileAttribute.ReadOnly Or FileAttribute.Hidden Or FileAttribute.System)
        Do Until Len(tempName) = 0  ' Gather all searcStr files in current directory
            FindFiles = FindFiles + FileLen(path & tempName)
            FileCount = FileCount + 1
            ' Only the bare name is listed, so equal names from different folders look the same.
            List1.Items.Add(tempName)
            tempName = Dir
        Loop


        If SubDirCount > 0 Then
            For SearchSubDir = 0 To SubDirCount - 1
                FindFiles = FindFiles + FindFiles(path & SubDir(SearchSubDir) & "\", SearchStr, FileCount, DirCount)
            Next SearchSubDir
        Else
            'if no subdirs left -- just Exit the Function
        End If


ExitPoint:
        Exit Function

ErrHand: 'Label Used by 'on error goto ErrHand'
        ' A failure while scanning a .sys entry skips to the next entry, and one while reading a
        ' found .sys file's size goes on past that line. Any other error stops this folder's
        ' search after the message.
        If Strings.Right(Filename, 4) = ".sys" Then Resume NextEntry
        If Strings.Right(tempName, 4) = ".sys" Then Resume Next
        MsgBox("Error: " & Err.Number & " - " & Err.Description, , "Unexpected Error")
        Resume ExitPoint
    End Function
	
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        FileOpen(1, My.Application.Info.DirectoryPath & "\data.txt", OpenMode.Append) 'Open file name in the data pach "DirectoryPatch".
        Dim IRow As Integer
        For IRow = 0 To List1.Items.Count - 1
            PrintLine(1, GetItemString(List1, IRow))
        Next
        FileClose(1)
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim txtDirName As String
        Dim txtSearchStr As String
        Dim txtFileCount, txtDirCount As Short

        On Error Resume Next
        Cursor.Current = Cursors.WaitCursor

        List1.Items.Clear()   ' Reset - to clear the list of "found" files
        txtDirName = Dir1.Path
        txtSearchStr = Me.text2.Text
        FindFiles(txtDirName, txtSearchStr, txtFileCount, txtDirCount)

        ' The + 1 counts the starting folder, so two subfolders show 3.
        Text3.Text = " عدد الملفات التى وجدت هو >> " & txtFileCount & " عدد المجلدات هو >> " & txtDirCount + 1
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive1.SelectedIndexChanged
 
On Error Resume Next        'sets the path, which causes the dirListBox1
' If the drive can't be read, the error is ignored and Dir1 keeps its old path.
Dir1.Path = Drive1.Drive     'to change to reflect the contents of the new path

    End Sub

End Class

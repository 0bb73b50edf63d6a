' Stand-in for the VB6 compatibility library's DirListBox: lists the folders of Path; a double
' click on one opens it.
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    ''' <summary>
    ''' The stub lists only the subfolders of Path; the library's DirListBox also shows Path's
    ''' parent folders.
    ''' </summary>
    Public Class DirListBox
        Inherits ListBox

        Private current As String

        Public Sub New()
            Path = Directory.GetCurrentDirectory()
        End Sub

        Public Property Path() As String
            Get
                Return current
            End Get
            Set(ByVal value As String)
                Dim folders As String() = Directory.GetDirectories(value)
                current = value
                Items.Clear()
                For Each folder As String In folders
                    Items.Add(System.IO.Path.GetFileName(folder))
                Next
            End Set
        End Property

        Protected Overrides Sub OnDoubleClick(ByVal e As System.EventArgs)
            If SelectedItem IsNot Nothing Then Path = System.IO.Path.Combine(current, CStr(SelectedItem))
            MyBase.OnDoubleClick(e)
        End Sub
    End Class
End Namespace

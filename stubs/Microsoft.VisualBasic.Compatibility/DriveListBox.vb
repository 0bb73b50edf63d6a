' Stand-in for the VB6 compatibility library's DriveListBox: a drop-down of this machine's
' drives. Drive is the chosen one; picking another raises SelectedIndexChanged.
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Items.AddRange(System.IO.Directory.GetLogicalDrives())
            If Items.Count > 0 Then SelectedIndex = 0
        End Sub

        Public ReadOnly Property Drive() As String
            Get
                Return CStr(SelectedItem)
            End Get
        End Property
    End Class
End Namespace

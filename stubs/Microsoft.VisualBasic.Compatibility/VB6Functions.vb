' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which this
' machine lacks: only the helpers the program calls. Format hands on to the VB runtime's own.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module VB6Functions
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Strings.Format(Expression, Style)
        End Function

        Public Function GetItemString(ByVal listBox As System.Windows.Forms.ListBox, ByVal index As Integer) As String
            Return listBox.GetItemText(listBox.Items(index))
        End Function
    End Module
End Namespace

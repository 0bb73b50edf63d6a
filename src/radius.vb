Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Radius of an arc from its chord c and rise h: R = c ^ 2 / (8 * h) + h / 2.
''' </summary>
Friend Class radius
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' While either input is not numeric, Text3 keeps its last result. For example, a chord of
        ' 10 and a rise of 2 give 100 / 16 + 1 = 7.25.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(CDbl(Text1.Text) ^ 2 / (8 * CDbl(Text2.Text)) + CDbl(Text2.Text) / 2, "0.##")
        End If
    End Sub
End Class

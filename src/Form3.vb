Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Equivalent round diameter of a rectangular duct, recomputed whenever a side changes.
''' </summary>
Friend Class Form3
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' De = 1.30 (a b)^0.625 / (a + b)^0.25, so 600 x 300 mm gives 457.0 mm. Until both sides
        ' are numeric, Text3 keeps its last result.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(1.3 * (CDbl(Text1.Text) * CDbl(Text2.Text)) ^ 0.625 / (CDbl(Text1.Text) + CDbl(Text2.Text)) ^ 0.25, "0.0")
        End If
    End Sub
End Class

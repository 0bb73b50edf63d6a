Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Overall heat transmission coefficient U of a wall of two layers, recomputed whenever an input
''' changes.
''' </summary>
Friend Class htv
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged, Text4.TextChanged
        ' U = 1 / (0.13 + t1/k1 + t2/k2 + 0.04), with 0.13 and 0.04 the inside and outside surface
        ' resistances. 0.2 m at 0.77 and 0.02 m at 0.5 give 2.129. Until all four boxes are
        ' numeric, Text5 keeps its last result.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) And IsNumeric(Text4.Text) Then
            Text5.Text = VB6.Format(1 / (0.13 + CDbl(Text1.Text) / CDbl(Text2.Text) + CDbl(Text3.Text) / CDbl(Text4.Text) + 0.04), "0.000")
        End If
    End Sub
End Class

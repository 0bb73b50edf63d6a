Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Pressure reducing valve: flow coefficient Cv = Q * Sqr(SG / dP), with the flow Q in gpm and
''' the pressure drop dP in psi. Any change of an input box recomputes Text4.
''' </summary>
Friend Class FPRIV
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged
        ' While any input is not numeric, Text4 keeps its last result. For example, 100 gpm, SG
        ' 1 and 25 psi give 100 * Sqr(1 / 25) = 20.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then
            Text4.Text = VB6.Format(CDbl(Text1.Text) * System.Math.Sqrt(CDbl(Text2.Text) / CDbl(Text3.Text)), "0.##")
        End If
    End Sub
End Class

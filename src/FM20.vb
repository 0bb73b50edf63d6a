Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' FM-200 agent mass W = V / S * C / (100 - C) in kg, from the room volume V (m3), the design
''' concentration C (%) and the specific volume S = 0.1269 + 0.000513 * T at the temperature T
''' (C).
''' </summary>
Friend Class FM20
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged
        Dim S As Double
        ' While any input is not numeric, Text4 keeps its last result. For example, 100 m3, 7 %
        ' and 20 C give S = 0.13716 and 54.876 kg, shown as 54.88.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then
            S = 0.1269 + 0.000513 * CDbl(Text3.Text)
            Text4.Text = VB6.Format(CDbl(Text1.Text) / S * CDbl(Text2.Text) / (100 - CDbl(Text2.Text)), "0.##")
        End If
    End Sub
End Class

Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Number of luminaires by the lumen method, recomputed whenever an input changes.
''' </summary>
Friend Class vsin1
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged, Text4.TextChanged, Text5.TextChanged
        Dim N As Double
        ' N = E A / (lumens x UF x MF), so 500 lux over 50 m2 with 3000 lm, 0.6 and 0.8 gives
        ' 17.36, that is 18 luminaires. Until all five boxes are numeric, both results keep their
        ' last values.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) And IsNumeric(Text4.Text) And IsNumeric(Text5.Text) Then
            N = CDbl(Text1.Text) * CDbl(Text2.Text) / (CDbl(Text3.Text) * CDbl(Text4.Text) * CDbl(Text5.Text))
            Text6.Text = VB6.Format(N, "0.00")
            ' Rounding to 9 places first drops the binary error of a whole count: 750 lux, 98 m2,
            ' 2000 lm, 0.7 and 0.7 give 75.00000000000001, which must stay 75.
            Text7.Text = Math.Ceiling(Math.Round(N, 9))
        End If
    End Sub
End Class

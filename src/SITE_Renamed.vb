Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Site excavation: bank volume = length * width * depth (m3), and the loose volume after the
''' soil swells by the given percentage.
''' </summary>
Friend Class SITE_Renamed
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged, Text4.TextChanged
        Dim bank As Double
        ' While a dimension is not numeric, both results keep their last values; while only the
        ' swell is not, the loose volume does. For example, 10 * 8 * 2 gives 160 m3, and a 25 %
        ' swell 200 m3.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then
            bank = CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text)
            Text5.Text = VB6.Format(bank, "0.##")
            If IsNumeric(Text4.Text) Then Text6.Text = VB6.Format(bank * (1 + CDbl(Text4.Text) / 100), "0.##")
        End If
    End Sub
End Class

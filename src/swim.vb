Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Swimming pool: volume = length * width * average depth (m3), and the circulation flow that
''' turns that volume over in the given hours (m3/h).
''' </summary>
Friend Class swim
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged, Text4.TextChanged
        Dim volume As Double
        ' While a dimension is not numeric, both results keep their last values; while only the
        ' hours are not, the flow does. For example, 10 * 5 * 1.5 gives 75 m3, and 6 hours give
        ' 12.5 m3/h.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then
            volume = CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text)
            Text5.Text = VB6.Format(volume, "0.##")
            If IsNumeric(Text4.Text) Then Text6.Text = VB6.Format(volume / CDbl(Text4.Text), "0.##")
        End If
    End Sub
End Class

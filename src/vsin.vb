Option Strict Off
Option Explicit On
''' <summary>
''' Sine, cosine and tangent of the angle typed in Text1, in degrees. Results are rounded to seven
''' decimal places, so 30 gives 0.5, 0.8660254 and 0.5773503.
''' </summary>
Friend Class vsin
	Inherits System.Windows.Forms.Form
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		' Until Text1 is numeric the three results keep their last values.
		If IsNumeric(Text1.Text) Then
			Dim radians As Double = CDbl(Text1.Text) * Math.PI / 180
			Text2.Text = CStr(Math.Round(Math.Sin(radians), 7))
			Text3.Text = CStr(Math.Round(Math.Cos(radians), 7))
			Text4.Text = CStr(Math.Round(Math.Tan(radians), 7))
		End If
	End Sub
End Class

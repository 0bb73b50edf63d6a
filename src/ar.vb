Option Strict Off
Option Explicit On
''' <summary>
''' Areas of a rectangle (Text1 by Text2 into Text3), a circle from its diameter (Text4 into Text5)
''' and a triangle (base Text6, height Text7 into Text8). Results are rounded to seven decimal
''' places, and each one keeps its last value until all of its inputs are numeric.
''' </summary>
Friend Class ar
	Inherits System.Windows.Forms.Form
	Private Sub Rectangle_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
		' Length times width, so 3 and 4 give 12.
		If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then Text3.Text = CStr(Math.Round(CDbl(Text1.Text) * CDbl(Text2.Text), 7))
	End Sub
	Private Sub Circle_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
		' π·d²/4, so a diameter of 2 gives 3.1415927.
		If IsNumeric(Text4.Text) Then Text5.Text = CStr(Math.Round(Math.PI * CDbl(Text4.Text) ^ 2 / 4, 7))
	End Sub
	Private Sub Triangle_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged, Text7.TextChanged
		' Half of base times height, so 6 and 4 give 12.
		If IsNumeric(Text6.Text) And IsNumeric(Text7.Text) Then Text8.Text = CStr(Math.Round(CDbl(Text6.Text) * CDbl(Text7.Text) / 2, 7))
	End Sub
End Class

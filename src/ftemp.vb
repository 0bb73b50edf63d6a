Option Strict Off
Option Explicit On
''' <summary>
''' Three boxes, each holding the same temperature: Celsius, Fahrenheit and Kelvin. The scales
''' differ by offsets as well as factors, so each box has its own handler, going through Celsius.
''' Setting Text in code raises no KeyUp, so the boxes never re-trigger each other.
''' </summary>
Friend Class ftemp
	Inherits System.Windows.Forms.Form
	Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
		' For example, 100 °C gives 212 °F and 373.15 K. Non-numeric text leaves the others alone.
		If IsNumeric(Text1.Text) Then
			Text2.Text = CStr(CDbl(Text1.Text) * 9 / 5 + 32)
			Text3.Text = CStr(CDbl(Text1.Text) + 273.15)
		End If
	End Sub
	Private Sub Text2_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text2.KeyUp
		If IsNumeric(Text2.Text) Then
			Text1.Text = CStr((CDbl(Text2.Text) - 32) * 5 / 9)
			Text3.Text = CStr((CDbl(Text2.Text) - 32) * 5 / 9 + 273.15)
		End If
	End Sub
	Private Sub Text3_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text3.KeyUp
		If IsNumeric(Text3.Text) Then
			Text1.Text = CStr(CDbl(Text3.Text) - 273.15)
			Text2.Text = CStr((CDbl(Text3.Text) - 273.15) * 9 / 5 + 32)
		End If
	End Sub
End Class

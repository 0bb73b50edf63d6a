Option Strict Off
Option Explicit On
''' <summary>
''' Five boxes, each holding the same mass in a different unit.
''' </summary>
Friend Class fmass
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The box being typed in is turned into kilograms and written into every other box. It is never
	''' written itself, and setting Text in code raises no KeyUp, so the boxes do not re-trigger.
	''' </summary>
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp
		Dim boxes() As System.Windows.Forms.TextBox = {Text1, Text2, Text3, Text4, Text5}
		' Units in one kilogram, in box order: kg, g, tonne, lb, oz.
		Dim factors() As Double = {1, 1000, 0.001, 2.20462, 35.27396}
		Dim source As Integer = Array.IndexOf(boxes, eventSender)
		' Non-numeric or empty text leaves the other boxes as they were.
		If IsNumeric(boxes(source).Text) Then
			Dim value As Double = CDbl(boxes(source).Text) / factors(source)
			For i As Integer = 0 To boxes.Length - 1
				If i <> source Then boxes(i).Text = CStr(value * factors(i))
			Next
		End If
	End Sub
End Class

Option Strict Off
Option Explicit On
''' <summary>
''' Six boxes, each holding the same volume in a different unit.
''' </summary>
Friend Class volume
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The box being typed in is turned into cubic metres and written into every other box. It is never
	''' written itself, and setting Text in code raises no KeyUp, so the boxes do not re-trigger.
	''' </summary>
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp, Text6.KeyUp
		Dim boxes() As System.Windows.Forms.TextBox = {Text1, Text2, Text3, Text4, Text5, Text6}
		' Units in one cubic metre, in box order: m³, litre, cm³, US gallon, ft³, in³.
		Dim factors() As Double = {1, 1000, 1000000, 264.17205, 35.31467, 61023.744}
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

Option Strict Off
Option Explicit On
''' <summary>
''' Eight boxes, each holding the same area in a different unit.
''' </summary>
Friend Class area
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The box being typed in is turned into square metres and written into every other box. It is
	''' never written itself, and setting Text in code raises no KeyUp, so the boxes do not re-trigger.
	''' </summary>
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp, Text6.KeyUp, Text7.KeyUp, Text8.KeyUp
		Dim boxes() As System.Windows.Forms.TextBox = {Text1, Text2, Text3, Text4, Text5, Text6, Text7, Text8}
		' Units in one square metre, in box order: km², m², cm², mm², mi², yd², ft², in².
		Dim factors() As Double = {0.000001, 1, 10000, 1000000, 3.861E-07, 1.19599, 10.76391, 1550.0031}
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

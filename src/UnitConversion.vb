Option Strict Off
Option Explicit On
''' <summary>
''' The conversion windows whose units differ by factors alone (area, volume, fmass, fvelocity).
''' </summary>
Friend Module UnitConversion
	''' <summary>
	''' The box being typed in is turned into the base unit and written into every other box. It is
	''' never written itself, and setting Text in code raises no KeyUp, so the boxes do not re-trigger.
	''' factors holds the units in one base unit, in box order.
	''' </summary>
	Sub ConvertThroughBase(ByVal typedBox As Object, ByVal boxes() As System.Windows.Forms.TextBox, ByVal factors() As Double)
		Dim source As Integer = Array.IndexOf(boxes, typedBox)
		' Non-numeric or empty text leaves the other boxes as they were.
		If IsNumeric(boxes(source).Text) Then
			Dim value As Double = CDbl(boxes(source).Text) / factors(source)
			For i As Integer = 0 To boxes.Length - 1
				If i <> source Then boxes(i).Text = CStr(value * factors(i))
			Next
		End If
	End Sub
End Module

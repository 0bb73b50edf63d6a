Option Strict Off
Option Explicit On
''' <summary>
''' Five boxes, each holding the same speed in a different unit.
''' </summary>
Friend Class fvelocity
	Inherits System.Windows.Forms.Form
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp
		' Units in one metre per second, in box order: m/s, km/h, ft/min, ft/s, mph.
		ConvertThroughBase(eventSender, New System.Windows.Forms.TextBox() {Text1, Text2, Text3, Text4, Text5}, New Double() {1, 3.6, 196.85039, 3.28084, 2.23694})
	End Sub
End Class

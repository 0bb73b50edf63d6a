Option Strict Off
Option Explicit On
''' <summary>
''' Five boxes, each holding the same mass in a different unit.
''' </summary>
Friend Class fmass
	Inherits System.Windows.Forms.Form
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp
		' Units in one kilogram, in box order: kg, g, tonne, lb, oz.
		ConvertThroughBase(eventSender, New System.Windows.Forms.TextBox() {Text1, Text2, Text3, Text4, Text5}, New Double() {1, 1000, 0.001, 2.20462, 35.27396})
	End Sub
End Class

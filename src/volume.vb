Option Strict Off
Option Explicit On
''' <summary>
''' Six boxes, each holding the same volume in a different unit.
''' </summary>
Friend Class volume
	Inherits System.Windows.Forms.Form
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp, Text6.KeyUp
		' Units in one cubic metre, in box order: m³, litre, cm³, US gallon, ft³, in³.
		ConvertThroughBase(eventSender, New System.Windows.Forms.TextBox() {Text1, Text2, Text3, Text4, Text5, Text6}, New Double() {1, 1000, 1000000, 264.17205, 35.31467, 61023.744})
	End Sub
End Class

Option Strict Off
Option Explicit On
''' <summary>
''' Eight boxes, each holding the same area in a different unit.
''' </summary>
Friend Class area
	Inherits System.Windows.Forms.Form
	Private Sub Text_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp, Text2.KeyUp, Text3.KeyUp, Text4.KeyUp, Text5.KeyUp, Text6.KeyUp, Text7.KeyUp, Text8.KeyUp
		' Units in one square metre, in box order: km², m², cm², mm², mi², yd², ft², in².
		ConvertThroughBase(eventSender, New System.Windows.Forms.TextBox() {Text1, Text2, Text3, Text4, Text5, Text6, Text7, Text8}, New Double() {0.000001, 1, 10000, 1000000, 3.861E-07, 1.19599, 10.76391, 1550.0031})
	End Sub
End Class

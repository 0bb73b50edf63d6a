' Keeps six text boxes showing one quantity in different units. Releasing a key in any box reads
' that box's number and rewrites the other five, each as that number times a fixed factor. The box
' being typed in is never overwritten, and nothing is kept between keystrokes.
Option Strict Off
Option Explicit On
Friend Class EnergyConverterForm
	Inherits System.Windows.Forms.Form
	Private Sub Text1_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
		Dim j As Double
		' Val reads only the leading numeric part, so "12abc" converts as 12, and empty text
		' converts as 0, which zeroes every other box.
		j = Val(Text1.Text)
		' Setting Text from code raises no KeyUp, so these writes do not set off the other
		' handlers.
		Text2.Text = CStr(j * 0.000000278)
		Text3.Text = CStr(j * 0.000000373)
		Text4.Text = CStr(j * 0.102)
		Text5.Text = CStr(j * 0.000239)
		Text6.Text = CStr(j * 0.000948)
	End Sub
	Private Sub Text2_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text2.KeyUp
		Dim j As Double
		j = Val(Text2.Text)
		' Example: typing 2 here sets Text1 to 7200000 and Text6 to 6826.
		Text1.Text = CStr(j * 3600000)
		Text3.Text = CStr(j * 1.341)
		Text4.Text = CStr(j * 367000)
		Text5.Text = CStr(j * 858.84)
		Text6.Text = CStr(j * 3413)
	End Sub
	Private Sub Text3_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text3.KeyUp
		Dim j As Double
		j = Val(Text3.Text)
		Text1.Text = CStr(j * 2680000)
		Text2.Text = CStr(j * 0.7457)
		Text4.Text = CStr(j * 274000)
		Text5.Text = CStr(j * 644.2)
		Text6.Text = CStr(j * 2545)
	End Sub
	Private Sub Text4_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text4.KeyUp
		Dim j As Double
		j = Val(Text4.Text)
		Text1.Text = CStr(j * 9.807)
		Text2.Text = CStr(j * 0.00000272)
		Text3.Text = CStr(j * 0.00000365)
		Text5.Text = CStr(j * 0.00234)
		Text6.Text = CStr(j * 0.00929)
	End Sub
	Private Sub Text5_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text5.KeyUp
		Dim j As Double
		j = Val(Text5.Text)
		Text1.Text = CStr(j * 4186)
		Text2.Text = CStr(j * 0.00116)
		Text3.Text = CStr(j * 0.00156)
		Text4.Text = CStr(j * 426.9)
		Text6.Text = CStr(j * 3.96)
	End Sub
	Private Sub Text6_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text6.KeyUp
		Dim j As Double
		j = Val(Text6.Text)
		' Like every handler, this one skips its own box, so the user's text stays as entered.
		Text1.Text = CStr(j * 1055)
		Text2.Text = CStr(j * 0.000293)
		Text3.Text = CStr(j * 0.000393)
		Text4.Text = CStr(j * 107.6)
		Text5.Text = CStr(j * 0.253)
	End Sub
End Class

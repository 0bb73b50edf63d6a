Partial Class LightingConverterForm
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub Text5_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text5.KeyUp
		' Multiplies by 0.0016, so 1 typed here shows 0.0016 in Text6. Text that is not numeric
		' leaves Text6 unchanged.
		If IsNumeric(Text5.Text) Then Text6.Text = CDbl(Text5.Text) * 0.0016
	End Sub

	Private Sub Text6_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text6.KeyUp
		' Inverse of the Text5 handler, so 0.0016 becomes 1. Setting Text5 in code raises no
		' KeyUp, so the two boxes never update each other in a loop.
		If IsNumeric(Text6.Text) Then Text5.Text = CDbl(Text6.Text) / 0.0016
	End Sub
End Class

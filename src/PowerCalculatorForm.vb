' Computes a value from three numeric text boxes and a chosen efficiency, and shows it in Text4.
' It recomputes whenever any input text or the checked option changes. The shared efficiency field
' links the option handlers to the text handlers, and the Load handler seeds it with 0.5 so
' results appear before any option is touched. Option Strict Off lets the handlers read Checked
' from the untyped eventSender.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class PowerCalculatorForm
    Inherits System.Windows.Forms.Form
	    ''' <summary>
	    ''' Pump efficiency from the checked option: 0.5, 0.6 or 0.7. If it were 0, the Double
	    ''' division would give infinity rather than raise an error.
	    ''' </summary>
	    Dim efficiency As Double
	
	''' <summary>
	''' Divides the product of the three inputs by 3960 times efficiency. For example, 100, 50 and 1
	''' at efficiency 0.5 give 5000 / 1980, shown as 2.5252525252525 with thirteen decimals.
	''' </summary>
	Private Sub List1_Click()
		If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
	End Sub
	
	Private Sub PowerCalculatorForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		efficiency = 0.5
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged also fires on the option being cleared, so only the newly checked option
		' sets efficiency.
		If eventSender.Checked Then
			efficiency = 0.5
			' If any input is not numeric, Text4 keeps its previous value rather than being
			' cleared.
			If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			' Recomputes at once so the shown result follows the new efficiency.
			efficiency = 0.6
			If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
		End If
	End Sub
	
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If eventSender.Checked Then
			efficiency = 0.7
			If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
		End If
	End Sub
	
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		' Each handler repeats the same guarded calculation, so a change to the formula or format
		' must be made in all seven copies.
		If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
	End Sub
	
	Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
		If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
	End Sub
	
	Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
		If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text) Then Text4.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) * CDbl(Text3.Text) / (3960 * efficiency), "0.0000000000000")
	End Sub
End Class

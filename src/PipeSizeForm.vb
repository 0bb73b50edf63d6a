''' <summary>
''' Works out a per-pipe load from the numbers in the text boxes and shows a pipe size chosen from a
''' fixed table. Text3 gets Text1 times Text2 times 1.35, and Text5 gets Text3 divided by 45. The
''' per-pipe figure is Text3 divided by Text4, times Text6, and its range picks the size text put in
''' Text7. Every handler repeats the same steps, so the boxes update while the user types in any
''' input. Text4 and Text6 handlers reuse whatever Text3 already holds and do not recompute it.
''' </summary>
Friend Class PipeSizeForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the last per-pipe figure, but each handler sets it before reading it, so no value
    ''' carries over between events.
    ''' </summary>
    Dim perPipe As Double
	
	''' <summary>
	''' Text1 and Text2 feed Text3, so this handler does both stages, writing Text3 first so the
	''' sizing below reads the new value.
	''' </summary>
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If IsNumeric(Me.Text1.Text) And IsNumeric(Me.Text2.Text) Then
			' Text boxes are converted to numbers implicitly, and the product is written back as
			' text, for example 10 and 8 give 108.
			Me.Text3.Text = Me.Text1.Text * Me.Text2.Text * 1.35
			Me.Text5.Text = Me.Text3.Text / 45
		End If
		' Text5 is not used here, so only Text3, Text4 and Text6 decide the size.
		If IsNumeric(Me.Text3.Text) And IsNumeric(Me.Text6.Text) And IsNumeric(Me.Text4.Text) Then
			' With Text3 at 108, Text4 at 2 and Text6 at 3, this gives 108 / 2 * 3 = 162. A zero
			' in Text4 gives infinity or NaN, which fails every test below and leaves Text7 as it
			' was.
			perPipe = (Me.Text3.Text) / (Me.Text4.Text) * (Me.Text6.Text)
			' A value above 1045 matches no branch and leaves Text7 unchanged.
			If perPipe <= 59 Then
				Me.Text7.Text = "1/2"
			ElseIf perPipe <= 123 And perPipe > 59 Then 
				Me.Text7.Text = "3/4"
			ElseIf perPipe <= 177 And perPipe > 123 Then 
				Me.Text7.Text = "1"
			ElseIf perPipe <= 363 And perPipe > 177 Then 
				Me.Text7.Text = "11/4"
			ElseIf perPipe <= 545 And perPipe > 363 Then 
				Me.Text7.Text = "11/2"
			ElseIf perPipe <= 1045 And perPipe > 545 Then 
				Me.Text7.Text = "2"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Runs the same steps as the Text1 text handler, so one keystroke computes the same result
	''' twice.
	''' </summary>
	Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
		If IsNumeric(Me.Text1.Text) And IsNumeric(Me.Text2.Text) Then
			Me.Text3.Text = Me.Text1.Text * Me.Text2.Text * 1.35
			Me.Text5.Text = Me.Text3.Text / 45
		End If
		If IsNumeric(Me.Text3.Text) And IsNumeric(Me.Text6.Text) And IsNumeric(Me.Text4.Text) Then
			perPipe = (Me.Text3.Text) / (Me.Text4.Text) * (Me.Text6.Text)
			If perPipe <= 59 Then
				Me.Text7.Text = "1/2"
			ElseIf perPipe <= 123 And perPipe > 59 Then 
				Me.Text7.Text = "3/4"
			ElseIf perPipe <= 177 And perPipe > 123 Then 
				Me.Text7.Text = "1"
			ElseIf perPipe <= 363 And perPipe > 177 Then 
				Me.Text7.Text = "11/4"
			ElseIf perPipe <= 545 And perPipe > 363 Then 
				Me.Text7.Text = "11/2"
			ElseIf perPipe <= 1045 And perPipe > 545 Then 
				Me.Text7.Text = "2"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Text2 has only this text handler, with no key handler.
	''' </summary>
	Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
		If IsNumeric(Me.Text2.Text) And IsNumeric(Me.Text1.Text) Then
			Me.Text3.Text = Me.Text1.Text * Me.Text2.Text * 1.35
			' The raw quotient is shown, so 108 / 45 gives 2.4.
			Me.Text5.Text = Me.Text3.Text / 45
		End If
		If IsNumeric(Me.Text3.Text) And IsNumeric(Me.Text6.Text) And IsNumeric(Me.Text4.Text) Then
			perPipe = (Me.Text3.Text) / (Me.Text4.Text) * (Me.Text6.Text)
			If perPipe <= 59 Then
				Me.Text7.Text = "1/2"
			ElseIf perPipe <= 123 And perPipe > 59 Then 
				Me.Text7.Text = "3/4"
			ElseIf perPipe <= 177 And perPipe > 123 Then 
				Me.Text7.Text = "1"
			ElseIf perPipe <= 363 And perPipe > 177 Then 
				Me.Text7.Text = "11/4"
			ElseIf perPipe <= 545 And perPipe > 363 Then 
				Me.Text7.Text = "11/2"
			ElseIf perPipe <= 1045 And perPipe > 545 Then 
				Me.Text7.Text = "2"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Text4 changes only the divisor, so only the sizing stage runs, using the current Text3.
	''' </summary>
	Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
		If IsNumeric(Me.Text3.Text) And IsNumeric(Me.Text6.Text) And IsNumeric(Me.Text4.Text) Then
			perPipe = (Me.Text3.Text) / (Me.Text4.Text) * (Me.Text6.Text)
			If perPipe <= 59 Then
				Me.Text7.Text = "1/2"
			ElseIf perPipe <= 123 And perPipe > 59 Then 
				Me.Text7.Text = "3/4"
			ElseIf perPipe <= 177 And perPipe > 123 Then 
				Me.Text7.Text = "1"
			ElseIf perPipe <= 363 And perPipe > 177 Then 
				Me.Text7.Text = "11/4"
			ElseIf perPipe <= 545 And perPipe > 363 Then 
				Me.Text7.Text = "11/2"
			ElseIf perPipe <= 1045 And perPipe > 545 Then 
				Me.Text7.Text = "2"
			End If
		End If
	End Sub
	
	Private Sub Text4_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text4.KeyUp
		If IsNumeric(Me.Text3.Text) And IsNumeric(Me.Text6.Text) And IsNumeric(Me.Text4.Text) Then
			perPipe = (Me.Text3.Text) / (Me.Text4.Text) * (Me.Text6.Text)
			If perPipe <= 59 Then
				Me.Text7.Text = "1/2"
			ElseIf perPipe <= 123 And perPipe > 59 Then 
				Me.Text7.Text = "3/4"
			ElseIf perPipe <= 177 And perPipe > 123 Then 
				Me.Text7.Text = "1"
			ElseIf perPipe <= 363 And perPipe > 177 Then 
				Me.Text7.Text = "11/4"
			ElseIf perPipe <= 545 And perPipe > 363 Then 
				Me.Text7.Text = "11/2"
			ElseIf perPipe <= 1045 And perPipe > 545 Then 
				Me.Text7.Text = "2"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Text6 scales the result, so with Text6 changed from 3 to 4 the earlier example gives 216 and
	''' size "11/4".
	''' </summary>
	Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
		If IsNumeric(Me.Text3.Text) And IsNumeric(Me.Text6.Text) And IsNumeric(Me.Text4.Text) Then
			perPipe = (Me.Text3.Text) / (Me.Text4.Text) * (Me.Text6.Text)
			If perPipe <= 59 Then
				Me.Text7.Text = "1/2"
			ElseIf perPipe <= 123 And perPipe > 59 Then 
				Me.Text7.Text = "3/4"
			ElseIf perPipe <= 177 And perPipe > 123 Then 
				Me.Text7.Text = "1"
			ElseIf perPipe <= 363 And perPipe > 177 Then 
				Me.Text7.Text = "11/4"
			ElseIf perPipe <= 545 And perPipe > 363 Then 
				Me.Text7.Text = "11/2"
			ElseIf perPipe <= 1045 And perPipe > 545 Then 
				Me.Text7.Text = "2"
			End If
		End If
	End Sub
End Class

Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class SizeChartForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Text8, Text10 and Text11 are written only by the Text6 handler below in the code shown, and
	''' every branch sets all three, so each run fully replaces the previous row.
	''' </summary>
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	''' <summary>
	''' Text6 is also written by CalculateSetOne and CalculateSetTwo, so a recalculation that
	''' changes that total reruns this lookup for whichever set was calculated last.
	''' </summary>
	Public WithEvents Text8 As System.Windows.Forms.TextBox

	''' <summary>
	''' Runs on every edit of Text6, including each keystroke, and rewrites all three outputs. It
	''' handles only Text6, so its own writes to Text8, Text10 and Text11 do not re-enter it.
	''' </summary>
	Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
		' Val turns empty or non-numeric text into 0, so such input, and anything at or below 6
		' including negatives, takes this first row. Later rows read the text through Val too, so
		' a trailing unit or letter is ignored.
		If Val(Text6.Text) <= 6 Then
			' The first row stores "5" as a literal string, while later rows assign integers. Both
			' end up as the same kind of text in the box.
			Text8.Text = "5"
			Text10.Text = "3 / 4"
			Text11.Text = "3 / 4"
		ElseIf Val(Text6.Text) > 6 And Val(Text6.Text) <= 12 Then 
			' The integer rating is converted to text on assignment under Option Strict Off.
			Text8.Text = 8
			Text10.Text = "3 / 4"
			Text11.Text = "3 / 4"
		ElseIf Val(Text6.Text) > 12 And Val(Text6.Text) <= 18 Then 
			' Rows are tested top down, so each lower bound repeats the previous upper bound.
			' Every band is (low, high]: 12 stays in the row above, and 12.5 lands here.
			Text8.Text = 13
			Text10.Text = "1"
			Text11.Text = "1"
		ElseIf Val(Text6.Text) > 18 And Val(Text6.Text) <= 24 Then 
			Text8.Text = 17
			Text10.Text = "1"
			Text11.Text = "11/4"
		ElseIf Val(Text6.Text) > 24 And Val(Text6.Text) <= 30 Then 
			Text8.Text = 20
			Text10.Text = "1"
			Text11.Text = "1-1/4"
		ElseIf Val(Text6.Text) > 30 And Val(Text6.Text) <= 36 Then 
			Text8.Text = 23
			Text10.Text = "11/4"
			Text11.Text = "11/4"
		ElseIf Val(Text6.Text) > 36 And Val(Text6.Text) <= 42 Then 
			Text8.Text = 25
			Text10.Text = "11/4"
			Text11.Text = "11/4"
		ElseIf Val(Text6.Text) > 42 And Val(Text6.Text) <= 48 Then 
			' Here Text10 moves to a 1-1/4 size and Text11 to 1-1/2. Rows spell the same sizes
			' both with and without a hyphen, so code reading these boxes cannot rely on one form.
			Text8.Text = 28
			Text10.Text = "1-1/4"
			Text11.Text = "1-1/2"
		ElseIf Val(Text6.Text) > 48 And Val(Text6.Text) <= 54 Then 
			Text8.Text = 30
			Text10.Text = "11/4"
			Text11.Text = "11/2"
		ElseIf Val(Text6.Text) > 54 And Val(Text6.Text) <= 60 Then 
			Text8.Text = 32
			Text10.Text = "1-1/4"
			Text11.Text = "1-1/2"
		ElseIf Val(Text6.Text) > 60 And Val(Text6.Text) <= 66 Then 
			Text8.Text = 35
			Text10.Text = "11/2"
			Text11.Text = "11/2"
		ElseIf Val(Text6.Text) > 66 And Val(Text6.Text) <= 72 Then 
			Text8.Text = 37
			Text10.Text = "11/2"
			Text11.Text = "11/2"
		ElseIf Val(Text6.Text) > 72 And Val(Text6.Text) <= 78 Then 
			Text8.Text = 38
			Text10.Text = "11/2"
			Text11.Text = "11/2"
		ElseIf Val(Text6.Text) > 78 And Val(Text6.Text) <= 84 Then 
			' Text8 never decreases from row to row, so a larger total never shows a smaller
			' rating.
			Text8.Text = 40
			Text10.Text = "11/2"
			Text11.Text = "11/2"
		ElseIf Val(Text6.Text) > 84 And Val(Text6.Text) <= 90 Then 
			Text8.Text = 41
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 90 And Val(Text6.Text) <= 96 Then 
			Text8.Text = 43
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 96 And Val(Text6.Text) <= 102 Then 
			' A total of 100 falls through to this row and shows 44, "11/2" and "2".
			Text8.Text = 44
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 102 And Val(Text6.Text) <= 108 Then 
			Text8.Text = 46
			Text10.Text = "1-1/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 108 And Val(Text6.Text) <= 114 Then 
			Text8.Text = 47
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 114 And Val(Text6.Text) <= 120 Then 
			Text8.Text = 48
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 120 And Val(Text6.Text) <= 126 Then 
			Text8.Text = 50
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 126 And Val(Text6.Text) <= 132 Then 
			Text8.Text = 51
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 132 And Val(Text6.Text) <= 138 Then 
			Text8.Text = 52
			Text10.Text = "11/2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 138 And Val(Text6.Text) <= 144 Then 
			' Once the total is above 138, both size boxes read "2" until the bands reach 300.
			Text8.Text = 53
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 144 And Val(Text6.Text) <= 150 Then 
			Text8.Text = 55
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 150 And Val(Text6.Text) <= 156 Then 
			Text8.Text = 56
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 156 And Val(Text6.Text) <= 162 Then 
			Text8.Text = 57
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 162 And Val(Text6.Text) <= 168 Then 
			Text8.Text = 58
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 168 And Val(Text6.Text) <= 174 Then 
			' Through this stretch the sizes repeat, and rows differ only in Text8, which rises by
			' 1 or 2 per step.
			Text8.Text = 60
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 174 And Val(Text6.Text) <= 180 Then 
			Text8.Text = 61
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 180 And Val(Text6.Text) <= 186 Then 
			Text8.Text = 63
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 186 And Val(Text6.Text) <= 192 Then 
			Text8.Text = 64
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 192 And Val(Text6.Text) <= 198 Then 
			Text8.Text = 65
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 198 And Val(Text6.Text) <= 204 Then 
			Text8.Text = 66
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 204 And Val(Text6.Text) <= 210 Then 
			Text8.Text = 67
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 210 And Val(Text6.Text) <= 216 Then 
			Text8.Text = 68
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 216 And Val(Text6.Text) <= 300 Then 
			' Above 216 the 6-wide steps end, and the bands widen to 84 and then 300 each, so 217
			' and 300 both give 85.
			Text8.Text = 85
			Text10.Text = "2"
			Text11.Text = "2"
		ElseIf Val(Text6.Text) > 300 And Val(Text6.Text) <= 600 Then 
			Text8.Text = 144
			Text10.Text = "2-1/2"
			Text11.Text = "2-1/2"
		ElseIf Val(Text6.Text) > 600 And Val(Text6.Text) <= 900 Then 
			Text8.Text = 194
			Text10.Text = "2-1/2"
			Text11.Text = "2-1/2"
		ElseIf Val(Text6.Text) > 900 And Val(Text6.Text) <= 1200 Then 
			' A total of 1000 lands here with 234 and a 3 size in both boxes.
			Text8.Text = 234
			Text10.Text = "3"
			Text11.Text = "3"
		ElseIf Val(Text6.Text) > 1200 And Val(Text6.Text) <= 1500 Then 
			Text8.Text = 270
			Text10.Text = "3"
			Text11.Text = "3"
		Else
			' Above 1500 every box gets the number 0, shown as "0", in place of a rating and
			' sizes.
			Text8.Text = 0
			Text10.Text = 0
			Text11.Text = 0
		End If
	End Sub
End Class

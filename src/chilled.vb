' Fills a combo box with the whole numbers 1 to 1700 when the form loads, then maps the number it
' shows into one of twelve bands and writes a fixed fractional size to Text1 and a decimal figure
' to Text2. Three handlers run the same band table, one for typing, one for a list pick and one
' for a key release. They share no state but the controls, and each works from Combo1.Text alone,
' so a change that fires several of them leaves the same pair of values.
Option Strict Off
Option Explicit On
Friend Class chilled
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' IsNumeric keeps text such as "abc" or an empty box from reaching the comparisons, which
	''' leaves both text boxes as they were.
	''' </summary>
	Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
		
		If IsNumeric(Combo1.Text) Then
			' A value in no band, such as 0 or 1701, leaves both boxes showing the last size
			' found.
			If Combo1.Text >= 1 And Combo1.Text <= 2 Then
				Text1.Text = "1/2"
				Text2.Text = "12.7"
			ElseIf Combo1.Text > 2 And Combo1.Text <= 4 Then 
				Text1.Text = "3/4"
				Text2.Text = "19"
			ElseIf Combo1.Text > 4 And Combo1.Text <= 7.5 Then 
				Text1.Text = "1"
				Text2.Text = "25.4"
			ElseIf Combo1.Text > 7.5 And Combo1.Text <= 16 Then 
				Text1.Text = "1-1/4"
				Text2.Text = "31.8"
			ElseIf Combo1.Text > 16 And Combo1.Text <= 24 Then 
				Text1.Text = "1-1/2"
				Text2.Text = "38.1"
			ElseIf Combo1.Text > 24 And Combo1.Text <= 48 Then 
				Text1.Text = "2"
				Text2.Text = "50.8"
			ElseIf Combo1.Text > 48 And Combo1.Text <= 77 Then 
				Text1.Text = "2-1/2"
				Text2.Text = "63.5"
			ElseIf Combo1.Text > 77 And Combo1.Text <= 140 Then 
				Text1.Text = "3"
				Text2.Text = "76.2"
			ElseIf Combo1.Text > 140 And Combo1.Text <= 280 Then 
				Text1.Text = "4"
				Text2.Text = "101.6"
			ElseIf Combo1.Text > 280 And Combo1.Text <= 500 Then 
				Text1.Text = "5"
				Text2.Text = "127"
			ElseIf Combo1.Text > 500 And Combo1.Text <= 800 Then 
				Text1.Text = "6"
				Text2.Text = "152.4"
			ElseIf Combo1.Text > 800 And Combo1.Text <= 1700 Then 
				Text1.Text = "8"
				Text2.Text = "203.2"
			End If
		End If
		
	End Sub
	''' <summary>
	''' Uses the same band table as TextChanged, so a change to any band must be made in all three
	''' handlers to keep them agreeing.
	''' </summary>
	Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		
		If IsNumeric(Combo1.Text) Then
			If Combo1.Text >= 1 And Combo1.Text <= 2 Then
				Text1.Text = "1/2"
				Text2.Text = "12.7"
			ElseIf Combo1.Text > 2 And Combo1.Text <= 4 Then 
				Text1.Text = "3/4"
				Text2.Text = "19"
			ElseIf Combo1.Text > 4 And Combo1.Text <= 7.5 Then 
				Text1.Text = "1"
				Text2.Text = "25.4"
			ElseIf Combo1.Text > 7.5 And Combo1.Text <= 16 Then 
				Text1.Text = "1-1/4"
				Text2.Text = "31.8"
			ElseIf Combo1.Text > 16 And Combo1.Text <= 24 Then 
				Text1.Text = "1-1/2"
				Text2.Text = "38.1"
			ElseIf Combo1.Text > 24 And Combo1.Text <= 48 Then 
				Text1.Text = "2"
				Text2.Text = "50.8"
			ElseIf Combo1.Text > 48 And Combo1.Text <= 77 Then 
				Text1.Text = "2-1/2"
				Text2.Text = "63.5"
			ElseIf Combo1.Text > 77 And Combo1.Text <= 140 Then 
				Text1.Text = "3"
				Text2.Text = "76.2"
			ElseIf Combo1.Text > 140 And Combo1.Text <= 280 Then 
				Text1.Text = "4"
				Text2.Text = "101.6"
			ElseIf Combo1.Text > 280 And Combo1.Text <= 500 Then 
				Text1.Text = "5"
				Text2.Text = "127"
			ElseIf Combo1.Text > 500 And Combo1.Text <= 800 Then 
				Text1.Text = "6"
				Text2.Text = "152.4"
			ElseIf Combo1.Text > 800 And Combo1.Text <= 1700 Then 
				Text1.Text = "8"
				Text2.Text = "203.2"
			End If
		End If
		
	End Sub
	''' <summary>
	''' Runs the lookup again after each key release, and since the result depends only on the
	''' current text, running it after TextChanged gives the same values.
	''' </summary>
	Private Sub Combo1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Combo1.KeyUp
		If IsNumeric(Combo1.Text) Then
			If Combo1.Text >= 1 And Combo1.Text <= 2 Then
				Text1.Text = "1/2"
				Text2.Text = "12.7"
			ElseIf Combo1.Text > 2 And Combo1.Text <= 4 Then 
				Text1.Text = "3/4"
				Text2.Text = "19"
			ElseIf Combo1.Text > 4 And Combo1.Text <= 7.5 Then 
				Text1.Text = "1"
				Text2.Text = "25.4"
			ElseIf Combo1.Text > 7.5 And Combo1.Text <= 16 Then 
				Text1.Text = "1-1/4"
				Text2.Text = "31.8"
			ElseIf Combo1.Text > 16 And Combo1.Text <= 24 Then 
				Text1.Text = "1-1/2"
				Text2.Text = "38.1"
			ElseIf Combo1.Text > 24 And Combo1.Text <= 48 Then 
				Text1.Text = "2"
				Text2.Text = "50.8"
			ElseIf Combo1.Text > 48 And Combo1.Text <= 77 Then 
				Text1.Text = "2-1/2"
				Text2.Text = "63.5"
			ElseIf Combo1.Text > 77 And Combo1.Text <= 140 Then 
				Text1.Text = "3"
				Text2.Text = "76.2"
			ElseIf Combo1.Text > 140 And Combo1.Text <= 280 Then 
				Text1.Text = "4"
				Text2.Text = "101.6"
			ElseIf Combo1.Text > 280 And Combo1.Text <= 500 Then 
				Text1.Text = "5"
				Text2.Text = "127"
			ElseIf Combo1.Text > 500 And Combo1.Text <= 800 Then 
				Text1.Text = "6"
				Text2.Text = "152.4"
			ElseIf Combo1.Text > 800 And Combo1.Text <= 1700 Then 
				Text1.Text = "8"
				Text2.Text = "203.2"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Adds the entries as the strings "1" to "1700" in ascending order, and the handlers convert
	''' them back to numbers when comparing.
	''' </summary>
	Private Sub chilled_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim s1 As Short
		s1 = 1
		
		' 1700 is well below the Short maximum of 32767, so the counter cannot overflow.
		For s1 = 1 To 1700
			Combo1.Items.Add(CStr(s1))
		Next 
		
	End Sub
End Class

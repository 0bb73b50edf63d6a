' Turns typed counts into computed totals for several building types, all held in the form's
' controls with no other shared state. Picking a type in the building combo box shows the matching
' one of twelve frames. Most frames pair one input box with one output box that is refreshed on
' each key release by multiplying by a fixed factor. The shopping and prison frames combine
' several inputs and option buttons, so their handlers all call SHOPING or PRISON, which re-read
' every input and rewrite the output.
Option Strict Off
Option Explicit On
Friend Class WaterTankForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Called only for its side effects; it never sets a return value. Option1 picks area mode and
	''' any other state picks car mode. Each call re-applies that mode's visibility, so the mode can
	''' be switched at any time.
	''' </summary>
	Function SHOPING() As Object
		Dim carCount, staffCount As Object
		' Area mode relabels Label28, shows only the area box Text19, and converts it into Text20.
		' For example, 100 gives 107.63. If Text19 is not numeric, Text20 keeps its previous
		' value.
		If Option1.Checked = True Then
			Label28.Text = "المساحة"
			Label32.Visible = False
			Label29.Visible = True
			Text22.Visible = False
			Text21.Visible = False
			Text19.Visible = True
			If IsNumeric(Text19.Text) = True Then
				Text20.Text = CStr(CDbl(Text19.Text) * 1.0763)
			End If
		Else
			' Car mode shows the car and staff boxes and always rewrites Text20.
			Label28.Text = "عدد العربيات"
			Label32.Visible = True
			Text22.Visible = True
			Text21.Visible = True
			Text19.Visible = False
			Label29.Visible = False
			' A box that is empty or not numeric leaves its variable as Nothing, which late-bound
			' arithmetic treats as zero.
			If IsNumeric(Text21.Text) = True Then
				carCount = CDbl(Text21.Text)
			End If
			If IsNumeric(Text22.Text) = True Then
				staffCount = CDbl(Text22.Text)
			End If
			' For example, 4 cars and 10 staff give 4*1.25*6 + 10*20 = 30 + 200 = 230.
			Text20.Text = CStr(carCount * 1.25 * 6 + staffCount * 20)
		End If
	End Function
	''' <summary>
	''' Recomputes Text25 from the officer count, the prisoner count, Check1 and the Option3/Option4
	''' pair. Non-numeric inputs stay Nothing and count as zero.
	''' </summary>
	Function PRISON() As Object
		Dim rate As Short
		Dim officers, prisoners As Object
		' Checked and indeterminate both use 25.
		If Check1.CheckState = CheckState.Unchecked Then
			rate = 20
		Else
			rate = 25
		End If
		If IsNumeric(Text23.Text) = True Then
			officers = CDbl(Text23.Text)
		End If
		If IsNumeric(Text24.Text) = True Then
			prisoners = CDbl(Text24.Text)
		End If
		' For example, 5 officers and 100 prisoners with Check1 unchecked give 5*20 + 100*80 =
		' 8100 under Option3 and 5*20 + 100*10 = 1100 otherwise.
		If Option3.Checked = True Then
			Text25.Text = CStr(officers * rate + prisoners * 80)
		Else
			Text25.Text = CStr(officers * rate + prisoners * 10)
		End If
	End Function
	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
		PRISON()
	End Sub
	
	Private Sub building_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles building.SelectedIndexChanged
		' Matching is on the exact text of the selection. Each branch shows one frame and hides
		' the other eleven. Text that matches no branch leaves the frames as they were.
		If building.Text = "مكتب" Then
			Frame1.Visible = True
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "سكني" Then 
			Frame1.Visible = False
			Frame2.Visible = True
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "فندق" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = True
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "المستشفى" Then  
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = True
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "الجامعة" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = True
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "المدينة الجامعية" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = True
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "المعامل" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = True
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "المطبخ" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = True
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "الجمانزيوم" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = True
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "مركز تجاري" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = True
			Frame11.Visible = False
			Frame12.Visible = False
			
		ElseIf building.Text = "السجون" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = True
			Frame12.Visible = False
			
		ElseIf building.Text = "المسجد" Then 
			Frame1.Visible = False
			Frame2.Visible = False
			Frame3.Visible = False
			Frame4.Visible = False
			Frame5.Visible = False
			Frame6.Visible = False
			Frame7.Visible = False
			Frame8.Visible = False
			Frame9.Visible = False
			Frame10.Visible = False
			Frame11.Visible = False
			Frame12.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Shows Frame1 without hiding the others, so it can end up visible next to another frame.
	''' </summary>
	Private Sub Label27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label27.Click
		Frame1.Visible = True
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires on the button being cleared as well as the one being set. This
		' guard makes only the newly checked button trigger a recompute. Checked is read
		' late-bound, which Option Strict Off allows.
		If eventSender.Checked Then
			Call SHOPING()
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Call SHOPING()
		End If
	End Sub
	
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If eventSender.Checked Then
			Call PRISON()
		End If
	End Sub
	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
		If eventSender.Checked Then
			Call PRISON()
		End If
	End Sub
	
	''' <summary>
	''' Val reads the leading numeric part of the text, so "12abc" gives 12 and an empty box gives
	''' 0. The Double result is converted to text implicitly. Because these handlers run on KeyUp, a
	''' change made without the keyboard does not refresh the output.
	''' </summary>
	Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
		Text2.Text = Val(Text1.Text) * 20
	End Sub
	
	Private Sub Text11_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text11.KeyUp
		Text12.Text = Val(Text11.Text) * 81
	End Sub
	
	Private Sub Text13_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text13.KeyUp
		Text14.Text = Val(Text13.Text) * 10
	End Sub
	
	Private Sub Text15_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text15.KeyUp
		' Text16 depends on both Text15 and Text28, so the same formula also runs from Text28's
		' handler. For example, 3 and 4 give 3*2*4 = 24.
		Text16.Text = Val(Text15.Text) * 2 * Val(Text28.Text)
	End Sub
	
	
	Private Sub Text17_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text17.KeyUp
		Text18.Text = Val(Text17.Text) * 160
	End Sub
	
	Private Sub Text19_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text19.KeyUp
		Call SHOPING()
	End Sub
	
	
	Private Sub Text21_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text21.KeyUp
		Call SHOPING()
	End Sub
	
	''' <summary>
	''' Unlike the other inputs, the staff box recomputes on TextChanged, so any change to its text
	''' refreshes Text20.
	''' </summary>
	Private Sub Text22_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text22.TextChanged
		Call SHOPING()
	End Sub
	
	Private Sub Text23_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text23.KeyUp
		Call PRISON()
	End Sub
	
	Private Sub Text24_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text24.KeyUp
		Call PRISON()
	End Sub
	
	Private Sub Text26_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text26.KeyUp
		Text27.Text = Val(Text26.Text) * 80
	End Sub
	
	
	Private Sub Text28_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text28.KeyUp
		' Duplicates the Text15 formula so that editing either factor keeps Text16 current.
		Text16.Text = Val(Text15.Text) * 2 * Val(Text28.Text)
	End Sub
	
	Private Sub Text5_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text5.KeyUp
		' Uses a fractional factor, so for example 2 gives 455.
		Text6.Text = Val(Text5.Text) * 227.5
	End Sub
	
	Private Sub Text7_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text7.KeyUp
		Text8.Text = Val(Text7.Text) * 250
	End Sub
	
	Private Sub Text3_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text3.KeyUp
		Text4.Text = Val(Text3.Text) * 175
	End Sub
	
	Private Sub Text9_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text9.KeyUp
		Text10.Text = Val(Text9.Text) * 25
	End Sub
End Class

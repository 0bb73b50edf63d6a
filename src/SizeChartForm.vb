' Wires twenty-one combo boxes on the form to two recalculation routines and limits what can be
' typed into them. Combo1 through Combo10 feed CalculateSetOne, and Combo11 through Combo21 feed
' CalculateSetTwo. Each box calls its routine on both TextChanged and SelectedIndexChanged, so
' typed text and list picks both trigger a recalculation. Every box also has the same KeyPress
' filter, which lets only the digits 0 to 9 through and swallows every other keystroke. No handler
' keeps state between calls, and the Handles clauses need each combo box to be a WithEvents field
' of the form.
Option Strict Off
Option Explicit On
Partial Friend Class SizeChartForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Typing into Combo1 changes its text, so the first set is recomputed on each keystroke that
	''' passes the KeyPress filter below.
	''' </summary>
	Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
		Call CalculateSetOne()
	End Sub
	
	''' <summary>
	''' Choosing an item from the list changes the value just as typing does, so it triggers the
	''' same recalculation; both entry paths lead to CalculateSetOne.
	''' </summary>
	Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	''' <summary>
	''' Keeps the box digit-only. For example, '7' has code 55, which lies in 48 to 57 and passes
	''' unchanged. 'a' has code 97, which is above 57, so it is discarded.
	''' </summary>
	Private Sub Combo1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo1.KeyPress
		' Asc returns an Integer, and Option Strict Off lets it be stored in this Short without an
		' explicit conversion.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The range 48 to 57 covers exactly the characters '0' through '9'. Control keys such as
		' Backspace (8) and Enter (13) fall below 48 and are rejected by the same test.
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		' A rejected key is written back as Chr(0), while an accepted digit is written back
		' unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Setting Handled tells the control the key was consumed, so the rejected character is
		' never inserted into the text.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo10 is the last box routed to CalculateSetOne, and the second set starts at Combo11.
	''' </summary>
	Private Sub Combo10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo10.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo10_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo10.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	''' <summary>
	''' This is the same digit-only filter as Combo1's. None of the twenty-one KeyPress handlers
	''' share code, so any change to the allowed characters must be repeated in each one.
	''' </summary>
	Private Sub Combo10_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo10.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' From Combo11 onward, changes go to CalculateSetTwo instead. Editing these boxes therefore
	''' never calls the first set's routine from here.
	''' </summary>
	Private Sub Combo11_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo11.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo11_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo11.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	''' <summary>
	''' A decimal point (code 46) and a minus sign (code 45) are both below 48 and are rejected, so
	''' only non-negative whole numbers can be typed into these boxes.
	''' </summary>
	Private Sub Combo11_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo11.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo12 belongs to the second set, so its typed edits recalculate CalculateSetTwo.
	''' </summary>
	Private Sub Combo12_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo12.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo12_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo12.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	''' <summary>
	''' A space (code 32) is also rejected, so a typed value cannot contain gaps between digits.
	''' </summary>
	Private Sub Combo12_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo12.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo13 routes to CalculateSetTwo on every text change, including each single digit typed.
	''' </summary>
	Private Sub Combo13_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo13.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo13_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo13.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo13_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo13.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo14 also triggers the second-set recalculation, both from typing and from a list pick.
	''' </summary>
	Private Sub Combo14_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo14.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo14_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo14.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo14_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo14.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo15's text edits feed CalculateSetTwo, like the rest of Combo11 to Combo21.
	''' </summary>
	Private Sub Combo15_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo15.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo15_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo15.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo15_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo15.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo16 is another second-set input, recalculated whenever its text changes.
	''' </summary>
	Private Sub Combo16_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo16.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo16_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo16.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo16_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo16.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo17 feeds CalculateSetTwo whenever its text changes.
	''' </summary>
	Private Sub Combo17_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo17.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo17_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo17.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo17_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo17.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo18's text edits call CalculateSetTwo.
	''' </summary>
	Private Sub Combo18_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo18.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo18_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo18.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo18_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo18.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo19 is a second-set input, recalculated through CalculateSetTwo.
	''' </summary>
	Private Sub Combo19_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo19.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo19_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo19.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo19_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo19.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The handlers are ordered by name as text, so Combo2 sits between Combo19 and Combo20. It
	''' still belongs to the first set and calls CalculateSetOne.
	''' </summary>
	Private Sub Combo2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.TextChanged
		Call CalculateSetOne()
	End Sub
	
	''' <summary>
	''' A list pick in Combo2 recalculates the first set, matching the other boxes of Combo1 to
	''' Combo10.
	''' </summary>
	Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo20 returns to the second set and calls CalculateSetTwo.
	''' </summary>
	Private Sub Combo20_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo20.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo20_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo20.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo20_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo20.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo21 is the last box of the second set; moving a box between sets means changing both of
	''' its change handlers.
	''' </summary>
	Private Sub Combo21_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo21.TextChanged
		Call CalculateSetTwo()
	End Sub
	
	Private Sub Combo21_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo21.SelectedIndexChanged
		Call CalculateSetTwo()
	End Sub
	
	''' <summary>
	''' This is the same filter again. Lowering the boundary check would let control keys like
	''' Backspace reach this box.
	''' </summary>
	Private Sub Combo21_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo21.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo3 belongs to the first set and calls CalculateSetOne on text change.
	''' </summary>
	Private Sub Combo3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo4's edits recalculate the first set.
	''' </summary>
	Private Sub Combo4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo5 feeds CalculateSetOne whenever its text changes.
	''' </summary>
	Private Sub Combo5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo5.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo5.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo6 is a first-set input.
	''' </summary>
	Private Sub Combo6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo7's edits recalculate the first set.
	''' </summary>
	Private Sub Combo7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo7.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo7_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo7.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo7.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo8 feeds CalculateSetOne whenever its text changes.
	''' </summary>
	Private Sub Combo8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo8.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo8_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo8.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo8.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Combo9 is the last first-set handler in this ordering, though Combo10 also belongs to that
	''' set.
	''' </summary>
	Private Sub Combo9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo9.TextChanged
		Call CalculateSetOne()
	End Sub
	
	Private Sub Combo9_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo9.SelectedIndexChanged
		Call CalculateSetOne()
	End Sub
	
	''' <summary>
	''' A digit keystroke passes through unchanged. After the box accepts it, its TextChanged
	''' handler runs the recalculation.
	''' </summary>
	Private Sub Combo9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo9.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii < 48 Or KeyAscii > 57 Then 
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class

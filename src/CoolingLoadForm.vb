' Keeps several result boxes on the form in step with their input boxes. Each input has a
' TextChanged handler. Every handler in a group first checks that all of that group's inputs are
' numeric, then writes their product into the group's result box. If any input is not numeric, the
' result box keeps whatever it showed before. The groups share nothing but the controls
' themselves, and one group switches between a three-factor and a two-factor product depending on
' which of two option buttons is checked. Option Strict Off is what lets the handlers multiply a
' Double by raw Text strings and read Checked from an Object sender.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class CoolingLoadForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The handlers below read the controls that InitializeComponent sets up, so that call has to
	''' stay in the constructor before the form is used.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

    ''' <summary>
    ''' Any change to one of the three multiplier boxes recomputes the same product, so editing them
    ''' in any order ends with the same result. For example, "2", "3" and "4.5" give 2*3*4.5 = 27,
    ''' shown as "27". An empty box fails IsNumeric, so nothing is written until all three are
    ''' filled.
    ''' </summary>
    Private Sub MultiplierOne_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MultiplierOne.TextChanged
        If (IsNumeric(MultiplierOne.Text) And IsNumeric(MultiplierTwo.Text) And IsNumeric(MultiplierThree.Text)) Then
            ' Only the first operand is converted explicitly. The other Text values are turned
            ' into Double implicitly under Option Strict Off, and the Double product is turned
            ' back into a string on assignment.
            MultiplierProduct.Text = CType(MultiplierOne.Text, Double) * MultiplierTwo.Text * MultiplierThree.Text
        End If

    End Sub

    ''' <summary>
    ''' Five-factor equipment product. This body is repeated verbatim in the handlers for factors B
    ''' to E, so any change to the formula or the check must be made in all five.
    ''' </summary>
    Private Sub EquipmentFactorA_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EquipmentFactorA.TextChanged
        If IsNumeric(EquipmentFactorA.Text) And IsNumeric(EquipmentFactorB.Text) And IsNumeric(EquipmentFactorC.Text) And IsNumeric(EquipmentFactorD.Text) And _
        IsNumeric(EquipmentFactorE.Text) Then
            EquipmentResult.Text = CType(EquipmentFactorA.Text, Double) * EquipmentFactorB.Text * EquipmentFactorC.Text * EquipmentFactorD.Text * EquipmentFactorE.Text
        End If


    End Sub

    ''' <summary>
    ''' Same check and product as the EquipmentFactorA handler.
    ''' </summary>
    Private Sub EquipmentFactorB_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EquipmentFactorB.TextChanged
        If IsNumeric(EquipmentFactorA.Text) And IsNumeric(EquipmentFactorB.Text) And IsNumeric(EquipmentFactorC.Text) And IsNumeric(EquipmentFactorD.Text) And _
        IsNumeric(EquipmentFactorE.Text) Then
            EquipmentResult.Text = CType(EquipmentFactorA.Text, Double) * EquipmentFactorB.Text * EquipmentFactorC.Text * EquipmentFactorD.Text * EquipmentFactorE.Text
        End If

    End Sub

    ''' <summary>
    ''' Same check and product as the EquipmentFactorA handler.
    ''' </summary>
    Private Sub EquipmentFactorC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EquipmentFactorC.TextChanged
        If IsNumeric(EquipmentFactorA.Text) And IsNumeric(EquipmentFactorB.Text) And IsNumeric(EquipmentFactorC.Text) And IsNumeric(EquipmentFactorD.Text) And _
        IsNumeric(EquipmentFactorE.Text) Then
            EquipmentResult.Text = CType(EquipmentFactorA.Text, Double) * EquipmentFactorB.Text * EquipmentFactorC.Text * EquipmentFactorD.Text * EquipmentFactorE.Text
        End If

    End Sub

    ''' <summary>
    ''' Same check and product as the EquipmentFactorA handler.
    ''' </summary>
    Private Sub EquipmentFactorD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EquipmentFactorD.TextChanged
        If IsNumeric(EquipmentFactorA.Text) And IsNumeric(EquipmentFactorB.Text) And IsNumeric(EquipmentFactorC.Text) And IsNumeric(EquipmentFactorD.Text) And _
        IsNumeric(EquipmentFactorE.Text) Then
            EquipmentResult.Text = CType(EquipmentFactorA.Text, Double) * EquipmentFactorB.Text * EquipmentFactorC.Text * EquipmentFactorD.Text * EquipmentFactorE.Text
        End If

    End Sub

    ''' <summary>
    ''' Same check and product as the EquipmentFactorA handler, completing the set of five triggers
    ''' for EquipmentResult.
    ''' </summary>
    Private Sub EquipmentFactorE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EquipmentFactorE.TextChanged
        If IsNumeric(EquipmentFactorA.Text) And IsNumeric(EquipmentFactorB.Text) And IsNumeric(EquipmentFactorC.Text) And IsNumeric(EquipmentFactorD.Text) And _
        IsNumeric(EquipmentFactorE.Text) Then
            EquipmentResult.Text = CType(EquipmentFactorA.Text, Double) * EquipmentFactorB.Text * EquipmentFactorC.Text * EquipmentFactorD.Text * EquipmentFactorE.Text
        End If

    End Sub

    ''' <summary>
    ''' Same product as the MultiplierOne handler.
    ''' </summary>
    Private Sub MultiplierTwo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MultiplierTwo.TextChanged
        If (IsNumeric(MultiplierOne.Text) And IsNumeric(MultiplierTwo.Text) And IsNumeric(MultiplierThree.Text)) Then
            MultiplierProduct.Text = CType(MultiplierOne.Text, Double) * MultiplierTwo.Text * MultiplierThree.Text
        End If

    End Sub

    ''' <summary>
    ''' Same product as the MultiplierOne handler.
    ''' </summary>
    Private Sub MultiplierThree_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MultiplierThree.TextChanged
        If (IsNumeric(MultiplierOne.Text) And IsNumeric(MultiplierTwo.Text) And IsNumeric(MultiplierThree.Text)) Then
            MultiplierProduct.Text = CType(MultiplierOne.Text, Double) * MultiplierTwo.Text * MultiplierThree.Text
        End If

    End Sub

    ''' <summary>
    ''' Four-factor load product. B is listed first here, which does not change the result: 1.2, 2,
    ''' 3 and 0.5 give 3.6 whichever order they are multiplied in.
    ''' </summary>
    Private Sub LoadFactorA_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadFactorA.TextChanged
        If IsNumeric(LoadFactorB.Text) And IsNumeric(LoadFactorA.Text) And IsNumeric(LoadFactorC.Text) And IsNumeric(LoadFactorD.Text) Then
            LoadResult.Text = CType(LoadFactorB.Text, Double) * LoadFactorA.Text * LoadFactorC.Text * LoadFactorD.Text
        End If

    End Sub

    ''' <summary>
    ''' Identical to the LoadFactorA handler, so every one of the four inputs refreshes LoadResult.
    ''' </summary>
    Private Sub LoadFactorB_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadFactorB.TextChanged
        If IsNumeric(LoadFactorB.Text) And IsNumeric(LoadFactorA.Text) And IsNumeric(LoadFactorC.Text) And IsNumeric(LoadFactorD.Text) Then
            LoadResult.Text = CType(LoadFactorB.Text, Double) * LoadFactorA.Text * LoadFactorC.Text * LoadFactorD.Text
        End If

    End Sub

    ''' <summary>
    ''' Identical to the LoadFactorA handler.
    ''' </summary>
    Private Sub LoadFactorC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadFactorC.TextChanged
        If IsNumeric(LoadFactorB.Text) And IsNumeric(LoadFactorA.Text) And IsNumeric(LoadFactorC.Text) And IsNumeric(LoadFactorD.Text) Then
            LoadResult.Text = CType(LoadFactorB.Text, Double) * LoadFactorA.Text * LoadFactorC.Text * LoadFactorD.Text
        End If

    End Sub

    ''' <summary>
    ''' Identical to the LoadFactorA handler.
    ''' </summary>
    Private Sub LoadFactorD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadFactorD.TextChanged
        If IsNumeric(LoadFactorB.Text) And IsNumeric(LoadFactorA.Text) And IsNumeric(LoadFactorC.Text) And IsNumeric(LoadFactorD.Text) Then
            LoadResult.Text = CType(LoadFactorB.Text, Double) * LoadFactorA.Text * LoadFactorC.Text * LoadFactorD.Text
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the button that becomes checked and the one that becomes
    ''' unchecked. The guard makes only the newly checked button act.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        Dim valid As Boolean
        ' Checked is read through late binding on the Object sender. The valid variable is then
        ' reused for the numeric check below.
        valid = eventSender.Checked
        If valid = True Then
            Label26.Text = "معدل الحرارة المحسوسة  "
            Label23.Visible = True
            Text3.Visible = True
            ' Switching mode changes the formula without changing any text, so the product is
            ' recomputed here rather than waiting for a TextChanged event. For example, with 5, 4
            ' and 2 entered, Text4 becomes 40.
            valid = IsNumeric(Text1.Text) And IsNumeric(Text2.Text) And IsNumeric(Text3.Text)
            If valid = True Then Text4.Text = CType(Text1.Text, Double) * Text2.Text * Text3.Text
        End If

    End Sub

    ''' <summary>
    ''' Two-factor mode: Text3 and its label are hidden. Text3 keeps its text, but that value is
    ''' ignored in this mode.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        Dim valid As Boolean
        valid = eventSender.Checked
        If valid = True Then
            Label26.Text = "معدل الحرارة الكامنة  "
            Label23.Visible = False
            Text3.Visible = False
            valid = IsNumeric(Text1.Text) And IsNumeric(Text2.Text)
            ' With 5 and 4 entered, Text4 becomes 20 here, even if Text3 still holds 2.
            If valid = True Then Text4.Text = CType(Text1.Text, Double) * Text2.Text
        End If

    End Sub

    ''' <summary>
    ''' Uses three factors only when Option1 is checked and Text3 is numeric. Otherwise it uses
    ''' Text1*Text2, so with Option1 checked, 5 and 4 entered and Text3 empty, Text4 shows 20.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            If Option1.Checked And IsNumeric(Text3.Text) Then
                Text4.Text = CType(Text1.Text, Double) * Text2.Text * Text3.Text
            Else
                Text4.Text = CType(Text1.Text, Double) * Text2.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same branch as the Text1 handler, so the result does not depend on which box was edited
    ''' last.
    ''' </summary>
    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            If Option1.Checked And IsNumeric(Text3.Text) Then
                Text4.Text = CType(Text1.Text, Double) * Text2.Text * Text3.Text
            Else
                Text4.Text = CType(Text1.Text, Double) * Text2.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same branch as the Text1 handler. Clearing Text3 while Option1 is checked drops to the
    ''' two-factor product instead of leaving the old value.
    ''' </summary>
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            If Option1.Checked And IsNumeric(Text3.Text) Then
                Text4.Text = CType(Text1.Text, Double) * Text2.Text * Text3.Text
            Else
                Text4.Text = CType(Text1.Text, Double) * Text2.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' Three-factor product of Text5, Text6 and Text7 into Text8. The same body is repeated in the
    ''' Text6 and Text7 handlers.
    ''' </summary>
    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        If IsNumeric(Text5.Text) And IsNumeric(Text6.Text) And IsNumeric(Text7.Text) Then
            Text8.Text = CType(Text5.Text, Double) * Text6.Text * Text7.Text
        End If

    End Sub

    ''' <summary>
    ''' Same product as the Text5 handler.
    ''' </summary>
    Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        If IsNumeric(Text5.Text) And IsNumeric(Text6.Text) And IsNumeric(Text7.Text) Then
            Text8.Text = CType(Text5.Text, Double) * Text6.Text * Text7.Text
        End If

    End Sub

    ''' <summary>
    ''' Same product as the Text5 handler, the last of the three triggers for Text8.
    ''' </summary>
    Private Sub Text7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.TextChanged
        If IsNumeric(Text5.Text) And IsNumeric(Text6.Text) And IsNumeric(Text7.Text) Then
            Text8.Text = CType(Text5.Text, Double) * Text6.Text * Text7.Text
        End If

    End Sub
End Class

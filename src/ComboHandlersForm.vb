Partial Class ComboHandlersForm
	Inherits System.Windows.Forms.Form
    Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
        ShowGauge()
    End Sub

    ''' <summary>
    ''' Choosing an item from the list also changes its text, so ShowGauge may run twice for one
    ''' pick: once from here and once from TextChanged.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ShowGauge()
    End Sub
    Private Sub Combo1_Scroll()
        ShowGauge()
    End Sub
    Private Sub Combo2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.TextChanged
        ShowGauge()
    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
        ShowGauge()
    End Sub

    ''' <summary>
    ''' Writes the galvanised sheet gauge for the larger side of the duct (inches) into Text1. It
    ''' reads only the two boxes, so running twice for one pick gives the same result. While either
    ''' box is not numeric, Text1 keeps its previous value.
    ''' </summary>
    Private Sub ShowGauge()
        If IsNumeric(Combo1.Text) And IsNumeric(Combo2.Text) Then
            Select Case Math.Max(CDbl(Combo1.Text), CDbl(Combo2.Text))
                Case Is <= 12
                    Text1.Text = "26"
                Case Is <= 30
                    Text1.Text = "24"
                Case Is <= 54
                    Text1.Text = "22"
                Case Is <= 84
                    Text1.Text = "20"
                Case Else
                    Text1.Text = "18"
            End Select
        End If
    End Sub
End Class

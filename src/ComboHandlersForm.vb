Partial Class ComboHandlersForm
	Inherits System.Windows.Forms.Form
    Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
        dd()
    End Sub

    ''' <summary>
    ''' Choosing an item from the list also changes its text, so dd may run twice for one pick: once
    ''' from here and once from TextChanged.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        dd()
    End Sub
    Private Sub Combo1_Scroll()
        dd()
    End Sub
    Private Sub Combo2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.TextChanged
        dd()
    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
        dd()
    End Sub
End Class

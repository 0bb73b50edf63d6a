Friend Class FSPLIT

	''' <summary>
	''' The box whose KeyUp is writing COMBO1. COMBO1's TextChanged and SelectedIndexChanged leave
	''' that box as it is being typed.
	''' </summary>
	Dim typedBox As Object

	Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMBO1.TextChanged


	    ' Text2 is tons, Text3 horsepower and Text1 kilowatts; 24000 BTU gives 2, 3 and about 7.
	    ' Empty or non-numeric text leaves the three boxes as they are.
	    If IsNumeric(COMBO1.Text) Then
	        If typedBox IsNot Text2 Then Text2.Text = COMBO1.Text / 12000
	        If typedBox IsNot Text3 Then Text3.Text = COMBO1.Text / 8000
	        If typedBox IsNot Text1 Then Text1.Text = COMBO1.Text / 3428.57
	    End If

	End Sub

	Private Sub COMBO1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMBO1.SelectedIndexChanged

		If typedBox IsNot Text2 Then Text2.Text = COMBO1.Text / 12000
        If typedBox IsNot Text3 Then Text3.Text = COMBO1.Text / 8000
        If typedBox IsNot Text1 Then Text1.Text = COMBO1.Text / 3428.57

	End Sub

	Private Sub FSPLIT_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
		
		COMBO1.Items.Add("12000")
        COMBO1.Items.Add("18000")
        COMBO1.Items.Add("24000")
        COMBO1.Items.Add("27000")
        COMBO1.Items.Add("36000")
        COMBO1.Items.Add("40000")
        COMBO1.Items.Add("45000")
	End Sub

	Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
        If IsNumeric(Text1.Text) Then
            Text3.Text = Text1.Text/2.3446
            Text2.Text = Text1.Text*.2844
            ' Setting COMBO1.Text raises TextChanged, which recomputes the other two boxes from
            ' BTU and leaves Text1 as typed.
            typedBox = Text1
            COMBO1.Text = Text1.Text*3428.57
            typedBox = Nothing
        End If


    End Sub

    Private Sub Text2_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text2.KeyUp
        If IsNumeric(Text2.Text) Then
            ' This raises TextChanged first, so the next two lines overwrite its Text3 and Text1
            ' values.
            typedBox = Text2
            COMBO1.Text = Text2.Text*12000
            typedBox = Nothing
            Text3.Text = Text2.Text*1.5
            Text1.Text = Text2.Text*3.5169
        End If


    End Sub

    Private Sub Text3_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text3.KeyUp
        If IsNumeric(Text3.Text) Then
            typedBox = Text3
            COMBO1.Text = Text3.Text*8000
            typedBox = Nothing
            Text2.Text = Text3.Text/1.5
            Text1.Text = Text3.Text*2.3446
        End If
    End Sub
End Class

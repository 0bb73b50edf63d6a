Option Strict Off
Option Explicit On
''' <summary>
''' Horizontal drain size from the drainage fixture units it carries. Text2 shows the size in
''' inches.
''' </summary>
Friend Class plumming
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        Dim units As Double
        ' Non-numeric text leaves Text2 as it was.
        If IsNumeric(Text1.Text) Then
            units = CDbl(Text1.Text)
            ' Each limit is the most fixture units that size may carry, and the first match wins,
            ' so 12 gives 2-1/2 and 13 gives 3. The table ends at 1400 units: more matches no
            ' branch and leaves Text2 showing the last size found.
            If units <= 1 Then
                Text2.Text = "1-1/4"
            ElseIf units <= 3 Then
                Text2.Text = "1-1/2"
            ElseIf units <= 6 Then
                Text2.Text = "2"
            ElseIf units <= 12 Then
                Text2.Text = "2-1/2"
            ElseIf units <= 20 Then
                Text2.Text = "3"
            ElseIf units <= 160 Then
                Text2.Text = "4"
            ElseIf units <= 360 Then
                Text2.Text = "5"
            ElseIf units <= 620 Then
                Text2.Text = "6"
            ElseIf units <= 1400 Then
                Text2.Text = "8"
            End If
        End If
    End Sub
End Class

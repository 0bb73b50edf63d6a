Option Strict Off
Option Explicit On
''' <summary>
''' Sprinkler pipe size from the number of sprinklers it feeds, by the light-hazard steel pipe
''' schedule. Text2 shows the size in inches.
''' </summary>
Friend Class FIRE
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        Dim heads As Double
        ' Non-numeric text leaves Text2 as it was.
        If IsNumeric(Text1.Text) Then
            heads = CDbl(Text1.Text)
            ' Each limit is the most sprinklers that size may feed, and the first match wins, so
            ' 3 gives 1-1/4 and 4 gives 1-1/2. Above 100 every count gets 4.
            If heads <= 2 Then
                Text2.Text = "1"
            ElseIf heads <= 3 Then
                Text2.Text = "1-1/4"
            ElseIf heads <= 5 Then
                Text2.Text = "1-1/2"
            ElseIf heads <= 10 Then
                Text2.Text = "2"
            ElseIf heads <= 30 Then
                Text2.Text = "2-1/2"
            ElseIf heads <= 60 Then
                Text2.Text = "3"
            ElseIf heads <= 100 Then
                Text2.Text = "3-1/2"
            Else
                Text2.Text = "4"
            End If
        End If
    End Sub
End Class

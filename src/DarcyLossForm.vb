' Recalculates head losses as the user types: a key released in the velocity, diameter or friction
' box refreshes the friction loss in Text1, and a key in the velocity box also refreshes the
' entrance and exit losses in Text2 and Text3. Each handler reads the current text of all the
' boxes. A result changes only when every input it needs is numeric; otherwise it keeps its last
' value. With Option Strict Off, the box strings convert to numbers inside the arithmetic.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class DarcyLossForm
	Inherits System.Windows.Forms.Form
    Private Sub DiameterBox_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles DiameterBox.KeyUp
        If VB.IsNumeric(VelocityBox.Text) And VB.IsNumeric(DiameterBox.Text) And VB.IsNumeric(FrictionBox.Text) Then
            ' Here 19.62 is 2g with g = 9.81. For f 0.005, v 2 and D 0.1, this gives
            ' 4*0.005*4/1.962 = 0.0407747197.
            Text1.Text = VB6.Format(4 * FrictionBox.Text * VelocityBox.Text ^ 2 / (19.62 * DiameterBox.Text), "0.0000000000")
        End If
    End Sub
    Private Sub FrictionBox_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles FrictionBox.KeyUp
        If VB.IsNumeric(VelocityBox.Text) And VB.IsNumeric(DiameterBox.Text) And VB.IsNumeric(FrictionBox.Text) Then
            Text1.Text = VB6.Format(4 * FrictionBox.Text * VelocityBox.Text ^ 2 / (19.62 * DiameterBox.Text), "0.0000000000")
        End If
    End Sub
    Private Sub VelocityBox_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles VelocityBox.KeyUp
        If VB.IsNumeric(VelocityBox.Text) And VB.IsNumeric(DiameterBox.Text) And VB.IsNumeric(FrictionBox.Text) Then
            Text1.Text = VB6.Format(4 * FrictionBox.Text * VelocityBox.Text ^ 2 / (19.62 * DiameterBox.Text), "0.0000000000")
        End If
        ' Entry and exit losses depend only on velocity, so only this box updates them. For
        ' example, v 2 gives 0.1019367992 at the entrance and 0.2038735984 at the exit.
        If VB.IsNumeric(VelocityBox.Text) Then
            Text2.Text = VB6.Format(0.5 * VelocityBox.Text ^ 2 / 19.62, "0.0000000000")
            Text3.Text = VB6.Format(1 * VelocityBox.Text ^ 2 / 19.62, "0.0000000000")
        End If
    End Sub
    ''' <summary>
    ''' Nothing runs here, so text entered without a key press, such as a mouse paste, leaves the
    ''' results unchanged.
    ''' </summary>
    Private Sub VelocityBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VelocityBox.TextChanged
    End Sub
End Class

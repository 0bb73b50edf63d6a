Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Smallest conduit for a number of equal cables at 40 % fill, recomputed whenever an input
''' changes.
''' </summary>
Friend Class fcor_Cable
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' The cables' area n d^2 may fill 40 % of the conduit's D^2, so D = d sqr(n / 0.4): four
        ' cables of 10 mm need 31.62 mm. Until both boxes are numeric, Text3 keeps its last result.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(CDbl(Text1.Text) * Math.Sqrt(CDbl(Text2.Text) / 0.4), "0.00")
        End If
    End Sub
End Class

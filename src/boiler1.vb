Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Boiler output in kW = water flow (L/s) * 4.186 * temperature rise (C); 4.186 is the specific
''' heat of water in kJ/(kg C), one litre taken as one kilogram.
''' </summary>
Friend Class boiler1
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' While either input is not numeric, Text3 keeps its last result. For example, 2 L/s and
        ' a 20 C rise give 167.44 kW.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(CDbl(Text1.Text) * 4.186 * CDbl(Text2.Text), "0.##")
        End If
    End Sub
End Class

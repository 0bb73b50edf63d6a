Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Gas use in m3/h = appliance input (kW) * 3.6 / calorific value (MJ/m3); 1 kW is 3.6 MJ/h.
''' </summary>
Friend Class gas1
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' While either input is not numeric, Text3 keeps its last result. Three decimals, as
        ' flows are small: 30 kW and 38 MJ/m3 give 2.842 m3/h.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(CDbl(Text1.Text) * 3.6 / CDbl(Text2.Text), "0.###")
        End If
    End Sub
End Class

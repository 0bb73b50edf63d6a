Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Round duct diameter for an airflow at a chosen velocity, recomputed whenever an input changes.
''' </summary>
Friend Class fdia
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' The area in square feet is CFM / velocity; the diameter in inches is 12 x sqr(4 A / pi),
        ' so 1000 CFM at 800 ft/min gives 15.14 in. Until both boxes are numeric, Text3 keeps its
        ' last result.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(12 * Math.Sqrt(4 * CDbl(Text1.Text) / (Math.PI * CDbl(Text2.Text))), "0.00")
        End If
    End Sub
End Class

Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Sensible heat carried by an airflow, recomputed whenever an input changes.
''' </summary>
Friend Class SHH11
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' Qs = 1.08 x CFM x temperature difference in F, so 1000 CFM and 20 F give 21600 BTU/h.
        ' Until both boxes are numeric, Text3 keeps its last result.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(1.08 * CDbl(Text1.Text) * CDbl(Text2.Text), "0")
        End If
    End Sub
End Class

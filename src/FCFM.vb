Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Fan airflow from room volume and air changes per hour, recomputed whenever an input changes.
''' </summary>
Friend Class FCFM
    Inherits System.Windows.Forms.Form
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged
        ' CFM = volume x changes per hour / 60, so 12000 cubic feet at 6 changes give 1200 CFM.
        ' Until both boxes are numeric, Text3 keeps its last result.
        If IsNumeric(Text1.Text) And IsNumeric(Text2.Text) Then
            Text3.Text = VB6.Format(CDbl(Text1.Text) * CDbl(Text2.Text) / 60, "0")
        End If
    End Sub
End Class

' Closes the form when a click lands on the form background or on any of its four labels, so its
' whole visible surface works as a dismiss target.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class shahd
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Label clicks never raise the form's own Click event, so each label needs its own handler
	''' below.
	''' </summary>
	Private Sub shahd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label2.Click
        Me.Close()
    End Sub

    Private Sub Label3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.Click
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label4.Click
        Me.Close()
    End Sub
End Class

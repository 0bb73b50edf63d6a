Option Strict Off
Option Explicit On
''' <summary>
''' About window: the program's title and version, as the build file gives them to the assembly.
''' </summary>
Friend Class iam
    Inherits System.Windows.Forms.Form
    Private Sub iam_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        Label2.Text = "الإصدار " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Close()
    End Sub
End Class

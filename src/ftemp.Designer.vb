<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ftemp
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(8, 16)
		Me.Text1.Size = New System.Drawing.Size(230, 20)
		Me.Text1.Name = "Text1"
		Me.Text1.TabIndex = 0
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(8, 48)
		Me.Text2.Size = New System.Drawing.Size(230, 20)
		Me.Text2.Name = "Text2"
		Me.Text2.TabIndex = 1
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(8, 80)
		Me.Text3.Size = New System.Drawing.Size(230, 20)
		Me.Text3.Name = "Text3"
		Me.Text3.TabIndex = 2
		'
		'Label1
		'
		Me.Label1.Text = "درجة مئوية"
		Me.Label1.Location = New System.Drawing.Point(245, 19)
		Me.Label1.Size = New System.Drawing.Size(110, 17)
		Me.Label1.Name = "Label1"
		Me.Label1.TabIndex = 3
		'
		'Label2
		'
		Me.Label2.Text = "فهرنهايت"
		Me.Label2.Location = New System.Drawing.Point(245, 51)
		Me.Label2.Size = New System.Drawing.Size(110, 17)
		Me.Label2.Name = "Label2"
		Me.Label2.TabIndex = 4
		'
		'Label3
		'
		Me.Label3.Text = "كلفن"
		Me.Label3.Location = New System.Drawing.Point(245, 83)
		Me.Label3.Size = New System.Drawing.Size(110, 17)
		Me.Label3.Name = "Label3"
		Me.Label3.TabIndex = 5
		'
		'ftemp
		'
		Me.Text = "درجة الحرارة"
		Me.ClientSize = New System.Drawing.Size(365, 116)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Name = "ftemp"
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class

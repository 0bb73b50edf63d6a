<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class dates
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
	Public WithEvents DTPicker1 As System.Windows.Forms.DateTimePicker
	Public WithEvents DTPicker2 As System.Windows.Forms.DateTimePicker
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.DTPicker1 = New System.Windows.Forms.DateTimePicker
		Me.DTPicker2 = New System.Windows.Forms.DateTimePicker
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'DTPicker1
		'
		Me.DTPicker1.Location = New System.Drawing.Point(8, 16)
		Me.DTPicker1.Size = New System.Drawing.Size(230, 20)
		Me.DTPicker1.Name = "DTPicker1"
		Me.DTPicker1.TabIndex = 0
		'
		'DTPicker2
		'
		Me.DTPicker2.Location = New System.Drawing.Point(8, 48)
		Me.DTPicker2.Size = New System.Drawing.Size(230, 20)
		Me.DTPicker2.Name = "DTPicker2"
		Me.DTPicker2.TabIndex = 1
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(8, 80)
		Me.Text1.Size = New System.Drawing.Size(230, 20)
		Me.Text1.Name = "Text1"
		Me.Text1.TabIndex = 2
		'
		'Label1
		'
		Me.Label1.Text = "من تاريخ"
		Me.Label1.Location = New System.Drawing.Point(245, 19)
		Me.Label1.Size = New System.Drawing.Size(110, 17)
		Me.Label1.Name = "Label1"
		Me.Label1.TabIndex = 3
		'
		'Label2
		'
		Me.Label2.Text = "إلى تاريخ"
		Me.Label2.Location = New System.Drawing.Point(245, 51)
		Me.Label2.Size = New System.Drawing.Size(110, 17)
		Me.Label2.Name = "Label2"
		Me.Label2.TabIndex = 4
		'
		'Label3
		'
		Me.Label3.Text = "عدد الأيام"
		Me.Label3.Location = New System.Drawing.Point(245, 83)
		Me.Label3.Size = New System.Drawing.Size(110, 17)
		Me.Label3.Name = "Label3"
		Me.Label3.TabIndex = 5
		'
		'dates
		'
		Me.Text = "بين تاريخين"
		Me.ClientSize = New System.Drawing.Size(365, 116)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Name = "dates"
		Me.Controls.Add(Me.DTPicker1)
		Me.Controls.Add(Me.DTPicker2)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class

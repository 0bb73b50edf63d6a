<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ComboHandlersForm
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
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me.Combo2 = New System.Windows.Forms.ComboBox
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "سمك صاج الدكت"
		Me.ClientSize = New System.Drawing.Size(260, 92)
		Me.MaximizeBox = False
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Name = "ComboHandlersForm"
		Me.Combo1.Items.AddRange(New Object() {"6", "8", "10", "12", "14", "16", "18", "20", "22", "24", "26", "28", "30", "32", "34", "36", "38", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68", "70", "72", "74", "76", "78", "80", "82", "84", "86", "88", "90", "92", "94", "96"})
		Me.Combo1.Location = New System.Drawing.Point(8, 8)
		Me.Combo1.Size = New System.Drawing.Size(80, 21)
		Me.Combo1.TabIndex = 0
		Me.Combo1.Name = "Combo1"
		Me.Combo2.Items.AddRange(New Object() {"6", "8", "10", "12", "14", "16", "18", "20", "22", "24", "26", "28", "30", "32", "34", "36", "38", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68", "70", "72", "74", "76", "78", "80", "82", "84", "86", "88", "90", "92", "94", "96"})
		Me.Combo2.Location = New System.Drawing.Point(8, 36)
		Me.Combo2.Size = New System.Drawing.Size(80, 21)
		Me.Combo2.TabIndex = 1
		Me.Combo2.Name = "Combo2"
		Me.Text1.Location = New System.Drawing.Point(8, 64)
		Me.Text1.Size = New System.Drawing.Size(80, 20)
		Me.Text1.TabIndex = 2
		Me.Text1.ReadOnly = True
		Me.Text1.Name = "Text1"
		Me.Label1.Text = "عرض الدكت (بوصة)"
		Me.Label1.Location = New System.Drawing.Point(96, 11)
		Me.Label1.Size = New System.Drawing.Size(156, 17)
		Me.Label1.Name = "Label1"
		Me.Label2.Text = "ارتفاع الدكت (بوصة)"
		Me.Label2.Location = New System.Drawing.Point(96, 39)
		Me.Label2.Size = New System.Drawing.Size(156, 17)
		Me.Label2.Name = "Label2"
		Me.Label3.Text = "سمك الصاج المجلفن (جيج)"
		Me.Label3.Location = New System.Drawing.Point(96, 67)
		Me.Label3.Size = New System.Drawing.Size(156, 17)
		Me.Label3.Name = "Label3"
		Me.Controls.Add(Combo1)
		Me.Controls.Add(Combo2)
		Me.Controls.Add(Text1)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label3)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class

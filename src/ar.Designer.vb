<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ar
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
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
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
		'Text4
		'
		Me.Text4.Location = New System.Drawing.Point(8, 112)
		Me.Text4.Size = New System.Drawing.Size(230, 20)
		Me.Text4.Name = "Text4"
		Me.Text4.TabIndex = 3
		'
		'Text5
		'
		Me.Text5.Location = New System.Drawing.Point(8, 144)
		Me.Text5.Size = New System.Drawing.Size(230, 20)
		Me.Text5.Name = "Text5"
		Me.Text5.TabIndex = 4
		'
		'Text6
		'
		Me.Text6.Location = New System.Drawing.Point(8, 176)
		Me.Text6.Size = New System.Drawing.Size(230, 20)
		Me.Text6.Name = "Text6"
		Me.Text6.TabIndex = 5
		'
		'Text7
		'
		Me.Text7.Location = New System.Drawing.Point(8, 208)
		Me.Text7.Size = New System.Drawing.Size(230, 20)
		Me.Text7.Name = "Text7"
		Me.Text7.TabIndex = 6
		'
		'Text8
		'
		Me.Text8.Location = New System.Drawing.Point(8, 240)
		Me.Text8.Size = New System.Drawing.Size(230, 20)
		Me.Text8.Name = "Text8"
		Me.Text8.TabIndex = 7
		'
		'Label1
		'
		Me.Label1.Text = "طول المستطيل"
		Me.Label1.Location = New System.Drawing.Point(245, 19)
		Me.Label1.Size = New System.Drawing.Size(110, 17)
		Me.Label1.Name = "Label1"
		Me.Label1.TabIndex = 8
		'
		'Label2
		'
		Me.Label2.Text = "عرض المستطيل"
		Me.Label2.Location = New System.Drawing.Point(245, 51)
		Me.Label2.Size = New System.Drawing.Size(110, 17)
		Me.Label2.Name = "Label2"
		Me.Label2.TabIndex = 9
		'
		'Label3
		'
		Me.Label3.Text = "مساحة المستطيل"
		Me.Label3.Location = New System.Drawing.Point(245, 83)
		Me.Label3.Size = New System.Drawing.Size(110, 17)
		Me.Label3.Name = "Label3"
		Me.Label3.TabIndex = 10
		'
		'Label4
		'
		Me.Label4.Text = "قطر الدائرة"
		Me.Label4.Location = New System.Drawing.Point(245, 115)
		Me.Label4.Size = New System.Drawing.Size(110, 17)
		Me.Label4.Name = "Label4"
		Me.Label4.TabIndex = 11
		'
		'Label5
		'
		Me.Label5.Text = "مساحة الدائرة"
		Me.Label5.Location = New System.Drawing.Point(245, 147)
		Me.Label5.Size = New System.Drawing.Size(110, 17)
		Me.Label5.Name = "Label5"
		Me.Label5.TabIndex = 12
		'
		'Label6
		'
		Me.Label6.Text = "قاعدة المثلث"
		Me.Label6.Location = New System.Drawing.Point(245, 179)
		Me.Label6.Size = New System.Drawing.Size(110, 17)
		Me.Label6.Name = "Label6"
		Me.Label6.TabIndex = 13
		'
		'Label7
		'
		Me.Label7.Text = "ارتفاع المثلث"
		Me.Label7.Location = New System.Drawing.Point(245, 211)
		Me.Label7.Size = New System.Drawing.Size(110, 17)
		Me.Label7.Name = "Label7"
		Me.Label7.TabIndex = 14
		'
		'Label8
		'
		Me.Label8.Text = "مساحة المثلث"
		Me.Label8.Location = New System.Drawing.Point(245, 243)
		Me.Label8.Size = New System.Drawing.Size(110, 17)
		Me.Label8.Name = "Label8"
		Me.Label8.TabIndex = 15
		'
		'ar
		'
		Me.Text = "مساحات الأشكال"
		Me.ClientSize = New System.Drawing.Size(365, 276)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Name = "ar"
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Text8)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label8)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class

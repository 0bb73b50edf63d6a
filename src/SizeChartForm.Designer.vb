<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SizeChartForm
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		' Each combo starts at "0" before its handlers are hooked: every handler reads its whole
		' group as numbers, so an empty combo would make it throw.
		Me.Combo1 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo2 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo3 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo4 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo5 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo6 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo7 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo8 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo9 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo10 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo11 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo12 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo13 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo14 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo15 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo16 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo17 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo18 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo19 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo20 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Combo21 = New System.Windows.Forms.ComboBox With {.Text = "0"}
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text9 = New System.Windows.Forms.TextBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "وحدات التغذية بالمياه"
		Me.ClientSize = New System.Drawing.Size(600, 232)
		Me.MaximizeBox = False
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Name = "SizeChartForm"
		Me.Label1.Text = "المجموعة الأولى: عدد الأجهزة"
		Me.Label1.Location = New System.Drawing.Point(392, 8)
		Me.Label1.Size = New System.Drawing.Size(200, 17)
		Me.Label1.Name = "Label1"
		Me.Combo1.Location = New System.Drawing.Point(544, 28)
		Me.Combo1.Size = New System.Drawing.Size(48, 21)
		Me.Combo1.TabIndex = 0
		Me.Combo1.Name = "Combo1"
		Me.Combo2.Location = New System.Drawing.Point(492, 28)
		Me.Combo2.Size = New System.Drawing.Size(48, 21)
		Me.Combo2.TabIndex = 1
		Me.Combo2.Name = "Combo2"
		Me.Combo3.Location = New System.Drawing.Point(440, 28)
		Me.Combo3.Size = New System.Drawing.Size(48, 21)
		Me.Combo3.TabIndex = 2
		Me.Combo3.Name = "Combo3"
		Me.Combo4.Location = New System.Drawing.Point(388, 28)
		Me.Combo4.Size = New System.Drawing.Size(48, 21)
		Me.Combo4.TabIndex = 3
		Me.Combo4.Name = "Combo4"
		Me.Combo5.Location = New System.Drawing.Point(336, 28)
		Me.Combo5.Size = New System.Drawing.Size(48, 21)
		Me.Combo5.TabIndex = 4
		Me.Combo5.Name = "Combo5"
		Me.Combo6.Location = New System.Drawing.Point(284, 28)
		Me.Combo6.Size = New System.Drawing.Size(48, 21)
		Me.Combo6.TabIndex = 5
		Me.Combo6.Name = "Combo6"
		Me.Combo7.Location = New System.Drawing.Point(232, 28)
		Me.Combo7.Size = New System.Drawing.Size(48, 21)
		Me.Combo7.TabIndex = 6
		Me.Combo7.Name = "Combo7"
		Me.Combo8.Location = New System.Drawing.Point(180, 28)
		Me.Combo8.Size = New System.Drawing.Size(48, 21)
		Me.Combo8.TabIndex = 7
		Me.Combo8.Name = "Combo8"
		Me.Combo9.Location = New System.Drawing.Point(128, 28)
		Me.Combo9.Size = New System.Drawing.Size(48, 21)
		Me.Combo9.TabIndex = 8
		Me.Combo9.Name = "Combo9"
		Me.Combo10.Location = New System.Drawing.Point(76, 28)
		Me.Combo10.Size = New System.Drawing.Size(48, 21)
		Me.Combo10.TabIndex = 9
		Me.Combo10.Name = "Combo10"
		Me.Label2.Text = "المجموعة الثانية: عدد الأجهزة"
		Me.Label2.Location = New System.Drawing.Point(392, 60)
		Me.Label2.Size = New System.Drawing.Size(200, 17)
		Me.Label2.Name = "Label2"
		Me.Combo11.Location = New System.Drawing.Point(544, 80)
		Me.Combo11.Size = New System.Drawing.Size(48, 21)
		Me.Combo11.TabIndex = 10
		Me.Combo11.Name = "Combo11"
		Me.Combo12.Location = New System.Drawing.Point(492, 80)
		Me.Combo12.Size = New System.Drawing.Size(48, 21)
		Me.Combo12.TabIndex = 11
		Me.Combo12.Name = "Combo12"
		Me.Combo13.Location = New System.Drawing.Point(440, 80)
		Me.Combo13.Size = New System.Drawing.Size(48, 21)
		Me.Combo13.TabIndex = 12
		Me.Combo13.Name = "Combo13"
		Me.Combo14.Location = New System.Drawing.Point(388, 80)
		Me.Combo14.Size = New System.Drawing.Size(48, 21)
		Me.Combo14.TabIndex = 13
		Me.Combo14.Name = "Combo14"
		Me.Combo15.Location = New System.Drawing.Point(336, 80)
		Me.Combo15.Size = New System.Drawing.Size(48, 21)
		Me.Combo15.TabIndex = 14
		Me.Combo15.Name = "Combo15"
		Me.Combo16.Location = New System.Drawing.Point(284, 80)
		Me.Combo16.Size = New System.Drawing.Size(48, 21)
		Me.Combo16.TabIndex = 15
		Me.Combo16.Name = "Combo16"
		Me.Combo17.Location = New System.Drawing.Point(232, 80)
		Me.Combo17.Size = New System.Drawing.Size(48, 21)
		Me.Combo17.TabIndex = 16
		Me.Combo17.Name = "Combo17"
		Me.Combo18.Location = New System.Drawing.Point(180, 80)
		Me.Combo18.Size = New System.Drawing.Size(48, 21)
		Me.Combo18.TabIndex = 17
		Me.Combo18.Name = "Combo18"
		Me.Combo19.Location = New System.Drawing.Point(128, 80)
		Me.Combo19.Size = New System.Drawing.Size(48, 21)
		Me.Combo19.TabIndex = 18
		Me.Combo19.Name = "Combo19"
		Me.Combo20.Location = New System.Drawing.Point(76, 80)
		Me.Combo20.Size = New System.Drawing.Size(48, 21)
		Me.Combo20.TabIndex = 19
		Me.Combo20.Name = "Combo20"
		Me.Combo21.Location = New System.Drawing.Point(24, 80)
		Me.Combo21.Size = New System.Drawing.Size(48, 21)
		Me.Combo21.TabIndex = 20
		Me.Combo21.Name = "Combo21"
		Me.Text1.Location = New System.Drawing.Point(400, 120)
		Me.Text1.Size = New System.Drawing.Size(80, 20)
		Me.Text1.TabIndex = 21
		Me.Text1.Name = "Text1"
		Me.Label3.Text = "الحجم (جالون)"
		Me.Label3.Location = New System.Drawing.Point(484, 123)
		Me.Label3.Size = New System.Drawing.Size(108, 17)
		Me.Label3.Name = "Label3"
		Me.Text2.Location = New System.Drawing.Point(400, 146)
		Me.Text2.Size = New System.Drawing.Size(80, 20)
		Me.Text2.TabIndex = 22
		Me.Text2.Name = "Text2"
		Me.Label4.Text = "الحجم (لتر)"
		Me.Label4.Location = New System.Drawing.Point(484, 149)
		Me.Label4.Size = New System.Drawing.Size(108, 17)
		Me.Label4.Name = "Label4"
		Me.Text9.Location = New System.Drawing.Point(400, 172)
		Me.Text9.Size = New System.Drawing.Size(80, 20)
		Me.Text9.TabIndex = 23
		Me.Text9.Name = "Text9"
		Me.Label5.Text = "وحدات التغذية - الأعلى"
		Me.Label5.Location = New System.Drawing.Point(484, 175)
		Me.Label5.Size = New System.Drawing.Size(108, 17)
		Me.Label5.Name = "Label5"
		Me.Text5.Location = New System.Drawing.Point(204, 120)
		Me.Text5.Size = New System.Drawing.Size(80, 20)
		Me.Text5.TabIndex = 24
		Me.Text5.Name = "Text5"
		Me.Label6.Text = "وحدات التغذية 1"
		Me.Label6.Location = New System.Drawing.Point(288, 123)
		Me.Label6.Size = New System.Drawing.Size(108, 17)
		Me.Label6.Name = "Label6"
		Me.Text12.Location = New System.Drawing.Point(204, 146)
		Me.Text12.Size = New System.Drawing.Size(80, 20)
		Me.Text12.TabIndex = 25
		Me.Text12.Name = "Text12"
		Me.Label7.Text = "التصرف (جالون/دقيقة)"
		Me.Label7.Location = New System.Drawing.Point(288, 149)
		Me.Label7.Size = New System.Drawing.Size(108, 17)
		Me.Label7.Name = "Label7"
		Me.Text13.Location = New System.Drawing.Point(204, 172)
		Me.Text13.Size = New System.Drawing.Size(80, 20)
		Me.Text13.TabIndex = 26
		Me.Text13.Name = "Text13"
		Me.Label8.Text = "قطر الماسورة (بوصة)"
		Me.Label8.Location = New System.Drawing.Point(288, 175)
		Me.Label8.Size = New System.Drawing.Size(108, 17)
		Me.Label8.Name = "Label8"
		Me.Text14.Location = New System.Drawing.Point(204, 198)
		Me.Text14.Size = New System.Drawing.Size(80, 20)
		Me.Text14.TabIndex = 27
		Me.Text14.Name = "Text14"
		Me.Label9.Text = "القطر الأكبر (بوصة)"
		Me.Label9.Location = New System.Drawing.Point(288, 201)
		Me.Label9.Size = New System.Drawing.Size(108, 17)
		Me.Label9.Name = "Label9"
		Me.Text6.Location = New System.Drawing.Point(8, 120)
		Me.Text6.Size = New System.Drawing.Size(80, 20)
		Me.Text6.TabIndex = 28
		Me.Text6.Name = "Text6"
		Me.Label10.Text = "وحدات التغذية 2"
		Me.Label10.Location = New System.Drawing.Point(92, 123)
		Me.Label10.Size = New System.Drawing.Size(108, 17)
		Me.Label10.Name = "Label10"
		Me.Text8.Location = New System.Drawing.Point(8, 146)
		Me.Text8.Size = New System.Drawing.Size(80, 20)
		Me.Text8.TabIndex = 29
		Me.Text8.Name = "Text8"
		Me.Label11.Text = "التصرف (جالون/دقيقة)"
		Me.Label11.Location = New System.Drawing.Point(92, 149)
		Me.Label11.Size = New System.Drawing.Size(108, 17)
		Me.Label11.Name = "Label11"
		Me.Text10.Location = New System.Drawing.Point(8, 172)
		Me.Text10.Size = New System.Drawing.Size(80, 20)
		Me.Text10.TabIndex = 30
		Me.Text10.Name = "Text10"
		Me.Label12.Text = "قطر الماسورة (بوصة)"
		Me.Label12.Location = New System.Drawing.Point(92, 175)
		Me.Label12.Size = New System.Drawing.Size(108, 17)
		Me.Label12.Name = "Label12"
		Me.Text11.Location = New System.Drawing.Point(8, 198)
		Me.Text11.Size = New System.Drawing.Size(80, 20)
		Me.Text11.TabIndex = 31
		Me.Text11.Name = "Text11"
		Me.Label13.Text = "القطر الأكبر (بوصة)"
		Me.Label13.Location = New System.Drawing.Point(92, 201)
		Me.Label13.Size = New System.Drawing.Size(108, 17)
		Me.Label13.Name = "Label13"
		Me.Controls.Add(Combo1)
		Me.Controls.Add(Combo2)
		Me.Controls.Add(Combo3)
		Me.Controls.Add(Combo4)
		Me.Controls.Add(Combo5)
		Me.Controls.Add(Combo6)
		Me.Controls.Add(Combo7)
		Me.Controls.Add(Combo8)
		Me.Controls.Add(Combo9)
		Me.Controls.Add(Combo10)
		Me.Controls.Add(Combo11)
		Me.Controls.Add(Combo12)
		Me.Controls.Add(Combo13)
		Me.Controls.Add(Combo14)
		Me.Controls.Add(Combo15)
		Me.Controls.Add(Combo16)
		Me.Controls.Add(Combo17)
		Me.Controls.Add(Combo18)
		Me.Controls.Add(Combo19)
		Me.Controls.Add(Combo20)
		Me.Controls.Add(Combo21)
		Me.Controls.Add(Text1)
		Me.Controls.Add(Text2)
		Me.Controls.Add(Text5)
		Me.Controls.Add(Text6)
		Me.Controls.Add(Text9)
		Me.Controls.Add(Text12)
		Me.Controls.Add(Text13)
		Me.Controls.Add(Text14)
		Me.Controls.Add(Text8)
		Me.Controls.Add(Text10)
		Me.Controls.Add(Text11)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label5)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label8)
		Me.Controls.Add(Label9)
		Me.Controls.Add(Label10)
		Me.Controls.Add(Label11)
		Me.Controls.Add(Label12)
		Me.Controls.Add(Label13)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class

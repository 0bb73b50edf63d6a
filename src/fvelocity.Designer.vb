<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class fvelocity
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(250, 16)
		Me.Text1.Size = New System.Drawing.Size(137, 20)
		Me.Text1.Name = "Text1"
		Me.Text1.TabIndex = 0
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(250, 48)
		Me.Text2.Size = New System.Drawing.Size(137, 20)
		Me.Text2.Name = "Text2"
		Me.Text2.TabIndex = 1
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(250, 80)
		Me.Text3.Size = New System.Drawing.Size(137, 20)
		Me.Text3.Name = "Text3"
		Me.Text3.TabIndex = 2
		'
		'Text4
		'
		Me.Text4.Location = New System.Drawing.Point(8, 16)
		Me.Text4.Size = New System.Drawing.Size(137, 20)
		Me.Text4.Name = "Text4"
		Me.Text4.TabIndex = 3
		'
		'Text5
		'
		Me.Text5.Location = New System.Drawing.Point(8, 48)
		Me.Text5.Size = New System.Drawing.Size(137, 20)
		Me.Text5.Name = "Text5"
		Me.Text5.TabIndex = 4
		'
		'Label1
		'
		Me.Label1.Text = "متر/ثانية"
		Me.Label1.Location = New System.Drawing.Point(392, 19)
		Me.Label1.Size = New System.Drawing.Size(95, 17)
		Me.Label1.Name = "Label1"
		Me.Label1.TabIndex = 5
		'
		'Label2
		'
		Me.Label2.Text = "كيلو متر/ساعة"
		Me.Label2.Location = New System.Drawing.Point(392, 51)
		Me.Label2.Size = New System.Drawing.Size(95, 17)
		Me.Label2.Name = "Label2"
		Me.Label2.TabIndex = 6
		'
		'Label3
		'
		Me.Label3.Text = "قدم/دقيقة"
		Me.Label3.Location = New System.Drawing.Point(392, 83)
		Me.Label3.Size = New System.Drawing.Size(95, 17)
		Me.Label3.Name = "Label3"
		Me.Label3.TabIndex = 7
		'
		'Label4
		'
		Me.Label4.Text = "قدم/ثانية"
		Me.Label4.Location = New System.Drawing.Point(150, 19)
		Me.Label4.Size = New System.Drawing.Size(95, 17)
		Me.Label4.Name = "Label4"
		Me.Label4.TabIndex = 8
		'
		'Label5
		'
		Me.Label5.Text = "ميل/ساعة"
		Me.Label5.Location = New System.Drawing.Point(150, 51)
		Me.Label5.Size = New System.Drawing.Size(95, 17)
		Me.Label5.Name = "Label5"
		Me.Label5.TabIndex = 9
		'
		'fvelocity
		'
		Me.Text = "السرعة"
		Me.ClientSize = New System.Drawing.Size(495, 116)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Name = "fvelocity"
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class

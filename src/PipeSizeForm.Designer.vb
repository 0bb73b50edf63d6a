<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PipeSizeForm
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PipeSizeForm))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "co2"
        Me.ClientSize = New System.Drawing.Size(499, 231)
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BackgroundImage = CType(resources.GetObject("fco2.BackgroundImage"), System.Drawing.Image)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "fco2"
        '
        'Text4
        '
        Me.Text4.AutoSize = False
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text4.Size = New System.Drawing.Size(129, 19)
        Me.Text4.Location = New System.Drawing.Point(192, 104)
        Me.Text4.TabIndex = 3
        Me.Text4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.CausesValidation = True
        Me.Text4.Enabled = True
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.HideSelection = True
        Me.Text4.ReadOnly = False
        Me.Text4.MaxLength = 0
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.MultiLine = False
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text4.TabStop = True
        Me.Text4.Visible = True
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text4.Name = "Text4"
        '
        'Text7
        '
        Me.Text7.AutoSize = False
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text7.Size = New System.Drawing.Size(129, 19)
        Me.Text7.Location = New System.Drawing.Point(192, 168)
        Me.Text7.TabIndex = 5
        Me.Text7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.CausesValidation = True
        Me.Text7.Enabled = True
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.HideSelection = True
        Me.Text7.ReadOnly = False
        Me.Text7.MaxLength = 0
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.MultiLine = False
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text7.TabStop = True
        Me.Text7.Visible = True
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text7.Name = "Text7"
        '
        'Text6
        '
        Me.Text6.AutoSize = False
        Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text6.Size = New System.Drawing.Size(129, 19)
        Me.Text6.Location = New System.Drawing.Point(192, 136)
        Me.Text6.TabIndex = 4
        Me.Text6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.CausesValidation = True
        Me.Text6.Enabled = True
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.HideSelection = True
        Me.Text6.ReadOnly = False
        Me.Text6.MaxLength = 0
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.MultiLine = False
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text6.TabStop = True
        Me.Text6.Visible = True
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text6.Name = "Text6"
        '
        'Text5
        '
        Me.Text5.AutoSize = False
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text5.Size = New System.Drawing.Size(129, 19)
        Me.Text5.Location = New System.Drawing.Point(192, 200)
        Me.Text5.TabIndex = 6
        Me.Text5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.CausesValidation = True
        Me.Text5.Enabled = True
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.HideSelection = True
        Me.Text5.ReadOnly = False
        Me.Text5.MaxLength = 0
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.MultiLine = False
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text5.TabStop = True
        Me.Text5.Visible = True
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text5.Name = "Text5"
        '
        'Text3
        '
        Me.Text3.AutoSize = False
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text3.Size = New System.Drawing.Size(129, 19)
        Me.Text3.Location = New System.Drawing.Point(192, 72)
        Me.Text3.TabIndex = 2
        Me.Text3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.CausesValidation = True
        Me.Text3.Enabled = True
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.HideSelection = True
        Me.Text3.ReadOnly = False
        Me.Text3.MaxLength = 0
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.MultiLine = False
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text3.TabStop = True
        Me.Text3.Visible = True
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text3.Name = "Text3"
        '
        'Text2
        '
        Me.Text2.AutoSize = False
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text2.Size = New System.Drawing.Size(129, 19)
        Me.Text2.Location = New System.Drawing.Point(192, 40)
        Me.Text2.TabIndex = 1
        Me.Text2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.CausesValidation = True
        Me.Text2.Enabled = True
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.HideSelection = True
        Me.Text2.ReadOnly = False
        Me.Text2.MaxLength = 0
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.MultiLine = False
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text2.TabStop = True
        Me.Text2.Visible = True
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text2.Name = "Text2"
        '
        'Text1
        '
        Me.Text1.AutoSize = False
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text1.Size = New System.Drawing.Size(129, 19)
        Me.Text1.Location = New System.Drawing.Point(192, 8)
        Me.Text1.TabIndex = 0
        Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.CausesValidation = True
        Me.Text1.Enabled = True
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.HideSelection = True
        Me.Text1.ReadOnly = False
        Me.Text1.MaxLength = 0
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.MultiLine = False
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text1.TabStop = True
        Me.Text1.Visible = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Name = "Text1"
        '
        'Label8
        '
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label8.Text = "يوضع في المحولات"
        Me.Label8.Size = New System.Drawing.Size(129, 25)
        Me.Label8.Location = New System.Drawing.Point(56, 8)
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.TabIndex = 15
        Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Enabled = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.UseMnemonic = True
        Me.Label8.Visible = True
        Me.Label8.AutoSize = False
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Text = "عدد الاسطوانات حجم 45"
        Me.Label7.Size = New System.Drawing.Size(153, 17)
        Me.Label7.Location = New System.Drawing.Point(328, 200)
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.TabIndex = 14
        Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Enabled = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.UseMnemonic = True
        Me.Label7.Visible = True
        Me.Label7.AutoSize = False
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label7.Name = "Label7"
        '
        '_Label4_1
        '
        Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label4_1.Text = "عدد الاسبنكرات في الحجرة"
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me._Label4_1.Size = New System.Drawing.Size(153, 25)
        Me._Label4_1.Location = New System.Drawing.Point(328, 104)
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me._Label4_1.TabIndex = 13
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Enabled = True
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.UseMnemonic = True
        Me._Label4_1.Visible = True
        Me._Label4_1.AutoSize = False
        Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_1.Name = "_Label4_1"
        '
        'Label6
        '
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Text = "التركيز"
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Size = New System.Drawing.Size(105, 25)
        Me.Label6.Location = New System.Drawing.Point(376, 80)
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.TabIndex = 12
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Enabled = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.UseMnemonic = True
        Me.Label6.Visible = True
        Me.Label6.AutoSize = False
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label6.Name = "Label6"
        '
        'Label3
        '
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Text = "تصميم سامي حداد                    sami.haddad@mail.example"
        Me.Label3.Size = New System.Drawing.Size(137, 41)
        Me.Label3.Location = New System.Drawing.Point(24, 176)
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.TabIndex = 11
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Label5
        '
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Text = "سمك الماسورة"
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Size = New System.Drawing.Size(121, 17)
        Me.Label5.Location = New System.Drawing.Point(360, 168)
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.TabIndex = 10
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Enabled = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.UseMnemonic = True
        Me.Label5.Visible = True
        Me.Label5.AutoSize = False
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label5.Name = "Label5"
        '
        '_Label4_0
        '
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label4_0.Text = "عدد الاسبنكرات على الماسورة"
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me._Label4_0.Size = New System.Drawing.Size(137, 25)
        Me._Label4_0.Location = New System.Drawing.Point(344, 136)
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me._Label4_0.TabIndex = 9
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Enabled = True
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.UseMnemonic = True
        Me._Label4_0.Visible = True
        Me._Label4_0.AutoSize = False
        Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_0.Name = "_Label4_0"
        '
        'Label2
        '
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Text = "الارتفاعM"
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.Location = New System.Drawing.Point(400, 40)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.TabIndex = 8
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Text = "المساحةM2"
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.Location = New System.Drawing.Point(392, 8)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.TabIndex = 7
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'PipeSizeForm
        '
        Me.Controls.Add(Text4)
        Me.Controls.Add(Text7)
        Me.Controls.Add(Text6)
        Me.Controls.Add(Text5)
        Me.Controls.Add(Text3)
        Me.Controls.Add(Text2)
        Me.Controls.Add(Text1)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(_Label4_1)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label5)
        Me.Controls.Add(_Label4_0)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Label4.SetIndex(_Label4_1, CType(1, Short))
        Me.Label4.SetIndex(_Label4_0, CType(0, Short))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class

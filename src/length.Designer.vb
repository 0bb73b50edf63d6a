<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class length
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
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(length))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'Text8
        '
        Me.Text8.AutoSize = False
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text8.Size = New System.Drawing.Size(137, 25)
        Me.Text8.Location = New System.Drawing.Point(8, 136)
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text8.TabIndex = 14
        Me.Text8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.CausesValidation = True
        Me.Text8.Enabled = True
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.HideSelection = True
        Me.Text8.ReadOnly = False
        Me.Text8.MaxLength = 0
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.MultiLine = False
        Me.Text8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text8.TabStop = True
        Me.Text8.Visible = True
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text8.Name = "Text8"
        '
        'Text7
        '
        Me.Text7.AutoSize = False
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text7.Size = New System.Drawing.Size(137, 25)
        Me.Text7.Location = New System.Drawing.Point(8, 96)
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text7.TabIndex = 12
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
        Me.Text6.Size = New System.Drawing.Size(137, 25)
        Me.Text6.Location = New System.Drawing.Point(8, 56)
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text6.TabIndex = 10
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
        Me.Text5.Size = New System.Drawing.Size(137, 25)
        Me.Text5.Location = New System.Drawing.Point(8, 16)
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text5.TabIndex = 8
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
        Me.Text5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text5.TabStop = True
        Me.Text5.Visible = True
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text5.Name = "Text5"
        '
        'Text4
        '
        Me.Text4.AutoSize = False
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text4.Size = New System.Drawing.Size(137, 25)
        Me.Text4.Location = New System.Drawing.Point(256, 136)
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text4.TabIndex = 6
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
        Me.Text4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text4.TabStop = True
        Me.Text4.Visible = True
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text4.Name = "Text4"
        '
        'Text3
        '
        Me.Text3.AutoSize = False
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text3.Size = New System.Drawing.Size(137, 25)
        Me.Text3.Location = New System.Drawing.Point(256, 96)
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text3.TabIndex = 4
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
        Me.Text2.Size = New System.Drawing.Size(137, 25)
        Me.Text2.Location = New System.Drawing.Point(256, 56)
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text2.TabIndex = 2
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
        Me.Text1.Size = New System.Drawing.Size(137, 25)
        Me.Text1.Location = New System.Drawing.Point(256, 16)
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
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
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text1.TabStop = True
        Me.Text1.Visible = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Name = "Text1"
        '
        'Label8
        '
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label8.Text = "بوصة"
        Me.Label8.Size = New System.Drawing.Size(73, 25)
        Me.Label8.Location = New System.Drawing.Point(152, 136)
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.TabIndex = 15
        Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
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
        Me.Label7.Text = "قدم "
        Me.Label7.Size = New System.Drawing.Size(73, 25)
        Me.Label7.Location = New System.Drawing.Point(152, 96)
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.TabIndex = 13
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
        'Label6
        '
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Text = "ياردة"
        Me.Label6.Size = New System.Drawing.Size(73, 25)
        Me.Label6.Location = New System.Drawing.Point(152, 56)
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.TabIndex = 11
        Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Enabled = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.UseMnemonic = True
        Me.Label6.Visible = True
        Me.Label6.AutoSize = False
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Text = "ميل"
        Me.Label5.Size = New System.Drawing.Size(73, 25)
        Me.Label5.Location = New System.Drawing.Point(152, 16)
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.TabIndex = 9
        Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'Label4
        '
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.Text = "ملليمتر"
        Me.Label4.Size = New System.Drawing.Size(73, 25)
        Me.Label4.Location = New System.Drawing.Point(400, 136)
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.TabIndex = 7
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Enabled = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.UseMnemonic = True
        Me.Label4.Visible = True
        Me.Label4.AutoSize = False
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Text = "سنتيمتر"
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.Location = New System.Drawing.Point(400, 96)
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.TabIndex = 5
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Text = "متر"
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.Location = New System.Drawing.Point(400, 56)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.TabIndex = 3
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label1.Text = "كيلو متر"
        Me.Label1.Size = New System.Drawing.Size(73, 25)
        Me.Label1.Location = New System.Drawing.Point(400, 16)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.TabIndex = 1
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'length
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "الطول"
        Me.ClientSize = New System.Drawing.Size(490, 168)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "length"
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class

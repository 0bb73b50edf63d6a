<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ShortCircuitForm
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
	Public WithEvents Text43 As System.Windows.Forms.TextBox
	Public WithEvents Text84 As System.Windows.Forms.TextBox
	Public WithEvents Text83 As System.Windows.Forms.TextBox
	Public WithEvents Text82 As System.Windows.Forms.TextBox
	Public WithEvents Text81 As System.Windows.Forms.TextBox
	Public WithEvents Text80 As System.Windows.Forms.TextBox
	Public WithEvents Text79 As System.Windows.Forms.TextBox
	Public WithEvents Text78 As System.Windows.Forms.TextBox
	Public WithEvents Text77 As System.Windows.Forms.TextBox
	Public WithEvents Text76 As System.Windows.Forms.TextBox
	Public WithEvents Text75 As System.Windows.Forms.TextBox
	Public WithEvents Text74 As System.Windows.Forms.TextBox
	Public WithEvents Text73 As System.Windows.Forms.TextBox
	Public WithEvents Text72 As System.Windows.Forms.TextBox
	Public WithEvents Text71 As System.Windows.Forms.TextBox
	Public WithEvents Text70 As System.Windows.Forms.TextBox
	Public WithEvents Text69 As System.Windows.Forms.TextBox
	Public WithEvents Text68 As System.Windows.Forms.TextBox
	Public WithEvents Text67 As System.Windows.Forms.TextBox
	Public WithEvents Text66 As System.Windows.Forms.TextBox
	Public WithEvents Text65 As System.Windows.Forms.TextBox
	Public WithEvents Text64 As System.Windows.Forms.TextBox
	Public WithEvents Combo4 As System.Windows.Forms.ComboBox
	Public WithEvents Text63 As System.Windows.Forms.TextBox
	Public WithEvents Text62 As System.Windows.Forms.TextBox
	Public WithEvents Text61 As System.Windows.Forms.TextBox
	Public WithEvents Text60 As System.Windows.Forms.TextBox
	Public WithEvents Text59 As System.Windows.Forms.TextBox
	Public WithEvents Text58 As System.Windows.Forms.TextBox
	Public WithEvents Text57 As System.Windows.Forms.TextBox
	Public WithEvents Text56 As System.Windows.Forms.TextBox
	Public WithEvents Text55 As System.Windows.Forms.TextBox
	Public WithEvents Text54 As System.Windows.Forms.TextBox
	Public WithEvents Text53 As System.Windows.Forms.TextBox
	Public WithEvents Text52 As System.Windows.Forms.TextBox
	Public WithEvents Text51 As System.Windows.Forms.TextBox
	Public WithEvents Text50 As System.Windows.Forms.TextBox
	Public WithEvents Text49 As System.Windows.Forms.TextBox
	Public WithEvents Text48 As System.Windows.Forms.TextBox
	Public WithEvents Text47 As System.Windows.Forms.TextBox
	Public WithEvents Text46 As System.Windows.Forms.TextBox
	Public WithEvents Text45 As System.Windows.Forms.TextBox
	Public WithEvents Text44 As System.Windows.Forms.TextBox
	Public WithEvents Combo3 As System.Windows.Forms.ComboBox
	Public WithEvents Text42 As System.Windows.Forms.TextBox
	Public WithEvents Text41 As System.Windows.Forms.TextBox
	Public WithEvents Text40 As System.Windows.Forms.TextBox
	Public WithEvents Text39 As System.Windows.Forms.TextBox
	Public WithEvents Text38 As System.Windows.Forms.TextBox
	Public WithEvents Text37 As System.Windows.Forms.TextBox
	Public WithEvents Text36 As System.Windows.Forms.TextBox
	Public WithEvents Text35 As System.Windows.Forms.TextBox
	Public WithEvents Text34 As System.Windows.Forms.TextBox
	Public WithEvents Text33 As System.Windows.Forms.TextBox
	Public WithEvents Text32 As System.Windows.Forms.TextBox
	Public WithEvents Text31 As System.Windows.Forms.TextBox
	Public WithEvents Text30 As System.Windows.Forms.TextBox
	Public WithEvents Text29 As System.Windows.Forms.TextBox
	Public WithEvents Text28 As System.Windows.Forms.TextBox
	Public WithEvents Text27 As System.Windows.Forms.TextBox
	Public WithEvents Text26 As System.Windows.Forms.TextBox
	Public WithEvents Text25 As System.Windows.Forms.TextBox
	Public WithEvents Text24 As System.Windows.Forms.TextBox
	Public WithEvents Text23 As System.Windows.Forms.TextBox
	Public WithEvents Text22 As System.Windows.Forms.TextBox
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	Public WithEvents Text21 As System.Windows.Forms.TextBox
	Public WithEvents Text20 As System.Windows.Forms.TextBox
	Public WithEvents Text19 As System.Windows.Forms.TextBox
	Public WithEvents Text18 As System.Windows.Forms.TextBox
	Public WithEvents Text17 As System.Windows.Forms.TextBox
	Public WithEvents Text16 As System.Windows.Forms.TextBox
	Public WithEvents Text15 As System.Windows.Forms.TextBox
	Public WithEvents Text14 As System.Windows.Forms.TextBox
	Public WithEvents Text13 As System.Windows.Forms.TextBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Text43 = New System.Windows.Forms.TextBox
        Me.Text84 = New System.Windows.Forms.TextBox
        Me.Text83 = New System.Windows.Forms.TextBox
        Me.Text82 = New System.Windows.Forms.TextBox
        Me.Text81 = New System.Windows.Forms.TextBox
        Me.Text80 = New System.Windows.Forms.TextBox
        Me.Text79 = New System.Windows.Forms.TextBox
        Me.Text78 = New System.Windows.Forms.TextBox
        Me.Text77 = New System.Windows.Forms.TextBox
        Me.Text76 = New System.Windows.Forms.TextBox
        Me.Text75 = New System.Windows.Forms.TextBox
        Me.Text74 = New System.Windows.Forms.TextBox
        Me.Text73 = New System.Windows.Forms.TextBox
        Me.Text72 = New System.Windows.Forms.TextBox
        Me.Text71 = New System.Windows.Forms.TextBox
        Me.Text70 = New System.Windows.Forms.TextBox
        Me.Text69 = New System.Windows.Forms.TextBox
        Me.Text68 = New System.Windows.Forms.TextBox
        Me.Text67 = New System.Windows.Forms.TextBox
        Me.Text66 = New System.Windows.Forms.TextBox
        Me.Text65 = New System.Windows.Forms.TextBox
        Me.Text64 = New System.Windows.Forms.TextBox
        Me.Combo4 = New System.Windows.Forms.ComboBox
        Me.Text63 = New System.Windows.Forms.TextBox
        Me.Text62 = New System.Windows.Forms.TextBox
        Me.Text61 = New System.Windows.Forms.TextBox
        Me.Text60 = New System.Windows.Forms.TextBox
        Me.Text59 = New System.Windows.Forms.TextBox
        Me.Text58 = New System.Windows.Forms.TextBox
        Me.Text57 = New System.Windows.Forms.TextBox
        Me.Text56 = New System.Windows.Forms.TextBox
        Me.Text55 = New System.Windows.Forms.TextBox
        Me.Text54 = New System.Windows.Forms.TextBox
        Me.Text53 = New System.Windows.Forms.TextBox
        Me.Text52 = New System.Windows.Forms.TextBox
        Me.Text51 = New System.Windows.Forms.TextBox
        Me.Text50 = New System.Windows.Forms.TextBox
        Me.Text49 = New System.Windows.Forms.TextBox
        Me.Text48 = New System.Windows.Forms.TextBox
        Me.Text47 = New System.Windows.Forms.TextBox
        Me.Text46 = New System.Windows.Forms.TextBox
        Me.Text45 = New System.Windows.Forms.TextBox
        Me.Text44 = New System.Windows.Forms.TextBox
        Me.Combo3 = New System.Windows.Forms.ComboBox
        Me.Text42 = New System.Windows.Forms.TextBox
        Me.Text41 = New System.Windows.Forms.TextBox
        Me.Text40 = New System.Windows.Forms.TextBox
        Me.Text39 = New System.Windows.Forms.TextBox
        Me.Text38 = New System.Windows.Forms.TextBox
        Me.Text37 = New System.Windows.Forms.TextBox
        Me.Text36 = New System.Windows.Forms.TextBox
        Me.Text35 = New System.Windows.Forms.TextBox
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Text27 = New System.Windows.Forms.TextBox
        Me.Text26 = New System.Windows.Forms.TextBox
        Me.Text25 = New System.Windows.Forms.TextBox
        Me.Text24 = New System.Windows.Forms.TextBox
        Me.Text23 = New System.Windows.Forms.TextBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Combo2 = New System.Windows.Forms.ComboBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Text43
        '
        Me.Text43.AcceptsReturn = True
        Me.Text43.BackColor = System.Drawing.SystemColors.Window
        Me.Text43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text43.Location = New System.Drawing.Point(488, 144)
        Me.Text43.MaxLength = 0
        Me.Text43.Name = "Text43"
        Me.Text43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text43.Size = New System.Drawing.Size(24, 25)
        Me.Text43.TabIndex = 89
        '
        'Text84
        '
        Me.Text84.AcceptsReturn = True
        Me.Text84.BackColor = System.Drawing.SystemColors.Window
        Me.Text84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text84.Location = New System.Drawing.Point(8, 176)
        Me.Text84.MaxLength = 0
        Me.Text84.Name = "Text84"
        Me.Text84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text84.Size = New System.Drawing.Size(24, 25)
        Me.Text84.TabIndex = 88
        '
        'Text83
        '
        Me.Text83.AcceptsReturn = True
        Me.Text83.BackColor = System.Drawing.SystemColors.Window
        Me.Text83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text83.Location = New System.Drawing.Point(32, 176)
        Me.Text83.MaxLength = 0
        Me.Text83.Name = "Text83"
        Me.Text83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text83.Size = New System.Drawing.Size(24, 25)
        Me.Text83.TabIndex = 87
        '
        'Text82
        '
        Me.Text82.AcceptsReturn = True
        Me.Text82.BackColor = System.Drawing.SystemColors.Window
        Me.Text82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text82.Location = New System.Drawing.Point(56, 176)
        Me.Text82.MaxLength = 0
        Me.Text82.Name = "Text82"
        Me.Text82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text82.Size = New System.Drawing.Size(24, 25)
        Me.Text82.TabIndex = 86
        '
        'Text81
        '
        Me.Text81.AcceptsReturn = True
        Me.Text81.BackColor = System.Drawing.SystemColors.Window
        Me.Text81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text81.Location = New System.Drawing.Point(80, 176)
        Me.Text81.MaxLength = 0
        Me.Text81.Name = "Text81"
        Me.Text81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text81.Size = New System.Drawing.Size(24, 25)
        Me.Text81.TabIndex = 85
        '
        'Text80
        '
        Me.Text80.AcceptsReturn = True
        Me.Text80.BackColor = System.Drawing.SystemColors.Window
        Me.Text80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text80.Location = New System.Drawing.Point(104, 176)
        Me.Text80.MaxLength = 0
        Me.Text80.Name = "Text80"
        Me.Text80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text80.Size = New System.Drawing.Size(24, 25)
        Me.Text80.TabIndex = 84
        '
        'Text79
        '
        Me.Text79.AcceptsReturn = True
        Me.Text79.BackColor = System.Drawing.SystemColors.Window
        Me.Text79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text79.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text79.Location = New System.Drawing.Point(128, 176)
        Me.Text79.MaxLength = 0
        Me.Text79.Name = "Text79"
        Me.Text79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text79.Size = New System.Drawing.Size(24, 25)
        Me.Text79.TabIndex = 83
        '
        'Text78
        '
        Me.Text78.AcceptsReturn = True
        Me.Text78.BackColor = System.Drawing.SystemColors.Window
        Me.Text78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text78.Location = New System.Drawing.Point(152, 176)
        Me.Text78.MaxLength = 0
        Me.Text78.Name = "Text78"
        Me.Text78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text78.Size = New System.Drawing.Size(24, 25)
        Me.Text78.TabIndex = 82
        '
        'Text77
        '
        Me.Text77.AcceptsReturn = True
        Me.Text77.BackColor = System.Drawing.SystemColors.Window
        Me.Text77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text77.Location = New System.Drawing.Point(176, 176)
        Me.Text77.MaxLength = 0
        Me.Text77.Name = "Text77"
        Me.Text77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text77.Size = New System.Drawing.Size(24, 25)
        Me.Text77.TabIndex = 81
        '
        'Text76
        '
        Me.Text76.AcceptsReturn = True
        Me.Text76.BackColor = System.Drawing.SystemColors.Window
        Me.Text76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text76.Location = New System.Drawing.Point(200, 176)
        Me.Text76.MaxLength = 0
        Me.Text76.Name = "Text76"
        Me.Text76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text76.Size = New System.Drawing.Size(24, 25)
        Me.Text76.TabIndex = 80
        '
        'Text75
        '
        Me.Text75.AcceptsReturn = True
        Me.Text75.BackColor = System.Drawing.SystemColors.Window
        Me.Text75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text75.Location = New System.Drawing.Point(224, 176)
        Me.Text75.MaxLength = 0
        Me.Text75.Name = "Text75"
        Me.Text75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text75.Size = New System.Drawing.Size(24, 25)
        Me.Text75.TabIndex = 79
        '
        'Text74
        '
        Me.Text74.AcceptsReturn = True
        Me.Text74.BackColor = System.Drawing.SystemColors.Window
        Me.Text74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text74.Location = New System.Drawing.Point(248, 176)
        Me.Text74.MaxLength = 0
        Me.Text74.Name = "Text74"
        Me.Text74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text74.Size = New System.Drawing.Size(24, 25)
        Me.Text74.TabIndex = 78
        '
        'Text73
        '
        Me.Text73.AcceptsReturn = True
        Me.Text73.BackColor = System.Drawing.SystemColors.Window
        Me.Text73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text73.Location = New System.Drawing.Point(272, 176)
        Me.Text73.MaxLength = 0
        Me.Text73.Name = "Text73"
        Me.Text73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text73.Size = New System.Drawing.Size(24, 25)
        Me.Text73.TabIndex = 77
        '
        'Text72
        '
        Me.Text72.AcceptsReturn = True
        Me.Text72.BackColor = System.Drawing.SystemColors.Window
        Me.Text72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text72.Location = New System.Drawing.Point(296, 176)
        Me.Text72.MaxLength = 0
        Me.Text72.Name = "Text72"
        Me.Text72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text72.Size = New System.Drawing.Size(24, 25)
        Me.Text72.TabIndex = 76
        '
        'Text71
        '
        Me.Text71.AcceptsReturn = True
        Me.Text71.BackColor = System.Drawing.SystemColors.Window
        Me.Text71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text71.Location = New System.Drawing.Point(320, 176)
        Me.Text71.MaxLength = 0
        Me.Text71.Name = "Text71"
        Me.Text71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text71.Size = New System.Drawing.Size(24, 25)
        Me.Text71.TabIndex = 75
        '
        'Text70
        '
        Me.Text70.AcceptsReturn = True
        Me.Text70.BackColor = System.Drawing.SystemColors.Window
        Me.Text70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text70.Location = New System.Drawing.Point(344, 176)
        Me.Text70.MaxLength = 0
        Me.Text70.Name = "Text70"
        Me.Text70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text70.Size = New System.Drawing.Size(24, 25)
        Me.Text70.TabIndex = 74
        '
        'Text69
        '
        Me.Text69.AcceptsReturn = True
        Me.Text69.BackColor = System.Drawing.SystemColors.Window
        Me.Text69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text69.Location = New System.Drawing.Point(368, 176)
        Me.Text69.MaxLength = 0
        Me.Text69.Name = "Text69"
        Me.Text69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text69.Size = New System.Drawing.Size(24, 25)
        Me.Text69.TabIndex = 73
        '
        'Text68
        '
        Me.Text68.AcceptsReturn = True
        Me.Text68.BackColor = System.Drawing.SystemColors.Window
        Me.Text68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text68.Location = New System.Drawing.Point(392, 176)
        Me.Text68.MaxLength = 0
        Me.Text68.Name = "Text68"
        Me.Text68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text68.Size = New System.Drawing.Size(24, 25)
        Me.Text68.TabIndex = 72
        '
        'Text67
        '
        Me.Text67.AcceptsReturn = True
        Me.Text67.BackColor = System.Drawing.SystemColors.Window
        Me.Text67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text67.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text67.Location = New System.Drawing.Point(416, 176)
        Me.Text67.MaxLength = 0
        Me.Text67.Name = "Text67"
        Me.Text67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text67.Size = New System.Drawing.Size(24, 25)
        Me.Text67.TabIndex = 71
        '
        'Text66
        '
        Me.Text66.AcceptsReturn = True
        Me.Text66.BackColor = System.Drawing.SystemColors.Window
        Me.Text66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text66.Location = New System.Drawing.Point(440, 176)
        Me.Text66.MaxLength = 0
        Me.Text66.Name = "Text66"
        Me.Text66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text66.Size = New System.Drawing.Size(24, 25)
        Me.Text66.TabIndex = 70
        '
        'Text65
        '
        Me.Text65.AcceptsReturn = True
        Me.Text65.BackColor = System.Drawing.SystemColors.Window
        Me.Text65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text65.Location = New System.Drawing.Point(464, 176)
        Me.Text65.MaxLength = 0
        Me.Text65.Name = "Text65"
        Me.Text65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text65.Size = New System.Drawing.Size(24, 25)
        Me.Text65.TabIndex = 69
        '
        'Text64
        '
        Me.Text64.AcceptsReturn = True
        Me.Text64.BackColor = System.Drawing.SystemColors.Window
        Me.Text64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text64.Location = New System.Drawing.Point(488, 176)
        Me.Text64.MaxLength = 0
        Me.Text64.Name = "Text64"
        Me.Text64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text64.Size = New System.Drawing.Size(24, 25)
        Me.Text64.TabIndex = 68
        '
        'Combo4
        '
        Me.Combo4.BackColor = System.Drawing.SystemColors.Window
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.Items.AddRange(New Object() {"100", "90", "80", "70", "60", "50", "40", "35", "30", "25", "20", "15", "10", "7", "5", "4", "3", "2", "1"})
        Me.Combo4.Location = New System.Drawing.Point(520, 184)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo4.Size = New System.Drawing.Size(73, 22)
        Me.Combo4.TabIndex = 67
        '
        'Text63
        '
        Me.Text63.AcceptsReturn = True
        Me.Text63.BackColor = System.Drawing.SystemColors.Window
        Me.Text63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text63.Location = New System.Drawing.Point(8, 144)
        Me.Text63.MaxLength = 0
        Me.Text63.Name = "Text63"
        Me.Text63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text63.Size = New System.Drawing.Size(24, 25)
        Me.Text63.TabIndex = 66
        '
        'Text62
        '
        Me.Text62.AcceptsReturn = True
        Me.Text62.BackColor = System.Drawing.SystemColors.Window
        Me.Text62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text62.Location = New System.Drawing.Point(32, 144)
        Me.Text62.MaxLength = 0
        Me.Text62.Name = "Text62"
        Me.Text62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text62.Size = New System.Drawing.Size(24, 25)
        Me.Text62.TabIndex = 65
        '
        'Text61
        '
        Me.Text61.AcceptsReturn = True
        Me.Text61.BackColor = System.Drawing.SystemColors.Window
        Me.Text61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text61.Location = New System.Drawing.Point(56, 144)
        Me.Text61.MaxLength = 0
        Me.Text61.Name = "Text61"
        Me.Text61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text61.Size = New System.Drawing.Size(24, 25)
        Me.Text61.TabIndex = 64
        '
        'Text60
        '
        Me.Text60.AcceptsReturn = True
        Me.Text60.BackColor = System.Drawing.SystemColors.Window
        Me.Text60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text60.Location = New System.Drawing.Point(80, 144)
        Me.Text60.MaxLength = 0
        Me.Text60.Name = "Text60"
        Me.Text60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text60.Size = New System.Drawing.Size(24, 25)
        Me.Text60.TabIndex = 63
        '
        'Text59
        '
        Me.Text59.AcceptsReturn = True
        Me.Text59.BackColor = System.Drawing.SystemColors.Window
        Me.Text59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text59.Location = New System.Drawing.Point(104, 144)
        Me.Text59.MaxLength = 0
        Me.Text59.Name = "Text59"
        Me.Text59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text59.Size = New System.Drawing.Size(24, 25)
        Me.Text59.TabIndex = 62
        '
        'Text58
        '
        Me.Text58.AcceptsReturn = True
        Me.Text58.BackColor = System.Drawing.SystemColors.Window
        Me.Text58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text58.Location = New System.Drawing.Point(128, 144)
        Me.Text58.MaxLength = 0
        Me.Text58.Name = "Text58"
        Me.Text58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text58.Size = New System.Drawing.Size(24, 25)
        Me.Text58.TabIndex = 61
        '
        'Text57
        '
        Me.Text57.AcceptsReturn = True
        Me.Text57.BackColor = System.Drawing.SystemColors.Window
        Me.Text57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text57.Location = New System.Drawing.Point(152, 144)
        Me.Text57.MaxLength = 0
        Me.Text57.Name = "Text57"
        Me.Text57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text57.Size = New System.Drawing.Size(24, 25)
        Me.Text57.TabIndex = 60
        '
        'Text56
        '
        Me.Text56.AcceptsReturn = True
        Me.Text56.BackColor = System.Drawing.SystemColors.Window
        Me.Text56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text56.Location = New System.Drawing.Point(176, 144)
        Me.Text56.MaxLength = 0
        Me.Text56.Name = "Text56"
        Me.Text56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text56.Size = New System.Drawing.Size(24, 25)
        Me.Text56.TabIndex = 59
        '
        'Text55
        '
        Me.Text55.AcceptsReturn = True
        Me.Text55.BackColor = System.Drawing.SystemColors.Window
        Me.Text55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text55.Location = New System.Drawing.Point(200, 144)
        Me.Text55.MaxLength = 0
        Me.Text55.Name = "Text55"
        Me.Text55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text55.Size = New System.Drawing.Size(24, 25)
        Me.Text55.TabIndex = 58
        '
        'Text54
        '
        Me.Text54.AcceptsReturn = True
        Me.Text54.BackColor = System.Drawing.SystemColors.Window
        Me.Text54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text54.Location = New System.Drawing.Point(224, 144)
        Me.Text54.MaxLength = 0
        Me.Text54.Name = "Text54"
        Me.Text54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text54.Size = New System.Drawing.Size(24, 25)
        Me.Text54.TabIndex = 57
        '
        'Text53
        '
        Me.Text53.AcceptsReturn = True
        Me.Text53.BackColor = System.Drawing.SystemColors.Window
        Me.Text53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text53.Location = New System.Drawing.Point(248, 144)
        Me.Text53.MaxLength = 0
        Me.Text53.Name = "Text53"
        Me.Text53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text53.Size = New System.Drawing.Size(24, 25)
        Me.Text53.TabIndex = 56
        '
        'Text52
        '
        Me.Text52.AcceptsReturn = True
        Me.Text52.BackColor = System.Drawing.SystemColors.Window
        Me.Text52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text52.Location = New System.Drawing.Point(272, 144)
        Me.Text52.MaxLength = 0
        Me.Text52.Name = "Text52"
        Me.Text52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text52.Size = New System.Drawing.Size(24, 25)
        Me.Text52.TabIndex = 55
        '
        'Text51
        '
        Me.Text51.AcceptsReturn = True
        Me.Text51.BackColor = System.Drawing.SystemColors.Window
        Me.Text51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text51.Location = New System.Drawing.Point(296, 144)
        Me.Text51.MaxLength = 0
        Me.Text51.Name = "Text51"
        Me.Text51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text51.Size = New System.Drawing.Size(24, 25)
        Me.Text51.TabIndex = 54
        '
        'Text50
        '
        Me.Text50.AcceptsReturn = True
        Me.Text50.BackColor = System.Drawing.SystemColors.Window
        Me.Text50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.Location = New System.Drawing.Point(320, 144)
        Me.Text50.MaxLength = 0
        Me.Text50.Name = "Text50"
        Me.Text50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text50.Size = New System.Drawing.Size(24, 25)
        Me.Text50.TabIndex = 53
        '
        'Text49
        '
        Me.Text49.AcceptsReturn = True
        Me.Text49.BackColor = System.Drawing.SystemColors.Window
        Me.Text49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text49.Location = New System.Drawing.Point(344, 144)
        Me.Text49.MaxLength = 0
        Me.Text49.Name = "Text49"
        Me.Text49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text49.Size = New System.Drawing.Size(24, 25)
        Me.Text49.TabIndex = 52
        '
        'Text48
        '
        Me.Text48.AcceptsReturn = True
        Me.Text48.BackColor = System.Drawing.SystemColors.Window
        Me.Text48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text48.Location = New System.Drawing.Point(368, 144)
        Me.Text48.MaxLength = 0
        Me.Text48.Name = "Text48"
        Me.Text48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text48.Size = New System.Drawing.Size(24, 25)
        Me.Text48.TabIndex = 51
        '
        'Text47
        '
        Me.Text47.AcceptsReturn = True
        Me.Text47.BackColor = System.Drawing.SystemColors.Window
        Me.Text47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text47.Location = New System.Drawing.Point(392, 144)
        Me.Text47.MaxLength = 0
        Me.Text47.Name = "Text47"
        Me.Text47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text47.Size = New System.Drawing.Size(24, 25)
        Me.Text47.TabIndex = 50
        '
        'Text46
        '
        Me.Text46.AcceptsReturn = True
        Me.Text46.BackColor = System.Drawing.SystemColors.Window
        Me.Text46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text46.Location = New System.Drawing.Point(416, 144)
        Me.Text46.MaxLength = 0
        Me.Text46.Name = "Text46"
        Me.Text46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text46.Size = New System.Drawing.Size(24, 25)
        Me.Text46.TabIndex = 49
        '
        'Text45
        '
        Me.Text45.AcceptsReturn = True
        Me.Text45.BackColor = System.Drawing.SystemColors.Window
        Me.Text45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.Location = New System.Drawing.Point(440, 144)
        Me.Text45.MaxLength = 0
        Me.Text45.Name = "Text45"
        Me.Text45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text45.Size = New System.Drawing.Size(24, 25)
        Me.Text45.TabIndex = 48
        '
        'Text44
        '
        Me.Text44.AcceptsReturn = True
        Me.Text44.BackColor = System.Drawing.SystemColors.Window
        Me.Text44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text44.Location = New System.Drawing.Point(464, 144)
        Me.Text44.MaxLength = 0
        Me.Text44.Name = "Text44"
        Me.Text44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text44.Size = New System.Drawing.Size(24, 25)
        Me.Text44.TabIndex = 47
        '
        'Combo3
        '
        Me.Combo3.BackColor = System.Drawing.SystemColors.Window
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.Items.AddRange(New Object() {"2.5", "4", "6", "10", "16", "25", "35", "50", "70", "95", "120", "150", "185", "240", "300", "2*120", "2*150", "2*185", "2*240", "3*120", "3*150", "3*185", "3*240"})
        Me.Combo3.Location = New System.Drawing.Point(520, 144)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo3.Size = New System.Drawing.Size(73, 22)
        Me.Combo3.TabIndex = 46
        '
        'Text42
        '
        Me.Text42.AcceptsReturn = True
        Me.Text42.BackColor = System.Drawing.SystemColors.Window
        Me.Text42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text42.Location = New System.Drawing.Point(8, 80)
        Me.Text42.MaxLength = 0
        Me.Text42.Name = "Text42"
        Me.Text42.ReadOnly = True
        Me.Text42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text42.Size = New System.Drawing.Size(24, 25)
        Me.Text42.TabIndex = 43
        '
        'Text41
        '
        Me.Text41.AcceptsReturn = True
        Me.Text41.BackColor = System.Drawing.SystemColors.Window
        Me.Text41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.Location = New System.Drawing.Point(32, 80)
        Me.Text41.MaxLength = 0
        Me.Text41.Name = "Text41"
        Me.Text41.ReadOnly = True
        Me.Text41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text41.Size = New System.Drawing.Size(24, 25)
        Me.Text41.TabIndex = 42
        '
        'Text40
        '
        Me.Text40.AcceptsReturn = True
        Me.Text40.BackColor = System.Drawing.SystemColors.Window
        Me.Text40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text40.Location = New System.Drawing.Point(56, 80)
        Me.Text40.MaxLength = 0
        Me.Text40.Name = "Text40"
        Me.Text40.ReadOnly = True
        Me.Text40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text40.Size = New System.Drawing.Size(24, 25)
        Me.Text40.TabIndex = 41
        '
        'Text39
        '
        Me.Text39.AcceptsReturn = True
        Me.Text39.BackColor = System.Drawing.SystemColors.Window
        Me.Text39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text39.Location = New System.Drawing.Point(80, 80)
        Me.Text39.MaxLength = 0
        Me.Text39.Name = "Text39"
        Me.Text39.ReadOnly = True
        Me.Text39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text39.Size = New System.Drawing.Size(24, 25)
        Me.Text39.TabIndex = 40
        '
        'Text38
        '
        Me.Text38.AcceptsReturn = True
        Me.Text38.BackColor = System.Drawing.SystemColors.Window
        Me.Text38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text38.Location = New System.Drawing.Point(104, 80)
        Me.Text38.MaxLength = 0
        Me.Text38.Name = "Text38"
        Me.Text38.ReadOnly = True
        Me.Text38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text38.Size = New System.Drawing.Size(24, 25)
        Me.Text38.TabIndex = 39
        '
        'Text37
        '
        Me.Text37.AcceptsReturn = True
        Me.Text37.BackColor = System.Drawing.SystemColors.Window
        Me.Text37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text37.Location = New System.Drawing.Point(128, 80)
        Me.Text37.MaxLength = 0
        Me.Text37.Name = "Text37"
        Me.Text37.ReadOnly = True
        Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text37.Size = New System.Drawing.Size(24, 25)
        Me.Text37.TabIndex = 38
        '
        'Text36
        '
        Me.Text36.AcceptsReturn = True
        Me.Text36.BackColor = System.Drawing.SystemColors.Window
        Me.Text36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text36.Location = New System.Drawing.Point(152, 80)
        Me.Text36.MaxLength = 0
        Me.Text36.Name = "Text36"
        Me.Text36.ReadOnly = True
        Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text36.Size = New System.Drawing.Size(24, 25)
        Me.Text36.TabIndex = 37
        '
        'Text35
        '
        Me.Text35.AcceptsReturn = True
        Me.Text35.BackColor = System.Drawing.SystemColors.Window
        Me.Text35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text35.Location = New System.Drawing.Point(176, 80)
        Me.Text35.MaxLength = 0
        Me.Text35.Name = "Text35"
        Me.Text35.ReadOnly = True
        Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text35.Size = New System.Drawing.Size(24, 25)
        Me.Text35.TabIndex = 36
        '
        'Text34
        '
        Me.Text34.AcceptsReturn = True
        Me.Text34.BackColor = System.Drawing.SystemColors.Window
        Me.Text34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text34.Location = New System.Drawing.Point(200, 80)
        Me.Text34.MaxLength = 0
        Me.Text34.Name = "Text34"
        Me.Text34.ReadOnly = True
        Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text34.Size = New System.Drawing.Size(24, 25)
        Me.Text34.TabIndex = 35
        '
        'Text33
        '
        Me.Text33.AcceptsReturn = True
        Me.Text33.BackColor = System.Drawing.SystemColors.Window
        Me.Text33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text33.Location = New System.Drawing.Point(224, 80)
        Me.Text33.MaxLength = 0
        Me.Text33.Name = "Text33"
        Me.Text33.ReadOnly = True
        Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text33.Size = New System.Drawing.Size(24, 25)
        Me.Text33.TabIndex = 34
        '
        'Text32
        '
        Me.Text32.AcceptsReturn = True
        Me.Text32.BackColor = System.Drawing.SystemColors.Window
        Me.Text32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text32.Location = New System.Drawing.Point(248, 80)
        Me.Text32.MaxLength = 0
        Me.Text32.Name = "Text32"
        Me.Text32.ReadOnly = True
        Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text32.Size = New System.Drawing.Size(24, 25)
        Me.Text32.TabIndex = 33
        '
        'Text31
        '
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.SystemColors.Window
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text31.Location = New System.Drawing.Point(272, 80)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.ReadOnly = True
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(24, 25)
        Me.Text31.TabIndex = 32
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.SystemColors.Window
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.Location = New System.Drawing.Point(296, 80)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.ReadOnly = True
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(24, 25)
        Me.Text30.TabIndex = 31
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.SystemColors.Window
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.Location = New System.Drawing.Point(320, 80)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.ReadOnly = True
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(24, 25)
        Me.Text29.TabIndex = 30
        '
        'Text28
        '
        Me.Text28.AcceptsReturn = True
        Me.Text28.BackColor = System.Drawing.SystemColors.Window
        Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text28.Location = New System.Drawing.Point(344, 80)
        Me.Text28.MaxLength = 0
        Me.Text28.Name = "Text28"
        Me.Text28.ReadOnly = True
        Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text28.Size = New System.Drawing.Size(24, 25)
        Me.Text28.TabIndex = 29
        '
        'Text27
        '
        Me.Text27.AcceptsReturn = True
        Me.Text27.BackColor = System.Drawing.SystemColors.Window
        Me.Text27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text27.Location = New System.Drawing.Point(368, 80)
        Me.Text27.MaxLength = 0
        Me.Text27.Name = "Text27"
        Me.Text27.ReadOnly = True
        Me.Text27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text27.Size = New System.Drawing.Size(24, 25)
        Me.Text27.TabIndex = 28
        '
        'Text26
        '
        Me.Text26.AcceptsReturn = True
        Me.Text26.BackColor = System.Drawing.SystemColors.Window
        Me.Text26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text26.Location = New System.Drawing.Point(392, 80)
        Me.Text26.MaxLength = 0
        Me.Text26.Name = "Text26"
        Me.Text26.ReadOnly = True
        Me.Text26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text26.Size = New System.Drawing.Size(24, 25)
        Me.Text26.TabIndex = 27
        '
        'Text25
        '
        Me.Text25.AcceptsReturn = True
        Me.Text25.BackColor = System.Drawing.SystemColors.Window
        Me.Text25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text25.Location = New System.Drawing.Point(416, 80)
        Me.Text25.MaxLength = 0
        Me.Text25.Name = "Text25"
        Me.Text25.ReadOnly = True
        Me.Text25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text25.Size = New System.Drawing.Size(24, 25)
        Me.Text25.TabIndex = 26
        '
        'Text24
        '
        Me.Text24.AcceptsReturn = True
        Me.Text24.BackColor = System.Drawing.SystemColors.Window
        Me.Text24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text24.Location = New System.Drawing.Point(440, 80)
        Me.Text24.MaxLength = 0
        Me.Text24.Name = "Text24"
        Me.Text24.ReadOnly = True
        Me.Text24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text24.Size = New System.Drawing.Size(24, 25)
        Me.Text24.TabIndex = 25
        '
        'Text23
        '
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.SystemColors.Window
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text23.Location = New System.Drawing.Point(464, 80)
        Me.Text23.MaxLength = 0
        Me.Text23.Name = "Text23"
        Me.Text23.ReadOnly = True
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.Size = New System.Drawing.Size(24, 25)
        Me.Text23.TabIndex = 24
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.Window
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.Location = New System.Drawing.Point(488, 80)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.ReadOnly = True
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(24, 25)
        Me.Text22.TabIndex = 23
        '
        'Combo2
        '
        Me.Combo2.BackColor = System.Drawing.SystemColors.Window
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.Items.AddRange(New Object() {"100", "90", "80", "70", "60", "50", "40", "35", "30", "25", "20", "15", "10", "7", "5", "4", "3", "2", "1"})
        Me.Combo2.Location = New System.Drawing.Point(520, 80)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo2.Size = New System.Drawing.Size(73, 22)
        Me.Combo2.TabIndex = 22
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Window
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.Location = New System.Drawing.Point(8, 24)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.ReadOnly = True
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(24, 25)
        Me.Text21.TabIndex = 21
        Me.Text21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text20
        '
        Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.SystemColors.Window
        Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text20.Location = New System.Drawing.Point(32, 24)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
        Me.Text20.ReadOnly = True
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(24, 25)
        Me.Text20.TabIndex = 20
        Me.Text20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text19
        '
        Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.SystemColors.Window
        Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text19.Location = New System.Drawing.Point(56, 24)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
        Me.Text19.ReadOnly = True
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text19.Size = New System.Drawing.Size(24, 25)
        Me.Text19.TabIndex = 19
        Me.Text19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.Location = New System.Drawing.Point(80, 24)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.ReadOnly = True
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(24, 25)
        Me.Text18.TabIndex = 18
        Me.Text18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(104, 24)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.ReadOnly = True
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(24, 25)
        Me.Text17.TabIndex = 17
        Me.Text17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.Location = New System.Drawing.Point(128, 24)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.ReadOnly = True
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(24, 25)
        Me.Text16.TabIndex = 16
        Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(152, 24)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.ReadOnly = True
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(24, 25)
        Me.Text15.TabIndex = 15
        Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(176, 24)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.ReadOnly = True
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(24, 25)
        Me.Text14.TabIndex = 14
        Me.Text14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(200, 24)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(24, 25)
        Me.Text13.TabIndex = 13
        Me.Text13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.Location = New System.Drawing.Point(224, 24)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(24, 25)
        Me.Text12.TabIndex = 12
        Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(248, 24)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(24, 25)
        Me.Text11.TabIndex = 11
        Me.Text11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(272, 24)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(24, 25)
        Me.Text10.TabIndex = 10
        Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(296, 24)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(24, 25)
        Me.Text9.TabIndex = 9
        Me.Text9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(320, 24)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(24, 25)
        Me.Text8.TabIndex = 8
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(344, 24)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(24, 25)
        Me.Text7.TabIndex = 7
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(368, 24)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(24, 25)
        Me.Text6.TabIndex = 6
        Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(392, 24)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(24, 25)
        Me.Text5.TabIndex = 5
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(416, 24)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(24, 25)
        Me.Text4.TabIndex = 4
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(440, 24)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(24, 25)
        Me.Text3.TabIndex = 3
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(464, 24)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(24, 25)
        Me.Text2.TabIndex = 2
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(488, 24)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(24, 25)
        Me.Text1.TabIndex = 1
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Items.AddRange(New Object() {"1.5", "2.5", "4", "6", "10", "16", "25", "35", "50", "70", "95", "120", "150", "185", "240", "300", "2*120", "2*150", "2*185", "3*120", "3*150", "3*185"})
        Me.Combo1.Location = New System.Drawing.Point(520, 24)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(73, 22)
        Me.Combo1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(168, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(337, 17)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Short Circuit Current   sc in ka"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(176, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(329, 17)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Line Lenght in meter(cable in Copper)"
        '
        'ShortCircuitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(599, 397)
        Me.Controls.Add(Me.Text43)
        Me.Controls.Add(Me.Text84)
        Me.Controls.Add(Me.Text83)
        Me.Controls.Add(Me.Text82)
        Me.Controls.Add(Me.Text81)
        Me.Controls.Add(Me.Text80)
        Me.Controls.Add(Me.Text79)
        Me.Controls.Add(Me.Text78)
        Me.Controls.Add(Me.Text77)
        Me.Controls.Add(Me.Text76)
        Me.Controls.Add(Me.Text75)
        Me.Controls.Add(Me.Text74)
        Me.Controls.Add(Me.Text73)
        Me.Controls.Add(Me.Text72)
        Me.Controls.Add(Me.Text71)
        Me.Controls.Add(Me.Text70)
        Me.Controls.Add(Me.Text69)
        Me.Controls.Add(Me.Text68)
        Me.Controls.Add(Me.Text67)
        Me.Controls.Add(Me.Text66)
        Me.Controls.Add(Me.Text65)
        Me.Controls.Add(Me.Text64)
        Me.Controls.Add(Me.Combo4)
        Me.Controls.Add(Me.Text63)
        Me.Controls.Add(Me.Text62)
        Me.Controls.Add(Me.Text61)
        Me.Controls.Add(Me.Text60)
        Me.Controls.Add(Me.Text59)
        Me.Controls.Add(Me.Text58)
        Me.Controls.Add(Me.Text57)
        Me.Controls.Add(Me.Text56)
        Me.Controls.Add(Me.Text55)
        Me.Controls.Add(Me.Text54)
        Me.Controls.Add(Me.Text53)
        Me.Controls.Add(Me.Text52)
        Me.Controls.Add(Me.Text51)
        Me.Controls.Add(Me.Text50)
        Me.Controls.Add(Me.Text49)
        Me.Controls.Add(Me.Text48)
        Me.Controls.Add(Me.Text47)
        Me.Controls.Add(Me.Text46)
        Me.Controls.Add(Me.Text45)
        Me.Controls.Add(Me.Text44)
        Me.Controls.Add(Me.Combo3)
        Me.Controls.Add(Me.Text42)
        Me.Controls.Add(Me.Text41)
        Me.Controls.Add(Me.Text40)
        Me.Controls.Add(Me.Text39)
        Me.Controls.Add(Me.Text38)
        Me.Controls.Add(Me.Text37)
        Me.Controls.Add(Me.Text36)
        Me.Controls.Add(Me.Text35)
        Me.Controls.Add(Me.Text34)
        Me.Controls.Add(Me.Text33)
        Me.Controls.Add(Me.Text32)
        Me.Controls.Add(Me.Text31)
        Me.Controls.Add(Me.Text30)
        Me.Controls.Add(Me.Text29)
        Me.Controls.Add(Me.Text28)
        Me.Controls.Add(Me.Text27)
        Me.Controls.Add(Me.Text26)
        Me.Controls.Add(Me.Text25)
        Me.Controls.Add(Me.Text24)
        Me.Controls.Add(Me.Text23)
        Me.Controls.Add(Me.Text22)
        Me.Controls.Add(Me.Combo2)
        Me.Controls.Add(Me.Text21)
        Me.Controls.Add(Me.Text20)
        Me.Controls.Add(Me.Text19)
        Me.Controls.Add(Me.Text18)
        Me.Controls.Add(Me.Text17)
        Me.Controls.Add(Me.Text16)
        Me.Controls.Add(Me.Text15)
        Me.Controls.Add(Me.Text14)
        Me.Controls.Add(Me.Text13)
        Me.Controls.Add(Me.Text12)
        Me.Controls.Add(Me.Text11)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ShortCircuitForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Tables and diagrams To Determine Short CirCuit Current"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class

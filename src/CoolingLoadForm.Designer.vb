<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoolingLoadForm
#Region "Windows Form Designer generated code "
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
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents LoadFactorD As System.Windows.Forms.TextBox
	Public WithEvents EquipmentResult As System.Windows.Forms.TextBox
	Public WithEvents EquipmentFactorE As System.Windows.Forms.TextBox
	Public WithEvents EquipmentFactorD As System.Windows.Forms.TextBox
	Public WithEvents EquipmentFactorC As System.Windows.Forms.TextBox
	Public WithEvents EquipmentFactorB As System.Windows.Forms.TextBox
	Public WithEvents EquipmentFactorA As System.Windows.Forms.TextBox
	Public WithEvents LoadResult As System.Windows.Forms.TextBox
	Public WithEvents LoadFactorC As System.Windows.Forms.TextBox
	Public WithEvents LoadFactorB As System.Windows.Forms.TextBox
	Public WithEvents LoadFactorA As System.Windows.Forms.TextBox
	Public WithEvents MultiplierProduct As System.Windows.Forms.TextBox
	Public WithEvents MultiplierThree As System.Windows.Forms.TextBox
	Public WithEvents MultiplierTwo As System.Windows.Forms.TextBox
	Public WithEvents MultiplierOne As System.Windows.Forms.TextBox
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents SolarRadiationTitle As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents LightingCoolingTitle As System.Windows.Forms.Label
	Public WithEvents CaptionArray As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.EquipmentFactorB = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.LoadFactorD = New System.Windows.Forms.TextBox()
        Me.EquipmentResult = New System.Windows.Forms.TextBox()
        Me.EquipmentFactorE = New System.Windows.Forms.TextBox()
        Me.EquipmentFactorD = New System.Windows.Forms.TextBox()
        Me.EquipmentFactorC = New System.Windows.Forms.TextBox()
        Me.EquipmentFactorA = New System.Windows.Forms.TextBox()
        Me.LoadResult = New System.Windows.Forms.TextBox()
        Me.LoadFactorC = New System.Windows.Forms.TextBox()
        Me.LoadFactorB = New System.Windows.Forms.TextBox()
        Me.LoadFactorA = New System.Windows.Forms.TextBox()
        Me.MultiplierProduct = New System.Windows.Forms.TextBox()
        Me.MultiplierThree = New System.Windows.Forms.TextBox()
        Me.MultiplierTwo = New System.Windows.Forms.TextBox()
        Me.MultiplierOne = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SolarRadiationTitle = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LightingCoolingTitle = New System.Windows.Forms.Label()
        Me.CaptionArray = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.CaptionArray, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EquipmentFactorB
        '
        Me.EquipmentFactorB.AcceptsReturn = True
        Me.EquipmentFactorB.BackColor = System.Drawing.SystemColors.Window
        Me.EquipmentFactorB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EquipmentFactorB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentFactorB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EquipmentFactorB.Location = New System.Drawing.Point(8, 264)
        Me.EquipmentFactorB.MaxLength = 0
        Me.EquipmentFactorB.Name = "EquipmentFactorB"
        Me.EquipmentFactorB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EquipmentFactorB.Size = New System.Drawing.Size(121, 25)
        Me.EquipmentFactorB.TabIndex = 21
        Me.EquipmentFactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.EquipmentFactorB, "W - قدرة المصباح")
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(144, 400)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 25)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = " معدل الحرارة المحسوسة"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label26, "Ms معدل الحرارة المحسوسة التي يعطيها الشخص الواحد وهي تتوقف علي درجة نشاطه" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "و" & _
                "تستخرج قيمتها من الجداول")
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(384, 432)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(137, 25)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "معامل حمل التبريد "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label23, "CLF - معامل حمل التبريد وتستخرج قيمته من الجداول." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(376, 328)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(145, 25)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "معامل حمل التبريد"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label16, "CLF - معامل حمل التبريد وتستخرج قيمته من الجداول")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(136, 296)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(121, 25)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "معامل الكبح"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label14, "Fb معامل الكبح ويساوي1 للمصابيح العادية و1.2 لمصابيح الفلوريسنت")
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(376, 296)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(145, 25)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "نسبة المصابيح المستخدمة"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label13, "Fu - نسبة المصابيح المستخدمة")
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(136, 264)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(121, 25)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "قدرة المصباح"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label12, "NL - عدد المصابيح")
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(408, 264)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(113, 17)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "عدد المصابيح"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label11, "NL - عدد المصابيح")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(144, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(113, 25)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "CLF"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label8, "معامل حما التبريد وتستخرج قيمته من الجداول")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(144, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(113, 25)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "معامل الكسب الحراري"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label7, "SHGF(max) معامل الكسب الحراري الشمسي وتستخرج قيمته من الجداول." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(8, 528)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text8.Size = New System.Drawing.Size(129, 25)
        Me.Text8.TabIndex = 45
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(8, 496)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text7.Size = New System.Drawing.Size(129, 25)
        Me.Text7.TabIndex = 43
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(264, 528)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text6.Size = New System.Drawing.Size(105, 25)
        Me.Text6.TabIndex = 42
        Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(264, 496)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text5.Size = New System.Drawing.Size(105, 25)
        Me.Text5.TabIndex = 41
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(8, 432)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text4.Size = New System.Drawing.Size(129, 25)
        Me.Text4.TabIndex = 39
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(264, 432)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text3.Size = New System.Drawing.Size(105, 25)
        Me.Text3.TabIndex = 38
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(8, 400)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text2.Size = New System.Drawing.Size(129, 25)
        Me.Text2.TabIndex = 37
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(264, 400)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text1.Size = New System.Drawing.Size(105, 25)
        Me.Text1.TabIndex = 36
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(32, 368)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Option2.Size = New System.Drawing.Size(145, 25)
        Me.Option2.TabIndex = 35
        Me.Option2.TabStop = True
        Me.Option2.Text = "الحرارة الكامنة"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(192, 368)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Option1.Size = New System.Drawing.Size(105, 25)
        Me.Option1.TabIndex = 34
        Me.Option1.TabStop = True
        Me.Option1.Text = "الحرارة المحسوسة"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'LoadFactorD
        '
        Me.LoadFactorD.AcceptsReturn = True
        Me.LoadFactorD.BackColor = System.Drawing.SystemColors.Window
        Me.LoadFactorD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadFactorD.Location = New System.Drawing.Point(24, 176)
        Me.LoadFactorD.MaxLength = 0
        Me.LoadFactorD.Name = "LoadFactorD"
        Me.LoadFactorD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoadFactorD.Size = New System.Drawing.Size(113, 25)
        Me.LoadFactorD.TabIndex = 32
        Me.LoadFactorD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EquipmentResult
        '
        Me.EquipmentResult.AcceptsReturn = True
        Me.EquipmentResult.BackColor = System.Drawing.SystemColors.Window
        Me.EquipmentResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EquipmentResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EquipmentResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EquipmentResult.Location = New System.Drawing.Point(8, 328)
        Me.EquipmentResult.MaxLength = 0
        Me.EquipmentResult.Name = "EquipmentResult"
        Me.EquipmentResult.ReadOnly = True
        Me.EquipmentResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EquipmentResult.Size = New System.Drawing.Size(121, 25)
        Me.EquipmentResult.TabIndex = 28
        Me.EquipmentResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EquipmentFactorE
        '
        Me.EquipmentFactorE.AcceptsReturn = True
        Me.EquipmentFactorE.BackColor = System.Drawing.SystemColors.Window
        Me.EquipmentFactorE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EquipmentFactorE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentFactorE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EquipmentFactorE.Location = New System.Drawing.Point(264, 328)
        Me.EquipmentFactorE.MaxLength = 0
        Me.EquipmentFactorE.Name = "EquipmentFactorE"
        Me.EquipmentFactorE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EquipmentFactorE.Size = New System.Drawing.Size(105, 25)
        Me.EquipmentFactorE.TabIndex = 27
        Me.EquipmentFactorE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EquipmentFactorD
        '
        Me.EquipmentFactorD.AcceptsReturn = True
        Me.EquipmentFactorD.BackColor = System.Drawing.SystemColors.Window
        Me.EquipmentFactorD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EquipmentFactorD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentFactorD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EquipmentFactorD.Location = New System.Drawing.Point(8, 296)
        Me.EquipmentFactorD.MaxLength = 0
        Me.EquipmentFactorD.Name = "EquipmentFactorD"
        Me.EquipmentFactorD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EquipmentFactorD.Size = New System.Drawing.Size(121, 25)
        Me.EquipmentFactorD.TabIndex = 24
        Me.EquipmentFactorD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EquipmentFactorC
        '
        Me.EquipmentFactorC.AcceptsReturn = True
        Me.EquipmentFactorC.BackColor = System.Drawing.SystemColors.Window
        Me.EquipmentFactorC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EquipmentFactorC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentFactorC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EquipmentFactorC.Location = New System.Drawing.Point(264, 296)
        Me.EquipmentFactorC.MaxLength = 0
        Me.EquipmentFactorC.Name = "EquipmentFactorC"
        Me.EquipmentFactorC.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EquipmentFactorC.Size = New System.Drawing.Size(105, 25)
        Me.EquipmentFactorC.TabIndex = 23
        Me.EquipmentFactorC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EquipmentFactorA
        '
        Me.EquipmentFactorA.AcceptsReturn = True
        Me.EquipmentFactorA.BackColor = System.Drawing.SystemColors.Window
        Me.EquipmentFactorA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EquipmentFactorA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentFactorA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EquipmentFactorA.Location = New System.Drawing.Point(264, 264)
        Me.EquipmentFactorA.MaxLength = 0
        Me.EquipmentFactorA.Name = "EquipmentFactorA"
        Me.EquipmentFactorA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EquipmentFactorA.Size = New System.Drawing.Size(105, 25)
        Me.EquipmentFactorA.TabIndex = 19
        Me.EquipmentFactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadResult
        '
        Me.LoadResult.AcceptsReturn = True
        Me.LoadResult.BackColor = System.Drawing.SystemColors.Window
        Me.LoadResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoadResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadResult.Location = New System.Drawing.Point(272, 208)
        Me.LoadResult.MaxLength = 0
        Me.LoadResult.Name = "LoadResult"
        Me.LoadResult.ReadOnly = True
        Me.LoadResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoadResult.Size = New System.Drawing.Size(105, 25)
        Me.LoadResult.TabIndex = 17
        Me.LoadResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadFactorC
        '
        Me.LoadFactorC.AcceptsReturn = True
        Me.LoadFactorC.BackColor = System.Drawing.SystemColors.Window
        Me.LoadFactorC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadFactorC.Location = New System.Drawing.Point(272, 176)
        Me.LoadFactorC.MaxLength = 0
        Me.LoadFactorC.Name = "LoadFactorC"
        Me.LoadFactorC.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoadFactorC.Size = New System.Drawing.Size(105, 25)
        Me.LoadFactorC.TabIndex = 14
        Me.LoadFactorC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadFactorB
        '
        Me.LoadFactorB.AcceptsReturn = True
        Me.LoadFactorB.BackColor = System.Drawing.SystemColors.Window
        Me.LoadFactorB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadFactorB.Location = New System.Drawing.Point(24, 144)
        Me.LoadFactorB.MaxLength = 0
        Me.LoadFactorB.Name = "LoadFactorB"
        Me.LoadFactorB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoadFactorB.Size = New System.Drawing.Size(113, 25)
        Me.LoadFactorB.TabIndex = 13
        Me.LoadFactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadFactorA
        '
        Me.LoadFactorA.AcceptsReturn = True
        Me.LoadFactorA.BackColor = System.Drawing.SystemColors.Window
        Me.LoadFactorA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadFactorA.Location = New System.Drawing.Point(272, 144)
        Me.LoadFactorA.MaxLength = 0
        Me.LoadFactorA.Name = "LoadFactorA"
        Me.LoadFactorA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoadFactorA.Size = New System.Drawing.Size(105, 25)
        Me.LoadFactorA.TabIndex = 11
        Me.LoadFactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MultiplierProduct
        '
        Me.MultiplierProduct.AcceptsReturn = True
        Me.MultiplierProduct.BackColor = System.Drawing.SystemColors.Window
        Me.MultiplierProduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MultiplierProduct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MultiplierProduct.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplierProduct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MultiplierProduct.Location = New System.Drawing.Point(24, 72)
        Me.MultiplierProduct.MaxLength = 0
        Me.MultiplierProduct.Name = "MultiplierProduct"
        Me.MultiplierProduct.ReadOnly = True
        Me.MultiplierProduct.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiplierProduct.Size = New System.Drawing.Size(121, 25)
        Me.MultiplierProduct.TabIndex = 4
        Me.MultiplierProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MultiplierThree
        '
        Me.MultiplierThree.AcceptsReturn = True
        Me.MultiplierThree.BackColor = System.Drawing.SystemColors.Window
        Me.MultiplierThree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MultiplierThree.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplierThree.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MultiplierThree.Location = New System.Drawing.Point(320, 72)
        Me.MultiplierThree.MaxLength = 0
        Me.MultiplierThree.Name = "MultiplierThree"
        Me.MultiplierThree.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiplierThree.Size = New System.Drawing.Size(97, 27)
        Me.MultiplierThree.TabIndex = 3
        Me.MultiplierThree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MultiplierTwo
        '
        Me.MultiplierTwo.AcceptsReturn = True
        Me.MultiplierTwo.BackColor = System.Drawing.SystemColors.Window
        Me.MultiplierTwo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MultiplierTwo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplierTwo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MultiplierTwo.Location = New System.Drawing.Point(24, 40)
        Me.MultiplierTwo.MaxLength = 0
        Me.MultiplierTwo.Name = "MultiplierTwo"
        Me.MultiplierTwo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiplierTwo.Size = New System.Drawing.Size(121, 25)
        Me.MultiplierTwo.TabIndex = 2
        Me.MultiplierTwo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MultiplierOne
        '
        Me.MultiplierOne.AcceptsReturn = True
        Me.MultiplierOne.BackColor = System.Drawing.SystemColors.Window
        Me.MultiplierOne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MultiplierOne.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplierOne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MultiplierOne.Location = New System.Drawing.Point(320, 40)
        Me.MultiplierOne.MaxLength = 0
        Me.MultiplierOne.Name = "MultiplierOne"
        Me.MultiplierOne.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiplierOne.Size = New System.Drawing.Size(97, 25)
        Me.MultiplierOne.TabIndex = 1
        Me.MultiplierOne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(384, 400)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(145, 25)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = " عدد الأشخاص"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(152, 432)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 25)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Qs - كمية الحرارة"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(384, 496)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(145, 25)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "- قدرة المعدات"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(376, 528)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(145, 25)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "معامل حمل التبريد "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(144, 504)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 17)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "عدد المعدات"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(144, 528)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 25)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Qs - كمية الحرارة"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(256, 472)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(273, 17)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = " حساب حمل التبريد الناتج عن المعدات"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(312, 368)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(217, 17)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "حساب حمل التبريد الناتج عن الأشخاص"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SolarRadiationTitle
        '
        Me.SolarRadiationTitle.BackColor = System.Drawing.SystemColors.Control
        Me.SolarRadiationTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.SolarRadiationTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolarRadiationTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionArray.SetIndex(Me.SolarRadiationTitle, CType(1, Short))
        Me.SolarRadiationTitle.Location = New System.Drawing.Point(152, 120)
        Me.SolarRadiationTitle.Name = "SolarRadiationTitle"
        Me.SolarRadiationTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SolarRadiationTitle.Size = New System.Drawing.Size(369, 17)
        Me.SolarRadiationTitle.TabIndex = 31
        Me.SolarRadiationTitle.Text = "حساب حمل التبريد عن طريق الإشعاع الشمسي"
        Me.SolarRadiationTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(144, 328)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(113, 25)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Qs - كمية الحرارة"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(408, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(121, 25)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Qs - كمية الحرارة"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(392, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(137, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "معامل التظليل لزجاج الجدار SC"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(456, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(73, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "المساحة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(152, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(369, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = " حساب حمل التبريد عبر الجدران و الأسقف والزجاج و الالومنيوم والأبواب"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(432, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(97, 25)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "فرق درجة الحرارة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(184, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "المساحة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(416, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(113, 25)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "معامل انتقال الحرارة الكلي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(192, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Qs - كمية الحرارة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LightingCoolingTitle
        '
        Me.LightingCoolingTitle.BackColor = System.Drawing.SystemColors.Control
        Me.LightingCoolingTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.LightingCoolingTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LightingCoolingTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionArray.SetIndex(Me.LightingCoolingTitle, CType(0, Short))
        Me.LightingCoolingTitle.Location = New System.Drawing.Point(160, 248)
        Me.LightingCoolingTitle.Name = "LightingCoolingTitle"
        Me.LightingCoolingTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LightingCoolingTitle.Size = New System.Drawing.Size(369, 17)
        Me.LightingCoolingTitle.TabIndex = 0
        Me.LightingCoolingTitle.Text = " حساب حمل التبريد الناتج عن الإضاءة"
        Me.LightingCoolingTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoolingLoadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(536, 566)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Option2)
        Me.Controls.Add(Me.Option1)
        Me.Controls.Add(Me.LoadFactorD)
        Me.Controls.Add(Me.EquipmentResult)
        Me.Controls.Add(Me.EquipmentFactorE)
        Me.Controls.Add(Me.EquipmentFactorD)
        Me.Controls.Add(Me.EquipmentFactorC)
        Me.Controls.Add(Me.EquipmentFactorB)
        Me.Controls.Add(Me.EquipmentFactorA)
        Me.Controls.Add(Me.LoadResult)
        Me.Controls.Add(Me.LoadFactorC)
        Me.Controls.Add(Me.LoadFactorB)
        Me.Controls.Add(Me.LoadFactorA)
        Me.Controls.Add(Me.MultiplierProduct)
        Me.Controls.Add(Me.MultiplierThree)
        Me.Controls.Add(Me.MultiplierTwo)
        Me.Controls.Add(Me.MultiplierOne)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.SolarRadiationTitle)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LightingCoolingTitle)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(200, 51)
        Me.MaximizeBox = False
        Me.Name = "CoolingLoadForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "قانون حساب حمل التبريد عن طريق الإشعاع الشمسي"
        CType(Me.CaptionArray, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class

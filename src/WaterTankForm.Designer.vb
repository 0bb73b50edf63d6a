<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class WaterTankForm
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
	Public WithEvents building As System.Windows.Forms.ComboBox
	Public WithEvents Text28 As System.Windows.Forms.TextBox
	Public WithEvents Text16 As System.Windows.Forms.TextBox
	Public WithEvents Text15 As System.Windows.Forms.TextBox
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents _Label8_0 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Text27 As System.Windows.Forms.TextBox
	Public WithEvents Text26 As System.Windows.Forms.TextBox
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Frame12 As System.Windows.Forms.GroupBox
	Public WithEvents Text24 As System.Windows.Forms.TextBox
	Public WithEvents Text25 As System.Windows.Forms.TextBox
	Public WithEvents Text23 As System.Windows.Forms.TextBox
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Frame11 As System.Windows.Forms.GroupBox
	Public WithEvents Text14 As System.Windows.Forms.TextBox
	Public WithEvents Text13 As System.Windows.Forms.TextBox
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents Text21 As System.Windows.Forms.TextBox
	Public WithEvents Text22 As System.Windows.Forms.TextBox
	Public WithEvents Text20 As System.Windows.Forms.TextBox
	Public WithEvents Text19 As System.Windows.Forms.TextBox
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Frame10 As System.Windows.Forms.GroupBox
	Public WithEvents Text18 As System.Windows.Forms.TextBox
	Public WithEvents Text17 As System.Windows.Forms.TextBox
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(WaterTankForm))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.building = New System.Windows.Forms.ComboBox
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.Text28 = New System.Windows.Forms.TextBox
		Me.Text16 = New System.Windows.Forms.TextBox
		Me.Text15 = New System.Windows.Forms.TextBox
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.Text9 = New System.Windows.Forms.TextBox
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Label9 = New System.Windows.Forms.Label
		Me._Label8_0 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Frame12 = New System.Windows.Forms.GroupBox
		Me.Text27 = New System.Windows.Forms.TextBox
		Me.Text26 = New System.Windows.Forms.TextBox
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Frame11 = New System.Windows.Forms.GroupBox
		Me.Text24 = New System.Windows.Forms.TextBox
		Me.Text25 = New System.Windows.Forms.TextBox
		Me.Text23 = New System.Windows.Forms.TextBox
		Me.Check1 = New System.Windows.Forms.CheckBox
		Me.Option4 = New System.Windows.Forms.RadioButton
		Me.Option3 = New System.Windows.Forms.RadioButton
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me.Text21 = New System.Windows.Forms.TextBox
		Me.Text22 = New System.Windows.Forms.TextBox
		Me.Text20 = New System.Windows.Forms.TextBox
		Me.Text19 = New System.Windows.Forms.TextBox
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.Text18 = New System.Windows.Forms.TextBox
		Me.Text17 = New System.Windows.Forms.TextBox
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Frame8.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame12.SuspendLayout()
		Me.Frame11.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.SuspendLayout()
		ToolTip1.Active = True
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "حجم خزان المياة اللازم لتوفير المياة للمبنى"
		Me.ClientSize = New System.Drawing.Size(615, 154)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ControlBox = True
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "WaterTankForm"
		Me.building.Size = New System.Drawing.Size(153, 21)
		Me.building.Location = New System.Drawing.Point(376, 8)
		Me.building.Items.AddRange(New Object(){"مكتب", "سكني", "فندق", "المستشفى", "الجامعة", "المدينة الجامعية", "المعامل", "المطبخ", "الجمانزيوم", "مركز تجاري", "السجون", "المسجد"})
		Me.building.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.building.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.building.TabIndex = 63
		Me.building.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.building.BackColor = System.Drawing.SystemColors.Window
		Me.building.CausesValidation = True
		Me.building.Enabled = True
		Me.building.ForeColor = System.Drawing.SystemColors.WindowText
		Me.building.IntegralHeight = True
		Me.building.Cursor = System.Windows.Forms.Cursors.Default
		Me.building.Sorted = False
		Me.building.TabStop = True
		Me.building.Visible = True
		Me.building.Name = "building"
		Me.Frame8.Text = "المطبخ"
		Me.Frame8.Size = New System.Drawing.Size(601, 41)
		Me.Frame8.Location = New System.Drawing.Point(8, 48)
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame8.TabIndex = 42
		Me.Frame8.Visible = False
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Enabled = True
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame8.Name = "Frame8"
		Me.Text28.AutoSize = False
		Me.Text28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text28.Size = New System.Drawing.Size(81, 25)
		Me.Text28.Location = New System.Drawing.Point(440, 8)
		Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text28.TabIndex = 84
		Me.Text28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text28.AcceptsReturn = True
		Me.Text28.BackColor = System.Drawing.SystemColors.Window
		Me.Text28.CausesValidation = True
		Me.Text28.Enabled = True
		Me.Text28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text28.HideSelection = True
		Me.Text28.ReadOnly = False
		Me.Text28.Maxlength = 0
		Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text28.MultiLine = False
		Me.Text28.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text28.TabStop = True
		Me.Text28.Visible = True
		Me.Text28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text28.Name = "Text28"
		Me.Text16.AutoSize = False
		Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text16.Size = New System.Drawing.Size(105, 25)
		Me.Text16.Location = New System.Drawing.Point(72, 8)
		Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text16.TabIndex = 45
		Me.Text16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text16.AcceptsReturn = True
		Me.Text16.BackColor = System.Drawing.SystemColors.Window
		Me.Text16.CausesValidation = True
		Me.Text16.Enabled = True
		Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text16.HideSelection = True
		Me.Text16.ReadOnly = False
		Me.Text16.Maxlength = 0
		Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text16.MultiLine = False
		Me.Text16.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text16.TabStop = True
		Me.Text16.Visible = True
		Me.Text16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text16.Name = "Text16"
		Me.Text15.AutoSize = False
		Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text15.Size = New System.Drawing.Size(81, 27)
		Me.Text15.Location = New System.Drawing.Point(264, 8)
		Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text15.TabIndex = 44
		Me.Text15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text15.AcceptsReturn = True
		Me.Text15.BackColor = System.Drawing.SystemColors.Window
		Me.Text15.CausesValidation = True
		Me.Text15.Enabled = True
		Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text15.HideSelection = True
		Me.Text15.ReadOnly = False
		Me.Text15.Maxlength = 0
		Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text15.MultiLine = False
		Me.Text15.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text15.TabStop = True
		Me.Text15.Visible = True
		Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text15.Name = "Text15"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label40.Text = "عدد الاشخاص"
		Me.Label40.Size = New System.Drawing.Size(65, 17)
		Me.Label40.Location = New System.Drawing.Point(528, 16)
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label40.TabIndex = 85
		Me.Label40.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Enabled = True
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.UseMnemonic = True
		Me.Label40.Visible = True
		Me.Label40.AutoSize = False
		Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label40.Name = "Label40"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label24.Text = "gpd"
		Me.Label24.Size = New System.Drawing.Size(33, 17)
		Me.Label24.Location = New System.Drawing.Point(32, 16)
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label24.TabIndex = 47
		Me.Label24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Enabled = True
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.UseMnemonic = True
		Me.Label24.Visible = True
		Me.Label24.AutoSize = False
		Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label24.Name = "Label24"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label23.Text = "كمية الاستهلاك"
		Me.Label23.Size = New System.Drawing.Size(73, 17)
		Me.Label23.Location = New System.Drawing.Point(184, 16)
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label23.TabIndex = 46
		Me.Label23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Enabled = True
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.UseMnemonic = True
		Me.Label23.Visible = True
		Me.Label23.AutoSize = False
		Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label23.Name = "Label23"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label22.Text = "عدد الوجبات"
		Me.Label22.Size = New System.Drawing.Size(73, 17)
		Me.Label22.Location = New System.Drawing.Point(352, 16)
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label22.TabIndex = 43
		Me.Label22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Enabled = True
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.UseMnemonic = True
		Me.Label22.Visible = True
		Me.Label22.AutoSize = False
		Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label22.Name = "Label22"
		Me.Frame6.Text = "المدينة الجامعية"
		Me.Frame6.Size = New System.Drawing.Size(601, 41)
		Me.Frame6.Location = New System.Drawing.Point(8, 48)
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame6.TabIndex = 30
		Me.Frame6.Visible = False
		Me.Frame6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Enabled = True
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame6.Name = "Frame6"
		Me.Text12.AutoSize = False
		Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text12.Size = New System.Drawing.Size(105, 25)
		Me.Text12.Location = New System.Drawing.Point(72, 8)
		Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text12.TabIndex = 35
		Me.Text12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text12.AcceptsReturn = True
		Me.Text12.BackColor = System.Drawing.SystemColors.Window
		Me.Text12.CausesValidation = True
		Me.Text12.Enabled = True
		Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text12.HideSelection = True
		Me.Text12.ReadOnly = False
		Me.Text12.Maxlength = 0
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.MultiLine = False
		Me.Text12.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text12.TabStop = True
		Me.Text12.Visible = True
		Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text12.Name = "Text12"
		Me.Text11.AutoSize = False
		Me.Text11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text11.Size = New System.Drawing.Size(105, 25)
		Me.Text11.Location = New System.Drawing.Point(384, 8)
		Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text11.TabIndex = 31
		Me.Text11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text11.AcceptsReturn = True
		Me.Text11.BackColor = System.Drawing.SystemColors.Window
		Me.Text11.CausesValidation = True
		Me.Text11.Enabled = True
		Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.HideSelection = True
		Me.Text11.ReadOnly = False
		Me.Text11.Maxlength = 0
		Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text11.MultiLine = False
		Me.Text11.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text11.TabStop = True
		Me.Text11.Visible = True
		Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text11.Name = "Text11"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label18.Text = "gpd"
		Me.Label18.Size = New System.Drawing.Size(49, 17)
		Me.Label18.Location = New System.Drawing.Point(16, 16)
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label18.TabIndex = 34
		Me.Label18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Enabled = True
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.UseMnemonic = True
		Me.Label18.Visible = True
		Me.Label18.AutoSize = False
		Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label18.Name = "Label18"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label17.Text = "كمية الاستهلاك"
		Me.Label17.Size = New System.Drawing.Size(73, 17)
		Me.Label17.Location = New System.Drawing.Point(184, 16)
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label17.TabIndex = 33
		Me.Label17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Enabled = True
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.UseMnemonic = True
		Me.Label17.Visible = True
		Me.Label17.AutoSize = False
		Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label17.Name = "Label17"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label16.Text = "الطلاب"
		Me.Label16.Size = New System.Drawing.Size(89, 17)
		Me.Label16.Location = New System.Drawing.Point(504, 16)
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label16.TabIndex = 32
		Me.Label16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Enabled = True
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.UseMnemonic = True
		Me.Label16.Visible = True
		Me.Label16.AutoSize = False
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label16.Name = "Label16"
		Me.Frame5.Text = "الجامعات"
		Me.Frame5.Size = New System.Drawing.Size(601, 41)
		Me.Frame5.Location = New System.Drawing.Point(8, 48)
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame5.TabIndex = 24
		Me.Frame5.Visible = False
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Enabled = True
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5.Name = "Frame5"
		Me.Text10.AutoSize = False
		Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text10.Size = New System.Drawing.Size(105, 25)
		Me.Text10.Location = New System.Drawing.Point(72, 8)
		Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text10.TabIndex = 29
		Me.Text10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text10.AcceptsReturn = True
		Me.Text10.BackColor = System.Drawing.SystemColors.Window
		Me.Text10.CausesValidation = True
		Me.Text10.Enabled = True
		Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.HideSelection = True
		Me.Text10.ReadOnly = False
		Me.Text10.Maxlength = 0
		Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text10.MultiLine = False
		Me.Text10.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text10.TabStop = True
		Me.Text10.Visible = True
		Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text10.Name = "Text10"
		Me.Text9.AutoSize = False
		Me.Text9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text9.Size = New System.Drawing.Size(105, 25)
		Me.Text9.Location = New System.Drawing.Point(384, 8)
		Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text9.TabIndex = 27
		Me.Text9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text9.AcceptsReturn = True
		Me.Text9.BackColor = System.Drawing.SystemColors.Window
		Me.Text9.CausesValidation = True
		Me.Text9.Enabled = True
		Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.HideSelection = True
		Me.Text9.ReadOnly = False
		Me.Text9.Maxlength = 0
		Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text9.MultiLine = False
		Me.Text9.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text9.TabStop = True
		Me.Text9.Visible = True
		Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text9.Name = "Text9"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label15.Text = "gpd"
		Me.Label15.Size = New System.Drawing.Size(33, 17)
		Me.Label15.Location = New System.Drawing.Point(32, 16)
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label15.TabIndex = 28
		Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Enabled = True
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.UseMnemonic = True
		Me.Label15.Visible = True
		Me.Label15.AutoSize = False
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label15.Name = "Label15"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label14.Text = "كمية الاستهلاك"
		Me.Label14.Size = New System.Drawing.Size(73, 17)
		Me.Label14.Location = New System.Drawing.Point(184, 16)
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label14.TabIndex = 26
		Me.Label14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Enabled = True
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.UseMnemonic = True
		Me.Label14.Visible = True
		Me.Label14.AutoSize = False
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label14.Name = "Label14"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label13.Text = "الطلاب و الموظفون"
		Me.Label13.Size = New System.Drawing.Size(82, 13)
		Me.Label13.Location = New System.Drawing.Point(504, 16)
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label13.TabIndex = 25
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Enabled = True
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.UseMnemonic = True
		Me.Label13.Visible = True
		Me.Label13.AutoSize = True
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label13.Name = "Label13"
		Me.Frame3.Text = "فندق"
		Me.Frame3.Size = New System.Drawing.Size(601, 41)
		Me.Frame3.Location = New System.Drawing.Point(8, 48)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame3.TabIndex = 12
		Me.Frame3.Visible = False
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Enabled = True
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.Name = "Frame3"
		Me.Text6.AutoSize = False
		Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text6.Size = New System.Drawing.Size(105, 25)
		Me.Text6.Location = New System.Drawing.Point(72, 8)
		Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text6.TabIndex = 16
		Me.Text6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text6.AcceptsReturn = True
		Me.Text6.BackColor = System.Drawing.SystemColors.Window
		Me.Text6.CausesValidation = True
		Me.Text6.Enabled = True
		Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.HideSelection = True
		Me.Text6.ReadOnly = False
		Me.Text6.Maxlength = 0
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.MultiLine = False
		Me.Text6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text6.TabStop = True
		Me.Text6.Visible = True
		Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text6.Name = "Text6"
		Me.Text5.AutoSize = False
		Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text5.Size = New System.Drawing.Size(105, 27)
		Me.Text5.Location = New System.Drawing.Point(384, 8)
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text5.TabIndex = 14
		Me.Text5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.AcceptsReturn = True
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.CausesValidation = True
		Me.Text5.Enabled = True
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.HideSelection = True
		Me.Text5.ReadOnly = False
		Me.Text5.Maxlength = 0
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.MultiLine = False
		Me.Text5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text5.TabStop = True
		Me.Text5.Visible = True
		Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text5.Name = "Text5"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label9.Text = "gpd"
		Me.Label9.Size = New System.Drawing.Size(33, 17)
		Me.Label9.Location = New System.Drawing.Point(32, 16)
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label9.TabIndex = 17
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Enabled = True
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.UseMnemonic = True
		Me.Label9.Visible = True
		Me.Label9.AutoSize = False
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label9.Name = "Label9"
		Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label8_0.Text = "كمية الاستهلاك"
		Me._Label8_0.Size = New System.Drawing.Size(73, 17)
		Me._Label8_0.Location = New System.Drawing.Point(184, 16)
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me._Label8_0.TabIndex = 15
		Me._Label8_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_0.Enabled = True
		Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.UseMnemonic = True
		Me._Label8_0.Visible = True
		Me._Label8_0.AutoSize = False
		Me._Label8_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label8_0.Name = "_Label8_0"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label7.Text = "عدد غرف النوم"
		Me.Label7.Size = New System.Drawing.Size(65, 17)
		Me.Label7.Location = New System.Drawing.Point(528, 16)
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
		Me.Frame2.Text = "سكني"
		Me.Frame2.Size = New System.Drawing.Size(601, 41)
		Me.Frame2.Location = New System.Drawing.Point(8, 48)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame2.TabIndex = 6
		Me.Frame2.Visible = False
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Enabled = True
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.Name = "Frame2"
		Me.Text4.AutoSize = False
		Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text4.Size = New System.Drawing.Size(105, 27)
		Me.Text4.Location = New System.Drawing.Point(72, 8)
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text4.TabIndex = 10
		Me.Text4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.AcceptsReturn = True
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.CausesValidation = True
		Me.Text4.Enabled = True
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.HideSelection = True
		Me.Text4.ReadOnly = False
		Me.Text4.Maxlength = 0
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.MultiLine = False
		Me.Text4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text4.TabStop = True
		Me.Text4.Visible = True
		Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text4.Name = "Text4"
		Me.Text3.AutoSize = False
		Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text3.Size = New System.Drawing.Size(105, 25)
		Me.Text3.Location = New System.Drawing.Point(384, 8)
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text3.TabIndex = 8
		Me.Text3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.CausesValidation = True
		Me.Text3.Enabled = True
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.HideSelection = True
		Me.Text3.ReadOnly = False
		Me.Text3.Maxlength = 0
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.MultiLine = False
		Me.Text3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text3.TabStop = True
		Me.Text3.Visible = True
		Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text3.Name = "Text3"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label6.Text = "gpd"
		Me.Label6.Size = New System.Drawing.Size(33, 25)
		Me.Label6.Location = New System.Drawing.Point(32, 8)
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
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label5.Text = "كمية الاستهلاك"
		Me.Label5.Size = New System.Drawing.Size(73, 17)
		Me.Label5.Location = New System.Drawing.Point(184, 16)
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
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label4.Text = "عدد غرف النوم"
		Me.Label4.Size = New System.Drawing.Size(65, 13)
		Me.Label4.Location = New System.Drawing.Point(528, 16)
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label4.TabIndex = 7
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = True
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Frame1.Text = "مكتب"
		Me.Frame1.Size = New System.Drawing.Size(601, 41)
		Me.Frame1.Location = New System.Drawing.Point(8, 48)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame1.TabIndex = 0
		Me.Frame1.Visible = False
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Enabled = True
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.Name = "Frame1"
		Me.Text2.AutoSize = False
		Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text2.Size = New System.Drawing.Size(105, 27)
		Me.Text2.Location = New System.Drawing.Point(72, 8)
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text2.TabIndex = 4
		Me.Text2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text2.AcceptsReturn = True
		Me.Text2.BackColor = System.Drawing.SystemColors.Window
		Me.Text2.CausesValidation = True
		Me.Text2.Enabled = True
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.HideSelection = True
		Me.Text2.ReadOnly = False
		Me.Text2.Maxlength = 0
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.MultiLine = False
		Me.Text2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text2.TabStop = True
		Me.Text2.Visible = True
		Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text2.Name = "Text2"
		Me.Text1.AutoSize = False
		Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text1.Size = New System.Drawing.Size(105, 27)
		Me.Text1.Location = New System.Drawing.Point(384, 8)
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text1.TabIndex = 2
		Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.CausesValidation = True
		Me.Text1.Enabled = True
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.HideSelection = True
		Me.Text1.ReadOnly = False
		Me.Text1.Maxlength = 0
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.MultiLine = False
		Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text1.TabStop = True
		Me.Text1.Visible = True
		Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text1.Name = "Text1"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label3.Text = "gpd"
		Me.Label3.Size = New System.Drawing.Size(25, 17)
		Me.Label3.Location = New System.Drawing.Point(40, 16)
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
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label2.Text = "كمية الاستهلاك"
		Me.Label2.Size = New System.Drawing.Size(67, 13)
		Me.Label2.Location = New System.Drawing.Point(190, 16)
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label2.TabIndex = 3
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = True
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1.Text = "عدد الاشخاص"
		Me.Label1.Size = New System.Drawing.Size(60, 13)
		Me.Label1.Location = New System.Drawing.Point(533, 16)
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label1.TabIndex = 1
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = True
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Frame4.Text = "المستشفى"
		Me.Frame4.Size = New System.Drawing.Size(601, 41)
		Me.Frame4.Location = New System.Drawing.Point(8, 48)
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame4.TabIndex = 18
		Me.Frame4.Visible = False
		Me.Frame4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Enabled = True
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame4.Name = "Frame4"
		Me.Text8.AutoSize = False
		Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text8.Size = New System.Drawing.Size(105, 25)
		Me.Text8.Location = New System.Drawing.Point(72, 8)
		Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text8.TabIndex = 22
		Me.Text8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text8.AcceptsReturn = True
		Me.Text8.BackColor = System.Drawing.SystemColors.Window
		Me.Text8.CausesValidation = True
		Me.Text8.Enabled = True
		Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text8.HideSelection = True
		Me.Text8.ReadOnly = False
		Me.Text8.Maxlength = 0
		Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text8.MultiLine = False
		Me.Text8.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text8.TabStop = True
		Me.Text8.Visible = True
		Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text8.Name = "Text8"
		Me.Text7.AutoSize = False
		Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text7.Size = New System.Drawing.Size(105, 25)
		Me.Text7.Location = New System.Drawing.Point(384, 8)
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text7.TabIndex = 20
		Me.Text7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text7.AcceptsReturn = True
		Me.Text7.BackColor = System.Drawing.SystemColors.Window
		Me.Text7.CausesValidation = True
		Me.Text7.Enabled = True
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.HideSelection = True
		Me.Text7.ReadOnly = False
		Me.Text7.Maxlength = 0
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.MultiLine = False
		Me.Text7.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text7.TabStop = True
		Me.Text7.Visible = True
		Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text7.Name = "Text7"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label12.Text = "gpd"
		Me.Label12.Size = New System.Drawing.Size(25, 17)
		Me.Label12.Location = New System.Drawing.Point(40, 16)
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label12.TabIndex = 23
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Enabled = True
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.UseMnemonic = True
		Me.Label12.Visible = True
		Me.Label12.AutoSize = False
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label12.Name = "Label12"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label11.Text = "كمية الاستهلاك"
		Me.Label11.Size = New System.Drawing.Size(73, 17)
		Me.Label11.Location = New System.Drawing.Point(184, 16)
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label11.TabIndex = 21
		Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Enabled = True
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.UseMnemonic = True
		Me.Label11.Visible = True
		Me.Label11.AutoSize = False
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label11.Name = "Label11"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label10.Text = "عدد السراير"
		Me.Label10.Size = New System.Drawing.Size(65, 17)
		Me.Label10.Location = New System.Drawing.Point(528, 16)
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label10.TabIndex = 19
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Enabled = True
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.UseMnemonic = True
		Me.Label10.Visible = True
		Me.Label10.AutoSize = False
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label10.Name = "Label10"
		Me.Frame12.Text = "المسجد"
		Me.Frame12.Size = New System.Drawing.Size(601, 41)
		Me.Frame12.Location = New System.Drawing.Point(8, 48)
		Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame12.TabIndex = 65
		Me.Frame12.Visible = False
		Me.Frame12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame12.BackColor = System.Drawing.SystemColors.Control
		Me.Frame12.Enabled = True
		Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame12.Name = "Frame12"
		Me.Text27.AutoSize = False
		Me.Text27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text27.Size = New System.Drawing.Size(105, 25)
		Me.Text27.Location = New System.Drawing.Point(64, 8)
		Me.Text27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text27.TabIndex = 82
		Me.Text27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text27.AcceptsReturn = True
		Me.Text27.BackColor = System.Drawing.SystemColors.Window
		Me.Text27.CausesValidation = True
		Me.Text27.Enabled = True
		Me.Text27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text27.HideSelection = True
		Me.Text27.ReadOnly = False
		Me.Text27.Maxlength = 0
		Me.Text27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text27.MultiLine = False
		Me.Text27.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text27.TabStop = True
		Me.Text27.Visible = True
		Me.Text27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text27.Name = "Text27"
		Me.Text26.AutoSize = False
		Me.Text26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text26.Size = New System.Drawing.Size(113, 25)
		Me.Text26.Location = New System.Drawing.Point(408, 8)
		Me.Text26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text26.TabIndex = 80
		Me.Text26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text26.AcceptsReturn = True
		Me.Text26.BackColor = System.Drawing.SystemColors.Window
		Me.Text26.CausesValidation = True
		Me.Text26.Enabled = True
		Me.Text26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text26.HideSelection = True
		Me.Text26.ReadOnly = False
		Me.Text26.Maxlength = 0
		Me.Text26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text26.MultiLine = False
		Me.Text26.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text26.TabStop = True
		Me.Text26.Visible = True
		Me.Text26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text26.Name = "Text26"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label39.Text = "gpd"
		Me.Label39.Size = New System.Drawing.Size(33, 25)
		Me.Label39.Location = New System.Drawing.Point(24, 8)
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label39.TabIndex = 83
		Me.Label39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Enabled = True
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.UseMnemonic = True
		Me.Label39.Visible = True
		Me.Label39.AutoSize = False
		Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label39.Name = "Label39"
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label37.Text = "عدد الاشخاص"
		Me.Label37.Size = New System.Drawing.Size(65, 17)
		Me.Label37.Location = New System.Drawing.Point(528, 16)
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label37.TabIndex = 79
		Me.Label37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Enabled = True
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.UseMnemonic = True
		Me.Label37.Visible = True
		Me.Label37.AutoSize = False
		Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label37.Name = "Label37"
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label38.Text = "كمية الاستهلاك"
		Me.Label38.Size = New System.Drawing.Size(89, 17)
		Me.Label38.Location = New System.Drawing.Point(200, 16)
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label38.TabIndex = 81
		Me.Label38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Enabled = True
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.UseMnemonic = True
		Me.Label38.Visible = True
		Me.Label38.AutoSize = False
		Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label38.Name = "Label38"
		Me.Frame11.Text = "السجون"
		Me.Frame11.Size = New System.Drawing.Size(601, 97)
		Me.Frame11.Location = New System.Drawing.Point(8, 48)
		Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame11.TabIndex = 64
		Me.Frame11.Visible = False
		Me.Frame11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame11.BackColor = System.Drawing.SystemColors.Control
		Me.Frame11.Enabled = True
		Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame11.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame11.Name = "Frame11"
		Me.Text24.AutoSize = False
		Me.Text24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text24.Size = New System.Drawing.Size(97, 25)
		Me.Text24.Location = New System.Drawing.Point(64, 40)
		Me.Text24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text24.TabIndex = 78
		Me.Text24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text24.AcceptsReturn = True
		Me.Text24.BackColor = System.Drawing.SystemColors.Window
		Me.Text24.CausesValidation = True
		Me.Text24.Enabled = True
		Me.Text24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text24.HideSelection = True
		Me.Text24.ReadOnly = False
		Me.Text24.Maxlength = 0
		Me.Text24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text24.MultiLine = False
		Me.Text24.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text24.TabStop = True
		Me.Text24.Visible = True
		Me.Text24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text24.Name = "Text24"
		Me.Text25.AutoSize = False
		Me.Text25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text25.Size = New System.Drawing.Size(105, 25)
		Me.Text25.Location = New System.Drawing.Point(408, 64)
		Me.Text25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text25.TabIndex = 73
		Me.Text25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text25.AcceptsReturn = True
		Me.Text25.BackColor = System.Drawing.SystemColors.Window
		Me.Text25.CausesValidation = True
		Me.Text25.Enabled = True
		Me.Text25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text25.HideSelection = True
		Me.Text25.ReadOnly = False
		Me.Text25.Maxlength = 0
		Me.Text25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text25.MultiLine = False
		Me.Text25.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text25.TabStop = True
		Me.Text25.Visible = True
		Me.Text25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text25.Name = "Text25"
		Me.Text23.AutoSize = False
		Me.Text23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text23.Size = New System.Drawing.Size(105, 25)
		Me.Text23.Location = New System.Drawing.Point(408, 32)
		Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text23.TabIndex = 72
		Me.Text23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text23.AcceptsReturn = True
		Me.Text23.BackColor = System.Drawing.SystemColors.Window
		Me.Text23.CausesValidation = True
		Me.Text23.Enabled = True
		Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text23.HideSelection = True
		Me.Text23.ReadOnly = False
		Me.Text23.Maxlength = 0
		Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text23.MultiLine = False
		Me.Text23.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text23.TabStop = True
		Me.Text23.Visible = True
		Me.Text23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text23.Name = "Text23"
		Me.Check1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Check1.Text = "مطبخ داخلي"
		Me.Check1.Size = New System.Drawing.Size(105, 17)
		Me.Check1.Location = New System.Drawing.Point(24, 8)
		Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Check1.TabIndex = 71
		Me.Check1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Check1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.Check1.BackColor = System.Drawing.SystemColors.Control
		Me.Check1.CausesValidation = True
		Me.Check1.Enabled = True
		Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Check1.TabStop = True
		Me.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me.Check1.Visible = True
		Me.Check1.Name = "Check1"
		Me.Option4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option4.Text = "على ذمة التحقيق"
		Me.Option4.Size = New System.Drawing.Size(145, 17)
		Me.Option4.Location = New System.Drawing.Point(168, 16)
		Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Option4.TabIndex = 70
		Me.Option4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option4.BackColor = System.Drawing.SystemColors.Control
		Me.Option4.CausesValidation = True
		Me.Option4.Enabled = True
		Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option4.TabStop = True
		Me.Option4.Checked = False
		Me.Option4.Visible = True
		Me.Option4.Name = "Option4"
		Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option3.Text = "عقوبة طويلة"
		Me.Option3.Size = New System.Drawing.Size(137, 17)
		Me.Option3.Location = New System.Drawing.Point(368, 16)
		Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Option3.TabIndex = 69
		Me.Option3.Checked = True
		Me.Option3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option3.BackColor = System.Drawing.SystemColors.Control
		Me.Option3.CausesValidation = True
		Me.Option3.Enabled = True
		Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option3.TabStop = True
		Me.Option3.Visible = True
		Me.Option3.Name = "Option3"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label36.Text = "gpd"
		Me.Label36.Size = New System.Drawing.Size(49, 25)
		Me.Label36.Location = New System.Drawing.Point(352, 64)
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label36.TabIndex = 77
		Me.Label36.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Enabled = True
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.UseMnemonic = True
		Me.Label36.Visible = True
		Me.Label36.AutoSize = False
		Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label36.Name = "Label36"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label35.Text = "كمية الاستهلاك"
		Me.Label35.Size = New System.Drawing.Size(67, 13)
		Me.Label35.Location = New System.Drawing.Point(526, 64)
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label35.TabIndex = 76
		Me.Label35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Enabled = True
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.UseMnemonic = True
		Me.Label35.Visible = True
		Me.Label35.AutoSize = True
		Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label35.Name = "Label35"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label34.Text = "المسجونين"
		Me.Label34.Size = New System.Drawing.Size(73, 17)
		Me.Label34.Location = New System.Drawing.Point(200, 40)
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label34.TabIndex = 75
		Me.Label34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Enabled = True
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.UseMnemonic = True
		Me.Label34.Visible = True
		Me.Label34.AutoSize = False
		Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label34.Name = "Label34"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label33.Text = "الضباط"
		Me.Label33.Size = New System.Drawing.Size(41, 17)
		Me.Label33.Location = New System.Drawing.Point(536, 40)
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label33.TabIndex = 74
		Me.Label33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Enabled = True
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.UseMnemonic = True
		Me.Label33.Visible = True
		Me.Label33.AutoSize = False
		Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label33.Name = "Label33"
		Me.Frame7.Text = "المعامل"
		Me.Frame7.Size = New System.Drawing.Size(601, 41)
		Me.Frame7.Location = New System.Drawing.Point(8, 48)
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame7.TabIndex = 36
		Me.Frame7.Visible = False
		Me.Frame7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Enabled = True
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame7.Name = "Frame7"
		Me.Text14.AutoSize = False
		Me.Text14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text14.Size = New System.Drawing.Size(105, 25)
		Me.Text14.Location = New System.Drawing.Point(72, 8)
		Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text14.TabIndex = 40
		Me.Text14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text14.AcceptsReturn = True
		Me.Text14.BackColor = System.Drawing.SystemColors.Window
		Me.Text14.CausesValidation = True
		Me.Text14.Enabled = True
		Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text14.HideSelection = True
		Me.Text14.ReadOnly = False
		Me.Text14.Maxlength = 0
		Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text14.MultiLine = False
		Me.Text14.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text14.TabStop = True
		Me.Text14.Visible = True
		Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text14.Name = "Text14"
		Me.Text13.AutoSize = False
		Me.Text13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text13.Size = New System.Drawing.Size(105, 25)
		Me.Text13.Location = New System.Drawing.Point(384, 8)
		Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text13.TabIndex = 38
		Me.Text13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text13.AcceptsReturn = True
		Me.Text13.BackColor = System.Drawing.SystemColors.Window
		Me.Text13.CausesValidation = True
		Me.Text13.Enabled = True
		Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text13.HideSelection = True
		Me.Text13.ReadOnly = False
		Me.Text13.Maxlength = 0
		Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text13.MultiLine = False
		Me.Text13.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text13.TabStop = True
		Me.Text13.Visible = True
		Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text13.Name = "Text13"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label21.Text = "gpd"
		Me.Label21.Size = New System.Drawing.Size(41, 17)
		Me.Label21.Location = New System.Drawing.Point(24, 16)
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label21.TabIndex = 41
		Me.Label21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Enabled = True
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.UseMnemonic = True
		Me.Label21.Visible = True
		Me.Label21.AutoSize = False
		Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label21.Name = "Label21"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label20.Text = "كمية الاستهلاك"
		Me.Label20.Size = New System.Drawing.Size(73, 17)
		Me.Label20.Location = New System.Drawing.Point(184, 16)
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label20.TabIndex = 39
		Me.Label20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Enabled = True
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.UseMnemonic = True
		Me.Label20.Visible = True
		Me.Label20.AutoSize = False
		Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label20.Name = "Label20"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label19.Text = "عدد الحنفيات"
		Me.Label19.Size = New System.Drawing.Size(81, 17)
		Me.Label19.Location = New System.Drawing.Point(512, 16)
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label19.TabIndex = 37
		Me.Label19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Enabled = True
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.UseMnemonic = True
		Me.Label19.Visible = True
		Me.Label19.AutoSize = False
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label19.Name = "Label19"
		Me.Frame10.Text = "مركز تجاري"
		Me.Frame10.Size = New System.Drawing.Size(601, 97)
		Me.Frame10.Location = New System.Drawing.Point(8, 48)
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame10.TabIndex = 54
		Me.Frame10.Visible = False
		Me.Frame10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame10.BackColor = System.Drawing.SystemColors.Control
		Me.Frame10.Enabled = True
		Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame10.Name = "Frame10"
		Me.Text21.AutoSize = False
		Me.Text21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text21.Size = New System.Drawing.Size(105, 25)
		Me.Text21.Location = New System.Drawing.Point(408, 32)
		Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text21.TabIndex = 68
		Me.Text21.Visible = False
		Me.Text21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text21.AcceptsReturn = True
		Me.Text21.BackColor = System.Drawing.SystemColors.Window
		Me.Text21.CausesValidation = True
		Me.Text21.Enabled = True
		Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text21.HideSelection = True
		Me.Text21.ReadOnly = False
		Me.Text21.Maxlength = 0
		Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text21.MultiLine = False
		Me.Text21.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text21.TabStop = True
		Me.Text21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text21.Name = "Text21"
		Me.Text22.AutoSize = False
		Me.Text22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text22.Size = New System.Drawing.Size(105, 25)
		Me.Text22.Location = New System.Drawing.Point(64, 32)
		Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text22.TabIndex = 66
		Me.Text22.Visible = False
		Me.Text22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text22.AcceptsReturn = True
		Me.Text22.BackColor = System.Drawing.SystemColors.Window
		Me.Text22.CausesValidation = True
		Me.Text22.Enabled = True
		Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text22.HideSelection = True
		Me.Text22.ReadOnly = False
		Me.Text22.Maxlength = 0
		Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text22.MultiLine = False
		Me.Text22.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text22.TabStop = True
		Me.Text22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text22.Name = "Text22"
		Me.Text20.AutoSize = False
		Me.Text20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text20.Size = New System.Drawing.Size(105, 25)
		Me.Text20.Location = New System.Drawing.Point(408, 64)
		Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text20.TabIndex = 61
		Me.Text20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text20.AcceptsReturn = True
		Me.Text20.BackColor = System.Drawing.SystemColors.Window
		Me.Text20.CausesValidation = True
		Me.Text20.Enabled = True
		Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text20.HideSelection = True
		Me.Text20.ReadOnly = False
		Me.Text20.Maxlength = 0
		Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text20.MultiLine = False
		Me.Text20.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text20.TabStop = True
		Me.Text20.Visible = True
		Me.Text20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text20.Name = "Text20"
		Me.Text19.AutoSize = False
		Me.Text19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text19.Size = New System.Drawing.Size(105, 27)
		Me.Text19.Location = New System.Drawing.Point(408, 32)
		Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text19.TabIndex = 58
		Me.Text19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text19.AcceptsReturn = True
		Me.Text19.BackColor = System.Drawing.SystemColors.Window
		Me.Text19.CausesValidation = True
		Me.Text19.Enabled = True
		Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text19.HideSelection = True
		Me.Text19.ReadOnly = False
		Me.Text19.Maxlength = 0
		Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text19.MultiLine = False
		Me.Text19.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text19.TabStop = True
		Me.Text19.Visible = True
		Me.Text19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text19.Name = "Text19"
		Me.Option2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option2.Text = "حساب عن طريق عدد الاشخاص"
		Me.Option2.Size = New System.Drawing.Size(169, 17)
		Me.Option2.Location = New System.Drawing.Point(144, 8)
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Option2.TabIndex = 57
		Me.Option2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option2.BackColor = System.Drawing.SystemColors.Control
		Me.Option2.CausesValidation = True
		Me.Option2.Enabled = True
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option2.TabStop = True
		Me.Option2.Checked = False
		Me.Option2.Visible = True
		Me.Option2.Name = "Option2"
		Me.Option1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Option1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option1.Text = "حساب عن طريق المساحة"
		Me.Option1.Size = New System.Drawing.Size(137, 17)
		Me.Option1.Location = New System.Drawing.Point(368, 8)
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Option1.TabIndex = 56
		Me.Option1.Checked = True
		Me.Option1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option1.BackColor = System.Drawing.SystemColors.Control
		Me.Option1.CausesValidation = True
		Me.Option1.Enabled = True
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Option1.TabStop = True
		Me.Option1.Visible = True
		Me.Option1.Name = "Option1"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label32.Text = "الموظفين"
		Me.Label32.Size = New System.Drawing.Size(49, 17)
		Me.Label32.Location = New System.Drawing.Point(208, 40)
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label32.TabIndex = 67
		Me.Label32.Visible = False
		Me.Label32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Enabled = True
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.UseMnemonic = True
		Me.Label32.AutoSize = False
		Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label32.Name = "Label32"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label31.Text = "gpd"
		Me.Label31.Size = New System.Drawing.Size(33, 25)
		Me.Label31.Location = New System.Drawing.Point(368, 56)
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label31.TabIndex = 62
		Me.Label31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Enabled = True
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.UseMnemonic = True
		Me.Label31.Visible = True
		Me.Label31.AutoSize = False
		Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label31.Name = "Label31"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label30.Text = "كمية الاستهلاك"
		Me.Label30.Size = New System.Drawing.Size(67, 13)
		Me.Label30.Location = New System.Drawing.Point(518, 72)
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label30.TabIndex = 60
		Me.Label30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Enabled = True
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.UseMnemonic = True
		Me.Label30.Visible = True
		Me.Label30.AutoSize = True
		Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label30.Name = "Label30"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label29.Text = "متر مربع"
		Me.Label29.Size = New System.Drawing.Size(41, 17)
		Me.Label29.Location = New System.Drawing.Point(360, 32)
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label29.TabIndex = 59
		Me.Label29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Enabled = True
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.UseMnemonic = True
		Me.Label29.Visible = True
		Me.Label29.AutoSize = False
		Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label29.Name = "Label29"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label28.Text = "المساحة "
		Me.Label28.Size = New System.Drawing.Size(65, 17)
		Me.Label28.Location = New System.Drawing.Point(528, 40)
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label28.TabIndex = 55
		Me.Label28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Enabled = True
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.UseMnemonic = True
		Me.Label28.Visible = True
		Me.Label28.AutoSize = False
		Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label28.Name = "Label28"
		Me.Frame9.Text = "الجمانزيوم"
		Me.Frame9.Size = New System.Drawing.Size(601, 41)
		Me.Frame9.Location = New System.Drawing.Point(8, 48)
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Frame9.TabIndex = 48
		Me.Frame9.Visible = False
		Me.Frame9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame9.Enabled = True
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame9.Name = "Frame9"
		Me.Text18.AutoSize = False
		Me.Text18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text18.Size = New System.Drawing.Size(105, 25)
		Me.Text18.Location = New System.Drawing.Point(72, 8)
		Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text18.TabIndex = 52
		Me.Text18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text18.AcceptsReturn = True
		Me.Text18.BackColor = System.Drawing.SystemColors.Window
		Me.Text18.CausesValidation = True
		Me.Text18.Enabled = True
		Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text18.HideSelection = True
		Me.Text18.ReadOnly = False
		Me.Text18.Maxlength = 0
		Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text18.MultiLine = False
		Me.Text18.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text18.TabStop = True
		Me.Text18.Visible = True
		Me.Text18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text18.Name = "Text18"
		Me.Text17.AutoSize = False
		Me.Text17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text17.Size = New System.Drawing.Size(105, 25)
		Me.Text17.Location = New System.Drawing.Point(384, 8)
		Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Text17.TabIndex = 50
		Me.Text17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text17.AcceptsReturn = True
		Me.Text17.BackColor = System.Drawing.SystemColors.Window
		Me.Text17.CausesValidation = True
		Me.Text17.Enabled = True
		Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text17.HideSelection = True
		Me.Text17.ReadOnly = False
		Me.Text17.Maxlength = 0
		Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text17.MultiLine = False
		Me.Text17.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Text17.TabStop = True
		Me.Text17.Visible = True
		Me.Text17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Text17.Name = "Text17"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label27.Text = "gpd"
		Me.Label27.Size = New System.Drawing.Size(33, 17)
		Me.Label27.Location = New System.Drawing.Point(32, 16)
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label27.TabIndex = 53
		Me.Label27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Enabled = True
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.UseMnemonic = True
		Me.Label27.Visible = True
		Me.Label27.AutoSize = False
		Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label27.Name = "Label27"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label26.Text = "كمية الاستهلاك"
		Me.Label26.Size = New System.Drawing.Size(73, 17)
		Me.Label26.Location = New System.Drawing.Point(184, 16)
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label26.TabIndex = 51
		Me.Label26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Enabled = True
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.UseMnemonic = True
		Me.Label26.Visible = True
		Me.Label26.AutoSize = False
		Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label26.Name = "Label26"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label25.Text = "عدد الشاور"
		Me.Label25.Size = New System.Drawing.Size(89, 17)
		Me.Label25.Location = New System.Drawing.Point(504, 16)
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label25.TabIndex = 49
		Me.Label25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Enabled = True
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.UseMnemonic = True
		Me.Label25.Visible = True
		Me.Label25.AutoSize = False
		Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label25.Name = "Label25"
		Me.Controls.Add(building)
		Me.Controls.Add(Frame8)
		Me.Controls.Add(Frame6)
		Me.Controls.Add(Frame5)
		Me.Controls.Add(Frame3)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(Frame4)
		Me.Controls.Add(Frame12)
		Me.Controls.Add(Frame11)
		Me.Controls.Add(Frame7)
		Me.Controls.Add(Frame10)
		Me.Controls.Add(Frame9)
		Me.Frame8.Controls.Add(Text28)
		Me.Frame8.Controls.Add(Text16)
		Me.Frame8.Controls.Add(Text15)
		Me.Frame8.Controls.Add(Label40)
		Me.Frame8.Controls.Add(Label24)
		Me.Frame8.Controls.Add(Label23)
		Me.Frame8.Controls.Add(Label22)
		Me.Frame6.Controls.Add(Text12)
		Me.Frame6.Controls.Add(Text11)
		Me.Frame6.Controls.Add(Label18)
		Me.Frame6.Controls.Add(Label17)
		Me.Frame6.Controls.Add(Label16)
		Me.Frame5.Controls.Add(Text10)
		Me.Frame5.Controls.Add(Text9)
		Me.Frame5.Controls.Add(Label15)
		Me.Frame5.Controls.Add(Label14)
		Me.Frame5.Controls.Add(Label13)
		Me.Frame3.Controls.Add(Text6)
		Me.Frame3.Controls.Add(Text5)
		Me.Frame3.Controls.Add(Label9)
		Me.Frame3.Controls.Add(_Label8_0)
		Me.Frame3.Controls.Add(Label7)
		Me.Frame2.Controls.Add(Text4)
		Me.Frame2.Controls.Add(Text3)
		Me.Frame2.Controls.Add(Label6)
		Me.Frame2.Controls.Add(Label5)
		Me.Frame2.Controls.Add(Label4)
		Me.Frame1.Controls.Add(Text2)
		Me.Frame1.Controls.Add(Text1)
		Me.Frame1.Controls.Add(Label3)
		Me.Frame1.Controls.Add(Label2)
		Me.Frame1.Controls.Add(Label1)
		Me.Frame4.Controls.Add(Text8)
		Me.Frame4.Controls.Add(Text7)
		Me.Frame4.Controls.Add(Label12)
		Me.Frame4.Controls.Add(Label11)
		Me.Frame4.Controls.Add(Label10)
		Me.Frame12.Controls.Add(Text27)
		Me.Frame12.Controls.Add(Text26)
		Me.Frame12.Controls.Add(Label39)
		Me.Frame12.Controls.Add(Label37)
		Me.Frame12.Controls.Add(Label38)
		Me.Frame11.Controls.Add(Text24)
		Me.Frame11.Controls.Add(Text25)
		Me.Frame11.Controls.Add(Text23)
		Me.Frame11.Controls.Add(Check1)
		Me.Frame11.Controls.Add(Option4)
		Me.Frame11.Controls.Add(Option3)
		Me.Frame11.Controls.Add(Label36)
		Me.Frame11.Controls.Add(Label35)
		Me.Frame11.Controls.Add(Label34)
		Me.Frame11.Controls.Add(Label33)
		Me.Frame7.Controls.Add(Text14)
		Me.Frame7.Controls.Add(Text13)
		Me.Frame7.Controls.Add(Label21)
		Me.Frame7.Controls.Add(Label20)
		Me.Frame7.Controls.Add(Label19)
		Me.Frame10.Controls.Add(Text21)
		Me.Frame10.Controls.Add(Text22)
		Me.Frame10.Controls.Add(Text20)
		Me.Frame10.Controls.Add(Text19)
		Me.Frame10.Controls.Add(Option2)
		Me.Frame10.Controls.Add(Option1)
		Me.Frame10.Controls.Add(Label32)
		Me.Frame10.Controls.Add(Label31)
		Me.Frame10.Controls.Add(Label30)
		Me.Frame10.Controls.Add(Label29)
		Me.Frame10.Controls.Add(Label28)
		Me.Frame9.Controls.Add(Text18)
		Me.Frame9.Controls.Add(Text17)
		Me.Frame9.Controls.Add(Label27)
		Me.Frame9.Controls.Add(Label26)
		Me.Frame9.Controls.Add(Label25)
		Me.Label8.SetIndex(_Label8_0, CType(0, Short))
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame8.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame12.ResumeLayout(False)
		Me.Frame11.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame10.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class files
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
	Public cmdOpen As System.Windows.Forms.OpenFileDialog
	Public cmdSave As System.Windows.Forms.SaveFileDialog
	Public cmdFont As System.Windows.Forms.FontDialog
	Public cmdColor As System.Windows.Forms.ColorDialog
	Public cmdPrint As System.Windows.Forms.PrintDialog
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents text2 As System.Windows.Forms.ComboBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Drive1 As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
	Public WithEvents Dir1 As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(files))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdOpen = New System.Windows.Forms.OpenFileDialog
        Me.cmdSave = New System.Windows.Forms.SaveFileDialog
        Me.cmdFont = New System.Windows.Forms.FontDialog
        Me.cmdColor = New System.Windows.Forms.ColorDialog
        Me.cmdPrint = New System.Windows.Forms.PrintDialog
        Me.Command1 = New System.Windows.Forms.Button
        Me.text2 = New System.Windows.Forms.ComboBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.Drive1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.Dir1 = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'cmdOpen
        '
        '
        'cmdSave
        '
        '
        'cmdFont
        '
        '
        'cmdColor
        '
        '
        'cmdPrint
        '
        '
        'Form1
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "اسماء الملفات "
        Me.ClientSize = New System.Drawing.Size(407, 326)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Form1"
        '
        'Command1
        '
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.Text = "نسخ الملفات"
        Me.Command1.Size = New System.Drawing.Size(137, 33)
        Me.Command1.Location = New System.Drawing.Point(264, 112)
        Me.Command1.TabIndex = 6
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        '
        'text2
        '
        Me.text2.Size = New System.Drawing.Size(97, 21)
        Me.text2.Location = New System.Drawing.Point(128, 64)
        Me.text2.Items.AddRange(New Object(){"*.dwg", "*.exe"})
        Me.text2.Sorted = True
        Me.text2.TabIndex = 5
        Me.text2.Text = "*.dwg"
        Me.text2.BackColor = System.Drawing.SystemColors.Window
        Me.text2.CausesValidation = True
        Me.text2.Enabled = True
        Me.text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.text2.IntegralHeight = True
        Me.text2.Cursor = System.Windows.Forms.Cursors.Default
        Me.text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.text2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.text2.TabStop = True
        Me.text2.Visible = True
        Me.text2.Name = "text2"
        '
        'Text3
        '
        Me.Text3.AutoSize = False
        Me.Text3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Text3.Enabled = False
        Me.Text3.Size = New System.Drawing.Size(400, 33)
        Me.Text3.Location = New System.Drawing.Point(0, 288)
        Me.Text3.TabIndex = 4
        Me.Text3.AcceptsReturn = True
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Text3.CausesValidation = True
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
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.List1.Size = New System.Drawing.Size(400, 137)
        Me.List1.Location = New System.Drawing.Point(0, 152)
        Me.List1.Items.AddRange(New Object(){"                                           القائمة التى يظهر بها الم" & _
        "لفات التى تم البحث عنها               ", "       "})
        Me.List1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.List1.TabIndex = 3
        Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.List1.CausesValidation = True
        Me.List1.Enabled = True
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.IntegralHeight = True
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Sorted = False
        Me.List1.TabStop = True
        Me.List1.Visible = True
        Me.List1.MultiColumn = False
        Me.List1.Name = "List1"
        '
        'Drive1
        '
        Me.Drive1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Drive1.Size = New System.Drawing.Size(105, 21)
        Me.Drive1.Location = New System.Drawing.Point(8, 8)
        Me.Drive1.TabIndex = 2
        Me.Drive1.CausesValidation = True
        Me.Drive1.Enabled = True
        Me.Drive1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Drive1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Drive1.TabStop = True
        Me.Drive1.Visible = True
        Me.Drive1.Name = "Drive1"
        '
        'Dir1
        '
        Me.Dir1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Dir1.Size = New System.Drawing.Size(105, 111)
        Me.Dir1.Location = New System.Drawing.Point(8, 32)
        Me.Dir1.TabIndex = 1
        Me.Dir1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dir1.CausesValidation = True
        Me.Dir1.Enabled = True
        Me.Dir1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Dir1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dir1.TabStop = True
        Me.Dir1.Visible = True
        Me.Dir1.Name = "Dir1"
        '
        'Command2
        '
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Command2.Text = "ابحث"
        Me.Command2.Size = New System.Drawing.Size(129, 33)
        Me.Command2.Location = New System.Drawing.Point(120, 8)
        Me.Command2.TabIndex = 0
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        '
        'files
        '
        Me.Controls.Add(Command1)
        Me.Controls.Add(text2)
        Me.Controls.Add(Text3)
        Me.Controls.Add(List1)
        Me.Controls.Add(Drive1)
        Me.Controls.Add(Dir1)
        Me.Controls.Add(Command2)
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
#End Region 
End Class

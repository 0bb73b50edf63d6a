<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class plumming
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
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(12, 12)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(120, 20)
        Me.Text1.TabIndex = 0
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(12, 40)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(120, 20)
        Me.Text2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(140, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "وحدات الصرف"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(140, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "قطر الماسورة الأفقية (بوصة)"
        '
        'plumming
        '
        Me.ClientSize = New System.Drawing.Size(312, 68)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "plumming"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "أقطار مواسير الصرف"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class

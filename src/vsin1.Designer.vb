<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class vsin1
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
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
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
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(12, 12)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(90, 20)
        Me.Text1.TabIndex = 0
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(12, 38)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(90, 20)
        Me.Text2.TabIndex = 1
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(12, 64)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(90, 20)
        Me.Text3.TabIndex = 2
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(12, 90)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(90, 20)
        Me.Text4.TabIndex = 3
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(12, 116)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(90, 20)
        Me.Text5.TabIndex = 4
        '
        'Text6
        '
        Me.Text6.Location = New System.Drawing.Point(12, 142)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.Size = New System.Drawing.Size(90, 20)
        Me.Text6.TabIndex = 5
        '
        'Text7
        '
        Me.Text7.Location = New System.Drawing.Point(12, 168)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.Size = New System.Drawing.Size(90, 20)
        Me.Text7.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(108, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "شدة الإضاءة المطلوبة (لوكس)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(108, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "مساحة الغرفة (م2)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(108, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 17)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "الفيض الضوئي لكل وحدة (لومن)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(108, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "معامل الاستفادة"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(108, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "معامل الصيانة"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(108, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(210, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "عدد وحدات الإنارة المحسوب"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(108, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(210, 17)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "عدد وحدات الإنارة (مقربا لأعلى)"
        '
        'vsin1
        '
        Me.ClientSize = New System.Drawing.Size(330, 200)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "vsin1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "الإنارة (طريقة اللومن)"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class

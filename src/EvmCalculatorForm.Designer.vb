<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EvmCalculatorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EarnedValueTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PlannedValueTextBox = New System.Windows.Forms.TextBox()
        Me.SchedulePerformanceIndexTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ActualCostTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CostPerformanceIndexTextBox = New System.Windows.Forms.TextBox()
        Me.ScheduleVarianceTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CostVarianceTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.OptimisticTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MostLikelyTextBox = New System.Windows.Forms.TextBox()
        Me.PessimisticTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PertEstimateTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(193, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(191, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "number of members in the team"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "No. of Communication Channels"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(193, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(186, 20)
        Me.TextBox2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "EV = Earned Value"
        '
        'EarnedValueTextBox
        '
        Me.EarnedValueTextBox.Location = New System.Drawing.Point(125, 94)
        Me.EarnedValueTextBox.Name = "EarnedValueTextBox"
        Me.EarnedValueTextBox.Size = New System.Drawing.Size(99, 20)
        Me.EarnedValueTextBox.TabIndex = 5
        Me.EarnedValueTextBox.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "PV = Planned Value"
        '
        'PlannedValueTextBox
        '
        Me.PlannedValueTextBox.Location = New System.Drawing.Point(126, 128)
        Me.PlannedValueTextBox.Name = "PlannedValueTextBox"
        Me.PlannedValueTextBox.Size = New System.Drawing.Size(97, 20)
        Me.PlannedValueTextBox.TabIndex = 7
        '
        'SchedulePerformanceIndexTextBox
        '
        Me.SchedulePerformanceIndexTextBox.Location = New System.Drawing.Point(185, 189)
        Me.SchedulePerformanceIndexTextBox.Name = "SchedulePerformanceIndexTextBox"
        Me.SchedulePerformanceIndexTextBox.Size = New System.Drawing.Size(134, 20)
        Me.SchedulePerformanceIndexTextBox.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(172, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Schedule Performance Index (SPI)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ActualCostTextBox
        '
        Me.ActualCostTextBox.Location = New System.Drawing.Point(125, 159)
        Me.ActualCostTextBox.Name = "ActualCostTextBox"
        Me.ActualCostTextBox.Size = New System.Drawing.Size(97, 20)
        Me.ActualCostTextBox.TabIndex = 10
        Me.ActualCostTextBox.Text = " "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "AC = Actual Cost"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Cost Performance Index (CPI)"
        '
        'CostPerformanceIndexTextBox
        '
        Me.CostPerformanceIndexTextBox.Location = New System.Drawing.Point(186, 215)
        Me.CostPerformanceIndexTextBox.Name = "CostPerformanceIndexTextBox"
        Me.CostPerformanceIndexTextBox.Size = New System.Drawing.Size(133, 20)
        Me.CostPerformanceIndexTextBox.TabIndex = 13
        '
        'ScheduleVarianceTextBox
        '
        Me.ScheduleVarianceTextBox.Location = New System.Drawing.Point(186, 252)
        Me.ScheduleVarianceTextBox.Name = "ScheduleVarianceTextBox"
        Me.ScheduleVarianceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ScheduleVarianceTextBox.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 255)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Schedule Variance (SV)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 291)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Cost Variance (CV)"
        '
        'CostVarianceTextBox
        '
        Me.CostVarianceTextBox.Location = New System.Drawing.Point(189, 288)
        Me.CostVarianceTextBox.Name = "CostVarianceTextBox"
        Me.CostVarianceTextBox.Size = New System.Drawing.Size(128, 20)
        Me.CostVarianceTextBox.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 339)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "O= Optimistic estimate"
        '
        'OptimisticTextBox
        '
        Me.OptimisticTextBox.Location = New System.Drawing.Point(190, 342)
        Me.OptimisticTextBox.Name = "OptimisticTextBox"
        Me.OptimisticTextBox.Size = New System.Drawing.Size(126, 20)
        Me.OptimisticTextBox.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(17, 372)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "M= Most Likely estimate"
        '
        'MostLikelyTextBox
        '
        Me.MostLikelyTextBox.Location = New System.Drawing.Point(190, 374)
        Me.MostLikelyTextBox.Name = "MostLikelyTextBox"
        Me.MostLikelyTextBox.Size = New System.Drawing.Size(125, 20)
        Me.MostLikelyTextBox.TabIndex = 21
        '
        'PessimisticTextBox
        '
        Me.PessimisticTextBox.Location = New System.Drawing.Point(189, 401)
        Me.PessimisticTextBox.Name = "PessimisticTextBox"
        Me.PessimisticTextBox.Size = New System.Drawing.Size(124, 20)
        Me.PessimisticTextBox.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 404)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "P= Pessimistic estimate"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 440)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "PERT Estimation" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'PertEstimateTextBox
        '
        Me.PertEstimateTextBox.Location = New System.Drawing.Point(190, 438)
        Me.PertEstimateTextBox.Name = "PertEstimateTextBox"
        Me.PertEstimateTextBox.Size = New System.Drawing.Size(123, 20)
        Me.PertEstimateTextBox.TabIndex = 26
        '
        'EvmCalculatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 491)
        Me.Controls.Add(Me.PertEstimateTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PessimisticTextBox)
        Me.Controls.Add(Me.MostLikelyTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.OptimisticTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CostVarianceTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ScheduleVarianceTextBox)
        Me.Controls.Add(Me.CostPerformanceIndexTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ActualCostTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SchedulePerformanceIndexTextBox)
        Me.Controls.Add(Me.PlannedValueTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EarnedValueTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "EvmCalculatorForm"
        Me.Text = "pmp"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EarnedValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PlannedValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchedulePerformanceIndexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ActualCostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CostPerformanceIndexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScheduleVarianceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CostVarianceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents OptimisticTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MostLikelyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PessimisticTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PertEstimateTextBox As System.Windows.Forms.TextBox
End Class

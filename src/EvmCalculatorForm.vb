''' <summary>
''' Recomputes derived figures as the user types. Each TextChanged handler reads its input boxes,
''' checks them with IsNumeric and writes results into output boxes. Three value boxes feed two
''' ratios and two differences, three estimate boxes feed a weighted average, and one box feeds a
''' pairwise count. Late-bound Visual Basic arithmetic turns the text into Double, so the IsNumeric
''' checks keep blank or partial entries from throwing. An output keeps its old value until all of
''' its inputs are numeric.
''' </summary>
Public Class EvmCalculatorForm

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If IsNumeric(TextBox1.Text) Then
            ' Computes n(n-1)/2 on the converted text, so 5 gives 5*4/2 = 10.
            TextBox2.Text = TextBox1.Text * (TextBox1.Text - 1) / 2

        End If
    End Sub

    Private Sub EarnedValueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EarnedValueTextBox.TextChanged
        ' Earned value feeds all four outputs, so every output whose other input is numeric is
        ' refreshed here. For example, 80 and 100 in the earned and planned boxes give a ratio of
        ' 0.8 and a difference of -20.
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(PlannedValueTextBox.Text) Then
            SchedulePerformanceIndexTextBox.Text = EarnedValueTextBox.Text / PlannedValueTextBox.Text
        End If
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(ActualCostTextBox.Text) Then
            CostPerformanceIndexTextBox.Text = EarnedValueTextBox.Text / ActualCostTextBox.Text
        End If
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(PlannedValueTextBox.Text) Then
            ScheduleVarianceTextBox.Text = EarnedValueTextBox.Text - PlannedValueTextBox.Text
        End If
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(ActualCostTextBox.Text) Then
            CostVarianceTextBox.Text = EarnedValueTextBox.Text - ActualCostTextBox.Text
        End If

    End Sub

    ''' <summary>
    ''' Only the schedule pair depends on planned value. A zero here makes the Double division show
    ''' Infinity or NaN instead of raising an error.
    ''' </summary>
    Private Sub PlannedValueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlannedValueTextBox.TextChanged
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(PlannedValueTextBox.Text) Then
            SchedulePerformanceIndexTextBox.Text = EarnedValueTextBox.Text / PlannedValueTextBox.Text
        End If
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(PlannedValueTextBox.Text) Then
            ScheduleVarianceTextBox.Text = EarnedValueTextBox.Text - PlannedValueTextBox.Text
        End If

    End Sub


    ''' <summary>
    ''' Mirrors the planned-value handler for the cost pair, using earned value against actual cost.
    ''' </summary>
    Private Sub ActualCostTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualCostTextBox.TextChanged
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(ActualCostTextBox.Text) Then
            CostPerformanceIndexTextBox.Text = EarnedValueTextBox.Text / ActualCostTextBox.Text
        End If
        If IsNumeric(EarnedValueTextBox.Text) And IsNumeric(ActualCostTextBox.Text) Then
            CostVarianceTextBox.Text = EarnedValueTextBox.Text - ActualCostTextBox.Text
        End If

    End Sub

    Private Sub EvmCalculatorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub OptimisticTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptimisticTextBox.TextChanged
        If IsNumeric(OptimisticTextBox.Text) And IsNumeric(MostLikelyTextBox.Text) And IsNumeric(PessimisticTextBox.Text) Then
            ' Because 4 times the text is numeric, each + adds numbers rather than joining
            ' strings. Inputs of 2, 4 and 12 give (2 + 16 + 12) / 6 = 5.
            PertEstimateTextBox.Text = (OptimisticTextBox.Text + (4 * MostLikelyTextBox.Text) + PessimisticTextBox.Text) / 6
        End If
    End Sub

    Private Sub MostLikelyTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostLikelyTextBox.TextChanged
        If IsNumeric(OptimisticTextBox.Text) And IsNumeric(MostLikelyTextBox.Text) And IsNumeric(PessimisticTextBox.Text) Then
            PertEstimateTextBox.Text = (OptimisticTextBox.Text + (4 * MostLikelyTextBox.Text) + PessimisticTextBox.Text) / 6
        End If
    End Sub

    Private Sub PessimisticTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PessimisticTextBox.TextChanged
        If IsNumeric(OptimisticTextBox.Text) And IsNumeric(MostLikelyTextBox.Text) And IsNumeric(PessimisticTextBox.Text) Then
            PertEstimateTextBox.Text = (OptimisticTextBox.Text + (4 * MostLikelyTextBox.Text) + PessimisticTextBox.Text) / 6
        End If
    End Sub
End Class

Partial Class SizeChartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text12, Text13 and Text14 are outputs only: in the code shown, the Text5 handler below is
    ''' the only place that writes them, and every branch sets all three, so no value from an
    ''' earlier row survives a run.
    ''' </summary>
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents Text13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text5 is also written by CalculateSetOne and CalculateSetTwo, so whenever a recalculation
    ''' changes that total, the handler below reruns and these three boxes follow whichever set was
    ''' calculated last.
    ''' </summary>
    Public WithEvents Text12 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on every keystroke, so partial input is looked up as typed. While "100" is being
    ''' entered, the rows for 1 and 10 show briefly first.
    ''' </summary>
    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        ' Val reads only the leading number, so empty or non-numeric text counts as 0. Any value
        ' at or below 4.5, including zero and negatives, lands in this first row.
        If Val(Text5.Text) <= 4.5 Then
            ' The first row shows no flow figure, only a single space.
            Text12.Text = " "
            ' Sizes are stored as display text, and their spelling varies between rows: " 1/ 2"
            ' and "3 / 4" with spaces, "3/4" without, and "11/4" beside "1-1/4". Code that reads
            ' these boxes back cannot match on one fixed form.
            Text13.Text = " 1/ 2"
            Text14.Text = "3 / 4"
        ElseIf Val(Text5.Text) > 4.5 And Val(Text5.Text) <= 9 Then
            ' Assigning a number to Text converts it to its string form, so this shows "7". For
            ' example, a load of 20 falls in the 18 to 22.5 row and shows 16, "1" and "11/4".
            Text12.Text = 7
            Text13.Text = "3 / 4"
            Text14.Text = "3 / 4"
        ElseIf Val(Text5.Text) > 9 And Val(Text5.Text) <= 13.5 Then
            ' The ElseIf chain is tested top down, so each lower-bound test only repeats the row
            ' above's upper bound. Each row covers a band (low, high]: 9 stays in the row above,
            ' and 9.01 lands here.
            Text12.Text = 10
            Text13.Text = "3/4"
            Text14.Text = "1"
        ElseIf Val(Text5.Text) > 13.5 And Val(Text5.Text) <= 18 Then
            Text12.Text = 13
            Text13.Text = "1"
            Text14.Text = "1"
        ElseIf Val(Text5.Text) > 18 And Val(Text5.Text) <= 22.5 Then
            Text12.Text = 16
            Text13.Text = "1"
            Text14.Text = "11/4"
        ElseIf Val(Text5.Text) > 22.5 And Val(Text5.Text) <= 27 Then
            Text12.Text = 18
            Text13.Text = "1"
            Text14.Text = "1-1/4"
        ElseIf Val(Text5.Text) > 27 And Val(Text5.Text) <= 31.5 Then
            ' Up to 162 the bands are 4.5 wide, and Text12 never decreases from one row to the
            ' next, so a larger total never shows a smaller figure.
            Text12.Text = 21
            Text13.Text = "1"
            Text14.Text = "1-1/4"
        ElseIf Val(Text5.Text) > 31.5 And Val(Text5.Text) <= 36 Then
            Text12.Text = 23
            Text13.Text = "11/4"
            Text14.Text = "11/4"
        ElseIf Val(Text5.Text) > 36 And Val(Text5.Text) <= 40.5 Then
            Text12.Text = 25
            Text13.Text = "11/4"
            Text14.Text = "11/4"
        ElseIf Val(Text5.Text) > 40.5 And Val(Text5.Text) <= 45 Then
            Text12.Text = 27
            Text13.Text = "11/4"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 45 And Val(Text5.Text) <= 49.5 Then
            ' Neighbouring rows can differ only in Text12, as here and in the row above, so moving
            ' to a new band need not change either size.
            Text12.Text = 28
            Text13.Text = "11/4"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 49.5 And Val(Text5.Text) <= 54 Then
            Text12.Text = 30
            Text13.Text = "11/4"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 54 And Val(Text5.Text) <= 58.5 Then
            Text12.Text = 32
            Text13.Text = "1-1/4"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 58.5 And Val(Text5.Text) <= 63 Then
            Text12.Text = 33
            Text13.Text = "11/4"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 63 And Val(Text5.Text) <= 67.5 Then
            Text12.Text = 35
            Text13.Text = "11/2"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 67.5 And Val(Text5.Text) <= 72 Then
            Text12.Text = 36
            Text13.Text = "11/2"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 72 And Val(Text5.Text) <= 76.5 Then
            Text12.Text = 38
            Text13.Text = "11/2"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 76.5 And Val(Text5.Text) <= 81 Then
            Text12.Text = 40
            Text13.Text = "11/2"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 81 And Val(Text5.Text) <= 85.5 Then
            Text12.Text = 41
            Text13.Text = "11/2"
            Text14.Text = "11/2"
        ElseIf Val(Text5.Text) > 85.5 And Val(Text5.Text) <= 90 Then
            ' Text14 steps up to a 2 size once the total is above 85.5, while Text13 stays at 11/2
            ' until the total is above 135.
            Text12.Text = 42
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 90 And Val(Text5.Text) <= 94.5 Then
            Text12.Text = 43
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 94.5 And Val(Text5.Text) <= 99 Then
            Text12.Text = 44
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 99 And Val(Text5.Text) <= 103.5 Then
            ' A total of 100 passes every earlier test and stops here, giving 45, "11/2" and "2".
            Text12.Text = 45
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 103.5 And Val(Text5.Text) <= 108 Then
            Text12.Text = 46
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 108 And Val(Text5.Text) <= 112.5 Then
            Text12.Text = 47
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 112.5 And Val(Text5.Text) <= 117 Then
            Text12.Text = 48
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 117 And Val(Text5.Text) <= 121.5 Then
            Text12.Text = 49
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 121.5 And Val(Text5.Text) <= 126 Then
            Text12.Text = 50
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 126 And Val(Text5.Text) <= 130.5 Then
            Text12.Text = 51
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 130.5 And Val(Text5.Text) <= 135 Then
            Text12.Text = 52
            Text13.Text = "11/2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 135 And Val(Text5.Text) <= 139.5 Then
            ' From this row on, both size boxes read "2" until the bands widen. In every row,
            ' Text14 is never a smaller size than Text13.
            Text12.Text = 53
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 139.5 And Val(Text5.Text) <= 144 Then
            Text12.Text = 54
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 144 And Val(Text5.Text) <= 148.5 Then
            Text12.Text = 55
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 148.5 And Val(Text5.Text) <= 153 Then
            Text12.Text = 56
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 153 And Val(Text5.Text) <= 157.5 Then
            Text12.Text = 57
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 157.5 And Val(Text5.Text) <= 162 Then
            Text12.Text = 58
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 162 And Val(Text5.Text) <= 225 Then
            ' Past 162 the bands widen, first to 63 and then to 225 each, so a whole range of
            ' totals shares one row. For example, 163 and 225 both give 70.
            Text12.Text = 70
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 225 And Val(Text5.Text) <= 450 Then
            Text12.Text = 115
            Text13.Text = "2"
            Text14.Text = "2"
        ElseIf Val(Text5.Text) > 450 And Val(Text5.Text) <= 675 Then
            Text12.Text = 157
            Text13.Text = "2-1/2"
            Text14.Text = "2-1/2"
        ElseIf Val(Text5.Text) > 675 And Val(Text5.Text) <= 900 Then
            Text12.Text = 194
            Text13.Text = "2-1/2"
            Text14.Text = "2-1/2"
        ElseIf Val(Text5.Text) > 900 And Val(Text5.Text) <= 1125 Then
            ' A total of 1000 lands here and shows 224, "3" and "3".
            Text12.Text = 224
            Text13.Text = "3"
            Text14.Text = "3"
        Else
            ' Only totals above 1125 reach this branch. Each number is converted to text on
            ' assignment, so all three boxes show "0" instead of a rating and sizes.
            Text12.Text = 0
            Text13.Text = 0
            Text14.Text = 0


        End If


    End Sub

End Class

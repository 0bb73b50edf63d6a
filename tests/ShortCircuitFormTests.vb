Imports System.Globalization

Public Class ShortCircuitFormTests
    <Fact>
    Public Sub CopperSizeAndCurrentsFillRowsOneTwoAndFour()
        Dim f = Open(Of Global.draftsman.ShortCircuitForm)("TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem")
        f.Combo1.SelectedIndex = 14
        f.Combo2.SelectedIndex = 0
        f.Combo4.SelectedIndex = 18
        ' Cells use a decimal comma and some keep a trailing space, which these assertions match
        ' exactly.
        Assert.Equal({"1,4", "94 ", "0,5"}, {f.Text1.Text, f.Text22.Text, f.Text42.Text})
        Assert.Equal({"1", "0,3"}, {f.Text64.Text, f.Text84.Text})
    End Sub

    <Fact>
    Public Sub AluminiumSizeFillsRowThreeAlone()
        Dim f = Open(Of Global.draftsman.ShortCircuitForm)("TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem")
        f.Combo1.SelectedIndex = 13
        f.Combo3.SelectedIndex = 9
        ' The figures for the index-9 item are kept to compare with the next item's.
        Dim size95 = Figures(f, 43)
        f.Combo3.SelectedIndex = 10
        ' Moving Combo3 from index 9 to 10 must change row three's figures.
        Assert.NotEqual(size95, Figures(f, 43))
        f.Combo3.SelectedIndex = 11
        Assert.Equal({"1,1", "65", "0,9 "}, {f.Text1.Text, f.Text10.Text, f.Text43.Text})
    End Sub

    ''' <summary>
    ''' Steps each combo through its items: lengths grow along a row (Text1 to Text21) and with the
    ''' size, and currents fall along a row and with the upstream current.
    ''' </summary>
    <Fact>
    Public Sub LengthsGrowAndCurrentsFallAlongEachRowAndColumn()
        Dim f = Open(Of Global.draftsman.ShortCircuitForm)("TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem")
        ' Each tuple holds a combo, the first box of its row and a sign. The −1 for Combo2 turns
        ' falling currents into rising values, so one check serves all three.
        For Each table In {(f.Combo1, 1, 1), (f.Combo3, 43, 1), (f.Combo2, 22, -1)}
            Dim previous As Double() = Nothing
            For i = 0 To table.Item1.Items.Count - 1
                table.Item1.SelectedIndex = i
                Dim row = Figures(f, table.Item2).Select(Function(x) x * table.Item3).ToArray()
                ' Blank boxes are NaN and are dropped before the within-row check.
                Dim shown = row.Where(Function(x) Not Double.IsNaN(x)).ToArray()
                For k = 1 To shown.Length - 1
                    Assert.True(shown(k) >= shown(k - 1), $"{table.Item1.Name} {table.Item1.Text}: {String.Join(" ", shown)}")
                Next
                For k = 0 To 20
                    ' Against the previous item, no box may drop. A NaN on either side makes the
                    ' comparison false, so blanks pass.
                    Assert.False(previous IsNot Nothing AndAlso row(k) < previous(k), $"{table.Item1.Name} {table.Item1.Text}, box {k}")
                Next
                previous = row
            Next
        Next
    End Sub

    ''' <summary>
    ''' A row's 21 figures from box TextN on, NaN where a box is blank.
    ''' </summary>
    Private Shared Function Figures(ByVal f As Form, ByVal first As Integer) As Double()
        ' Controls.Find also searches nested controls. Trim and the comma-to-point swap let the
        ' invariant culture parse figures such as "0,9 ".
        Return Enumerable.Range(first, 21).Select(Function(n) f.Controls.Find("Text" & n, True)(0).Text.Trim()).
            Select(Function(t) If(t = "", Double.NaN, Double.Parse(t.Replace(",", "."), CultureInfo.InvariantCulture))).ToArray()
    End Function
End Class

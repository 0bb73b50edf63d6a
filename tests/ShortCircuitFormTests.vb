Public Class ShortCircuitFormTests
    <Fact>
    Public Sub CopperSizeAndCurrentsFillRowsOneTwoAndFour()
        Dim f = Open(Of Global.draftsman.ShortCircuitForm)("TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem")
        f.Combo1.SelectedIndex = 14
        f.Combo2.SelectedIndex = 0
        f.Combo4.SelectedIndex = 18
        Assert.Equal({"1,4", "94 ", "0,5"}, {f.Text1.Text, f.Text22.Text, f.Text42.Text})
        Assert.Equal({"1", "0,3"}, {f.Text64.Text, f.Text84.Text})
    End Sub
End Class

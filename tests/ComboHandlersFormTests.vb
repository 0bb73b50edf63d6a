''' <summary>
''' Checks that Text1 follows the larger combo value (30 gives 24, 12 gives 26, 31 gives 22),
''' whether typed or selected, and stays when a combo turns non-numeric.
''' </summary>
Public Class ComboHandlersFormTests
    <Fact>
    Public Sub LargerSideGivesGaugeAndNonNumericLeavesIt()
        Dim f = Open(Of Global.draftsman.ComboHandlersForm)("fgauge")
        f.Combo1.Text = "12"
        f.Combo2.Text = "30"
        Assert.Equal("24", f.Text1.Text)
        f.Combo2.SelectedIndex = f.Combo2.Items.IndexOf("12")
        Assert.Equal("26", f.Text1.Text)
        f.Combo1.Text = "31"
        Assert.Equal("22", f.Text1.Text)
        f.Combo2.Text = "x"
        Assert.Equal("22", f.Text1.Text)
    End Sub
End Class

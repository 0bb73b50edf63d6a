''' <summary>
''' Sets quantity combos on the size chart window and checks its totals, pipe sizes and litres for
''' one group of combos, then for a second. It finishes by editing the load and rating boxes
''' directly.
''' </summary>
Public Class SizeChartFormTests
    <Fact>
    Public Sub EachGroupGivesItsTotalsSizesAndLitres()
        Dim f = Open(Of Global.draftsman.SizeChartForm)("wat")
        f.Combo1.Text = "1"
        f.Combo6.Text = "2"
        f.Combo7.Text = "1"
        f.Combo9.Text = "3"
        f.Combo10.Text = "1"
        Assert.Equal({"26", "98.41", "15", "29", "36"}, {f.Text1.Text, f.Text2.Text, f.Text5.Text, f.Text6.Text, f.Text9.Text})
        Assert.Equal({"13", "1", "1", "20", "1", "1-1/4"}, {f.Text12.Text, f.Text13.Text, f.Text14.Text, f.Text8.Text, f.Text10.Text, f.Text11.Text})
        ' These combos start the second group. Its total of 14 is below the first group's 26, so
        ' the boxes show this group alone rather than a running sum.
        f.Combo11.Text = "1"
        f.Combo13.Text = "2"
        f.Combo16.Text = "1"
        f.Combo19.Text = "1"
        Assert.Equal({"14", "52.99", "5.25", "12", "14.5"}, {f.Text1.Text, f.Text2.Text, f.Text5.Text, f.Text6.Text, f.Text9.Text})
        Assert.Equal({"7", "3 / 4", "3 / 4", "8", "3 / 4", "3 / 4"}, {f.Text12.Text, f.Text13.Text, f.Text14.Text, f.Text8.Text, f.Text10.Text, f.Text11.Text})
        ' The load and rating boxes are read by their leading number, so a trailing unit is ignored.
        f.Text5.Text = "20 l"
        f.Text6.Text = "20x"
        Assert.Equal({"16", "17"}, {f.Text12.Text, f.Text8.Text})
    End Sub
End Class

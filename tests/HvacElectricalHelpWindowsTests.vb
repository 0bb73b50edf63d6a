''' <summary>
''' These tests open the duct, air, fan, wall, conduit, lighting and about windows through their
''' menu items and check the figures each shows after its entries. Every Type call sets a box's text
''' and raises its key release, so each assertion reads what the last entry left. The about window
''' is checked against the application's own info and closed with its button.
''' </summary>
Public Class HvacElectricalHelpWindowsTests
    <Fact> Sub RectangularDuctGivesEquivalentRoundDiameter()
        Dim window = Open(Of Global.draftsman.Form3)("XDS")
        Type(window.Text1, "500")
        Type(window.Text2, "250")
        ' 380.8 matches 1.3 × (500 × 250)^0.625 / (500 + 250)^0.25.
        Assert.Equal("380.8", window.Text3.Text)
    End Sub

    <Fact> Sub RectangularDuctKeepsDiameterWhileASideIsNotNumeric()
        Dim window = Open(Of Global.draftsman.Form3)("XDS")
        Type(window.Text1, "500")
        Type(window.Text2, "250")
        Type(window.Text2, "25o")
        ' "25o" is not numeric, so the diameter from 500 × 250 is expected to stay.
        Assert.Equal("380.8", window.Text3.Text)
    End Sub

    <Fact> Sub SensibleHeatOfAir()
        Dim window = Open(Of Global.draftsman.SHH11)("mhva")
        Type(window.Text1, "1500")
        Type(window.Text2, "15")
        ' 24300 is 1500 × 15 × 1.08.
        Assert.Equal("24300", window.Text3.Text)
    End Sub

    <Fact> Sub RoundDuctDiameter()
        Dim window = Open(Of Global.draftsman.fdia)("dia")
        Type(window.Text1, "2000")
        Type(window.Text2, "1000")
        ' 2000 / 1000 gives an area of 2, and √(4 × 2 / π) = 1.5958, which times 12 is 19.15.
        Assert.Equal("19.15", window.Text3.Text)
    End Sub

    <Fact> Sub FanAirflowFromAirChanges()
        Dim window = Open(Of Global.draftsman.FCFM)("mfan")
        Type(window.Text1, "9000")
        Type(window.Text2, "4")
        ' 600 is 9000 × 4 / 60.
        Assert.Equal("600", window.Text3.Text)
    End Sub

    <Fact> Sub WallHeatTransmissionOfTwoLayers()
        Dim window = Open(Of Global.draftsman.htv)("mhvact")
        Type(window.Text1, "0.25")
        Type(window.Text2, "0.9")
        Type(window.Text3, "0.05")
        Type(window.Text4, "0.04")
        Assert.Equal("0.589", window.Text5.Text)
    End Sub

    <Fact> Sub CableConduitAtFortyPercentFill()
        Dim window = Open(Of Global.draftsman.fcor_Cable)("condit")
        Type(window.Text1, "12")
        Type(window.Text2, "6")
        Assert.Equal("46.48", window.Text3.Text)
    End Sub

    <Fact> Sub LumenMethodRoundsLuminairesUpButKeepsAWholeCount()
        Dim window = Open(Of Global.draftsman.vsin1)("mlig")
        Type(window.Text1, "300")
        Type(window.Text2, "40")
        Type(window.Text3, "2500")
        Type(window.Text4, "0.7")
        Type(window.Text5, "0.8")
        ' 8.57 is 300 × 40 / (2500 × 0.7 × 0.8) = 12000 / 1400, and the count is rounded up to 9.
        Assert.Equal({"8.57", "9"}, {window.Text6.Text, window.Text7.Text})
        ' 750 x 98 / (2000 x 0.7 x 0.7) is 75 exactly, but 75.00000000000001 in Doubles.
        Type(window.Text1, "750")
        Type(window.Text2, "98")
        Type(window.Text3, "2000")
        ' Text4 keeps its 0.7 from above, so only four boxes need retyping.
        Type(window.Text5, "0.7")
        Assert.Equal({"75.00", "75"}, {window.Text6.Text, window.Text7.Text})
    End Sub

    <Fact> Sub AboutShowsTitleAndVersionAndClosesOnItsButton()
        Dim window = Open(Of Global.draftsman.iam)("momar")
        ' Under the test runner My.Application.Info describes the runner's side, so the window is
        ' checked against whatever it gives.
        Dim info = Global.draftsman.My.MyProject.Application.Info
        Assert.Equal({info.Title, "الإصدار " & info.Version.ToString()}, {window.Label1.Text, window.Label2.Text})
        window.Command1.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub
End Class

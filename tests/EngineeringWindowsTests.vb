''' <summary>
''' The engineering windows, each opened through its main-menu item and typed into as a user does.
''' </summary>
Public Class EngineeringWindowsTests
    <Fact>
    Sub PressureReducingValveGivesFlowCoefficient()
        Dim w = Open(Of Global.draftsman.FPRIV)("mpriv")
        Type(w.Text1, "150")
        Type(w.Text2, "0.9")
        Type(w.Text3, "16")
        ' 35.58 is 150 × √(0.9 / 16), rounded to two places. Only the last key release has all
        ' three inputs filled.
        Assert.Equal("35.58", w.Text4.Text)
    End Sub

    <Fact>
    Sub Fm200GivesAgentMass()
        Dim w = Open(Of Global.draftsman.FM20)("fm200")
        Type(w.Text1, "250")
        Type(w.Text2, "8")
        Type(w.Text3, "25")
        Assert.Equal("155.59", w.Text4.Text)
    End Sub

    <Fact>
    Sub SprinklerPipeSizeFollowsSchedule()
        Dim w = Open(Of Global.draftsman.FIRE)("mpipe")
        Type(w.Text1, "7")
        ' 7 and 60 fall on different sizes of the schedule, giving 2 and 3. Retyping Text1
        ' replaces the size each time.
        Assert.Equal("2", w.Text2.Text)
        Type(w.Text1, "60")
        Assert.Equal("3", w.Text2.Text)
    End Sub

    <Fact>
    Sub BoilerGivesOutput()
        Dim w = Open(Of Global.draftsman.boiler1)("BOI")
        Type(w.Text1, "1.5")
        Type(w.Text2, "12")
        Assert.Equal("75.35", w.Text3.Text)
    End Sub

    <Fact>
    Sub GasGivesFlow()
        Dim w = Open(Of Global.draftsman.gas1)("gas")
        Type(w.Text1, "20")
        Type(w.Text2, "38")
        Assert.Equal("1.895", w.Text3.Text)
    End Sub

    <Fact>
    Sub DrainSizeFollowsTableAndStopsAtItsEnd()
        Dim w = Open(Of Global.draftsman.plumming)("mplumming")
        Type(w.Text1, "6")
        Assert.Equal("2", w.Text2.Text)
        Type(w.Text1, "50")
        Assert.Equal("4", w.Text2.Text)
        ' 1500 lies past the table's last row, and the expected size stays at 4 rather than being
        ' blanked or raising an error.
        Type(w.Text1, "1500")
        Assert.Equal("4", w.Text2.Text)
    End Sub

    <Fact>
    Sub SwimmingPoolGivesVolumeAndFlow()
        Dim w = Open(Of Global.draftsman.swim)("mswim")
        Type(w.Text1, "12")
        Type(w.Text2, "6")
        Type(w.Text3, "1.4")
        Type(w.Text4, "8")
        ' 100.8 is 12 × 6 × 1.4, and 12.6 is 100.8 / 8.
        Assert.Equal("100.8", w.Text5.Text)
        Assert.Equal("12.6", w.Text6.Text)
    End Sub

    <Fact>
    Sub SwimmingPoolKeepsResultsOnNonNumericEntry()
        Dim w = Open(Of Global.draftsman.swim)("mswim")
        Type(w.Text1, "12")
        Type(w.Text2, "6")
        Type(w.Text3, "1.4")
        Type(w.Text4, "8")
        ' "6m" cannot be parsed, so the results from the earlier entries are expected to stay
        ' rather than be cleared.
        Type(w.Text2, "6m")
        Assert.Equal("100.8", w.Text5.Text)
        Assert.Equal("12.6", w.Text6.Text)
    End Sub

    <Fact>
    Sub SiteGivesBankAndLooseVolume()
        Dim w = Open(Of Global.draftsman.SITE_Renamed)("SITEM")
        Type(w.Text1, "12")
        Type(w.Text2, "9")
        Type(w.Text3, "1.5")
        Type(w.Text4, "30")
        ' 162 is 12 × 9 × 1.5, and 210.6 is 162 increased by 30 percent.
        Assert.Equal("162", w.Text5.Text)
        Assert.Equal("210.6", w.Text6.Text)
    End Sub

    <Fact>
    Sub RadiusFromChordAndRise()
        Dim w = Open(Of Global.draftsman.radius)("re")
        Type(w.Text1, "6")
        Type(w.Text2, "1.5")
        ' With chord c = 6 and rise h = 1.5, r = (c² / 4 + h²) / (2h) = (9 + 2.25) / 3 = 3.75.
        Assert.Equal("3.75", w.Text3.Text)
    End Sub
End Class

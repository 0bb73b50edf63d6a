''' <summary>
''' The unit conversion windows: typing in one box writes the same quantity into every other box.
''' </summary>
Public Class ConversionWindowsTests
    <Fact>
    Sub AreaConvertsTheTypedBoxIntoTheOthers()
        Dim window = Open(Of Global.draftsman.area)("are")
        ' 20000 cm² divided by 10000 is 2 m², and each other box gets 2 times its factor, so km²
        ' shows 2E-06 and mi² shows 7.722E-07 as CStr writes them.
        Type(window.Text3, "20000.0")
        ' The typed box keeps its own text; the others get 2 m² in their units.
        Assert.Equal({"2E-06", "2", "20000.0", "2000000", "7.722E-07", "2.39198", "21.52782", "3100.0062"},
                     {window.Text1.Text, window.Text2.Text, window.Text3.Text, window.Text4.Text, window.Text5.Text, window.Text6.Text, window.Text7.Text, window.Text8.Text})
    End Sub

    <Fact>
    Sub AreaKeepsTheOtherBoxesOnNonNumericText()
        Dim window = Open(Of Global.draftsman.area)("are")
        Type(window.Text2, "2")
        ' "2x" is not numeric, so the other boxes keep the values that "2" gave them.
        Type(window.Text2, "2x")
        Assert.Equal({"2E-06", "20000", "21.52782"}, {window.Text1.Text, window.Text3.Text, window.Text7.Text})
    End Sub

    <Fact>
    Sub VolumeConvertsTheTypedBoxIntoTheOthers()
        Dim window = Open(Of Global.draftsman.volume)("mvolume")
        ' 500 litres is 0.5 m³, and 0.5 times 264.17205 gives 132.086025 US gallons.
        Type(window.Text2, "500")
        Assert.Equal({"0.5", "500", "500000", "132.086025", "17.657335", "30511.872"},
                     {window.Text1.Text, window.Text2.Text, window.Text3.Text, window.Text4.Text, window.Text5.Text, window.Text6.Text})
    End Sub

    <Fact>
    Sub MassConvertsTheTypedBoxIntoTheOthers()
        Dim window = Open(Of Global.draftsman.fmass)("mmass")
        ' 2500 g is 2.5 kg, so 2.5 times 2.20462 gives 5.51155 lb and 2.5 times 35.27396 gives
        ' 88.1849 oz.
        Type(window.Text2, "2500")
        Assert.Equal({"2.5", "2500", "0.0025", "5.51155", "88.1849"},
                     {window.Text1.Text, window.Text2.Text, window.Text3.Text, window.Text4.Text, window.Text5.Text})
    End Sub

    <Fact>
    Sub TemperatureConvertsWithOffsets()
        Dim window = Open(Of Global.draftsman.ftemp)("TEMP")
        ' 300 − 273.15 gives 26.85 °C, and 26.85 × 9/5 + 32 gives 80.33 °F.
        Type(window.Text3, "300")
        Assert.Equal({"26.85", "80.33"}, {window.Text1.Text, window.Text2.Text})
        ' (50 − 32) × 5/9 gives 10 °C, plus 273.15 gives 283.15 K, which overwrites the 300 typed
        ' before.
        Type(window.Text2, "50")
        Assert.Equal({"10", "283.15"}, {window.Text1.Text, window.Text3.Text})
    End Sub

    <Fact>
    Sub VelocityConvertsTheTypedBoxIntoTheOthers()
        Dim window = Open(Of Global.draftsman.fvelocity)("velocity")
        ' 36 km/h divided by 3.6 is 10 m/s, and 10 times 196.85039 gives 1968.5039 ft/min.
        Type(window.Text2, "36")
        Assert.Equal({"10", "36", "1968.5039", "32.8084", "22.3694"},
                     {window.Text1.Text, window.Text2.Text, window.Text3.Text, window.Text4.Text, window.Text5.Text})
    End Sub
End Class

Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The windows that were in the program before the menu was joined, each opened through its
''' main-menu item and typed into as a user does.
''' </summary>
Public Class ExistingWindowsTests
    <Fact>
    Sub LengthConvertsKilometresToTheOtherSeven()
        Dim w = Open(Of Global.draftsman.length)("length1")
        Type(w.Text1, "2")
        ' These are two kilometres as metres, centimetres, millimetres, miles, yards, feet and
        ' inches, and the non-round figures keep full Double precision.
        Assert.Equal({"2000", "200000", "2000000", "1.24300807955252", "2187.22659667542", "6561.67979002625", "78740.157480315"},
                     {w.Text2.Text, w.Text3.Text, w.Text4.Text, w.Text5.Text, w.Text6.Text, w.Text7.Text, w.Text8.Text})
        ' "1,000" is read as one thousand kilometres, so a grouping comma does not stop the parse.
        Type(w.Text1, "1,000")
        Assert.Equal("1000000", w.Text2.Text)
    End Sub

    ''' <summary>
    ''' Where the decimal separator is a comma, results are still computed with their fractions.
    ''' </summary>
    <Fact>
    Sub FractionsSurviveACommaDecimalCulture()
        Dim culture = Thread.CurrentThread.CurrentCulture
        ' The Finally restores the saved culture, so the tests that follow, which run one at a
        ' time, see the original one.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            Dim lengths = Open(Of Global.draftsman.length)("length1")
            ' Under de-DE a culture-sensitive parse would read "2.5" as 25 and give 2500, so 250
            ' shows the point is read as a decimal point.
            Type(lengths.Text2, "2.5")
            Assert.Equal("250", lengths.Text3.Text)
            Dim energies = Open(Of Global.draftsman.EnergyConverterForm)("energy")
            Type(energies.Text2, "1.5")
            Assert.Equal("5400000", energies.Text1.Text)
            Dim tank = Open(Of Global.draftsman.WaterTankForm)("capacity")
            tank.building.SelectedIndex = 9
            Type(tank.Text19, "200")
            ' The result is formatted with the culture's decimal comma, where the tank test below
            ' expects 215.26 for the same entry.
            Assert.Equal("215,26", tank.Text20.Text)
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Sub EnergyConvertsKilowattHoursAndJoules()
        Dim w = Open(Of Global.draftsman.EnergyConverterForm)("energy")
        Type(w.Text2, "2")
        ' Text1 holds joules, 2 × 3,600,000, and the other boxes give the same energy in further
        ' units.
        Assert.Equal({"7200000", "2.682", "734000", "1717.68", "6826"}, {w.Text1.Text, w.Text3.Text, w.Text4.Text, w.Text5.Text, w.Text6.Text})
        Type(w.Text1, "1000")
        ' 0.239 is 1000 × 1717.68 / 7200000 rounded to three places, so Text1 drives Text5 by the
        ' same ratio.
        Assert.Equal("0.239", w.Text5.Text)
    End Sub

    <Fact>
    Sub LightingConvertsLumensToWattsAndBack()
        Dim w = Open(Of Global.draftsman.LightingConverterForm)("MELE")
        Type(w.Text5, "1000")
        Assert.Equal("1.6", w.Text6.Text)
        Type(w.Text6, "8")
        ' Both directions use one ratio: 1000 / 1.6 = 625, and 8 × 625 = 5000.
        Assert.Equal("5000", w.Text5.Text)
    End Sub

    <Fact>
    Sub SplitUnitConvertsBtuAndTons()
        Dim w = Open(Of Global.draftsman.FSPLIT)("MSPLIT")
        w.COMBO1.SelectedIndex = 2
        Assert.Equal({"2", "3", "7.00000291666788"}, {w.Text2.Text, w.Text3.Text, w.Text1.Text})
        Type(w.Text2, "1")
        ' A Text2 of 1 sets the combo to 12000, Text3 to 1.5 times Text2 and Text1 to 3.5169 times
        ' Text2.
        Assert.Equal({"12000", "1.5", "3.5169"}, {w.COMBO1.Text, w.Text3.Text, w.Text1.Text})
        ' The box being typed in keeps its text, and an empty or non-numeric box changes nothing.
        For Each box In {w.Text1, w.Text2, w.Text3}
            Type(box, "2.")
            Assert.Equal("2.", box.Text)
            Type(box, "")
        Next
        w.COMBO1.Text = "x"
        ' These values come from the loop's "2." in Text3: 2 / 1.5 = 1.3333… and 1.3333… × 3.5169
        ' = 4.6892. Neither the later empty entry nor "x" replaced them.
        Assert.Equal({"1.33333333333333", "4.6892"}, {w.Text2.Text, w.Text1.Text})
    End Sub

    <Fact>
    Sub EvmGivesChannelsIndicesVariancesAndPert()
        Dim w = Open(Of Global.draftsman.EvmCalculatorForm)("PmpToolStripMenuItem")
        Type(w.TextBox1, "5")
        Type(w.EarnedValueTextBox, "80")
        Type(w.PlannedValueTextBox, "100")
        Type(w.ActualCostTextBox, "64")
        Type(w.OptimisticTextBox, "3")
        Type(w.MostLikelyTextBox, "6")
        Type(w.PessimisticTextBox, "15")
        ' Here 0.8 = 80 / 100, 1.25 = 80 / 64, −20 = 80 − 100, 16 = 80 − 64, and the PERT figure
        ' is (3 + 4 × 6 + 15) / 6 = 7.
        Assert.Equal({"10", "0.8", "1.25", "-20", "16", "7"},
                     {w.TextBox2.Text, w.SchedulePerformanceIndexTextBox.Text, w.CostPerformanceIndexTextBox.Text,
                      w.ScheduleVarianceTextBox.Text, w.CostVarianceTextBox.Text, w.PertEstimateTextBox.Text})
    End Sub

    <Fact>
    Sub PumpHorsepowerFollowsEachEfficiency()
        Dim w = Open(Of Global.draftsman.PowerCalculatorForm)("hoursepower")
        Type(w.Text1, "200")
        Type(w.Text2, "33")
        Type(w.Text3, "1.2")
        Assert.Equal("4.0000000000000", w.Text4.Text)
        w.Option2.Checked = True
        ' 4.0, 3.333… and 2.857… stand in the ratio 1 : 5/6 : 5/7, so each option divides one
        ' product by efficiencies in the proportion 5 : 6 : 7.
        Assert.Equal("3.3333333333333", w.Text4.Text)
        w.Option3.Checked = True
        Assert.Equal("2.8571428571429", w.Text4.Text)
    End Sub

    <Fact>
    Sub ChilledWaterSizesPipeFromFlow()
        Dim w = Open(Of Global.draftsman.chilled)("ch")
        w.Combo1.Text = "10"
        ' 31.8 and 38.1 are the sizes in millimetres: 1.25 × 25.4 = 31.75 and 1.5 × 25.4 = 38.1.
        Assert.Equal({"1-1/4", "31.8"}, {w.Text1.Text, w.Text2.Text})
        w.Combo1.Text = "16.5"
        Assert.Equal({"1-1/2", "38.1"}, {w.Text1.Text, w.Text2.Text})
    End Sub

    <Fact>
    Sub Co2GivesQuantityCylindersAndPipeSize()
        Dim w = Open(Of Global.draftsman.PipeSizeForm)("co2")
        Type(w.Text1, "20")
        Type(w.Text2, "4")
        Assert.Equal({"108", "2.4"}, {w.Text3.Text, w.Text5.Text})
        Type(w.Text1, "50")
        ' Both outputs scale with Text1, since 50 / 20 = 2.5 = 270 / 108. In both cases Text5 is
        ' Text3 / 45.
        Assert.Equal({"270", "6"}, {w.Text3.Text, w.Text5.Text})
        ' 270 / 270 * 124 = 124, which lay between the "3/4" and "1" bands.
        Type(w.Text4, "270")
        Type(w.Text6, "124")
        Assert.Equal("1", w.Text7.Text)
    End Sub

    <Fact>
    Sub WaterTankGivesOfficeMallAndPrisonConsumption()
        Dim w = Open(Of Global.draftsman.WaterTankForm)("capacity")
        w.building.SelectedIndex = 0
        Type(w.Text1, "7")
        Assert.Equal("140", w.Text2.Text)
        w.building.SelectedIndex = 9
        Type(w.Text19, "200")
        Assert.Equal("215.26", w.Text20.Text)
        w.Option2.Checked = True
        Type(w.Text21, "8")
        Type(w.Text22, "3")
        Assert.Equal({False, True, "120"}, {w.Text19.Visible, w.Text21.Visible, w.Text20.Text})
        w.building.SelectedIndex = 10
        Type(w.Text23, "4")
        Type(w.Text24, "50")
        Assert.Equal("4080", w.Text25.Text)
        w.Check1.CheckState = CheckState.Checked
        Assert.Equal("4100", w.Text25.Text)
        w.Option4.Checked = True
        Assert.Equal("600", w.Text25.Text)
        Type(w.Text24, "1,000")
        Assert.Equal("10100", w.Text25.Text)
    End Sub

    <Fact>
    Sub DarcyGivesPipeEntryAndExitLosses()
        Dim w = Open(Of Global.draftsman.DarcyLossForm)("losses")
        Type(w.FrictionBox, "0.01")
        Type(w.DiameterBox, "0.3")
        Type(w.VelocityBox, "3")
        ' Text3 is 3² / (2 × 9.81) = 0.4587155963, and Text2 is exactly half of it, both to ten
        ' places.
        Assert.Equal({"0.0611620795", "0.2293577982", "0.4587155963"}, {w.Text1.Text, w.Text2.Text, w.Text3.Text})
    End Sub

    <Fact>
    Sub CoolingLoadMultipliesEachSection()
        Dim w = Open(Of Global.draftsman.CoolingLoadForm)("CooliongTowerToolStripMenuItem")
        Dim boxes As Control() = {w.MultiplierOne, w.MultiplierTwo, w.MultiplierThree, w.EquipmentFactorA, w.EquipmentFactorB, w.EquipmentFactorC,
                                  w.EquipmentFactorD, w.EquipmentFactorE, w.LoadFactorA, w.LoadFactorB, w.LoadFactorC, w.LoadFactorD,
                                  w.Text5, w.Text6, w.Text7, w.Text1, w.Text2, w.Text3}
        Dim texts = {"2", "1.5", "10", "2", "5", "3", "0.5", "4", "3", "2", "5", "0.5", "2", "100", "0.25", "4", "75", "0.5"}
        For i = 0 To boxes.Length - 1
            Type(boxes(i), texts(i))
        Next
        ' Each result is its section's product: 2 × 1.5 × 10 = 30, 2 × 5 × 3 × 0.5 × 4 = 60, 3 × 2
        ' × 5 × 0.5 = 15, 2 × 100 × 0.25 = 50 and 4 × 75 × 0.5 = 150.
        Assert.Equal({"30", "60", "15", "50", "150"}, {w.MultiplierProduct.Text, w.EquipmentResult.Text, w.LoadResult.Text, w.Text8.Text, w.Text4.Text})
        w.Option2.Checked = True
        ' Option2 hides Text3 and leaves it out of the product, giving 4 × 75 = 300.
        Assert.Equal({False, "300"}, {w.Text3.Visible, w.Text4.Text})
    End Sub

    <Fact>
    Sub CertificateClosesOnAClick()
        Dim w = Open(Of Global.draftsman.shahd)("ri")
        ' OnClick is protected, so it is reached by reflection, and a click on the window itself
        ' disposes it.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w, {EventArgs.Empty})
        Assert.True(w.IsDisposed)
        w = Open(Of Global.draftsman.shahd)("ri")
        ' The second copy is clicked on its label instead, which must close the window too.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w.Label4, {EventArgs.Empty})
        Assert.True(w.IsDisposed)
    End Sub

    <Fact>
    Sub AlarmShowsItsWarning()
        Dim w = Open(Of Global.draftsman.ALARM)("ALRM")
        Assert.True(w.Visible)
        Assert.StartsWith("هذه نسخة بيتا", w.TextBox1.Text)
    End Sub
End Class

''' <summary>
''' The calculation windows: trigonometric functions, areas of plane shapes and days between dates.
''' </summary>
Public Class CalculationWindowsTests
    <Fact>
    Sub SinCosTanOfAnAngleInDegrees()
        Dim window = Open(Of Global.draftsman.vsin)("msin")
        Type(window.Text1, "60")
        ' Rounding to seven places gives sin 60° = 0.8660254, cos 60° = 0.5 and tan 60° =
        ' 1.7320508.
        Assert.Equal({"0.8660254", "0.5", "1.7320508"}, {window.Text2.Text, window.Text3.Text, window.Text4.Text})
    End Sub

    <Fact>
    Sub AreasOfRectangleCircleAndTriangle()
        Dim window = Open(Of Global.draftsman.ar)("are1")
        Type(window.Text1, "2.5")
        Type(window.Text2, "4")
        Type(window.Text4, "4")
        Type(window.Text6, "5")
        Type(window.Text7, "3")
        ' 2.5 by 4 gives 10, a diameter of 4 gives π·16/4 = 12.5663706, and a base of 5 with a
        ' height of 3 gives 7.5.
        Assert.Equal({"10", "12.5663706", "7.5"}, {window.Text3.Text, window.Text5.Text, window.Text8.Text})
    End Sub

    <Fact>
    Sub DaysBetweenTwoDatesFollowEitherPicker()
        Dim window = Open(Of Global.draftsman.dates)("datesmenu")
        window.DTPicker1.Value = New Date(2024, 2, 1)
        window.DTPicker2.Value = New Date(2024, 3, 1)
        ' 2024 is a leap year, so February has 29 days.
        Assert.Equal("29", window.Text1.Text)
        window.DTPicker1.Value = New Date(2024, 3, 11)
        ' Moving the first picker past the second makes the count negative.
        Assert.Equal("-10", window.Text1.Text)
    End Sub
End Class

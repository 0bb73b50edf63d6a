Public Class ConvertTests
    <Fact> Sub LengthConvertsOneBoxIntoTheOtherSeven()
        Dim window = Open(Of Global.draftsman.length)("length1")
        Type(window.Text2, "2")
        Assert.Equal({"0.002", "200", "2000", "0.001243", "2.1872266", "6.5616798", "78.7401574"},
                     {window.Text1.Text, window.Text3.Text, window.Text4.Text, window.Text5.Text, window.Text6.Text, window.Text7.Text, window.Text8.Text})
    End Sub
End Class

''' <summary>
''' Converts a length typed into any one of eight boxes into the other seven units: kilometres,
''' metres, centimetres, millimetres, miles, yards, feet and inches, in box order. Each box has its
''' own KeyUp handler, which parses that box and overwrites every other box, so the box being typed
''' in keeps the user's text. Setting Text in code raises no KeyUp, so one conversion never sets off
''' the other handlers.
''' </summary>
Friend Class length
    Inherits System.Windows.Forms.Form
    Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
        ' Non-numeric text, including an empty box, leaves the other seven boxes unchanged. Only
        ' this handler checks the text before converting.
        If IsNumeric(Text1.Text) Then
            Dim result As Double
            ' CDbl reads the text as IsNumeric does, in the user's culture, so "1,000" gives 1000.
            result = CDbl(Text1.Text)
            Text2.Text = CStr(result * 1000)
            Text3.Text = CStr(result * 100000)
            Text4.Text = CStr(result * 1000000)
            ' Kilometres become imperial units by dividing by each unit's size in kilometres: 1 km
            ' / 1.609 gives about 0.6215 miles, and 1 km / 0.0009144 gives about 1093.6 yards.
            Text5.Text = CStr(result / 1.609)
            Text6.Text = CStr(result / 0.0009144)
            Text7.Text = CStr(result / 0.0003048)
            Text8.Text = CStr(result / 0.0000254)
        End If
    End Sub
    Private Sub Text2_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text2.KeyUp
        Dim result As Double
        ' Val reads only the leading number, with a period as the decimal separator, and returns 0
        ' when there is none. So "12abc" converts as 12, "1,5" as 1, and an empty box sets every
        ' other box to 0.
        result = Val(Text2.Text)
        Text1.Text = CStr(result / 1000) ' كيلو متر
        Text3.Text = CStr(result * 100) 'سنتيمتر
        Text4.Text = CStr(result * 1000) 'ملليمتر
        ' Metres scale to the other metric units by powers of ten and to imperial units by factors
        ' per metre: 100 m gives about 0.06215 miles and 328.08 feet.
        Text5.Text = CStr(result * 0.0006215) ' ميل
        Text6.Text = CStr(result * 1.0936133) ' ياردة
        Text7.Text = CStr(result * 3.2808399) ' قدم
        Text8.Text = CStr(result * 39.3700787) ' بوصة
    End Sub
    Private Sub Text3_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text3.KeyUp
        Dim result As Double
        result = Val(Text3.Text)
        Text1.Text = CStr(result / 100000) ' كيلو متر
        Text2.Text = CStr(result / 100) 'متر
        Text4.Text = CStr(result * 10) 'ملليمتر
        Text5.Text = CStr(result * 0.00000622) ' ميل
        Text6.Text = CStr(result * 0.01093613) ' ياردة
        Text7.Text = CStr(result * 0.0328084) ' قدم
        Text8.Text = CStr(result * 0.39370079) ' بوصة
    End Sub
    Private Sub Text4_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text4.KeyUp
        Dim result As Double
        result = Val(Text4.Text)
        Text1.Text = CStr(result / 1000000) ' كيلو متر
        Text2.Text = CStr(result / 1000) 'متر
        Text3.Text = CStr(result / 10) 'سنتيمتر
        Text5.Text = CStr(result * 0.00000062) ' ميل
        Text6.Text = CStr(result * 0.00109361) ' ياردة
        Text7.Text = CStr(result * 0.00328084) ' قدم
        Text8.Text = CStr(result * 0.03937008) ' بوصة
    End Sub
    Private Sub Text5_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text5.KeyUp
        Dim result As Double
        result = Val(Text5.Text)
        ' Every metric factor here comes from 1.609 km per mile: 2 miles give 3.218 km, 3218 m and
        ' 321800 cm.
        Text1.Text = CStr(result * 1.609) ' كيلو متر
        Text2.Text = CStr(result * 1609) 'متر
        Text3.Text = CStr(result * 160900) 'سنتيمتر
        Text4.Text = CStr(result * 1609000) ' ملليمتر
        Text6.Text = CStr(result * 1759.6238) ' ياردة
        Text7.Text = CStr(result * 5278.8714) ' قدم
        Text8.Text = CStr(result * 63346.4567) ' بوصة
    End Sub
    Private Sub Text6_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text6.KeyUp
        Dim result As Double
        result = Val(Text6.Text)
        Text1.Text = CStr(result * 0.0009144) ' كيلو متر
        Text2.Text = CStr(result * 0.9144) 'متر
        Text3.Text = CStr(result * 91.44) 'سنتيمتر
        Text4.Text = CStr(result * 914.4) ' ملليمتر
        Text5.Text = CStr(result * 0.0005683) ' ميل
        ' Yards convert to feet and inches by whole numbers: 2 yards give 6 feet and 72 inches.
        Text7.Text = CStr(result * 3) ' قدم
        Text8.Text = CStr(result * 36) ' بوصة
    End Sub
    Private Sub Text7_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text7.KeyUp
        Dim result As Double
        result = Val(Text7.Text)
        Text1.Text = CStr(result * 0.0003048) ' كيلو متر
        ' One foot is 0.3048 m, so 10 ft gives 3.048 m, 304.8 cm and 3048 mm.
        Text2.Text = CStr(result * 0.3048) 'متر
        Text3.Text = CStr(result * 30.48) 'سنتيمتر
        Text4.Text = CStr(result * 304.8) ' ملليمتر
        Text5.Text = CStr(result * 0.00018943) ' ميل
        Text6.Text = CStr(result * 0.33333333) ' ياردة
        Text8.Text = CStr(result * 12) ' بوصة
    End Sub
    Private Sub Text8_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text8.KeyUp
        Dim result As Double
        result = Val(Text8.Text)
        Text1.Text = CStr(result * 0.0000254) ' كيلو متر
        Text2.Text = CStr(result * 0.0254) 'متر
        Text3.Text = CStr(result * 2.54) 'سنتيمتر
        Text4.Text = CStr(result * 25.4) ' ملليمتر
        ' The metric factors follow from 1 in = 2.54 cm: 12 in give 30.48 cm and 304.8 mm, and
        ' about 0.00018948 miles.
        Text5.Text = CStr(result * 0.00001579) ' ميل
        Text6.Text = CStr(result * 0.02777778) ' ياردة
        Text7.Text = CStr(result * 0.08333333) ' قدم
    End Sub
End Class

' Turns counts picked in twenty-one drop-down lists into weighted totals shown in text boxes. When
' the form loads, every list is filled with the whole numbers 0 to 20. CalculateSetOne reads
' Combo1 to Combo10, and CalculateSetTwo reads Combo11 to Combo21; both write the same four
' outputs: Text1, Text5, Text6 and Text9. Writing Text1 fires its TextChanged handler, which
' derives Text2 from it, so Text2 always follows whichever set ran last. Because Option Strict is
' off, each list's Text is converted to a number at the moment it is multiplied.
Option Strict Off
Option Explicit On

Partial Friend Class SizeChartForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Text9, Text5 and Text6 are outputs only: both calculation methods overwrite them, and
	''' nothing here reads them back.
	''' </summary>
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	''' <summary>
	''' Combo1 to Combo10 feed only CalculateSetOne, and Combo11 to Combo21 feed only
	''' CalculateSetTwo; no list is read by both methods.
	''' </summary>
	Public WithEvents Combo15 As System.Windows.Forms.ComboBox
	Public WithEvents Combo21 As System.Windows.Forms.ComboBox
	Public WithEvents Combo20 As System.Windows.Forms.ComboBox
	Public WithEvents Combo19 As System.Windows.Forms.ComboBox
	Public WithEvents Combo18 As System.Windows.Forms.ComboBox
	Public WithEvents Combo17 As System.Windows.Forms.ComboBox
	Public WithEvents Combo16 As System.Windows.Forms.ComboBox
	Public WithEvents Combo14 As System.Windows.Forms.ComboBox
	Public WithEvents Combo13 As System.Windows.Forms.ComboBox
	Public WithEvents Combo12 As System.Windows.Forms.ComboBox
	Public WithEvents Combo11 As System.Windows.Forms.ComboBox
	''' <summary>
	''' Text2 is written only by the Text1 handler below, so it changes whenever Text1's text
	''' changes, whether the code or the user changed it.
	''' </summary>
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	''' <summary>
	''' Text1 must be declared WithEvents for the Handles clause on Text1_TextChanged to bind; it is
	''' the only control whose event is handled in this file.
	''' </summary>
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Combo10 As System.Windows.Forms.ComboBox
	Public WithEvents Combo9 As System.Windows.Forms.ComboBox
	Public WithEvents Combo8 As System.Windows.Forms.ComboBox
	Public WithEvents Combo7 As System.Windows.Forms.ComboBox
	Public WithEvents Combo6 As System.Windows.Forms.ComboBox
	Public WithEvents Combo5 As System.Windows.Forms.ComboBox
	Public WithEvents Combo4 As System.Windows.Forms.ComboBox
	Public WithEvents Combo3 As System.Windows.Forms.ComboBox
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	
	''' <summary>
	''' Runs once when the form instance loads, before any calculation can read the lists. Each list
	''' gets the same twenty-one entries in ascending order, so an item's index equals its numeric
	''' value; for example, index 7 holds "7".
	''' </summary>
	Private Sub SizeChartForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' The items are strings, not integers; the calculation methods rely on late-bound
		' conversion of Text, so any entry added here must parse as a number.
		Me.Combo1.Items.Add("0")
		Me.Combo1.Items.Add("1")
		Me.Combo1.Items.Add("2")
		Me.Combo1.Items.Add("3")
		Me.Combo1.Items.Add("4")
		Me.Combo1.Items.Add("5")
		Me.Combo1.Items.Add("6")
		Me.Combo1.Items.Add("7")
		Me.Combo1.Items.Add("8")
		Me.Combo1.Items.Add("9")
		Me.Combo1.Items.Add("10")
		Me.Combo1.Items.Add("11")
		Me.Combo1.Items.Add("12")
		Me.Combo1.Items.Add("13")
		Me.Combo1.Items.Add("14")
		Me.Combo1.Items.Add("15")
		Me.Combo1.Items.Add("16")
		Me.Combo1.Items.Add("17")
		Me.Combo1.Items.Add("18")
		Me.Combo1.Items.Add("19")
		Me.Combo1.Items.Add("20")
		
		
		
		
		' Combo2 to Combo10 repeat Combo1's range exactly; widening the range means changing every
		' block, since nothing shares the item list.
		Me.Combo2.Items.Add("0")
		Me.Combo2.Items.Add("1")
		Me.Combo2.Items.Add("2")
		Me.Combo2.Items.Add("3")
		Me.Combo2.Items.Add("4")
		Me.Combo2.Items.Add("5")
		Me.Combo2.Items.Add("6")
		Me.Combo2.Items.Add("7")
		Me.Combo2.Items.Add("8")
		Me.Combo2.Items.Add("9")
		Me.Combo2.Items.Add("10")
		Me.Combo2.Items.Add("11")
		Me.Combo2.Items.Add("12")
		Me.Combo2.Items.Add("13")
		Me.Combo2.Items.Add("14")
		Me.Combo2.Items.Add("15")
		Me.Combo2.Items.Add("16")
		Me.Combo2.Items.Add("17")
		Me.Combo2.Items.Add("18")
		Me.Combo2.Items.Add("19")
		Me.Combo2.Items.Add("20")
		
		
		
		
		Me.Combo3.Items.Add("0")
		Me.Combo3.Items.Add("1")
		Me.Combo3.Items.Add("2")
		Me.Combo3.Items.Add("3")
		Me.Combo3.Items.Add("4")
		Me.Combo3.Items.Add("5")
		Me.Combo3.Items.Add("6")
		Me.Combo3.Items.Add("7")
		Me.Combo3.Items.Add("8")
		Me.Combo3.Items.Add("9")
		Me.Combo3.Items.Add("10")
		Me.Combo3.Items.Add("11")
		Me.Combo3.Items.Add("12")
		Me.Combo3.Items.Add("13")
		Me.Combo3.Items.Add("14")
		Me.Combo3.Items.Add("15")
		Me.Combo3.Items.Add("16")
		Me.Combo3.Items.Add("17")
		Me.Combo3.Items.Add("18")
		Me.Combo3.Items.Add("19")
		Me.Combo3.Items.Add("20")
		
		
		
		
		Me.Combo4.Items.Add("0")
		Me.Combo4.Items.Add("1")
		Me.Combo4.Items.Add("2")
		Me.Combo4.Items.Add("3")
		Me.Combo4.Items.Add("4")
		Me.Combo4.Items.Add("5")
		Me.Combo4.Items.Add("6")
		Me.Combo4.Items.Add("7")
		Me.Combo4.Items.Add("8")
		Me.Combo4.Items.Add("9")
		Me.Combo4.Items.Add("10")
		Me.Combo4.Items.Add("11")
		Me.Combo4.Items.Add("12")
		Me.Combo4.Items.Add("13")
		Me.Combo4.Items.Add("14")
		Me.Combo4.Items.Add("15")
		Me.Combo4.Items.Add("16")
		Me.Combo4.Items.Add("17")
		Me.Combo4.Items.Add("18")
		Me.Combo4.Items.Add("19")
		Me.Combo4.Items.Add("20")
		
		
		
		
		Me.Combo5.Items.Add("0")
		Me.Combo5.Items.Add("1")
		Me.Combo5.Items.Add("2")
		Me.Combo5.Items.Add("3")
		Me.Combo5.Items.Add("4")
		Me.Combo5.Items.Add("5")
		Me.Combo5.Items.Add("6")
		Me.Combo5.Items.Add("7")
		Me.Combo5.Items.Add("8")
		Me.Combo5.Items.Add("9")
		Me.Combo5.Items.Add("10")
		Me.Combo5.Items.Add("11")
		Me.Combo5.Items.Add("12")
		Me.Combo5.Items.Add("13")
		Me.Combo5.Items.Add("14")
		Me.Combo5.Items.Add("15")
		Me.Combo5.Items.Add("16")
		Me.Combo5.Items.Add("17")
		Me.Combo5.Items.Add("18")
		Me.Combo5.Items.Add("19")
		Me.Combo5.Items.Add("20")
		
		
		
		
		Me.Combo6.Items.Add("0")
		Me.Combo6.Items.Add("1")
		Me.Combo6.Items.Add("2")
		Me.Combo6.Items.Add("3")
		Me.Combo6.Items.Add("4")
		Me.Combo6.Items.Add("5")
		Me.Combo6.Items.Add("6")
		Me.Combo6.Items.Add("7")
		Me.Combo6.Items.Add("8")
		Me.Combo6.Items.Add("9")
		Me.Combo6.Items.Add("10")
		Me.Combo6.Items.Add("11")
		Me.Combo6.Items.Add("12")
		Me.Combo6.Items.Add("13")
		Me.Combo6.Items.Add("14")
		Me.Combo6.Items.Add("15")
		Me.Combo6.Items.Add("16")
		Me.Combo6.Items.Add("17")
		Me.Combo6.Items.Add("18")
		Me.Combo6.Items.Add("19")
		Me.Combo6.Items.Add("20")
		
		
		Me.Combo7.Items.Add("0")
		Me.Combo7.Items.Add("1")
		Me.Combo7.Items.Add("2")
		Me.Combo7.Items.Add("3")
		Me.Combo7.Items.Add("4")
		Me.Combo7.Items.Add("5")
		Me.Combo7.Items.Add("6")
		Me.Combo7.Items.Add("7")
		Me.Combo7.Items.Add("8")
		Me.Combo7.Items.Add("9")
		Me.Combo7.Items.Add("10")
		Me.Combo7.Items.Add("11")
		Me.Combo7.Items.Add("12")
		Me.Combo7.Items.Add("13")
		Me.Combo7.Items.Add("14")
		Me.Combo7.Items.Add("15")
		Me.Combo7.Items.Add("16")
		Me.Combo7.Items.Add("17")
		Me.Combo7.Items.Add("18")
		Me.Combo7.Items.Add("19")
		Me.Combo7.Items.Add("20")
		
		
		
		Me.Combo8.Items.Add("0")
		Me.Combo8.Items.Add("1")
		Me.Combo8.Items.Add("2")
		Me.Combo8.Items.Add("3")
		Me.Combo8.Items.Add("4")
		Me.Combo8.Items.Add("5")
		Me.Combo8.Items.Add("6")
		Me.Combo8.Items.Add("7")
		Me.Combo8.Items.Add("8")
		Me.Combo8.Items.Add("9")
		Me.Combo8.Items.Add("10")
		Me.Combo8.Items.Add("11")
		Me.Combo8.Items.Add("12")
		Me.Combo8.Items.Add("13")
		Me.Combo8.Items.Add("14")
		Me.Combo8.Items.Add("15")
		Me.Combo8.Items.Add("16")
		Me.Combo8.Items.Add("17")
		Me.Combo8.Items.Add("18")
		Me.Combo8.Items.Add("19")
		Me.Combo8.Items.Add("20")
		
		
		
		Me.Combo9.Items.Add("0")
		Me.Combo9.Items.Add("1")
		Me.Combo9.Items.Add("2")
		Me.Combo9.Items.Add("3")
		Me.Combo9.Items.Add("4")
		Me.Combo9.Items.Add("5")
		Me.Combo9.Items.Add("6")
		Me.Combo9.Items.Add("7")
		Me.Combo9.Items.Add("8")
		Me.Combo9.Items.Add("9")
		Me.Combo9.Items.Add("10")
		Me.Combo9.Items.Add("11")
		Me.Combo9.Items.Add("12")
		Me.Combo9.Items.Add("13")
		Me.Combo9.Items.Add("14")
		Me.Combo9.Items.Add("15")
		Me.Combo9.Items.Add("16")
		Me.Combo9.Items.Add("17")
		Me.Combo9.Items.Add("18")
		Me.Combo9.Items.Add("19")
		Me.Combo9.Items.Add("20")
		
		
		
		Me.Combo10.Items.Add("0")
		Me.Combo10.Items.Add("1")
		Me.Combo10.Items.Add("2")
		Me.Combo10.Items.Add("3")
		Me.Combo10.Items.Add("4")
		Me.Combo10.Items.Add("5")
		Me.Combo10.Items.Add("6")
		Me.Combo10.Items.Add("7")
		Me.Combo10.Items.Add("8")
		Me.Combo10.Items.Add("9")
		Me.Combo10.Items.Add("10")
		Me.Combo10.Items.Add("11")
		Me.Combo10.Items.Add("12")
		Me.Combo10.Items.Add("13")
		Me.Combo10.Items.Add("14")
		Me.Combo10.Items.Add("15")
		Me.Combo10.Items.Add("16")
		Me.Combo10.Items.Add("17")
		Me.Combo10.Items.Add("18")
		Me.Combo10.Items.Add("19")
		Me.Combo10.Items.Add("20")
		
		
		
		
		' From here on, the lists belong to the second calculation set, but they get the same 0 to
		' 20 range as the first ten.
		Me.Combo11.Items.Add("0")
		Me.Combo11.Items.Add("1")
		Me.Combo11.Items.Add("2")
		Me.Combo11.Items.Add("3")
		Me.Combo11.Items.Add("4")
		Me.Combo11.Items.Add("5")
		Me.Combo11.Items.Add("6")
		Me.Combo11.Items.Add("7")
		Me.Combo11.Items.Add("8")
		Me.Combo11.Items.Add("9")
		Me.Combo11.Items.Add("10")
		Me.Combo11.Items.Add("11")
		Me.Combo11.Items.Add("12")
		Me.Combo11.Items.Add("13")
		Me.Combo11.Items.Add("14")
		Me.Combo11.Items.Add("15")
		Me.Combo11.Items.Add("16")
		Me.Combo11.Items.Add("17")
		Me.Combo11.Items.Add("18")
		Me.Combo11.Items.Add("19")
		Me.Combo11.Items.Add("20")
		
		
		
		Me.Combo12.Items.Add("0")
		Me.Combo12.Items.Add("1")
		Me.Combo12.Items.Add("2")
		Me.Combo12.Items.Add("3")
		Me.Combo12.Items.Add("4")
		Me.Combo12.Items.Add("5")
		Me.Combo12.Items.Add("6")
		Me.Combo12.Items.Add("7")
		Me.Combo12.Items.Add("8")
		Me.Combo12.Items.Add("9")
		Me.Combo12.Items.Add("10")
		Me.Combo12.Items.Add("11")
		Me.Combo12.Items.Add("12")
		Me.Combo12.Items.Add("13")
		Me.Combo12.Items.Add("14")
		Me.Combo12.Items.Add("15")
		Me.Combo12.Items.Add("16")
		Me.Combo12.Items.Add("17")
		Me.Combo12.Items.Add("18")
		Me.Combo12.Items.Add("19")
		Me.Combo12.Items.Add("20")
		
		
		
		
		Me.Combo13.Items.Add("0")
		Me.Combo13.Items.Add("1")
		Me.Combo13.Items.Add("2")
		Me.Combo13.Items.Add("3")
		Me.Combo13.Items.Add("4")
		Me.Combo13.Items.Add("5")
		Me.Combo13.Items.Add("6")
		Me.Combo13.Items.Add("7")
		Me.Combo13.Items.Add("8")
		Me.Combo13.Items.Add("9")
		Me.Combo13.Items.Add("10")
		Me.Combo13.Items.Add("11")
		Me.Combo13.Items.Add("12")
		Me.Combo13.Items.Add("13")
		Me.Combo13.Items.Add("14")
		Me.Combo13.Items.Add("15")
		Me.Combo13.Items.Add("16")
		Me.Combo13.Items.Add("17")
		Me.Combo13.Items.Add("18")
		Me.Combo13.Items.Add("19")
		Me.Combo13.Items.Add("20")
		
		
		
		Me.Combo14.Items.Add("0")
		Me.Combo14.Items.Add("1")
		Me.Combo14.Items.Add("2")
		Me.Combo14.Items.Add("3")
		Me.Combo14.Items.Add("4")
		Me.Combo14.Items.Add("5")
		Me.Combo14.Items.Add("6")
		Me.Combo14.Items.Add("7")
		Me.Combo14.Items.Add("8")
		Me.Combo14.Items.Add("9")
		Me.Combo14.Items.Add("10")
		Me.Combo14.Items.Add("11")
		Me.Combo14.Items.Add("12")
		Me.Combo14.Items.Add("13")
		Me.Combo14.Items.Add("14")
		Me.Combo14.Items.Add("15")
		Me.Combo14.Items.Add("16")
		Me.Combo14.Items.Add("17")
		Me.Combo14.Items.Add("18")
		Me.Combo14.Items.Add("19")
		Me.Combo14.Items.Add("20")
		
		
		
		Me.Combo15.Items.Add("0")
		Me.Combo15.Items.Add("1")
		Me.Combo15.Items.Add("2")
		Me.Combo15.Items.Add("3")
		Me.Combo15.Items.Add("4")
		Me.Combo15.Items.Add("5")
		Me.Combo15.Items.Add("6")
		Me.Combo15.Items.Add("7")
		Me.Combo15.Items.Add("8")
		Me.Combo15.Items.Add("9")
		Me.Combo15.Items.Add("10")
		Me.Combo15.Items.Add("11")
		Me.Combo15.Items.Add("12")
		Me.Combo15.Items.Add("13")
		Me.Combo15.Items.Add("14")
		Me.Combo15.Items.Add("15")
		Me.Combo15.Items.Add("16")
		Me.Combo15.Items.Add("17")
		Me.Combo15.Items.Add("18")
		Me.Combo15.Items.Add("19")
		Me.Combo15.Items.Add("20")
		
		
		
		Me.Combo16.Items.Add("0")
		Me.Combo16.Items.Add("1")
		Me.Combo16.Items.Add("2")
		Me.Combo16.Items.Add("3")
		Me.Combo16.Items.Add("4")
		Me.Combo16.Items.Add("5")
		Me.Combo16.Items.Add("6")
		Me.Combo16.Items.Add("7")
		Me.Combo16.Items.Add("8")
		Me.Combo16.Items.Add("9")
		Me.Combo16.Items.Add("10")
		Me.Combo16.Items.Add("11")
		Me.Combo16.Items.Add("12")
		Me.Combo16.Items.Add("13")
		Me.Combo16.Items.Add("14")
		Me.Combo16.Items.Add("15")
		Me.Combo16.Items.Add("16")
		Me.Combo16.Items.Add("17")
		Me.Combo16.Items.Add("18")
		Me.Combo16.Items.Add("19")
		Me.Combo16.Items.Add("20")
		
		
		
		Me.Combo17.Items.Add("0")
		Me.Combo17.Items.Add("1")
		Me.Combo17.Items.Add("2")
		Me.Combo17.Items.Add("3")
		Me.Combo17.Items.Add("4")
		Me.Combo17.Items.Add("5")
		Me.Combo17.Items.Add("6")
		Me.Combo17.Items.Add("7")
		Me.Combo17.Items.Add("8")
		Me.Combo17.Items.Add("9")
		Me.Combo17.Items.Add("10")
		Me.Combo17.Items.Add("11")
		Me.Combo17.Items.Add("12")
		Me.Combo17.Items.Add("13")
		Me.Combo17.Items.Add("14")
		Me.Combo17.Items.Add("15")
		Me.Combo17.Items.Add("16")
		Me.Combo17.Items.Add("17")
		Me.Combo17.Items.Add("18")
		Me.Combo17.Items.Add("19")
		Me.Combo17.Items.Add("20")
		
		
		
		Me.Combo18.Items.Add("0")
		Me.Combo18.Items.Add("1")
		Me.Combo18.Items.Add("2")
		Me.Combo18.Items.Add("3")
		Me.Combo18.Items.Add("4")
		Me.Combo18.Items.Add("5")
		Me.Combo18.Items.Add("6")
		Me.Combo18.Items.Add("7")
		Me.Combo18.Items.Add("8")
		Me.Combo18.Items.Add("9")
		Me.Combo18.Items.Add("10")
		Me.Combo18.Items.Add("11")
		Me.Combo18.Items.Add("12")
		Me.Combo18.Items.Add("13")
		Me.Combo18.Items.Add("14")
		Me.Combo18.Items.Add("15")
		Me.Combo18.Items.Add("16")
		Me.Combo18.Items.Add("17")
		Me.Combo18.Items.Add("18")
		Me.Combo18.Items.Add("19")
		Me.Combo18.Items.Add("20")
		
		
		
		Me.Combo19.Items.Add("0")
		Me.Combo19.Items.Add("1")
		Me.Combo19.Items.Add("2")
		Me.Combo19.Items.Add("3")
		Me.Combo19.Items.Add("4")
		Me.Combo19.Items.Add("5")
		Me.Combo19.Items.Add("6")
		Me.Combo19.Items.Add("7")
		Me.Combo19.Items.Add("8")
		Me.Combo19.Items.Add("9")
		Me.Combo19.Items.Add("10")
		Me.Combo19.Items.Add("11")
		Me.Combo19.Items.Add("12")
		Me.Combo19.Items.Add("13")
		Me.Combo19.Items.Add("14")
		Me.Combo19.Items.Add("15")
		Me.Combo19.Items.Add("16")
		Me.Combo19.Items.Add("17")
		Me.Combo19.Items.Add("18")
		Me.Combo19.Items.Add("19")
		Me.Combo19.Items.Add("20")
		
		
		
		
		Me.Combo20.Items.Add("0")
		Me.Combo20.Items.Add("1")
		Me.Combo20.Items.Add("2")
		Me.Combo20.Items.Add("3")
		Me.Combo20.Items.Add("4")
		Me.Combo20.Items.Add("5")
		Me.Combo20.Items.Add("6")
		Me.Combo20.Items.Add("7")
		Me.Combo20.Items.Add("8")
		Me.Combo20.Items.Add("9")
		Me.Combo20.Items.Add("10")
		Me.Combo20.Items.Add("11")
		Me.Combo20.Items.Add("12")
		Me.Combo20.Items.Add("13")
		Me.Combo20.Items.Add("14")
		Me.Combo20.Items.Add("15")
		Me.Combo20.Items.Add("16")
		Me.Combo20.Items.Add("17")
		Me.Combo20.Items.Add("18")
		Me.Combo20.Items.Add("19")
		Me.Combo20.Items.Add("20")
		
		
		
		Me.Combo21.Items.Add("0")
		Me.Combo21.Items.Add("1")
		Me.Combo21.Items.Add("2")
		Me.Combo21.Items.Add("3")
		Me.Combo21.Items.Add("4")
		Me.Combo21.Items.Add("5")
		Me.Combo21.Items.Add("6")
		Me.Combo21.Items.Add("7")
		Me.Combo21.Items.Add("8")
		Me.Combo21.Items.Add("9")
		Me.Combo21.Items.Add("10")
		Me.Combo21.Items.Add("11")
		Me.Combo21.Items.Add("12")
		Me.Combo21.Items.Add("13")
		Me.Combo21.Items.Add("14")
		Me.Combo21.Items.Add("15")
		Me.Combo21.Items.Add("16")
		Me.Combo21.Items.Add("17")
		Me.Combo21.Items.Add("18")
		Me.Combo21.Items.Add("19")
		Me.Combo21.Items.Add("20")
		
		
		
	End Sub
	
	''' <summary>
	''' Keeps Text2 in step with Text1 on every edit, including the edits the calculation methods
	''' make. TextChanged fires only when the text really differs, so rerunning a calculation with
	''' the same result leaves Text2 as it was, and it is still correct.
	''' </summary>
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		' Val reads only the leading numeric part and always treats a period as the decimal point,
		' so typed text such as "abc" gives 0 and never throws. For example, "35" becomes 35 ×
		' 3.785 = 132.475, and "10 units" becomes 37.85.
		Me.Text2.Text = CStr(Val(Me.Text1.Text) * 3.785)
		
	End Sub
	
	
	''' <summary>
	''' Fills the four output boxes from Combo1 to Combo10, with a separate set of weights for each
	''' box. Text1 is assigned first, and its handler runs at once, so Text2 is already refreshed
	''' before Text5 is computed. If a later line fails to convert a list's Text, Text1 and Text2
	''' keep their new values while Text5, Text6 and Text9 keep the old ones.
	''' </summary>
	Function CalculateSetOne() As Object
		
		' With Option Strict Off, each Text is converted to a Double as it is multiplied, so it
		' must already hold a number. Only Combo6, 7, 8 and 10 count toward volume. With all four
		' at 1, the result is 3 + 12 + 12 + 8 = 35 gallons, which the Text1 handler turns into
		' 132.475 litres.
		Me.Text1.Text = CStr(Me.Combo6.Text * 3 + Me.Combo7.Text * 12 + Me.Combo8.Text * 12 + Me.Combo10.Text * 8)
		
		' Weights Combo6 to Combo10 and leaves out Combo1 to Combo5. With those five lists at 1,
		' the total is 1.5 + 3 + 3 + 2 + 3 = 12.5; CStr formats the fraction with the current
		' culture's decimal separator.
		Me.Text5.Text = CStr(Me.Combo6.Text * 1.5 + Me.Combo7.Text * 3 + Me.Combo8.Text * 3 + Me.Combo9.Text * 2 + Me.Combo10.Text * 3)
		
		
		' Uses all ten lists. With each at 1, the total is 10 + 5 + 4 + 4 + 4 + 2 + 3 + 2 + 3 + 3
		' = 40, and with each at the maximum of 20 it is 800.
		Me.Text6.Text = CStr(Me.Combo1.Text * 10 + Me.Combo2.Text * 5 + Me.Combo3.Text * 4 + Me.Combo4.Text * 4 + Me.Combo5.Text * 4 + Me.Combo6.Text * 2 + Me.Combo7.Text * 3 + Me.Combo8.Text * 2 + Me.Combo9.Text * 3 + Me.Combo10.Text * 3)
		
		' Uses the same weights as Text6 for Combo1 to Combo5 and a weight at least as large for
		' Combo6 to Combo10. So, for non-negative counts, Text9 is never below Text6; with every
		' list at 1, Text9 is 46 against Text6's 40.
		Me.Text9.Text = CStr(Me.Combo1.Text * 10 + Me.Combo2.Text * 5 + Me.Combo3.Text * 4 + Me.Combo4.Text * 4 + Me.Combo5.Text * 4 + Me.Combo6.Text * 3 + Me.Combo7.Text * 4 + Me.Combo8.Text * 4 + Me.Combo9.Text * 4 + Me.Combo10.Text * 4)
		
	End Function
	
	''' <summary>
	''' Mirrors CalculateSetOne for Combo11 to Combo21 and overwrites the same boxes, so the set
	''' that ran most recently decides what is shown. Here too, Text1 is written first so that its
	''' handler refreshes Text2 before the remaining totals are computed.
	''' </summary>
	Function CalculateSetTwo() As Object
		
		' Uses the same four weights as the first set's Text1 (3, 12, 12 and 8), applied to
		' Combo13, Combo14, Combo15 and Combo19; the other seven lists in this set do not affect
		' Text1 or Text2.
		Me.Text1.Text = CStr(Me.Combo13.Text * 3 + Me.Combo14.Text * 12 + Me.Combo15.Text * 12 + Me.Combo19.Text * 8)
		
		' Every list in this set except Combo11 and Combo12 counts here. With those nine lists at
		' 1, the total is 0.75 + 1.5 + 1.5 + 2.25 + 2.25 + 1.5 + 1.5 + 2 + 2 = 15.25.
		Me.Text5.Text = CStr(Me.Combo13.Text * 0.75 + Me.Combo14.Text * 1.5 + Me.Combo15.Text * 1.5 + Me.Combo16.Text * 2.25 + Me.Combo17.Text * 2.25 + Me.Combo18.Text * 1.5 + Me.Combo19.Text * 1.5 + Me.Combo20.Text * 2 + Me.Combo21.Text * 2)
		
		
		' Uses all eleven lists. With each at 1, the total is 2.5 + 5 + 1 + 4 + 2 + 6 + 4.5 + 1.5
		' + 1.5 + 2 + 2 = 32.
		Me.Text6.Text = CStr(Me.Combo11.Text * 2.5 + Me.Combo12.Text * 5 + Me.Combo13.Text * 1 + Me.Combo14.Text * 4 + Me.Combo15.Text * 2 + Me.Combo16.Text * 6 + Me.Combo17.Text * 4.5 + Me.Combo18.Text * 1.5 + Me.Combo19.Text * 1.5 + Me.Combo20.Text * 2 + Me.Combo21.Text * 2)
		
		' Matches Text6's weights for Combo11 to Combo15 and uses larger ones for Combo16 to
		' Combo21, so for non-negative counts Text9 is never below Text6. With every list at 1,
		' the total is 2.5 + 5 + 1 + 4 + 2 + 8 + 6 + 2 + 2 + 3 + 3 = 38.5.
		Me.Text9.Text = CStr(Me.Combo11.Text * 2.5 + Me.Combo12.Text * 5 + Me.Combo13.Text * 1 + Me.Combo14.Text * 4 + Me.Combo15.Text * 2 + Me.Combo16.Text * 8 + Me.Combo17.Text * 6 + Me.Combo18.Text * 2 + Me.Combo19.Text * 2 + Me.Combo20.Text * 3 + Me.Combo21.Text * 3)
		
	End Function
End Class

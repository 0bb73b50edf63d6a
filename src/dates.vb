Option Strict Off
Option Explicit On
''' <summary>
''' Number of days from the date in DTPicker1 to the date in DTPicker2, negative when the second
''' is earlier. For example, 1 Jan 2026 to 1 Mar 2026 gives 59.
''' </summary>
Friend Class dates
	Inherits System.Windows.Forms.Form
	Private Sub DTPicker_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DTPicker1.ValueChanged, DTPicker2.ValueChanged
		' Both pickers start at the time they were created and keep that time of day when a date is
		' picked, so only the dates are compared.
		Text1.Text = CStr(DateDiff(DateInterval.Day, DTPicker1.Value.Date, DTPicker2.Value.Date))
	End Sub
End Class

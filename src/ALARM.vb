''' <summary>
''' Declares a public class with no members of its own, so instances hold no state or behavior.
''' </summary>
Public Class ALARM

End Class

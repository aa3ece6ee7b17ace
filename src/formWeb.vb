''' <summary>
''' Declares a public class with no members, fields or behavior of its own.
''' </summary>
Public Class formWeb

End Class

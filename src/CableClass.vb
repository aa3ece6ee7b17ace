''' <summary>
''' Cable selection, saved in the project file.
''' </summary>
Public Class CableClass
End Class

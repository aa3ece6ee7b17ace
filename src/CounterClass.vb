''' <summary>
''' Counterweight mass and the counter forces while ascending and descending.
''' </summary>
Public Class CounterClass
    Public Mass As Double = 0.0
    Public Ascending As Double = 0.0
    Public Descending As Double = 0.0
End Class

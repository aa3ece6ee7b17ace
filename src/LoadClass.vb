''' <summary>
''' Load moved by the mechanism. Incline is in radians; FrictionType 0 means FrictionValue is a
''' coefficient, otherwise a force.
''' </summary>
Public Class LoadClass
    Public Mass As Double = 0.0
    Public Force As Double = 0.0
    Public FrictionCoeff As Double = 0.0
    Public FrictionForce As Double = 0.0
    Public FrictionType As Integer = 0
    Public FrictionValue As Double = 0.0
    Public Incline As Double = 0.0
End Class

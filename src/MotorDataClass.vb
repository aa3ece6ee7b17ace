''' <summary>
''' Motors sharing the load; their torques add.
''' </summary>
Public Class MotorDataClass
    Public NumberOfMotors As Integer = 1
End Class

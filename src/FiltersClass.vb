''' <summary>
''' Motor result filters. The torque filter keeps motors whose FOS lies between MinTorque and
''' MaxTorque; a Voltage of 0 means no voltage filter.
''' </summary>
Public Class FiltersClass
    Public Series As New SeriesFilterClass
    Public Visibility As New FilterVisibilityClass
    Public Model As String
    Public Voltage As Integer = 0
    Public Torque As Boolean = False
    Public IRatio As Boolean = False
    Public Speed As Boolean = False
    Public Brake As Boolean = False
    Public OilSeal As Boolean = False
    Public MinTorque As Integer = 1
    Public MaxTorque As Integer = 10
    Public MaxIRatio As Integer = 10
End Class

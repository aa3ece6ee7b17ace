''' <summary>
''' Two groups of public on/off flags with their starting states. In SeriesFilterClass the first
''' three start enabled and the rest start off.
''' </summary>
Public Class SeriesFilterClass
    Public Sigma7 As Boolean = True
    Public Sigma7Gearmotor As Boolean = True
    Public Sigma5 As Boolean = True
    Public DirectDrive As Boolean = False
    Public Sigma As Boolean = False
    Public SigmaII As Boolean = False
    Public SigmaIII As Boolean = False
    Public Junma As Boolean = False
End Class

''' <summary>
''' Every flag here starts on except Power.
''' </summary>
Public Class FilterVisibilityClass
    Public ReqValues As Boolean = True
    Public FOSValues As Boolean = True
    Public Power As Boolean = False
    Public RatedTorque As Boolean = True
    Public PeakTorque As Boolean = True
    Public RatedSpeed As Boolean = True
    Public PeakSpeed As Boolean = True
    Public IRatio As Boolean = True
End Class

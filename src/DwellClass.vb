' Models a segment held at constant velocity. The velocity arriving from the previous plot point
' is kept, and distance is derived as that velocity times the duration. Duration is the only input
' whose setter stores anything; the other Wizard properties return fixed values or derived ones,
' and their setters discard what is assigned. AddValues reads the last point of PlotData and
' passes its velocity through StartingVelocity so the stored distance matches, then appends evenly
' spaced points.
Option Explicit On

Imports FensaTra.StructuresModule

Public Class DwellClass
    Implements StructuresModule.Wizard

    'Calculations: Position = Velocity * Time where velocity and time are given.
    Private _Time As Double = 1
    Private _Position As Double = 0
    Private _Velocity As Double = 0
    Private _StartVel As Double = 0
    Private _AccelType As Integer = 2
    Private _JerkType As Integer = 0
    Private _Jerk As Double = 0
    Private _Unlocked() As Boolean = {True, True, True, True}
    Private _Valid() As Boolean = {True, True, True, True, True}

    ''' <summary>
    ''' Stores the flag as given, with no limit on how many indices are locked. The index must be 0
    ''' to 3 or the array access throws.
    ''' </summary>
    Public Property [Lock](index As Integer) As Boolean Implements Wizard.setLock
        Get
            Return _Unlocked(index)
        End Get
        Set(value As Boolean)
            _Unlocked(index) = value
        End Set
    End Property

    Public Property Valid(index As Integer) As Boolean Implements Wizard.Valid
        Set(value As Boolean)
            _Valid(index) = value
        End Set
        Get
            Return _Valid(index)
        End Get
    End Property

    Public ReadOnly Property AllValid() As Boolean Implements Wizard.AllValid
        Get
            Return _Valid(0) And _Valid(1) And _Valid(2) And _Valid(3) And _Valid(4)
        End Get
    End Property

    ''' <summary>
    ''' PlotData must hold at least one point, since Last is read. Points run from i = 1 to 100, so
    ''' the start point is not repeated and the final point lands exactly at StartTime + _Time. For
    ''' example, a last point at time 2, position 5 and velocity 3 with _Time = 1 gives a point at
    ''' time 2.5, position 6.5, and a final point at time 3, position 8.
    ''' </summary>
    Public Sub AddValues(ByRef PlotData As List(Of ProfileDataStruct), ByVal Torque As Double) Implements Wizard.AddValues
        Dim Resolution As Integer = 100
        Dim StartTime As Double = PlotData.Last.Time
        Dim StartPosition As Double = PlotData.Last.Position
        Dim Dwell As New ProfileDataStruct
        Dwell.Velocity = PlotData.Last.Velocity
        ' Keeps Distance and PeakVelocity consistent with the velocity used for the plotted
        ' points.
        StartingVelocity = Dwell.Velocity
        Dwell.Acceleration = 0
        Dwell.Jerk = 0
        Dwell.Torque = Torque

        'Writes the data for 100 points during the time period 
        For i As Integer = 1 To Resolution
            Dwell.Time = StartTime + _Time * (i / Resolution)
            Dwell.Position = StartPosition + Dwell.Velocity * (_Time * (i / Resolution))
            PlotData.Add(Dwell)
        Next
    End Sub

    Public ReadOnly Property TypeString() As String
        Get
            Return "Dwell/Traverse"
        End Get
    End Property

    Public Property StartingVelocity() As Object
        Get
            Return _StartVel
        End Get
        Set(ByVal value As Object)
            _StartVel = value
            _Position = _StartVel * _Time
        End Set
    End Property

    Public Property Duration() As Double Implements Wizard.Duration
        Get
            Return _Time
        End Get
        Set(ByVal value As Double)
            ' A zero or negative duration is rejected. _Time and _Position keep their previous
            ' values and only validity flag 0 is cleared.
            If value > 0 Then
                _Time = value
                _Position = _StartVel * _Time
                Me.Valid(0) = True
            Else
                Me.Valid(0) = False
            End If
        End Set
    End Property

    Public Property Distance() As Double Implements Wizard.Distance
        Get
            Return _Position
        End Get
        Set(ByVal value As Double)

        End Set
    End Property

    Public Property PeakVelocity() As Double Implements Wizard.PeakVelocity
        Get
            ' _Position is only ever set to _StartVel * _Time, so this equals the starting
            ' velocity. With _Time 2 and _StartVel 3, it returns 6 / 2 = 3.
            Return _Position / Duration
        End Get
        Set(ByVal value As Double)

        End Set
    End Property

    Public Property Acceleration() As Double Implements Wizard.Acceleration
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    Public Property Deceleration() As Double Implements Wizard.Deceleration
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    Public Property JerkType() As Integer Implements Wizard.JerkType
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    Public Property Jerk() As Double Implements Wizard.Jerk
        Get
            Return 0
        End Get
        Set(value As Double)

        End Set
    End Property

    Public Property AccelType() As Integer Implements Wizard.AccelType
        Get
            Return 2
        End Get
        Set(value As Integer)

        End Set
    End Property


End Class

Option Explicit On

Imports FensaTra.StructuresModule

Public Class AccelerationClass
    Implements StructuresModule.Wizard

    Private _Time As Double = 1
    Private _Position As Double = 0
    Private _Velocity As Double = 0
    Private _StartVel As Double = 0
    Private _AccelType As Integer = 2
    Private _AccelRate As Double = 0
    Private _JerkType As Integer = 0
    Private _JerkVal As Double = 0
    ''' <summary>
    ''' Indexes are 0 duration, 1 distance, 2 velocity and 3 acceleration. True means the value is
    ''' free to be recalculated.
    ''' </summary>
    Private _Unlocked() As Boolean = {True, True, True, True}
    ''' <summary>
    ''' Indexes are 0 duration, 1 distance, 2 velocity, 3 acceleration and 4 jerk.
    ''' </summary>
    Private _Valid() As Boolean = {True, True, True, True, True}

    Public Property [Lock](index As Integer) As Boolean Implements Wizard.setLock
        Get
            Return _Unlocked(index)
        End Get
        Set(value As Boolean)
            ' Unlocking is always allowed, but locking only while fewer than two are locked, so at
            ' most two inputs are ever fixed.
            If value Or LockCount < 2 Then
                _Unlocked(index) = value
            End If
        End Set
    End Property

    Public ReadOnly Property LockCount() As Integer
        Get
            Dim locks As Integer = 0
            For Each item As Boolean In _Unlocked
                If item = False Then
                    locks += 1
                End If
            Next
            Return locks
        End Get
    End Property

    'Note: Torque should be updated properly from the user interface and the Parsed function.  Due to the nature of the underlying math, the Torque variable seen here is the peak torque during this process, not the aggregate torque.
    Public Sub AddValues(ByRef PlotData As List(Of ProfileDataStruct), ByVal Torque As Double) Implements Wizard.AddValues
        Dim Resolution As Integer = 100
        Dim StartTime As Double = PlotData.Last.Time
        Dim StartPosition As Double = PlotData.Last.Position
        Dim StartVelocity As Double = PlotData.Last.Velocity
        Dim StartAcceleration As Double = PlotData.Last.Acceleration
        Dim StartJerk As Double = PlotData.Last.Jerk

        Dim tempvalue As New ProfileDataStruct
        tempvalue.Torque = Torque

        ' The segment is re-solved from the velocity the previous segment ended at.
        StartingVelocity = StartVelocity

        If JerkATime > 0 Then
            'Add a symmetrical fixed jerk cycle
            Dim jerkResolution As Integer = CInt(Resolution / (_Time / JerkATime))

            ' Constant jerk reaches _AccelRate at the end of the ramp.
            tempvalue.Jerk = _AccelRate / JerkATime
            For i As Integer = 1 To jerkResolution
                tempvalue.Time = StartTime + _Time * (i / Resolution)
                tempvalue.Acceleration = _AccelRate * (i / jerkResolution)
                tempvalue.Velocity = StartVelocity + 0.5 * (_AccelRate / JerkATime) * (_Time * (i / Resolution)) ^ 2
                tempvalue.Position = StartPosition + StartVelocity * _Time * (i / Resolution) + _AccelRate / JerkATime * (_Time * (i / Resolution)) ^ 3 / 6
                PlotData.Add(tempvalue)
            Next

            Dim AccelTimeEndPosition As Double = PlotData.Last.Position
            Dim AccelTimeEndVelocity As Double = PlotData.Last.Velocity

            tempvalue.Jerk = 0
            tempvalue.Acceleration = _AccelRate
            ' The constant-acceleration samples lie between the two ramps, for example 21 to 79
            ' with 20-sample ramps, and are measured from the end of the first ramp.
            For i As Integer = (jerkResolution + 1) To (Resolution - jerkResolution - 1)
                tempvalue.Time = StartTime + _Time * (i / Resolution)
                tempvalue.Velocity = AccelTimeEndVelocity + _AccelRate * (_Time * (i - jerkResolution) / Resolution)
                tempvalue.Position = AccelTimeEndPosition + AccelTimeEndVelocity * (_Time * (i - jerkResolution) / Resolution) + 0.5 * _AccelRate * (_Time * (i - jerkResolution) / Resolution) ^ 2
                PlotData.Add(tempvalue)
            Next

            'Notes: End jerk variables must be opposite in sign and equal in magnitude to those at the start.
            tempvalue.Jerk = -_AccelRate / JerkATime
            ' The closing ramp is computed backwards from the segment's end values using the time
            ' remaining, which mirrors the opening ramp.
            For i As Integer = (Resolution - jerkResolution) To (Resolution - 1)
                tempvalue.Time = StartTime + _Time * (i / Resolution)
                tempvalue.Acceleration = _AccelRate * ((Resolution - i) / jerkResolution)
                tempvalue.Velocity = _Velocity - 0.5 * (_AccelRate / JerkATime) * (_Time * ((Resolution - i) / Resolution)) ^ 2
                tempvalue.Position = StartPosition + _Position - _Velocity * _Time * ((Resolution - i) / Resolution) + _AccelRate / JerkATime * (_Time * ((Resolution - i) / Resolution)) ^ 3 / 6
                PlotData.Add(tempvalue)
            Next

            ' The last sample is set to the exact end values, so the next segment starts from
            ' _Velocity and StartPosition + _Position without sampling error.
            tempvalue.Time = StartTime + _Time
            tempvalue.Jerk = 0
            tempvalue.Acceleration = 0
            tempvalue.Velocity = _Velocity
            tempvalue.Position = StartPosition + _Position
            PlotData.Add(tempvalue)
        Else
            tempvalue.Jerk = 0
            ' Without jerk the acceleration is constant. Going from 0 to 2 over 1 s gives 2, and
            ' samples 1 to 99 plus the end sample give 100 points.
            tempvalue.Acceleration = (_Velocity - StartVelocity) / _Time
            For i As Integer = 1 To Resolution - 1
                tempvalue.Time = StartTime + _Time * (i / Resolution)
                tempvalue.Velocity = StartVelocity + (_Velocity - StartVelocity) * (i / Resolution)
                tempvalue.Position = StartPosition + StartVelocity * _Time * (i) / (Resolution) + 0.5 * (_Velocity - StartVelocity) / _Time * (_Time * (i / Resolution)) ^ 2
                PlotData.Add(tempvalue)
            Next
            tempvalue.Acceleration = 0
            tempvalue.Time = StartTime + _Time
            tempvalue.Velocity = _Velocity
            tempvalue.Position = StartPosition + _Position
            PlotData.Add(tempvalue)
        End If
    End Sub

    Public ReadOnly Property TypeString() As String
        Get
            Return "Accel/Decel"
        End Get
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

    '======================================================================================================================================
    'Inputs begin here
    '======================================================================================================================================
    Public Property StartingVelocity() As Object
        Get
            Return _StartVel
        End Get
        Set(ByVal value As Object)
            _StartVel = value
            CalculateValues()
        End Set
    End Property

    Public Property Duration() As Double Implements Wizard.Duration
        Get
            Return _Time
        End Get
        Set(ByVal value As Double)
            ' Durations of 0 or below are rejected. The old value is kept and flag 0 is marked
            ' invalid.
            If value > 0 Then
                _Time = value
                _Valid(0) = CalculateValues()
            Else
                Valid(0) = False
            End If
        End Set
    End Property

    Public Property Distance() As Double Implements Wizard.Distance
        Get
            Return _Position
        End Get
        Set(ByVal value As Double)
            _Position = value
            ' When velocity is free, its sign is flipped to match the direction of the distance.
            If Math.Sign(_Velocity) <> Math.Sign(_Position) And _Unlocked(2) Then
                _Velocity = -_Velocity
            End If
            _Valid(1) = CalculateValues()
        End Set
    End Property

    Public Property PeakVelocity() As Double Implements Wizard.PeakVelocity
        Get
            Return _Velocity
        End Get
        Set(ByVal value As Double)
            _Velocity = value
            If Math.Sign(_Velocity - _StartVel) <> Math.Sign(_Position) And _Unlocked(1) Then
                _Position = -_Position
            End If
            _Valid(2) = CalculateValues()
        End Set
    End Property

    Public Property AccelType() As Integer Implements Wizard.AccelType
        Get
            ' The setter is ignored and the type always reads 2.
            Return 2
        End Get
        Set(value As Integer)

        End Set
    End Property

    Public Property Acceleration() As Double Implements Wizard.Acceleration
        Get
            Return _AccelRate
        End Get
        Set(value As Double)
            [AccelRate] = value
            _Valid(3) = CalculateValues()
        End Set
    End Property

    Public Property Deceleration() As Double Implements Wizard.Deceleration
        Get
            ' Deceleration mirrors Acceleration because the ramps are symmetric, and its setter is
            ' ignored.
            Return _AccelRate
        End Get
        Set(value As Double)

        End Set
    End Property

    Private Property AccelRate() As Double
        Get
            Return _AccelRate
        End Get
        Set(value As Double)
            _AccelRate = value
        End Set
    End Property

    Public Property JerkType() As Integer Implements Wizard.JerkType
        Get
            Return _JerkType
        End Get
        Set(value As Integer)
            _JerkType = value
            ' The stored jerk value is re-applied so that it is checked against the new type.
            Jerk = _JerkVal
        End Set
    End Property

    Public Property Jerk() As Double Implements Wizard.Jerk
        Get
            Return _JerkVal
        End Get
        Set(value As Double)
            ' A rejected jerk leaves _JerkVal unchanged and marks flag 4 invalid.
            If CheckJerk(value) Then
                _JerkVal = value
                CalculateValues()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Type 0 treats _JerkVal as seconds. Type 1 treats it as a percent of the duration, so 20 with
    ''' a 2 s duration gives 0.4 s. Other types give 0.
    ''' </summary>
    Private ReadOnly Property JerkATime() As Double
        Get
            Select Case _JerkType
                Case 0
                    Return _JerkVal
                Case 1
                    Return _Time * (_JerkVal / 100)
                Case Else
                    Return 0
            End Select
        End Get
    End Property

    ''' <summary>
    ''' This solves for the free quantities from the locked ones. It returns False when no
    ''' consistent solution exists.
    ''' </summary>
    Private Function CalculateValues() As Boolean
        'Performs the bulk of the calculations, locking and filling in information as needed.
        'If Jerk isn't valid, it changes the jerk to appropriate failure value in the Wizard.  Otherwise, it doesn't change the value of _JerkVal.
        If _Unlocked(2) = True Then
            'Velocity Unlocked
            If _Unlocked(3) = True Then
                'Acceleration Unlocked

                _Velocity = 2 * _Position / _Time - _StartVel
                ' Two symmetric ramps of length tj gain the same velocity as full acceleration
                ' over T - tj. A velocity change of 2 over 1 s with tj 0.2 needs 2.5.
                _AccelRate = (_Velocity - _StartVel) / (_Time - JerkATime)

            ElseIf _Unlocked(1) = True Then
                'Distance Unlocked

                _Velocity = _AccelRate * (_Time - JerkATime) + _StartVel
                ' Distance is the average of start and end velocity times duration, which holds
                ' for symmetric ramps.
                _Position = 0.5 * (_Velocity + _StartVel) * _Time

            Else
                'Duration Unlocked

                If _AccelRate <> 0 Then
                    ' Zero distance, or acceleration pointing away from the distance, has no
                    ' positive time.
                    If Math.Sign(_Position) <> Math.Sign(_AccelRate) Or _Position = 0 Then
                        Return False
                    End If

                    'With distance and acceleration of one sign, one root is positive and the other negative, use the positive one
                    Dim Time1 As Double = (Math.Sqrt(2 * _AccelRate * _Position + (_StartVel ^ 2)) - _StartVel) / _AccelRate

                    ' This is the positive root of v0·t + ½·a·t² = d. With a = 2, d = 1 and v0 = 0
                    ' it gives t = 1. Jerk is not included here.
                    If Time1 < 0 Then
                        Time1 = (-Math.Sqrt(2 * _AccelRate * _Position + (_StartVel ^ 2)) - _StartVel) / _AccelRate
                    End If

                    'In some cases one solution (upon calculation) will be less than zero and the other greater.  It may produce an
                    'erroneous answer if you take this value and try to push it through various calculations.  In a worst case scenario,
                    'it returns a NaN value for either velocity or acceleration.

                    'Rules:
                    '1) Parameters are given for Distance and Acceleration
                    '2) Process will move positively by default unless parameters force it to move negative
                    '3) A solution is valid if Time1 or Time2 != 0 and is NOT NaN and has the same sign as the initial Distance

                    If Double.IsNaN(Time1) = False Then
                        _Time = Time1

                        _Velocity = _StartVel + _AccelRate * _Time
                    Else
                        _AccelRate = -(_StartVel ^ 2) / (2 * _Position)
                        _Time = -_StartVel / _AccelRate

                        _Velocity = _StartVel + _AccelRate * _Time
                    End If
                End If
            End If
        ElseIf _Unlocked(1) = True Then
            'Distance Unlocked
            If _Unlocked(3) = True Then
                'Acceleration Unlocked

                _Position = 0.5 * (_Velocity + _StartVel) * _Time
                _AccelRate = (_Velocity - _StartVel) / (_Time - JerkATime)

            Else
                'Duration Unlocked

                Dim velocityChange As Double = _Velocity - _StartVel

                ' The velocity change must be nonzero and have the same sign as the acceleration,
                ' otherwise the time would be zero or negative.
                If Math.Sign(velocityChange) <> Math.Sign(_AccelRate) Or velocityChange = 0 Then
                    'Wrong direction, the time is undefined as acceleration isn't moving the right way.  Denote as an error.
                    Return False
                End If

                'Jerk adds time, otherwise fixed acceleration is perfect
                If _JerkType = 0 Then
                    ' Type 0 adds the ramp time. Type 1 divides by (1 - percent/100), so a change
                    ' of 2 at 2 with 20% takes 1.25 s.
                    _Time = (_Velocity - _StartVel) / _AccelRate + _JerkVal
                ElseIf _JerkType = 1 Then
                    _Time = (_Velocity - _StartVel) / _AccelRate / (1 - _JerkVal / 100)
                Else
                    _Time = (_Velocity - _StartVel) / _AccelRate
                End If
                _Position = 0.5 * (_Velocity + _StartVel) * _Time

            End If
        Else
            'Acceleration Unlocked

            'Assume jerk = 0, interactions of jerk with distance and time are complicated
            If Math.Sign(_Position) = Math.Sign(_Velocity + _StartVel) Then
                ' The sign check keeps the time positive. A distance of 1 at average velocity 1 (0
                ' to 2) gives 1 s.
                _Time = 2 * _Position / (_Velocity + _StartVel)
                _AccelRate = (_Velocity - _StartVel) / (_Time - JerkATime)
            Else
                'Error!  Time would be undefined.  Return false to cause a program error.
                Return False
            End If

        End If

        If CheckJerk() Then
            ' Success clears every earlier invalid flag, not only the one being set.
            _Valid = {True, True, True, True, True}

            Return True
        Else
            Return False
        End If
    End Function

    Private Function CheckJerk() As Boolean
        Return CheckJerk(_JerkVal)
    End Function

    ''' <summary>
    ''' Jerk may not be negative. In seconds, both ramps must fit in the duration, so 2·value must
    ''' not exceed it. As a percent it may not exceed 50. Other types are not checked.
    ''' </summary>
    Private Function CheckJerk(ByVal value As Double) As Boolean
        If 0 > value Then
            _Valid(4) = False
            Return False
        End If
        If _JerkType = 0 Then
            If 2 * value > _Time Then
                _Valid(4) = False
                Return False
            End If
        ElseIf _JerkType = 1 Then
            If value > 50 Then
                _Valid(4) = False
                Return False
            End If
        End If

        Return True
    End Function


End Class

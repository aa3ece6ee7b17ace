Option Explicit On

''' <summary>
''' Builds one accelerate-then-decelerate move with no cruise segment. CalculateValues links the
''' three basic values as distance = peak velocity × duration / 2.
''' </summary>
Public Class TriangleClass
    Implements StructuresModule.Wizard

    Private _Time As Double = 1
    Private _Position As Double = 0
    Private _Velocity As Double = 0
    Private _AccelType As Integer = 0
    Private _AccelTime As Double = 0.5
    Private _AccelPer As Double = 50
    Private _AccelRate As Double = 0
    Private _DecelTime As Double = 0.5
    Private _DecelPer As Double = 50
    Private _DecelRate As Double = 0
    Private _JerkType As Integer = 0
    Private _JerkVal As Double = 0
    ''' <summary>
    ''' Each flag is True when that value is unlocked. Index 3 starts locked, so while it stays
    ''' locked, the limit in Lock lets at most two of the three basic values be locked at once.
    ''' </summary>
    Private _Unlocked() As Boolean = {True, True, True, False} '0=Duration, 1=Distance, 2=Peak Velocity
    ''' <summary>
    ''' Flags are 0 duration, 1 distance, 2 peak velocity, 3 acceleration/deceleration and 4 jerk,
    ''' as the property setters use them.
    ''' </summary>
    Private _Valid() As Boolean = {True, True, True, True, True}


    'Constructor
    '--------------------------------------------------------------------------------------------------------------------------------
    Public Sub New()

    End Sub

    'Locked Values
    '--------------------------------------------------------------------------------------------------------------------------------
    Public Property Lock(ByVal index As Integer) As Boolean Implements StructuresModule.Wizard.setLock
        Get
            ' Returns the unlocked flag, so True means the value is free to be derived.
            Return _Unlocked(index)
        End Get
        Set(ByVal value As Boolean)
            ' Unlocking always succeeds. Locking is refused once three entries are locked, which
            ' leaves CalculateValues at least one value to derive.
            If value Or LockCount() < 3 Then _Unlocked(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Counts the False (locked) entries, index 3 included.
    ''' </summary>
    Public ReadOnly Property LockCount() As Integer
        Get
            Dim c As Integer = 0
            For Each b As Boolean In _Unlocked
                If Not b Then c += 1
            Next
            Return c
        End Get
    End Property

    'Validation Check
    '--------------------------------------------------------------------------------------------------------------------------------
    Public Property Valid(ByVal index As Integer) As Boolean Implements StructuresModule.Wizard.Valid
        Set(ByVal value As Boolean)
            _Valid(index) = value
        End Set
        Get
            Return _Valid(index)
        End Get
    End Property

    Public ReadOnly Property AllValid() As Boolean Implements StructuresModule.Wizard.AllValid
        Get
            Return (_Valid(0) And _Valid(1) And _Valid(2) And _Valid(3) And _Valid(4))
        End Get
    End Property

    '
    '=======================================================================================================================
    'Method to add the Triangle data to the Plot array
    '=======================================================================================================================
    '
    Public Sub AddValues(ByRef PlotData As List(Of StructuresModule.ProfileDataStruct), ByVal Torque As Double) Implements StructuresModule.Wizard.AddValues

        'Constant tick marks for each graph:
        Dim T_Mark As Integer = 100  'Tick marks per segment. Used to generate graph data.
        Dim P_Mark As StructuresModule.ProfileDataStruct = New StructuresModule.ProfileDataStruct   'Represents one tick mark data

        'Starting values are the last time/position value of the PlotData array
        Dim St_Time As Double = PlotData.Last.Time
        ' PlotData must already hold a start point, because Last throws on an empty list. The move
        ' is appended from that time and position.
        Dim St_Pos As Double = PlotData.Last.Position
        ' polarity is -1, 0 or 1. With zero peak velocity every term weighted by polarity drops out.
        Dim polarity As Integer = Math.Sign(_Velocity)  'Take care of negative velocity moves (ie. negative peak/average velocity, negative position)

        ' Torque is carried unchanged on every point this move adds.
        P_Mark.Torque = Torque


        'Jerk time is greater than 0
        '========================================================================================================================
        If (JerkATime > 0) Then

            'Acceleration Ramp----------------------------------------------------------------------------------------------------------------
            Dim tickJerk As Integer = T_Mark / (_AccelTime / JerkATime)   'The number of Data Points per Jerk
            ' tickJerk is 100 × jerk time / accel time, rounded to an Integer. For example, a 0.1
            ' s jerk in a 0.5 s accel gives 20. When CheckJerk passes it is at most 50, so
            ' ramp-in, constant and ramp-out together cover ticks 1 to 99.
            P_Mark.Jerk = _AccelRate / JerkATime * polarity

            ' Each tick is 1% of the accel time. Velocity grows as jerk × t² / 2 and position as
            ' jerk × t³ / 6.
            For i As Integer = 1 To tickJerk
                P_Mark.Time = St_Time + _AccelTime * (i / T_Mark)                                           't (s)
                P_Mark.Acceleration = _AccelRate * (i / tickJerk) * polarity                                       'a (mups^2)
                P_Mark.Velocity = 0.5 * (_AccelRate / JerkATime) * (_AccelTime * (i / T_Mark)) ^ 2 * polarity     'v (mups)
                P_Mark.Position = St_Pos + (_AccelRate / JerkATime) * (_AccelTime * (i / T_Mark)) ^ 3 / 6 * polarity   't(mu)
                PlotData.Add(P_Mark)
            Next

            ' The constant section continues from the last ramp point, so velocity and position
            ' stay continuous.
            Dim ramp_Pos As Double = PlotData.Last.Position                                     'Position at the end of ACCEL
            Dim ramp_Vel As Double = PlotData.Last.Velocity                                     'Velocity at the end of ACCEL

            'Accel Constant Portion------------------------------------------------------------------------------------------------------
            P_Mark.Jerk = 0                                                                     'Jerk becomes zero
            P_Mark.Acceleration = _AccelRate * polarity                                                'As opposed to the ramp, acceleration is constant
            ' This loop runs empty when tickJerk is 50, which leaves no constant-acceleration
            ' section.
            For i As Integer = tickJerk + 1 To T_Mark - tickJerk - 1
                P_Mark.Time = St_Time + _AccelTime * (i / T_Mark)                                           't (s)
                P_Mark.Velocity = ramp_Vel + _AccelRate * ((_AccelTime * (i - tickJerk) / T_Mark)) * polarity    'v (mups)
                P_Mark.Position = ramp_Pos + (ramp_Vel) * (_AccelTime * (i - tickJerk) / T_Mark) + 0.5 * _AccelRate * (_AccelTime * (i - tickJerk) / T_Mark) ^ 2 * polarity    't (mu)
                PlotData.Add(P_Mark)
            Next

            'Decel Ramp------------------------------------------------------------------------------------------------------------------
            P_Mark.Jerk = -_AccelRate / JerkATime * polarity
            ' The ramp-out is computed backward from the peak, with τ = (100 − i)% of the accel
            ' time before it. Velocity is V − jerk·τ²/2, so the curve lands exactly on the peak
            ' point.
            For i As Integer = T_Mark - tickJerk To T_Mark - 1
                P_Mark.Time = St_Time + (_AccelTime * (i / T_Mark))         't (s)
                P_Mark.Acceleration = _AccelRate * ((T_Mark - i) / tickJerk) * polarity   'a (mups^2)
                P_Mark.Velocity = _Velocity - 0.5 * (_AccelRate / JerkATime) * (_AccelTime * ((T_Mark - i) / T_Mark)) ^ 2 * polarity    'v (mups)
                P_Mark.Position = St_Pos + (_Velocity * _AccelTime / 2) - (_Velocity * _AccelTime * ((T_Mark - i) / T_Mark)) + (_AccelRate / JerkATime) * (_AccelTime * ((T_Mark - i) / T_Mark)) ^ 3 / 6 * polarity    't(mu)
                PlotData.Add(P_Mark)
            Next

            'Max Vel--------------------------------------------------------------------------------------------------------------------
            P_Mark.Time = St_Time + _AccelTime             't (s)
            P_Mark.Jerk = 0                             'j 
            P_Mark.Acceleration = 0                     'a (mups^2)
            P_Mark.Velocity = _Velocity                 'v (mups)
            ' With symmetric jerk ramps the mean accel velocity is V/2, so this phase covers V ×
            ' accel time / 2. For example, V = 2 with a 0.5 s accel covers 0.5.
            P_Mark.Position = St_Pos + (_Velocity * _AccelTime / 2)  't(mu)
            PlotData.Add(P_Mark)

            ' All decel ticks are timed and placed from this peak point.
            Dim maxTime As Double = P_Mark.Time         'Defines the start of the Decel profile
            Dim maxPos As Double = P_Mark.Position      'Defines the start of the Decel profile

            'Decel Ramp
            '------------------------------------------------------------------------------------------------------------------
            tickJerk = T_Mark / (_DecelTime / JerkDTime)   'The number of Data Points per Jerk
            ' tickJerk above is recomputed from the decel time and decel jerk time, so accel and
            ' decel can have different ramp lengths.
            P_Mark.Jerk = -_DecelRate / JerkDTime * polarity
            For i As Integer = 1 To tickJerk
                P_Mark.Time = maxTime + _DecelTime * (i / T_Mark)                                               't (s)
                P_Mark.Acceleration = -_DecelRate * (i / tickJerk) * polarity                                          'a (mups^2)
                P_Mark.Velocity = _Velocity - 0.5 * (_DecelRate / JerkDTime) * (_DecelTime * (i / T_Mark)) ^ 2 * polarity    'v (mups)
                P_Mark.Position = maxPos + (_Velocity * _DecelTime * (i / T_Mark)) - (_DecelRate / JerkDTime) * (_DecelTime * (i / T_Mark)) ^ 3 / 6 * polarity            't(mu)
                PlotData.Add(P_Mark)
            Next

            ramp_Pos = P_Mark.Position      'Position at the end of DECEL RAMP
            ramp_Vel = P_Mark.Velocity      'Velocity at the end of DECEL RAMP
            P_Mark.Jerk = 0                 'j 

            'Decel Constant--------------------------------------------------------------------------------------------------------------
            P_Mark.Acceleration = -_DecelRate * polarity                                                   'As opposed to the ramp, deceleration is constant
            For i As Integer = tickJerk + 1 To T_Mark - tickJerk - 1
                P_Mark.Time = maxTime + _DecelTime * (i / T_Mark)                                               't (s)
                P_Mark.Velocity = ramp_Vel - _DecelRate * ((_DecelTime * (i - tickJerk) / T_Mark)) * polarity        'Velocity
                P_Mark.Position = ramp_Pos + ramp_Vel * (_DecelTime * (i - tickJerk) / T_Mark) - 0.5 * _DecelRate * (_DecelTime * (i - tickJerk) / T_Mark) ^ 2 * polarity     'Position
                PlotData.Add(P_Mark)
            Next

            'Decel Ramp------------------------------------------------------------------------------------------------------
            P_Mark.Jerk = _DecelRate / JerkDTime * polarity
            For i As Integer = T_Mark - tickJerk To T_Mark - 1
                P_Mark.Time = maxTime + _DecelTime * (i / T_Mark)           'Time
                P_Mark.Acceleration = -_DecelRate * ((T_Mark - i) / tickJerk) * polarity  '-a (mups^2)
                P_Mark.Velocity = 0.5 * (_DecelRate / JerkDTime) * (_DecelTime * ((T_Mark - i) / T_Mark)) ^ 2 * polarity   'Velocity
                ' The last ramp is anchored backward from the end position St_Pos + _Position, so
                ' it meets the stop point.
                P_Mark.Position = St_Pos + _Position - (_DecelRate / JerkDTime) * (_DecelTime * ((T_Mark - i) / T_Mark)) ^ 3 / 6 * polarity  't(mu)
                PlotData.Add(P_Mark)
            Next

            'Stop-----------------------------------------------------------------------------------------------------------
            P_Mark.Time = St_Time + _Time                                   'Final time
            ' The stop time lines up with the decel end only while accel time + decel time equals
            ' the duration. The percent setters keep that true by splitting 100%.
            P_Mark.Jerk = 0                                             'jerk
            P_Mark.Acceleration = 0                                     'Acceleration
            P_Mark.Velocity = 0                                         'Velocity
            P_Mark.Position = St_Pos + _Position                        'Final Position
            PlotData.Add(P_Mark)


        Else

            'Accel Constant portion-----------------------------------------------------------------------------------------------
            ' Without jerk the acceleration is V / accel time and carries the sign of V.
            P_Mark.Acceleration = _Velocity / _AccelTime        'O = V - A*t -> A = V/t
            ' Jerk is 0 for every point of this branch.
            P_Mark.Jerk = 0                                     'Jerk
            For i As Integer = 1 To T_Mark   'up to time of MAX Velocity
                P_Mark.Time = St_Time + _AccelTime * i / T_Mark             '(s)
                P_Mark.Position = St_Pos + 0.5 * P_Mark.Acceleration * (_AccelTime * i / T_Mark) ^ 2     '= Accel*t^2/2   (mu)
                P_Mark.Velocity = _Velocity * i / T_Mark        'v = a * t   (mups)
                PlotData.Add(P_Mark)
            Next

            'Decel Constant portion-----------------------------------------------------------------------------------------------
            P_Mark.Acceleration = -(_Velocity / _DecelTime)
            ' When accel and decel times add up to the duration, i = 0 lands on the peak time a
            ' second time with the decel value. The acceleration trace therefore steps straight
            ' down there.
            For i As Integer = 0 To T_Mark - 1  'from time of MAX Velocity
                P_Mark.Time = St_Time + _Time - _DecelTime * (T_Mark - i) / T_Mark                '(s)
                ' Position is measured back from the end point as end + decel × τ² / 2, where τ is
                ' the time before the end.
                P_Mark.Position = St_Pos + _Position + 0.5 * P_Mark.Acceleration * (_DecelTime * (T_Mark - i) / T_Mark) ^ 2      '= Decel*t^2/2   (mu)
                P_Mark.Velocity = _Velocity * (T_Mark - i) / T_Mark         'v = a * t   (mups)
                PlotData.Add(P_Mark)
            Next

            'Stop-----------------------------------------------------------------------------------------------------------
            P_Mark.Time = St_Time + _Time               'Move time
            P_Mark.Position = St_Pos + _Position        'Total Positional movement
            P_Mark.Velocity = 0                         'Velocity
            P_Mark.Acceleration = 0                     'a (mups^2)
            PlotData.Add(P_Mark)

        End If

    End Sub


    'Basic Motion Paramters - Duration, Distance, Peak Velocity
    '--------------------------------------------------------------------------------------------------------------------------------
    Public ReadOnly Property TypeString() As String
        Get
            Return "Triangle"
        End Get
    End Property

    Public Property Duration() As Double Implements StructuresModule.Wizard.Duration
        Get
            Return _Time
        End Get
        Set(ByVal value As Double)
            ' Duration must be positive. A zero or negative value only clears flag 0 and keeps the
            ' old duration.
            If value > 0 Then
                _Time = value
                _Valid(0) = Me.CalculateValues()
            Else
                Me.Valid(0) = False
            End If
        End Set
    End Property

    Public Property Distance() As Double Implements StructuresModule.Wizard.Distance
        Get
            Return _Position
        End Get
        Set(ByVal value As Double)
            _Position = value
            ' A free peak velocity is kept on the same sign as the distance. Math.Sign(0) is 0, so
            ' a zero distance also flips a nonzero velocity.
            If (Math.Sign(_Velocity) <> Math.Sign(_Position) And _Unlocked(2)) Then _Velocity = -_Velocity
            _Valid(1) = Me.CalculateValues()
        End Set
    End Property

    Public Property PeakVelocity() As Double Implements StructuresModule.Wizard.PeakVelocity
        Get
            Return _Velocity
        End Get
        Set(ByVal value As Double)
            _Velocity = value
            ' This mirrors Distance: a free distance takes the sign of the new velocity.
            If (Math.Sign(_Velocity) <> Math.Sign(_Position) And _Unlocked(1)) Then _Position = -_Position
            _Valid(2) = Me.CalculateValues()
        End Set
    End Property

    'Acceleration & Deceleration Parameters - Depending on Type
    '--------------------------------------------------------------------------------------------------------------------------------
    Public Property AccelType() As Integer Implements StructuresModule.Wizard.AccelType
        Get
            Return _AccelType
        End Get
        Set(ByVal value As Integer)
            _AccelType = value
        End Set
    End Property

    Public Property Acceleration() As Double Implements StructuresModule.Wizard.Acceleration
        Get
            If _AccelType = 0 Then              'Duration (s)
                Return _AccelTime
            ElseIf _AccelType = 1 Then          'Percent (%)
                Return _AccelPer
            ElseIf _AccelType = 2 Then          'Rate (mu/s^2)
                Return _AccelRate
            End If
            Return _AccelTime
        End Get
        Set(ByVal value As Double)
            ' Each mode rejects a value that would fill the whole duration: a time must be below
            ' the duration, a percent below 100, and V / rate below the duration. Zero is rejected
            ' in every mode, as it would make the rate infinite.
            If value > 0 Then
                If _AccelType = 0 Then
                    If value < _Time Then AccelTime = value Else _Valid(3) = False : Exit Property
                ElseIf _AccelType = 1 Then
                    If value < 100 Then AccelPer = value Else _Valid(3) = False : Exit Property
                ElseIf _AccelType = 2 Then
                    If Math.Abs(_Velocity / value) < _Time Then AccelRate = value Else _Valid(3) = False : Exit Property
                End If

                ' Accel and decel share the duration. For example, accel at 30% leaves decel at
                ' 70%, so the two times always sum to the duration.
                DecelPer = 100 - _AccelPer 'Adjust the Deceleration

                ' If the jerk no longer fits, flag 4 is cleared and flag 3 keeps its old value.
                ' The new split stays stored, but nothing else is recalculated.
                If Me.CheckJerk() Then _Valid(3) = Me.CalculateValues()
            Else
                _Valid(3) = False
            End If
        End Set
    End Property

    Public Property Deceleration() As Double Implements StructuresModule.Wizard.Deceleration
        Get
            If _AccelType = 0 Then              'Duration (s)
                Return _DecelTime
            ElseIf _AccelType = 1 Then              'Percent (%)
                Return _DecelPer
            ElseIf _AccelType = 2 Then              'Rate (mu/s^2)
                Return _DecelRate
            End If
            Return _DecelTime
        End Get
        Set(ByVal value As Double)
            If value > 0 Then
                If _AccelType = 0 Then
                    If value < _Time Then DecelTime = value Else _Valid(3) = False : Exit Property
                ElseIf _AccelType = 1 Then
                    If value < 100 Then DecelPer = value Else _Valid(3) = False : Exit Property
                ElseIf _AccelType = 2 Then
                    If Math.Abs(_Velocity / value) < _Time Then DecelRate = value Else _Valid(3) = False : Exit Property
                Else
                    If value < _Time Then DecelTime = value Else _Valid(3) = False : Exit Property
                End If

                ' This is the same split as in Acceleration, set from the decel side.
                AccelPer = 100 - _DecelPer  'Adjust Acceleration

                If Me.CheckJerk() Then _Valid(3) = Me.CalculateValues()
            Else
                _Valid(3) = False
            End If
        End Set
    End Property

    Private Property AccelTime() As Double
        Get
            Return _AccelTime
        End Get
        Set(ByVal value As Double)
            ' The time must be stored first, because in percent jerk mode JerkATime reads
            ' _AccelTime.
            _AccelTime = value
            _AccelPer = _AccelTime / Duration * 100
            ' The rate is chosen so the trapezoid area, rate × (accel time − jerk time), equals V.
            ' For example, V = 2, a 0.5 s accel and a 0.1 s jerk give 2 / 0.4 = 5.
            _AccelRate = Math.Abs(_Velocity / (_AccelTime - JerkATime))
        End Set
    End Property

    Private Property AccelPer() As Double
        Get
            Return _AccelPer
        End Get
        Set(ByVal value As Double)
            _AccelPer = value
            ' For example, a 2 s duration at 25% gives 0.5 s.
            _AccelTime = Duration * _AccelPer / 100
            _AccelRate = Math.Abs(_Velocity / (_AccelTime - JerkATime))
        End Set
    End Property

    Private Property AccelRate() As Double
        Get
            Return _AccelRate
        End Get
        Set(ByVal value As Double)
            _AccelRate = value
            ' This is the inverse of the rate formula: time = V / rate + jerk time.
            _AccelTime = Math.Abs(_Velocity / _AccelRate) + JerkATime
            _AccelPer = _AccelTime / Duration * 100
        End Set
    End Property

    Private Property DecelTime() As Double
        Get
            Return _DecelTime
        End Get
        Set(ByVal value As Double)
            _DecelTime = value
            _DecelPer = _DecelTime / Duration * 100
            _DecelRate = Math.Abs(_Velocity / (_DecelTime - JerkDTime))
        End Set
    End Property

    Private Property DecelPer() As Double
        Get
            Return _DecelPer
        End Get
        Set(ByVal value As Double)
            _DecelPer = value
            _DecelTime = Duration * _DecelPer / 100
            _DecelRate = Math.Abs(_Velocity / (_DecelTime - JerkDTime))
        End Set
    End Property

    Private Property DecelRate() As Double
        Get
            Return _DecelRate
        End Get
        Set(ByVal value As Double)
            _DecelRate = value
            _DecelTime = Math.Abs(_Velocity / _DecelRate) + JerkDTime
            _DecelPer = _DecelTime / Duration * 100
        End Set
    End Property

    Private ReadOnly Property JerkATime() As Double
        Get
            ' The jerk ramp length comes from the jerk type. Type 0 is a fixed time in seconds
            ' shared by accel and decel, and type 1 is a percent of each phase. Any other type
            ' gives 0, so AddValues draws the no-jerk profile.
            If _JerkType = 0 Then       'Duration (s)
                Return _JerkVal
            ElseIf _JerkType = 1 Then   'Percent accel time (%)
                Return _AccelTime * (_JerkVal / 100)
            Else
                Return 0
            End If
        End Get
    End Property

    Private ReadOnly Property JerkDTime() As Double
        Get
            If _JerkType = 0 Then       'Duration (s)
                Return _JerkVal
            ElseIf _JerkType = 1 Then   'Percent decel time (%)
                Return _DecelTime * (_JerkVal / 100)
            Else
                Return 0
            End If
        End Get
    End Property

    Public Property JerkType() As Integer Implements StructuresModule.Wizard.JerkType
        Get
            Return _JerkType

        End Get
        Set(ByVal value As Integer)
            _JerkType = value
            ' Re-applies the stored jerk so it is checked against the new type.
            Me.Jerk = _JerkVal
        End Set
    End Property

    Public Property Jerk() As Double Implements StructuresModule.Wizard.Jerk
        Get
            Return _JerkVal
        End Get
        Set(ByVal value As Double)
            ' A rejected value is not stored, and CheckJerk clears flag 4. The result of
            ' CalculateValues is not kept here, although on success it resets every flag.
            If CheckJerk(value) Then
                _JerkVal = value
                CalculateValues()
            End If
        End Set
    End Property

    'Calculate Methods - to calculate values based on basic parameters
    '--------------------------------------------------------------------------------------------------------------------------------
    Private Function CalculateValues() As Boolean

        ' Derives one value from the other two, and velocity wins when it and distance are both
        ' unlocked. For example, 10 mu in 2 s gives a peak of 10 mups.
        If _Unlocked(2) Then            'Unlocked: velocity -> calculate velocity from distance and time. 
            _Velocity = 2 * _Position / _Time
        ElseIf _Unlocked(1) Then       'Unlocked: distance -> calculate distance from velocity and time. 
            _Position = 0.5 * _Velocity * _Time
        ElseIf (_Position = 0 And _Velocity <> 0) Or (_Position <> 0 And _Velocity = 0) Or Math.Sign(_Position) <> Math.Sign(_Velocity) Then 'Locked: distance, velocity -> can't calculate a positive time
            Return False
        ElseIf (_Position <> 0 Or _Velocity <> 0) Then    'Locked: distance, velocity -> calculate time (cannot have zero move). 
            _Time = 2 * _Position / _Velocity
        End If

        ' Re-runs the private setters so times and rates follow the new duration and velocity
        ' while the percentages stay fixed. This must come after the basic values are derived.
        AccelPer = AccelPer  'Runs through accel loop
        DecelPer = DecelPer  'Runs through decel loop

        'Check if any parmaters are illegal
        If Not CheckJerk() Then Return False 'Check Jerk is legal

        'Everything is valid
        '--------------------------------------------------------------------------
        _Valid = {True, True, True, True, True}
        ' All five flags are reset only on this path. Every failure returns early and leaves the
        ' earlier flags as they were.
        Return True

    End Function

    'Validation Methods
    '--------------------------------------------------------------------------------------------------------------------------------
    Private Function CheckJerk() As Boolean
        Return CheckJerk(_JerkVal)
    End Function

    ''' <summary>
    ''' Passing does not set flag 4; only CalculateValues restores it.
    ''' </summary>
    Private Function CheckJerk(ByVal value As Double) As Boolean
        If (value < 0) Then _Valid(4) = False : Return False

        'Jerk may not be too large. That is, it must be actually possible for the given trajectory.
        If _JerkType = 0 Then       'case if in duration
            ' A ramp-in and a ramp-out must both fit in each phase, so each may take at most half
            ' of it. For example, a 0.4 s decel allows up to 0.2 s.
            If (2 * value > _AccelTime Or 2 * value > _DecelTime) Then _Valid(4) = False : Return False
        ElseIf _JerkType = 1 Then   'case if in percent of acceleration time
            ' This is the same half-phase limit expressed as a percent.
            If value > 50 Then _Valid(4) = False : Return False
        End If
        Return True
    End Function

End Class

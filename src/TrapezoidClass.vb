' Models a trapezoidal motion move: ramp up, coast at peak velocity, ramp down, with optional jerk
' rounding the ramp corners. It appends sampled points of that move to a plot list. Each public
' setter stores one input, then calls CalculateValues. That function holds the locked quantities
' and solves the first unlocked one among velocity, distance and duration. Ramp lengths are kept
' as time, percent of duration and rate at once, and each private setter rebuilds the other forms,
' so those setters run before and after the solve. AddValues reads the solved fields and does not
' consult the validity flags.
Option Explicit On
Option Strict On

Public Class TrapezoidClass
    Implements StructuresModule.Wizard

    'Differs from Triangular implementation because of two acceleration stages

#Region " Property Variables "
    ''' <summary>
    ''' Move duration. Every percent and solve formula divides by it, so its setter rejects values
    ''' that are not positive.
    ''' </summary>
    Private _Time As Double = 1
    ''' <summary>
    ''' Signed distance. The Distance and PeakVelocity setters flip this or _Velocity when their
    ''' signs differ and the other one is unlocked.
    ''' </summary>
    Private _Position As Double = 0
    ''' <summary>
    ''' Signed peak coast velocity. AddValues takes its sign as the polarity of every jerk and rate
    ''' term.
    ''' </summary>
    Private _Velocity As Double = 0

    ''' <summary>
    ''' Chooses which ramp form the user edits: 0 time, 1 percent of duration, 2 rate. Any other
    ''' value reads back as time.
    ''' </summary>
    Private _AccelType As Integer = 0
    ''' <summary>
    ''' The defaults split the move into equal thirds. With distance 1 and duration 1, peak velocity
    ''' is 1/(1-1/3) = 1.5 and each ramp rate is 1.5/(1/3) = 4.5.
    ''' </summary>
    Private _AccelTime As Double = 1 / 3
    Private _AccelPer As Double = 100 / 3
    Private _AccelRate As Double = 0
    Private _DecelTime As Double = 1 / 3
    Private _DecelPer As Double = 100 / 3
    Private _DecelRate As Double = 0
    ''' <summary>
    ''' At 0, _JerkVal is a corner time in the same units as _AccelTime. At 1, it is a percent of
    ''' each ramp time. Any other value gives zero corner time.
    ''' </summary>
    Private _JerkType As Integer = 0
    Private _JerkVal As Double = 0

    'Added to account for the lock condition that most accommodates user
    Private _Unlocked(3) As Boolean 'Boolean: Usage ( False = Locked, True = Unlocked ); Index: Condition ( 0 = Time, 1 = Position, 2 = Velocity, 3 = Acceleration Ratio )
    ''' <summary>
    ''' Flags by index: 0 duration, 1 distance, 2 velocity, 3 accel/decel, 4 jerk. A successful
    ''' CalculateValues sets all five back to True.
    ''' </summary>
    Private _Valid(4) As Boolean

    ''' <summary>
    ''' Everything starts unlocked, so until something is locked every solve recomputes velocity
    ''' from distance and duration.
    ''' </summary>
    Public Sub New()
        _Unlocked(0) = True
        _Unlocked(1) = True
        _Unlocked(2) = True
        _Unlocked(3) = True
        _Valid(0) = True
        _Valid(1) = True
        _Valid(2) = True
        _Valid(3) = True
        _Valid(4) = True
    End Sub

    ''' <summary>
    ''' Get returns True for unlocked. Set always allows unlocking, but it locks only while fewer
    ''' than three entries are locked, so at least one of the four quantities stays free.
    ''' </summary>
    Property Lock(index As Integer) As Boolean Implements StructuresModule.Wizard.setLock
        Get
            Return _Unlocked(index)
        End Get
        Set(value As Boolean)
            If value Or LockCount < 3 Then _Unlocked(index) = value
        End Set
    End Property

    Property Valid(index As Integer) As Boolean Implements StructuresModule.Wizard.Valid
        Get
            Return _Valid(index)
        End Get
        Set(value As Boolean)
            _Valid(index) = value
        End Set
    End Property

    ReadOnly Property AllValid() As Boolean Implements StructuresModule.Wizard.AllValid
        Get
            Return _Valid(0) And _Valid(1) And _Valid(2) And _Valid(3) And _Valid(4)
        End Get
    End Property

    ''' <summary>
    ''' Counts the False entries in _Unlocked. The Lock setter uses this count to cap locks at
    ''' three.
    ''' </summary>
    Public ReadOnly Property LockCount As Integer
        Get
            Dim lc As Integer = 0

            For Each l As Boolean In _Unlocked
                If Not l Then lc += 1
            Next

            Return lc
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Appends one move after the last point already in PlotData, so the list must not be empty.
    ''' Times and positions are offsets from that point, and every point carries the given Torque.
    ''' Without jerk, each stage adds exactly 100 points: 99 interior samples plus its end point.
    ''' </summary>
    Public Sub AddValues(ByRef PlotData As System.Collections.Generic.List(Of StructuresModule.ProfileDataStruct), Torque As Double) Implements StructuresModule.Wizard.AddValues

        Dim newValues As New StructuresModule.ProfileDataStruct
        Dim previousTime As Double = PlotData.Last.Time
        Dim previousPosition As Double = PlotData.Last.Position
        ' Captured before previousPosition is reused for the decel stage, so the last decel corner
        ' and the end point can still reach the move's destination.
        Dim newPosition = previousPosition + _Position
        ' Every stage is cut into 100 equal time steps.
        Dim resolution As Integer = 100
        ' The jerk branch uses unsigned rates and multiplies them by this sign so the profile
        ' points in the move's direction.
        Dim polarity As Integer = Math.Sign(_Velocity)

        newValues.Torque = Torque

        'Acceleration Stage ( ) Separated for different behaviors with jerk and without jerk
        If JerkATime > 0 Then   'With Jerk
            ' Number of the 100 accel steps spent in each jerk corner. With _AccelTime 0.3 and
            ' JerkATime 0.06 the ratio is 5, giving 20: steps 1-20 ramp acceleration up, 21-79
            ' hold it, and 80-99 ramp it down.
            Dim jerkResolution As Integer = CInt(resolution / (_AccelTime / JerkATime))
            Dim lastAPos, lastAVel As Double

            ' Jerk is the rate divided by the corner time, so acceleration reaches _AccelRate
            ' exactly at step jerkResolution.
            newValues.Jerk = _AccelRate / JerkATime * polarity
            ' Corner from rest. With t the time since the stage began, velocity grows as J·t²/2
            ' and position as J·t³/6.
            For quarterIndex = 1 To jerkResolution
                'time = (res/discrete) * quarter (discrete time interval) + (time from last stage)
                newValues.Time = previousTime + _AccelTime * (quarterIndex / resolution)
                'acceleration = (rate(constant) / number of units) * units elapsed
                newValues.Acceleration = _AccelRate * (quarterIndex / jerkResolution) * polarity
                'velocity = .5*acel(constant) * (discrete time interval)^2 + (initial velocity)
                newValues.Velocity = 0.5 * (_AccelRate / JerkATime) * (_AccelTime * (quarterIndex / resolution)) ^ 2 * polarity
                'pos = (initial pos) + initialvel*t + .5acel*t^2
                newValues.Position = previousPosition + (_AccelRate / JerkATime) * (_AccelTime * (quarterIndex / resolution)) ^ 3 / 6 * polarity

                PlotData.Add(newValues)
            Next

            ' The constant-acceleration segment continues from the last corner sample, with
            ' elapsed time measured from step jerkResolution.
            lastAPos = PlotData.Last.Position
            lastAVel = PlotData.Last.Velocity

            newValues.Jerk = 0
            newValues.Acceleration = _AccelRate * polarity
            ' Runs 99 - 2·jerkResolution steps and is empty once jerkResolution reaches 50.
            For quarterIndex = jerkResolution + 1 To resolution - jerkResolution - 1
                newValues.Time = previousTime + _AccelTime * (quarterIndex / resolution)
                newValues.Velocity = lastAVel + _AccelRate * (_AccelTime * (quarterIndex - jerkResolution) / resolution) * polarity
                newValues.Position = lastAPos + lastAVel * (_AccelTime * (quarterIndex - jerkResolution) / resolution) _
                    + 0.5 * _AccelRate * (_AccelTime * (quarterIndex - jerkResolution) / resolution) ^ 2 * polarity

                PlotData.Add(newValues)
            Next

            newValues.Jerk = -_AccelRate / JerkATime * polarity
            ' The closing corner is written backward from the stage end, with r the time still
            ' remaining. Velocity falls short of _Velocity by J·r²/2. Position is the end value
            ' V·Ta/2 minus V·r plus J·r³/6.
            For quarterIndex = resolution - jerkResolution To resolution - 1
                newValues.Time = previousTime + _AccelTime * (quarterIndex / resolution)   'time = (res/discrete) * quarter (discrete time interval) + (time from last stage)
                newValues.Acceleration = _AccelRate * ((resolution - quarterIndex) / jerkResolution) * polarity   'acceleration = (rate(constant) / number of units) * units elapsed
                newValues.Velocity = _Velocity - 0.5 * (_AccelRate / JerkATime) * (_AccelTime * ((resolution - quarterIndex) / resolution)) ^ 2 * polarity  'velocity = .5*acel(constant) * (discrete time interval)^2 + (initial velocity)
                newValues.Position = previousPosition + (_Velocity * _AccelTime / 2) - _Velocity * _AccelTime * ((resolution - quarterIndex) / resolution) + (_AccelRate / JerkATime) * (_AccelTime * ((resolution - quarterIndex) / resolution)) ^ 3 / 6 * polarity

                PlotData.Add(newValues)
            Next

            ' The symmetric ramp averages half the peak velocity, so accel covers V·Ta/2 with or
            ' without jerk.
            newValues.Time = previousTime + _AccelTime
            newValues.Jerk = 0
            newValues.Acceleration = 0
            newValues.Velocity = _Velocity
            newValues.Position = previousPosition + _Velocity * (_AccelTime) / 2
            PlotData.Add(newValues)

            'Coast Stage
            For I = 1 To 99
                ' Coast keeps the velocity, zero acceleration and zero jerk of the end-of-accel
                ' point and advances only time and position, linearly.
                newValues.Time = previousTime + _AccelTime + (_Time - _AccelTime - _DecelTime) * I / 100
                newValues.Position = previousPosition + 0.5 * (_Velocity / _AccelTime) * _AccelTime ^ 2 + _Velocity * (_Time - _AccelTime - _DecelTime) * I / 100
                PlotData.Add(newValues)
            Next

            'Decel Stage
            newValues.Time = previousTime + (_Time - _DecelTime)
            newValues.Jerk = 0
            newValues.Acceleration = 0
            newValues.Velocity = _Velocity
            ' Decel starts V·Td/2 short of the destination, mirroring the accel distance.
            newValues.Position = previousPosition + _Position - _Velocity * _DecelTime / 2
            PlotData.Add(newValues)

            ' The decel stage is built relative to its own start, so the base time and position
            ' move here, while newPosition keeps the move's end.
            previousTime = newValues.Time
            previousPosition = newValues.Position
            ' Recomputed from the decel corner time. For percent-type jerk this differs from the
            ' accel value when the two ramps differ.
            jerkResolution = CInt(resolution / (_DecelTime / JerkDTime))

            ' Mirror of the accel stage with signs flipped: acceleration ramps down to
            ' -_DecelRate, holds, then returns to zero.
            newValues.Jerk = -_DecelRate / JerkDTime * polarity
            For quarterIndex = 1 To jerkResolution
                newValues.Time = previousTime + _DecelTime * (quarterIndex / resolution)
                newValues.Acceleration = -_DecelRate * (quarterIndex / jerkResolution) * polarity
                newValues.Velocity = _Velocity - 0.5 * (_DecelRate / JerkDTime) * (_DecelTime * (quarterIndex / resolution)) ^ 2 * polarity
                newValues.Position = previousPosition + _Velocity * _DecelTime * (quarterIndex / resolution) - (_DecelRate / JerkDTime) * (_DecelTime * (quarterIndex / resolution)) ^ 3 / 6 * polarity

                PlotData.Add(newValues)
            Next

            lastAPos = PlotData.Last.Position
            lastAVel = PlotData.Last.Velocity

            newValues.Jerk = 0
            newValues.Acceleration = -_DecelRate * polarity
            For quarterIndex = jerkResolution + 1 To resolution - jerkResolution - 1
                newValues.Time = previousTime + _DecelTime * (quarterIndex / resolution)
                newValues.Velocity = lastAVel - _DecelRate * (_DecelTime * (quarterIndex - jerkResolution) / resolution) * polarity
                newValues.Position = lastAPos + (lastAVel * (_DecelTime * (quarterIndex - jerkResolution) / resolution) _
                    - 0.5 * _DecelRate * (_DecelTime * (quarterIndex - jerkResolution) / resolution) ^ 2 * polarity)

                PlotData.Add(newValues)
            Next

            newValues.Jerk = _DecelRate / JerkDTime * polarity
            For quarterIndex = resolution - jerkResolution To resolution - 1
                newValues.Time = previousTime + _DecelTime * (quarterIndex / resolution)
                newValues.Acceleration = -_DecelRate * ((resolution - quarterIndex) / jerkResolution) * polarity
                newValues.Velocity = 0.5 * (_DecelRate / JerkDTime) * (_DecelTime * ((resolution - quarterIndex) / resolution)) ^ 2 * polarity
                ' The last corner is measured back from newPosition, so the samples close on the
                ' destination.
                newValues.Position = newPosition - (_DecelRate / JerkDTime) * (_DecelTime * ((resolution - quarterIndex) / resolution)) ^ 3 / 6 * polarity

                PlotData.Add(newValues)
            Next

            newValues.Time = previousTime + _DecelTime
            newValues.Jerk = 0
            newValues.Acceleration = 0
            newValues.Velocity = 0
            newValues.Position = newPosition
            PlotData.Add(newValues)
        Else
            ' Without jerk, each ramp has constant acceleration V/Ta signed by the velocity, so no
            ' polarity factor is needed.
            newValues.Acceleration = _Velocity / _AccelTime
            newValues.Jerk = 0
            ' At I = 50 with V = 1.5 and Ta = 1/3, the time is Ta/2, velocity 0.75, and position
            ' 0.5·4.5·(1/6)² = 0.0625 past the start.
            For I = 1 To 99
                newValues.Time = previousTime + _AccelTime * I / 100 'time = (res/discrete) * quarter (discrete time interval) + (time from last stage)
                newValues.Position = previousPosition + 0.5 * newValues.Acceleration * (_AccelTime * I / 100) ^ 2  'position = (initial pos) + initialvel*t + .5acel*t^2
                newValues.Velocity = _Velocity * I / 100   'velocity = (max velocity/res) * quarter (discrete time interval)
                PlotData.Add(newValues)
            Next

            'Coast Stage
            newValues.Acceleration = 0
            newValues.Time = previousTime + _AccelTime    'time = (res/discrete) * quarter (discrete time interval) + (time from last stage)
            newValues.Position = previousPosition + 0.5 * (_Velocity / _AccelTime) * _AccelTime ^ 2  'position = (initial pos) + initialvel*t + .5acel*t^2
            newValues.Velocity = _Velocity   'velocity = max velocity
            PlotData.Add(newValues)

            For I = 1 To 99
                newValues.Time = previousTime + _AccelTime + (_Time - _AccelTime - _DecelTime) * I / 100
                newValues.Position = previousPosition + 0.5 * (_Velocity / _AccelTime) * _AccelTime ^ 2 + _Velocity * (_Time - _AccelTime - _DecelTime) * I / 100
                PlotData.Add(newValues)
            Next

            'Decel Stage
            newValues.Time = previousTime + _Time - _DecelTime   'time = (last time) + (time - (.5 res)) * (time interval)
            newValues.Position = previousPosition + _Position + 0.5 * -(_Velocity / _DecelTime) * _DecelTime ^ 2  'position = (initial pos) + initialvel*t + .5acel*t^2
            newValues.Velocity = _Velocity
            PlotData.Add(newValues)
            ' Set only after the decel-start point is added, so that point keeps the coast's zero
            ' acceleration while the 99 decel samples carry -V/Td.
            newValues.Acceleration = -(_Velocity / _DecelTime)

            ' Samples are computed backward from the end. With r = Td·(100-I)/100 time remaining,
            ' position is the destination less (V/Td)·r²/2 and velocity is V·r/Td.
            For I = 1 To 99
                newValues.Time = previousTime + _Time - (_DecelTime * (100 - I) / 100)   'time = (last time) - (discrete time decrement per loop) * (horizontal ellapse)
                newValues.Position = previousPosition + _Position + 0.5 * newValues.Acceleration * (_DecelTime * (100 - I) / 100) ^ 2  'position = (initial pos) + initialvel*t - .5acel*t^2
                newValues.Velocity = _Velocity * (100 - I) / 100  'velocity = (vel/res) * (res - I)
                PlotData.Add(newValues)
            Next

            newValues.Time = previousTime + _Time 'time = (last time) + (final time)
            newValues.Position = previousPosition + _Position  'position = (current position) + (distance)
            newValues.Velocity = 0 'velocity = final velocity
            newValues.Acceleration = 0
            PlotData.Add(newValues)
        End If
    End Sub

#Region " Property Code "
    ReadOnly Property TypeString() As String
        Get
            Return "Trapezoid"
        End Get
    End Property

    ''' <summary>
    ''' A non-positive value only clears flag 0 and leaves _Time unchanged. Otherwise the solve
    ''' result becomes flag 0.
    ''' </summary>
    Property Duration() As Double Implements StructuresModule.Wizard.Duration
        Get
            Return _Time
        End Get
        Set(ByVal value As Double)
            If value > 0 Then
                _Time = value

                _Valid(0) = CalculateValues()
            Else
                Valid(0) = False
            End If
        End Set
    End Property

    Property Distance() As Double Implements StructuresModule.Wizard.Distance
        Get
            Return _Position
        End Get
        Set(ByVal value As Double)
            _Position = value

            ' Math.Sign returns 0 for zero, so a zero distance with a nonzero velocity also counts
            ' as a mismatch. The flip happens only while velocity is unlocked.
            If ((Math.Sign(_Velocity) = Math.Sign(_Position)) = False And _Unlocked(2) = True) Then
                _Velocity = -_Velocity
            End If

            _Valid(1) = CalculateValues()
        End Set
    End Property
    'Position is computed from Time and Velocity
    'Can change polarity if neccessary

    Property PeakVelocity() As Double Implements StructuresModule.Wizard.PeakVelocity
        Get
            Return _Velocity
        End Get
        Set(ByVal value As Double)
            _Velocity = value

            ' Same sign rule in reverse: distance is negated only while distance is unlocked.
            If ((Math.Sign(_Velocity) = Math.Sign(_Position)) = False And _Unlocked(1) = True) Then
                _Position = -_Position
            End If

            _Valid(2) = CalculateValues()
        End Set
    End Property
    'Velocity is computed from Time and Position
    'Can change polarity if neccessary

    Property AccelType() As Integer Implements StructuresModule.Wizard.AccelType
        Get
            Return _AccelType
        End Get
        Set(ByVal value As Integer)
            ' Only stores the selector. Nothing is recomputed until the next solve, and the
            ' Acceleration getter then reads the stored field of the new form.
            _AccelType = value
        End Set
    End Property
    'Tells whether the Acceleration is in time, percentage of time, or rate

    Property Acceleration() As Double Implements StructuresModule.Wizard.Acceleration
        Get
            If _AccelType = 0 Then
                Return _AccelTime
            ElseIf _AccelType = 1 Then
                Return _AccelPer
            ElseIf _AccelType = 2 Then
                Return _AccelRate
            Else : Return _AccelTime
            End If
        End Get
        Set(ByVal value As Double)
            ' Values must be positive, and a time or percent must also be below the duration or
            ' 100. If the ramps then overlap, decel is shortened to fit exactly: duration 1, decel
            ' 0.4 and new accel 0.7 leave decel 0.3.
            If value > 0 Then
                If _AccelType = 0 Then
                    If value < _Time Then
                        Me.AccelTime = value
                        If _Time - _AccelTime < _DecelTime Then
                            Me.DecelTime = _Time - _AccelTime
                        End If
                    Else
                        _Valid(3) = False
                        Exit Property
                    End If

                ElseIf _AccelType = 1 Then
                        If value < 100 Then
                            Me.AccelPer = value
                            If 100 - _AccelPer < _DecelPer Then
                                Me.DecelPer = 100 - _AccelPer
                            End If
                        Else
                            _Valid(3) = False
                            Exit Property
                        End If

                    ElseIf _AccelType = 2 Then
                    ' A rate is checked against the quantity that will be solved. With velocity
                    ' free, |2P(a/d+1)| ≤ a·T² is the condition for SolveAccelTime's quadratic to
                    ' have a real root. With distance free, the ramp times V/a and V/d must fit
                    ' within the duration.
                    If Me._Unlocked(2) Then
                        If (System.Math.Abs(2 * _Position * ((value / _DecelRate) + 1))) <= (value * (_Time ^ 2)) Then
                            Me.AccelRate = value
                        Else
                            _Valid(3) = False
                            Exit Property
                        End If
                    ElseIf Me._Unlocked(1) Then
                        If System.Math.Abs((_Velocity / value) + (_Velocity / DecelRate)) < _Time Then
                            Me.AccelRate = value
                        Else
                            _Valid(3) = False
                            Exit Property
                        End If

                    ElseIf Me._Unlocked(0) Then
                        ' No precheck here. CalculateValues tests whether 2P/V covers both ramp
                        ' times before it sets the duration.
                        Me.AccelRate = value
                    End If
                End If

                ' The solve runs only with a nonzero rate; otherwise flag 3 keeps its earlier
                ' value.
                If AccelRate <> 0 Then
                    _Valid(3) = CalculateValues()

                    ' New ramp times can make an existing jerk too long. It is reported in a
                    ' message box and reset to zero through the Jerk setter, which reruns the
                    ' solve.
                    If _JerkVal > 0 Then
                        Select Case _JerkType
                            Case 0
                                If 2 * JerkATime > _AccelTime Or 2 * JerkDTime > _DecelTime Then
                                    MsgBox("Jerk duration cannot take longer than half the acceleration time", MsgBoxStyle.Critical, "Data Error")
                                    Me.Jerk = 0
                                End If
                            Case 1
                                If Jerk > 50 Then
                                    MsgBox("Jerk Percentage value must be less than 50%", MsgBoxStyle.Critical, "Data Error")
                                    Me.Jerk = 0
                                End If
                        End Select
                    End If
                End If
            Else
                _Valid(3) = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mirror of Acceleration with the two ramps' roles swapped: an over-long decel time or percent
    ''' shortens the accel ramp instead.
    ''' </summary>
    Property Deceleration() As Double Implements StructuresModule.Wizard.Deceleration
        Get
            If _AccelType = 0 Then
                Return _DecelTime
            ElseIf _AccelType = 1 Then
                Return _DecelPer
            ElseIf _AccelType = 2 Then
                Return _DecelRate
            Else : Return _DecelTime
            End If
        End Get
        Set(ByVal value As Double)
            If value > 0 Then
                If _AccelType = 0 Then
                    If value < _Time Then
                        Me.DecelTime = value
                        If _Time - _DecelTime < _AccelTime Then
                            Me.AccelTime = _Time - _DecelTime
                        End If
                    Else
                        _Valid(3) = False
                        Exit Property
                    End If

                ElseIf _AccelType = 1 Then
                        If value < 100 Then
                            Me.DecelPer = value
                            If 100 - _DecelPer < _AccelPer Then
                                Me.AccelPer = 100 - _DecelPer
                            End If
                        Else
                            _Valid(3) = False
                            Exit Property
                        End If

                    ElseIf _AccelType = 2 Then
                    If Me._Unlocked(2) Then
                        If (System.Math.Abs(2 * _Position * ((value / _AccelRate) + 1))) <= (value * (_Time ^ 2)) Then
                            Me.DecelRate = value
                        Else
                            _Valid(3) = False
                            Exit Property
                        End If
                    ElseIf Me._Unlocked(1) Then
                        If System.Math.Abs((_Velocity / value) + (_Velocity / AccelRate)) < _Time Then
                            Me.DecelRate = value
                        Else
                            _Valid(3) = False
                            Exit Property
                        End If

                    ElseIf Me._Unlocked(0) Then
                        Me.DecelRate = value
                    End If
                End If

                If DecelRate <> 0 Then
                    _Valid(3) = CalculateValues()

                    If _JerkVal > 0 Then
                        Select Case _JerkType
                            Case 0
                                If 2 * JerkATime > _AccelTime Or 2 * JerkDTime > _DecelTime Then
                                    MsgBox("Jerk duration cannot take longer than half the acceleration time", MsgBoxStyle.Critical, "Data Error")
                                    Me.Jerk = 0
                                End If
                            Case 1
                                If Jerk > 50 Then
                                    MsgBox("Jerk Percentage value must be less than 50%", MsgBoxStyle.Critical, "Data Error")
                                    Me.Jerk = 0
                                End If
                        End Select
                    End If
                End If
            Else
                _Valid(3) = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Peak velocity is P/(T-(Ta+Td)/2), and a ramp with jerk corners of length Tj gains a·(Ta-Tj),
    ''' so a = V/(Ta-Tj). Both rates are refreshed because V depends on both ramp times.
    ''' </summary>
    Private Property AccelTime() As Double 'differs from Acceleration in that acceleration may represent another datatype
        Get
            Return _AccelTime
        End Get
        Set(ByVal value As Double)
            _AccelTime = value
            _AccelPer = (_AccelTime / _Time) * 100
            _AccelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_AccelTime - JerkATime))
            _DecelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_DecelTime - JerkDTime))
        End Set
    End Property

    Private Property AccelPer() As Double
        Get
            Return _AccelPer
        End Get
        Set(ByVal value As Double)
            _AccelPer = value
            ' The percent is taken of the current duration, so re-running this setter after _Time
            ' changes keeps the ramp fraction fixed.
            _AccelTime = Me.Duration * _AccelPer / 100
            _AccelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_AccelTime - JerkATime))
            _DecelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_DecelTime - JerkDTime))
        End Set
    End Property

    Private Property AccelRate() As Double
        Get
            Return _AccelRate
        End Get
        Set(ByVal value As Double)
            _AccelRate = value

            If Me._Unlocked(2) Then
                ' With velocity free, Ta is the smaller root of k·Ta² - T·Ta + P/a = 0 with k =
                ' (1+a/d)/2. This follows from P = a·Ta·(T-(Ta+Td)/2) with Td = a·Ta/d. With
                ' velocity held, Ta is |V/a|. Jerk corners are not included.
                _AccelTime = SolveAccelTime(0.5 * (1 + _AccelRate / _DecelRate), _Time, System.Math.Abs(_Position / _AccelRate))
            Else
                _AccelTime = System.Math.Abs(_Velocity / _AccelRate)
            End If

            _AccelPer = (_AccelTime / _Time) * 100
        End Set
    End Property

    Private Property DecelTime() As Double
        Get
            Return _DecelTime
        End Get
        Set(ByVal value As Double)
            _DecelTime = value
            _DecelPer = (_DecelTime / Me.Duration) * 100
            _AccelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_AccelTime - JerkATime))
            _DecelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_DecelTime - JerkDTime))
        End Set
    End Property

    Private Property DecelPer() As Double
        Get
            Return _DecelPer
        End Get
        Set(ByVal value As Double)
            _DecelPer = value
            _DecelTime = Me.Duration * _DecelPer / 100
            _AccelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_AccelTime - JerkATime))
            _DecelRate = System.Math.Abs(_Position / (_Time - (_AccelTime + _DecelTime) / 2) / (_DecelTime - JerkDTime))
        End Set
    End Property

    Private Property DecelRate() As Double
        Get
            Return _DecelRate
        End Get
        Set(ByVal value As Double)
            _DecelRate = value

            If Me._Unlocked(2) Then
                ' Same quadratic with the two rates swapped.
                _DecelTime = SolveAccelTime(0.5 * (1 + _DecelRate / _AccelRate), _Time, System.Math.Abs(_Position / _DecelRate))
            Else
                _DecelTime = System.Math.Abs(_Velocity / _DecelRate)
            End If

            _DecelPer = (_DecelTime / _Time) * 100
        End Set
    End Property

    Property JerkType() As Integer Implements StructuresModule.Wizard.JerkType
        Get
            Return _JerkType
        End Get
        Set(ByVal value As Integer)
            _JerkType = value
            ' Reassigning the stored value revalidates it under the new type and reruns the solve.
            Jerk = _JerkVal
        End Set
    End Property

    Property Jerk() As Double Implements StructuresModule.Wizard.Jerk
        Get
            Return _JerkVal
        End Get
        Set(ByVal value As Double)

            ' A rejected value is not stored, and CheckJerk has already cleared flag 4. The
            ' solve's return is discarded, but on success the solve resets all flags.
            If CheckJerk(value) Then
                _JerkVal = value
                Me.CalculateValues()
            End If

        End Set
    End Property

    ''' <summary>
    ''' Type 1 scales with the current accel time, so it changes whenever the ramp is recomputed.
    ''' </summary>
    Private ReadOnly Property JerkATime() As Double 'Acceleration Stage of Jerk Stage
        Get
            Select Case _JerkType
                Case 0
                    Return _JerkVal
                Case 1
                    Return (_AccelTime * (_JerkVal / 100))
                Case Else 'Case 2
                    Return 0
            End Select
        End Get
    End Property
    Private ReadOnly Property JerkDTime() As Double 'Deceleration Stage of Jerk Stage
        Get
            Select Case _JerkType
                Case 0
                    Return _JerkVal
                Case 1
                    Return (_DecelTime * (_JerkVal / 100))
                Case Else 'Case 2
                    Return 0
            End Select
        End Get
    End Property
#End Region

#Region " Calculate Functions "
    ''' <summary>
    ''' Re-runs the private setter of the form the user edits with its own stored value. This
    ''' rebuilds the other two forms and, for time or percent, both rates.
    ''' </summary>
    Private Sub RefreshAccelValues()
        If _AccelType = 0 Then
            Me.AccelTime = Me._AccelTime
            Me.DecelTime = Me._DecelTime
        ElseIf _AccelType = 1 Then
            Me.AccelPer = Me._AccelPer
            Me.DecelPer = Me._DecelPer
        ElseIf _AccelType = 2 Then
            Me.AccelRate = Me._AccelRate
            Me.DecelRate = Me._DecelRate
        End If
    End Sub
    'Refreshes Acceleration Type Related values

    Private Function CalculateValues() As Boolean
        ' While the accel ratio is free, the percents are held and the ramp times rescale with
        ' duration. Otherwise the form the user entered is held.
        If _Unlocked(3) Then
            Me.AccelPer = Me.AccelPer
            Me.DecelPer = Me.DecelPer
        Else
            RefreshAccelValues()
        End If

        ' A zero ramp time means the profile cannot be built. This includes the 0 that
        ' SolveAccelTime returns for an unreachable rate.
        If _AccelTime = 0 Or _DecelTime = 0 Then Return False

        ' Solves the first free quantity in the order velocity, distance, duration. With T = 1 and
        ' Ta = Td = 1/3, P = 1 gives V = 1.5, and V = 1.5 gives P = 1.
        If _Unlocked(2) Then
            _Velocity = _Position / (_Time - (_AccelTime + _DecelTime) / 2)
        ElseIf _Unlocked(1) Then
            _Position = _Velocity * (_Time - (_AccelTime + _DecelTime) / 2)
        ElseIf _Unlocked(0) Then
            ' Uses P = V·T·(1-(Ap+Dp)/200): with P = 1, V = 1.5 and both percents at 100/3, T =
            ' 1/1.5/(2/3) = 1. If exactly one of P and V is zero, the solve fails. If both are
            ' zero, the duration is left alone.
            If _Unlocked(3) Then
                If (_Position = 0 And _Velocity <> 0) _
                        Or (_Position <> 0 And _Velocity = 0) Then
                    Return False
                ElseIf (_Position <> 0) Or (_Velocity <> 0) Then
                    _Time = _Position / _Velocity / (1 - (_AccelPer + _DecelPer) / (200))
                End If
                ' The percents are re-applied so the ramp times follow the new duration.
                Me.AccelPer = Me.AccelPer
                Me.DecelPer = Me.DecelPer
            Else
                If _AccelType = 2 Then
                    ' With rates held, the ramp times V/a and V/d are fixed, and the coast P/V -
                    ' (their sum)/2 must not be negative. T is the coast plus both ramps.
                    If 2 * _Position / _Velocity >= Math.Abs(_Velocity / _AccelRate + _Velocity / _DecelRate) Then
                        _Time = _Position / _Velocity + Math.Abs(_Velocity / _AccelRate + _Velocity / _DecelRate) / 2
                    Else : Return False
                    End If
                ElseIf _AccelType = 1 Then
                    _Time = _Position / _Velocity / (1 - (_AccelPer + _DecelPer) / (200))
                Else
                    If 2 * (_Position / Me.PeakVelocity) >= _AccelTime + _DecelTime Then
                        _Time = _Position / _Velocity + (_AccelTime + _DecelTime) / 2
                    Else : Return False
                    End If
                End If

            End If
        Else
            ' Reached with duration, distance and velocity all held, so only the ramp split can
            ' move. Since Lock returns True for unlocked, this test holds here. |P| must lie in
            ' [½|V|T, |V|T): at |V|T no ramp time remains, and below ½|V|T the ramps would exceed
            ' the duration.
            If Not Lock(0) And Not Lock(1) Then
                If System.Math.Abs(_Position) >= System.Math.Abs(_Velocity) * _Time Or _
                System.Math.Abs(_Position) < 0.5 * System.Math.Abs(_Velocity) * _Time Then Return False
            End If

            ' Distance and velocity must share a sign, and distance must be nonzero, before P/V is
            ' used.
            If (System.Math.Sign(_Position) = System.Math.Sign(_Velocity) And _Position <> 0) = False Then
                Return False
            Else
                ' Total ramp time is 2(T-P/V), split in the current accel:decel ratio. T = 1, P =
                ' 1 and V = 1.5 give 2/3, which is 1/3 each for equal ramps.
                Dim AccelFactor As Double = _AccelTime / (_AccelTime + _DecelTime)
                Dim tTime As Double = 2 * (_Time - _Position / _Velocity)

                Me.AccelTime = tTime * AccelFactor
                Me.DecelTime = tTime * (1 - AccelFactor)
            End If
        End If
        ' Re-applies the form the user entered against the solved values.
        RefreshAccelValues()

        If CheckJerk() = False Then Return False

        ' Replaces the whole array, which clears failure flags set by earlier inputs.
        _Valid = {True, True, True, True, True}
        Return True
    End Function

    Private Function CheckJerk() As Boolean
        Return CheckJerk(_JerkVal)
    End Function

    ''' <summary>
    ''' Negative values always fail. For type 0, the corner and its mirror must fit in each ramp, so
    ''' Ta = 0.3 accepts up to 0.15. For type 1, the limit is 50 percent. Passing does not set flag
    ''' 4 back to True.
    ''' </summary>
    Private Function CheckJerk(value As Double) As Boolean
        If value < 0 Then
            _Valid(4) = False
            Return False
        Else
            Select Case _JerkType
                Case 0 'Milliseconds
                    If 2 * value > _AccelTime Or 2 * value > _DecelTime Then
                        _Valid(4) = False
                        Return False
                    End If
                Case 1 'Percent
                    If value > 50 Then
                        _Valid(4) = False
                        Return False
                    End If
            End Select

            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns the smaller root of AccelFactor·t² - Time·t + PosOverRate = 0. With T = 1, both
    ''' rates 4.5 and P = 1, the factor is 1 and PosOverRate is 2/9, so the root is (1-1/3)/2 = 1/3.
    ''' A negative discriminant gives NaN, which is mapped to 0.
    ''' </summary>
    Private Function SolveAccelTime(AccelFactor As Double, Time As Double, PosOverRate As Double) As Double
        Dim AccelTime As Double

        AccelTime = (Time - System.Math.Sqrt(Time ^ 2 - 4 * AccelFactor * PosOverRate)) / (2 * AccelFactor)
        If Not Double.IsNaN(AccelTime) Then Return AccelTime
        Return 0
    End Function

#End Region

End Class

' Groups three more mechanism models behind the same IMech contract: a direct linear drive, a pair
' of feed rollers and a plain rotary load. Each reads the shared profile, load, counterweight and
' transmission objects, writes motor-side motion to Profile.AngularData, and fills the parts of
' Profile.Torque. The work is skipped when Valid returns a message. Slot meanings in SetField and
' GetField differ per class, so callers must know each class's layout. Unknown slots are ignored
' on write and read back as 0.
#Region "Mechanical classes"

''' <summary>
''' Models a load driven directly by a linear motor. No lever or transmission applies, so the Torque
''' entries hold forces, motion stays linear, and the efficiency fields of Profile.Torque are not
''' written.
''' </summary>
Public Class LinearClass
    Implements StructuresModule.IMech

#Region "Variables"

    ''' <summary>
    ''' ForceMargin multiplies only the two inertial terms. It starts at 0, so Valid fails until
    ''' slot 1 is set to at least 1.
    ''' </summary>
    Private ForceMargin As Double = 0.0
    Private SlideMass As Double = 0.0

#End Region

    Public ReadOnly Property ID As Integer
        Get
            Return 5
        End Get
    End Property

    Public ReadOnly Property Valid As String Implements StructuresModule.IMech.Valid
        Get
            If ForceMargin >= 1.0 Then
                Return ""
            Else
                Return "Force margin cannot be less than 1"
            End If
        End Get
    End Property

    Public Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, _
                               ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass) Implements StructuresModule.IMech.CalculateTorque
        Dim Friction As Double

        If Valid.Length = 0 Then

            'Calculate friction
            Friction = (Load.FrictionForce + Load.FrictionCoeff * (Load.Mass + SlideMass + Counter.Mass) * Grav * Math.Cos(Load.Incline))

            ' Speed has no factor 60 and no 2π here, since the values stay in length per scaled
            ' time.
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                'Motor
                Profile.AngularData(i).Time = Profile.ProfileData(i).Time * Profile.TimeUnit
                Profile.AngularData(i).Position = Profile.ProfileData(i).Position * Profile.LengthUnit
                Profile.AngularData(i).Velocity = Profile.ProfileData(i).Velocity * Profile.LengthUnit / Profile.TimeUnit
                Profile.AngularData(i).Acceleration = Profile.ProfileData(i).Acceleration * Profile.LengthUnit / (Profile.TimeUnit ^ 2)

                'Torque calculation
                Profile.Torque(i).Friction = Friction * Math.Sign(Profile.AngularData(i).Velocity)
                ' Example: load 20, slide 5 and counter 10 on a 90° incline give 15 × Grav. A
                ' counterweight heavier than the load makes this negative.
                Profile.Torque(i).Gravity = (Load.Mass + SlideMass - Counter.Mass) * Grav * Math.Sin(Load.Incline)
                ' CInt(True) is -1 in Visual Basic, so the counter force for the current direction
                ' is added to Load.Force before the whole sum is negated.
                Profile.Torque(i).External = -(Profile.ProfileData(i).Torque * Profile.TorqueUnit + Load.Force _
                                               - Counter.Ascending * CInt(Profile.AngularData(i).Velocity > 0.0) _
                                               - Counter.Descending * CInt(Profile.AngularData(i).Velocity < 0.0))
                ' Example: ForceMargin 1.2, acceleration 2 and Load.Mass 10 give LoadInertia 24.
                Profile.Torque(i).LoadInertia = ForceMargin * Profile.AngularData(i).Acceleration * Load.Mass
                Profile.Torque(i).MechInertia = ForceMargin * Profile.AngularData(i).Acceleration * (SlideMass + Counter.Mass)
                ' With no transmission in the path, no transmission inertia is added.
                Profile.Torque(i).TransInertia = 0.0
            Next i
        End If

    End Sub

    Public Sub SetField(ByVal Field As Integer, ByVal Value As Double) Implements StructuresModule.IMech.SetField

        Select Case Field

            Case 1
                ' Slot 1 is stored unchecked. A value below 1 is kept, but Valid then reports it.
                ForceMargin = Value

            Case 2
                If Value >= 0.0 Then SlideMass = Value

        End Select

    End Sub

    Public Function GetField(ByVal Field As Integer) As Double Implements StructuresModule.IMech.GetField
        Select Case Field
            Case 1
                Return ForceMargin

            Case 2
                Return SlideMass

            Case Else
                Return 0

        End Select
    End Function

End Class

''' <summary>
''' Models material pushed between a driving and a driven roller. Load.Force acts at the roller
''' radius, and the material itself contributes no gravity or inertia term.
''' </summary>
Public Class RollFeedClass
    Implements StructuresModule.IMech

#Region "Variables"
    Private Diameter As Double = 0.0
    Private DrivingRollerInertia As Double = 0.0
    Private DrivenRollerInertia As Double = 0.0
    Private Efficiency As Double = 1.0
#End Region

    Public ReadOnly Property ID As Integer
        Get
            Return 4
        End Get
    End Property

    Public ReadOnly Property Valid As String Implements StructuresModule.IMech.Valid
        Get
            If Diameter > 0.0 Then
                Return ""
            Else
                Return "Driver diameter cannot be 0"
            End If
        End Get
    End Property

    Public Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, _
                               ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass) Implements StructuresModule.IMech.CalculateTorque


        If Valid.Length = 0 Then

            'Calculate overall parameters
            Dim Circumference As Double = Math.PI * Diameter / Transmission.GearRatio
            ' Friction adds FrictionCoeff times Load.Mass to FrictionForce. The lever
            ' Circumference / (2π), which is Diameter / (2 × GearRatio), turns that sum into
            ' torque.
            Dim FrictionTorque As Double = (Load.FrictionForce + Load.FrictionCoeff * Load.Mass) * (Circumference / (2 * Math.PI))
            'Calculate torque-speed profile
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                'Motor
                Profile.AngularData(i).Time = Profile.ProfileData(i).Time * Profile.TimeUnit
                Profile.AngularData(i).Position = Profile.ProfileData(i).Position * Profile.LengthUnit * 2 * Math.PI / Circumference
                Profile.AngularData(i).Velocity = Profile.ProfileData(i).Velocity * Profile.LengthUnit / Circumference * 60 / Profile.TimeUnit
                Profile.AngularData(i).Acceleration = Profile.ProfileData(i).Acceleration * Profile.LengthUnit * 2 * Math.PI / Circumference / (Profile.TimeUnit ^ 2)
                'Torque calculation
                Profile.Torque(i).TransEfficiency = Transmission.Efficiency
                Profile.Torque(i).MechEfficiency = Efficiency
                Profile.Torque(i).Friction = (FrictionTorque + Transmission.AddTorque) * Math.Sign(Profile.ProfileData(i).Velocity)
                ' Gravity and LoadInertia are fixed at 0, so incline and load mass do not enter
                ' this model beyond friction.
                Profile.Torque(i).Gravity = 0.0
                ' Load.Force is divided by both efficiencies, while the profile torque term only
                ' gets the lever. Example: Load.Force 100, lever 0.025 and efficiencies 0.9 and
                ' 0.9 give about -3.09.
                Profile.Torque(i).External = -Load.Force * (Circumference / (Math.PI * 2 * Efficiency * Transmission.Efficiency)) _
                                             - Profile.ProfileData(i).Torque * Profile.TorqueUnit * (Circumference / (2 * Math.PI))
                Profile.Torque(i).LoadInertia = 0.0
                ' Both roller inertias sit on the roller side, so each is divided by GearRatio
                ' squared.
                Profile.Torque(i).MechInertia = Profile.AngularData(i).Acceleration * ((DrivingRollerInertia + DrivenRollerInertia) / Transmission.GearRatio ^ 2)
                Profile.Torque(i).TransInertia = Profile.AngularData(i).Acceleration * Transmission.Inertia
            Next i
        End If

    End Sub

    Public Sub SetField(ByVal Field As Integer, ByVal Value As Double) Implements StructuresModule.IMech.SetField

        Select Case Field

            Case 1
                If Value >= 0.0 Then Diameter = Value

            Case 2
                If Value >= 0.0 Then DrivingRollerInertia = Value

            Case 3
                If Value >= 0.0 Then DrivenRollerInertia = Value

            Case 4
                If Value > 0.0 And Value <= 1.0 Then Efficiency = Value
        End Select

    End Sub

    Public Function GetField(ByVal Field As Integer) As Double Implements StructuresModule.IMech.GetField
        Select Case Field
            Case 1
                Return Diameter

            Case 2
                Return DrivingRollerInertia

            Case 3
                Return DrivenRollerInertia

            Case 4
                Return Efficiency

            Case Else
                Return 0

        End Select
    End Function

End Class

''' <summary>
''' Models a load turning with the output shaft. Load.Mass serves as the load's inertia and
''' Load.FrictionForce as its friction torque, both reflected through the gear ratio, and the
''' profile is read as output-side angle, speed and acceleration.
''' </summary>
Public Class RotationalClass
    Implements StructuresModule.IMech

#Region "Variables"

    Private Offset As Double = 0.0
    Private AddMass As Double = 0.0
    Private AddInertia As Double = 0.0
    Private Efficiency As Double = 1.0

#End Region

    Public ReadOnly Property ID As Integer
        Get
            Return 6
        End Get
    End Property

    Public ReadOnly Property Valid As String Implements StructuresModule.IMech.Valid
        Get
            ' No parameter can block the calculation, so CalculateTorque always runs.
            Return ""
        End Get
    End Property

    Public Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, _
                               ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass) Implements StructuresModule.IMech.CalculateTorque

        Dim EffectiveRatio As Double
        Dim FrictionTorque As Double

        If Valid.Length = 0 Then


            ' EffectiveRatio is the reciprocal of the gear ratio: dividing by it moves output
            ' motion to the motor, and multiplying by it moves torque back. Example: GearRatio 5
            ' gives 0.2, so an output inertia of 10 reflects as 10 × 0.04 = 0.4.
            EffectiveRatio = 1 / Transmission.GearRatio
            ' Load.FrictionForce is then treated as an output-side torque and scaled by
            ' EffectiveRatio.
            FrictionTorque = 0.0

            'Friction
            FrictionTorque = Load.FrictionForce * EffectiveRatio
            'Calculate profile
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                'Rod ---
                Profile.AngularData(i).Time = Profile.ProfileData(i).Time * Profile.TimeUnit
                Profile.AngularData(i).Position = Profile.ProfileData(i).Position * Profile.LengthUnit / EffectiveRatio
                ' The factor 60 / (2π) turns radians per scaled time unit into revolutions per
                ' minute when scaled time is seconds.
                Profile.AngularData(i).Velocity = Profile.ProfileData(i).Velocity * Profile.LengthUnit / EffectiveRatio * (60 / (Math.PI * 2)) / Profile.TimeUnit
                Profile.AngularData(i).Acceleration = Profile.ProfileData(i).Acceleration * Profile.LengthUnit / EffectiveRatio / (Profile.TimeUnit ^ 2)
                Profile.Torque(i).TransEfficiency = Transmission.Efficiency
                Profile.Torque(i).Friction = (FrictionTorque + Transmission.AddTorque) * Math.Sign(Profile.AngularData(i).Velocity)
                Profile.Torque(i).Gravity = 0.0
                ' The counterweight plays no part here. Only the profile torque and Load.Force are
                ' reflected.
                Profile.Torque(i).External = -(Profile.ProfileData(i).Torque * Profile.TorqueUnit + Load.Force) * EffectiveRatio
                Profile.Torque(i).LoadInertia = Profile.AngularData(i).Acceleration * (Load.Mass * (EffectiveRatio ^ 2))
                ' The added mass sits at Offset from the axis, so it adds AddMass × Offset² to its
                ' own inertia, and both reflect like the load.
                Profile.Torque(i).MechInertia = Profile.AngularData(i).Acceleration * ((AddInertia + AddMass * Offset ^ 2) * (EffectiveRatio ^ 2))
                Profile.Torque(i).TransInertia = Profile.AngularData(i).Acceleration * Transmission.Inertia
            Next i
        End If

    End Sub

    Public Sub SetField(ByVal Field As Integer, ByVal Value As Double) Implements StructuresModule.IMech.SetField

        Select Case Field
            'OFFSET
            Case 1
                If Value >= 0 Then Offset = Value
                'ADD MASS
            Case 2
                If Value >= 0 Then AddMass = Value
                'ADD INERTIA
            Case 3
                If Value >= 0 Then AddInertia = Value
                'MECH Efficiency
            Case 4
                ' This class also accepts an efficiency of 0, unlike the others, which require it
                ' to be above 0.
                If Value >= 0.0 And Value <= 1.0 Then Efficiency = Value

        End Select

    End Sub

    Public Function GetField(ByVal Field As Integer) As Double Implements StructuresModule.IMech.GetField
        Select Case Field
            'OFFSET
            Case 1
                Return Offset
                'ADD MASS
            Case 2
                Return AddMass
                'ADD INERTIA
            Case 3
                Return AddInertia
                'MECH Efficiency
            Case 4
                Return Efficiency

            Case Else
                Return 0

        End Select
    End Function

End Class

#End Region

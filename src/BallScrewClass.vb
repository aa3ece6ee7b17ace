''' <summary>
''' Converts a linear move profile into motor angle, speed and acceleration through a ball screw,
''' then splits the motor torque into friction, gravity, external and inertia parts for every
''' sample. Values set through SetField feed Valid, which gates CalculateTorque. Results are written
''' straight into Profile.AngularData and Profile.Torque, which must hold as many entries as
''' ProfileData. EffectivePitch / (2π) is the lever that turns forces into torques and, squared,
''' masses into inertias.
''' </summary>
Public Class BallScrewClass
    Implements StructuresModule.IMech

#Region "Variables"
    Private Pitch As Double = 0.0
    Private Mass As Double = 0.0
    Private Inertia As Double = 0.0
    Private Efficiency As Double = 1.0
#End Region

    Public ReadOnly Property ID As Integer
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property Valid As String Implements StructuresModule.IMech.Valid
        Get
            If Pitch > 0.0 Then
                Return ""
            Else
                Return "Ballscrew lead cannot be 0"
            End If
        End Get
    End Property

    Public Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, _
                               ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass) _
        Implements StructuresModule.IMech.CalculateTorque


        ' A non-empty Valid message skips the whole calculation, so Profile keeps whatever values
        ' it held before.
        If Valid.Length = 0 Then

            'Calculate overall parameters
            Dim EffectivePitch As Double = Pitch / Transmission.GearRatio
            ' Friction depends on the normal load of the carried, screw and counter masses, so all
            ' three are added. Example: Pitch 0.01 and GearRatio 2 give EffectivePitch 0.005 and a
            ' lever of about 0.000796, so a friction force of 100 becomes about 0.0796.
            Dim FrictionTorque As Double = (Load.FrictionForce + Load.FrictionCoeff * (Load.Mass + Mass + Counter.Mass) * Grav * Math.Cos(Load.Incline)) * (EffectivePitch / (2 * Math.PI))
            'Calculate torque-speed profile
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                'Motor
                Profile.AngularData(i).Time = Profile.ProfileData(i).Time * Profile.TimeUnit
                Profile.AngularData(i).Position = Profile.ProfileData(i).Position * Profile.LengthUnit * 2 * Math.PI / EffectivePitch
                ' Distance divided by EffectivePitch counts motor revolutions, and the factor 60
                ' makes that a per-minute figure. In the example, a speed of 1 gives 200 × 60 =
                ' 12000. Position and acceleration carry 2π instead and come out in radians.
                Profile.AngularData(i).Velocity = Profile.ProfileData(i).Velocity * Profile.LengthUnit / EffectivePitch * 60 / Profile.TimeUnit
                Profile.AngularData(i).Acceleration = Profile.ProfileData(i).Acceleration * Profile.LengthUnit * 2 * Math.PI / EffectivePitch / (Profile.TimeUnit ^ 2)
                'Torque calculation
                Profile.Torque(i).TransEfficiency = Transmission.Efficiency
                Profile.Torque(i).MechEfficiency = Efficiency
                ' Math.Sign makes friction oppose the motion and drop to 0 at standstill.
                Profile.Torque(i).Friction = (FrictionTorque + Transmission.AddTorque) * Math.Sign(Profile.ProfileData(i).Velocity)
                Profile.Torque(i).Gravity = (Load.Mass + Mass - Counter.Mass) * Grav * Math.Sin(Load.Incline) * (EffectivePitch / (2 * Math.PI))
                ' In Visual Basic CInt(True) is -1, so while the speed is positive the term adds
                ' Counter.Ascending. Example: profile torque 0, Load.Force 50, Ascending 20 and
                ' forward speed give 70 inside the brackets, before the sign flip and the lever.
                Profile.Torque(i).External = -(Profile.ProfileData(i).Torque * Profile.TorqueUnit + Load.Force _
                                               - Counter.Ascending * CInt(Profile.AngularData(i).Velocity > 0.0) _
                                               - Counter.Descending * CInt(Profile.AngularData(i).Velocity < 0.0)) * (EffectivePitch / (2 * Math.PI))
                Profile.Torque(i).LoadInertia = Profile.AngularData(i).Acceleration * Load.Mass * ((EffectivePitch / (2 * Math.PI)) ^ 2)
                ' Screw Inertia sits on the screw side, so it is divided by GearRatio squared. The
                ' screw and counter masses reflect through the squared lever like the load.
                Profile.Torque(i).MechInertia = Profile.AngularData(i).Acceleration * (Inertia / (Transmission.GearRatio ^ 2) + (Counter.Mass + Mass) * ((EffectivePitch / (2 * Math.PI)) ^ 2))
                Profile.Torque(i).TransInertia = Profile.AngularData(i).Acceleration * Transmission.Inertia
            Next i
        End If

    End Sub

    Public Sub SetField(ByVal Field As Integer, ByVal Value As Double) Implements StructuresModule.IMech.SetField

        Select Case Field

            Case 1
                ' Out-of-range values are dropped silently and the old value is kept. Zero is
                ' accepted here even though Valid then rejects it.
                If Value >= 0.0 Then Pitch = Value

            Case 2
                If Value >= 0.0 Then Mass = Value

            Case 3
                If Value >= 0.0 Then Inertia = Value

            Case 4
                If Value > 0.0 And Value <= 1.0 Then Efficiency = Value

        End Select

    End Sub

    Public Function GetField(ByVal Field As Integer) As Double Implements StructuresModule.IMech.GetField
        Select Case Field
            Case 1
                Return Pitch

            Case 2
                Return Mass

            Case 3
                Return Inertia

            Case 4
                Return Efficiency

            Case Else
                ' Unknown slot numbers read as 0 rather than raising an error.
                Return 0

        End Select
    End Function

End Class

''' <summary>
''' Rack and pinion: as the belt, with the pinion pitch circle in place of the pulley.
''' </summary>
Public Class RackClass
    Implements StructuresModule.IMech

#Region "Variables"

    ''' <summary>
    ''' Pinion pitch diameter; Valid requires it to be above 0 before any torque is computed.
    ''' </summary>
    Private Diameter As Double = 0.0
    Private Mass As Double = 0.0
    ''' <summary>
    ''' Pinion inertia, reflected to the motor through the gear ratio squared.
    ''' </summary>
    Private Inertia As Double = 0.0
    ''' <summary>
    ''' Kept in (0, 1] by SetField; it starts at 1.
    ''' </summary>
    Private Efficiency As Double = 1.0

#End Region

    Public ReadOnly Property ID As Integer
        Get
            Return 3
        End Get
    End Property

    Public ReadOnly Property Valid As String Implements StructuresModule.IMech.Valid
        Get
            If Diameter > 0.0 Then
                Return ""
            Else
                Return "Pinion diameter cannot be 0"
            End If
        End Get
    End Property

    Public Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, _
                               ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass) Implements StructuresModule.IMech.CalculateTorque


        ' With a zero diameter the profile arrays are left as they were.
        If Valid.Length = 0 Then

            'Calculate overall parameters
            Dim Circumference As Double = Math.PI * Diameter / Transmission.GearRatio
            ' Fixed friction plus the coefficient times the normal force of load, rack and
            ' counterweight, multiplied by the effective radius Circumference / 2π.
            Dim FrictionTorque As Double = (Load.FrictionForce + Load.FrictionCoeff * (Load.Mass + Mass + Counter.Mass) * Grav * Math.Cos(Load.Incline)) * (Circumference / (2 * Math.PI))
            'Calculate torque-speed profile
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                'Motor
                Profile.AngularData(i).Time = Profile.ProfileData(i).Time * Profile.TimeUnit
                Profile.AngularData(i).Position = Profile.ProfileData(i).Position * Profile.LengthUnit * 2 * Math.PI / Circumference
                ' Travel per time over travel per revolution, times 60, gives revolutions per
                ' minute.
                Profile.AngularData(i).Velocity = Profile.ProfileData(i).Velocity * Profile.LengthUnit / Circumference * 60 / Profile.TimeUnit
                Profile.AngularData(i).Acceleration = Profile.ProfileData(i).Acceleration * Profile.LengthUnit * 2 * Math.PI / Circumference / (Profile.TimeUnit ^ 2)
                'Torque calculation
                Profile.Torque(i).TransEfficiency = Transmission.Efficiency
                Profile.Torque(i).MechEfficiency = Efficiency
                ' The sign of the velocity makes friction oppose motion and drop to 0 at rest.
                Profile.Torque(i).Friction = (FrictionTorque + Transmission.AddTorque) * Math.Sign(Profile.ProfileData(i).Velocity)
                Profile.Torque(i).Gravity = (Load.Mass + Mass - Counter.Mass) * Grav * Math.Sin(Load.Incline) * (Circumference / (2 * Math.PI))
                ' CInt(True) is -1 in Visual Basic, so Counter.Ascending adds to the bracket only
                ' while motor velocity is positive, and Counter.Descending only while it is
                ' negative, before the whole is negated.
                Profile.Torque(i).External = -(Profile.ProfileData(i).Torque * Profile.TorqueUnit + Load.Force _
                                               - Counter.Ascending * CInt(Profile.AngularData(i).Velocity > 0.0) _
                                               - Counter.Descending * CInt(Profile.AngularData(i).Velocity < 0.0)) * (Circumference / (2 * Math.PI))
                Profile.Torque(i).LoadInertia = Profile.AngularData(i).Acceleration * Load.Mass * ((Circumference / (2 * Math.PI)) ^ 2)
                ' Rack and counterweight masses are reflected like load mass through the radius
                ' squared; pinion inertia is divided by the ratio squared.
                Profile.Torque(i).MechInertia = Profile.AngularData(i).Acceleration * (Inertia / (Transmission.GearRatio ^ 2) + (Counter.Mass + Mass) * ((Circumference / (2 * Math.PI)) ^ 2))
                Profile.Torque(i).TransInertia = Profile.AngularData(i).Acceleration * Transmission.Inertia
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Fields 1 to 4 are diameter, mass, inertia and efficiency; an out-of-range value leaves the
    ''' field unchanged.
    ''' </summary>
    Public Sub SetField(ByVal Field As Integer, ByVal Value As Double) Implements StructuresModule.IMech.SetField

        Select Case Field

            Case 1
                If Value >= 0.0 Then Diameter = Value

            Case 2
                If Value >= 0.0 Then Mass = Value

            Case 3
                If Value >= 0.0 Then Inertia = Value

            Case 4
                If Value > 0.0 And Value <= 1.0 Then Efficiency = Value
        End Select

    End Sub

    ''' <summary>
    ''' Any other field number reads 0.
    ''' </summary>
    Public Function GetField(ByVal Field As Integer) As Double Implements StructuresModule.IMech.GetField
        Select Case Field
            Case 1
                Return Diameter

            Case 2
                Return Mass

            Case 3
                Return Inertia

            Case 4
                Return Efficiency

            Case Else
                Return 0

        End Select
    End Function

End Class

''' <summary>
''' Computes motor torque for a crank and connecting rod driving a slider, where the lever between
''' slider force and crank torque changes with the crank angle. CalculateTorque reads the profile
''' position as crank angle, derives rod angle and slider travel, then differentiates slider travel
''' over the scaled times twice to get slider velocity and acceleration. The per-sample working
''' values sit in CrankCalc, so the passes must run in order: geometry, velocity, acceleration, then
''' torque. Slider mass effects are multiplied by the instantaneous lever, while crank and
''' transmission inertia use the angular acceleration from the profile.
''' </summary>
Public Class CrankClass
    Implements StructuresModule.IMech

#Region "Variables"

    Private CrankRadius As Double = 0.0
    Private ConrodLength As Double = 0.0
    Private CrankInertia As Double = 0.0
    Private Efficiency As Double = 1.0
    ''' <summary>
    ''' Per-sample working values, resized on every calculation to match ProfileData.
    ''' </summary>
    Private CrankCalc() As CrankCalcStruct

#End Region

    Public ReadOnly Property ID As Integer
        Get
            Return 7
        End Get
    End Property

    Public ReadOnly Property Valid As String Implements StructuresModule.IMech.Valid
        Get
            ' Checks run in order and report only the first problem. Because SetField refuses
            ' negatives, passing means 0 < CrankRadius < ConrodLength, so Ratio stays below 1.
            If CrankRadius = 0.0 Then
                Return "Crank radius cannot be 0"
            ElseIf ConrodLength = 0.0 Then
                Return "Connecting rod length cannot be 0"
            ElseIf CrankRadius >= ConrodLength Then
                Return "Connecting rod length must be greater than the Crank radius"
            Else
                Return ""
            End If
        End Get
    End Property

    Public Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, _
                               ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass) Implements StructuresModule.IMech.CalculateTorque

        'Declarations
        Dim Ratio As Double
        Dim FrictionForce As Double
        Dim PitchRadius As Double
        Dim FrictionTorque As Double

        ' The finite differences need at least two samples. The first loop takes Alpha from the
        ' profile position and rod angle Beta = Asin(Ratio × sin Alpha), which is always defined
        ' since Ratio < 1. It then gets slider travel PLinear, which is 2 × CrankRadius at Alpha 0
        ' and 0 at Alpha π.
        If Valid.Length = 0 And Profile.ProfileData.Count >= 2 Then

            'Instance CrankCalc array
            ReDim CrankCalc(Profile.ProfileData.Count - 1)
            'Calculate overall parameters
            Ratio = CrankRadius / ConrodLength
            ' The friction force becomes a torque once multiplied by PitchRadius.
            FrictionForce = (Load.FrictionForce + Load.FrictionCoeff * (Load.Mass + Counter.Mass) * Grav * Math.Cos(Load.Incline))

            '----- motor 
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                'Scale time
                Profile.AngularData(i).Time = Profile.ProfileData(i).Time * Profile.TimeUnit
                'Calculate Alpha angle
                CrankCalc(i).Alpha = Profile.ProfileData(i).Position * Profile.LengthUnit
                'Calculate Beta angle

                CrankCalc(i).Beta = Math.Asin(Ratio * Math.Sin(CrankCalc(i).Alpha))
                'Calculate crank linear position
                CrankCalc(i).PLinear = ConrodLength * Math.Cos(CrankCalc(i).Beta) + CrankRadius * Math.Cos(CrankCalc(i).Alpha) + CrankRadius - ConrodLength
            Next i
            'Calculate linear velocity
            For i As Integer = 1 To Profile.ProfileData.Count - 2
                ' Central differences of PLinear over the scaled times give slider velocity.
                ' Example: travel 0, 0.2, 0.6 at times 0, 1, 2 gives VLinear = 0.6 / 2 = 0.3 for
                ' the middle sample. Consecutive times must differ, or the Double division yields
                ' infinity or NaN.
                CrankCalc(i).VLinear = (CrankCalc(i + 1).PLinear - CrankCalc(i - 1).PLinear) / (Profile.AngularData(i + 1).Time - Profile.AngularData(i - 1).Time)
            Next i

            ' The first and last samples lack a neighbour on one side, so they use one-sided
            ' differences.
            CrankCalc(0).VLinear = (CrankCalc(1).PLinear - CrankCalc(0).PLinear) / (Profile.AngularData(1).Time - Profile.AngularData(0).Time)
            CrankCalc(Profile.ProfileData.Count - 1).VLinear = (CrankCalc(Profile.ProfileData.Count - 1).PLinear - CrankCalc(Profile.ProfileData.Count - 2).PLinear) / (Profile.AngularData(Profile.ProfileData.Count - 1).Time - Profile.AngularData(Profile.ProfileData.Count - 2).Time)
            'Calculate linear acceleration
            For i As Integer = 1 To Profile.ProfileData.Count - 2
                ' Acceleration repeats the scheme on VLinear, so it relies on the end velocities
                ' set just above.
                CrankCalc(i).ALinear = (CrankCalc(i + 1).VLinear - CrankCalc(i - 1).VLinear) / (Profile.AngularData(i + 1).Time - Profile.AngularData(i - 1).Time)
            Next i
            CrankCalc(0).ALinear = (CrankCalc(1).VLinear - CrankCalc(0).VLinear) / (Profile.AngularData(1).Time - Profile.AngularData(0).Time)
            CrankCalc(Profile.ProfileData.Count - 1).ALinear = (CrankCalc(Profile.ProfileData.Count - 1).VLinear - CrankCalc(Profile.ProfileData.Count - 2).VLinear) / (Profile.AngularData(Profile.ProfileData.Count - 1).Time - Profile.AngularData(Profile.ProfileData.Count - 2).Time)

            FrictionTorque = 0
            PitchRadius = 0
            'Calculate torque profile
            For i As Integer = 0 To Profile.ProfileData.Count - 1
                ' PitchRadius is the slider travel per radian of crank, CrankRadius × sin(Alpha +
                ' Beta) / cos Beta, reduced by GearRatio. Example: radius 1, rod 4, Alpha π/2 give
                ' Beta about 0.2527 and a lever of exactly 1. At Alpha 0 or π the lever is 0, so
                ' slider forces give no torque there.
                PitchRadius = (CrankRadius * Math.Sin(CrankCalc(i).Alpha + CrankCalc(i).Beta) / Math.Cos(CrankCalc(i).Beta) / Transmission.GearRatio)

                'Calculate Force load
                CrankCalc(i).FLinear = CrankCalc(i).ALinear * (Load.Mass + Counter.Mass)
                'Calculate Torque
                CrankCalc(i).TLinear = -CrankCalc(i).FLinear * PitchRadius

                ' Friction is recomputed for each sample because the lever changes. Its sign
                ' follows the differentiated slider velocity, not the profile speed.
                FrictionTorque = -FrictionForce * PitchRadius * Math.Sign(CrankCalc(i).VLinear)
                Profile.AngularData(i).Position = CrankCalc(i).Alpha * Transmission.GearRatio
                ' The profile speed is read as crank angular speed. It is multiplied by GearRatio
                ' for the motor side and by 60 / (2π) to give revolutions per minute when scaled
                ' time is seconds.
                Profile.AngularData(i).Velocity = Profile.ProfileData(i).Velocity * Profile.LengthUnit / Profile.TimeUnit * Transmission.GearRatio * (60 / (2 * Math.PI))
                Profile.AngularData(i).Acceleration = Profile.ProfileData(i).Acceleration * Profile.LengthUnit / (Profile.TimeUnit ^ 2) * Transmission.GearRatio
                'Torque calculation
                Profile.Torque(i).TransEfficiency = Transmission.Efficiency
                Profile.Torque(i).MechEfficiency = Efficiency
                ' FrictionTorque already carries its sign and lever, so only
                ' Transmission.AddTorque takes the sign of the motor speed.
                Profile.Torque(i).Friction = FrictionTorque + Transmission.AddTorque * Math.Sign(Profile.AngularData(i).Velocity)
                ' Gravity here is negated while External is not, the reverse of the screw, belt
                ' and chain models. PitchRadius also changes sign with crank position.
                Profile.Torque(i).Gravity = -(Load.Mass - Counter.Mass) * Grav * Math.Sin(Load.Incline) * PitchRadius
                Profile.Torque(i).External = (Profile.ProfileData(i).Torque * Profile.TorqueUnit + Load.Force _
                                              - Counter.Ascending * CInt(Profile.AngularData(i).Velocity > 0.0) _
                                              - Counter.Descending * CInt(Profile.AngularData(i).Velocity < 0.0)) * PitchRadius
                ' Load inertia comes from the slider acceleration and the varying lever rather
                ' than from the angular acceleration. Counter mass is included through FLinear.
                Profile.Torque(i).LoadInertia = CrankCalc(i).TLinear
                ' Crank inertia sits on the crank side, so it is divided by GearRatio squared.
                Profile.Torque(i).MechInertia = Profile.AngularData(i).Acceleration * CrankInertia / (Transmission.GearRatio ^ 2)
                Profile.Torque(i).TransInertia = Profile.AngularData(i).Acceleration * Transmission.Inertia
            Next i
        End If

    End Sub

    Public Sub SetField(ByVal Field As Integer, ByVal Value As Double) Implements StructuresModule.IMech.SetField

        Select Case Field

            Case 1
                ' A negative value is ignored. Zero is kept but makes Valid fail.
                If Value >= 0.0 Then CrankRadius = Value

            Case 2
                If Value >= 0.0 Then ConrodLength = Value

            Case 3
                If Value >= 0.0 Then CrankInertia = Value

            Case 4
                If Value > 0.0 And Value <= 1.0 Then Efficiency = Value
        End Select

    End Sub

    Public Function GetField(ByVal Field As Integer) As Double Implements StructuresModule.IMech.GetField
        Select Case Field
            Case 1
                Return CrankRadius

            Case 2
                Return ConrodLength

            Case 3
                Return CrankInertia

            Case 4
                Return Efficiency

            Case Else
                Return 0

        End Select
    End Function

End Class

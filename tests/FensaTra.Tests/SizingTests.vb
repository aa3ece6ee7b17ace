Public Class SizingTests
    ' Load 10 (kg, press force N or kg·m²) with friction 2 (N or N·m) on a profile that speeds up
    ' at 1 to 1 over the first second and runs at 1 for the next.
    Private Shared Function Sized(Mech As Integer, F1 As Double, F2 As Double, F3 As Double, J As Double) As ProjectClass
        Dim P As New ProjectClass
        P.MechNumber = Mech
        P.SetField(1, F1) : P.SetField(2, F2) : P.SetField(3, F3)
        P.Load.Mass = 10 : P.Load.FrictionForce = 2
        P.Profile.ProfileData.Add(New ProfileDataStruct)
        P.Profile.ProfileData.Add(New ProfileDataStruct With {.Time = 1, .Position = 0.5, .Velocity = 1, .Acceleration = 1})
        P.Profile.ProfileData.Add(New ProfileDataStruct With {.Time = 2, .Position = 1.5, .Velocity = 1})
        ReDim P.Profile.AngularData(2)
        P.Profile.Torque = {New TorqueClass, New TorqueClass, New TorqueClass}
        P.CalculateTorque()
        P.JRotation = J
        P.Profile.CalculateVelocity()
        Return P
    End Function

    ' E.g. belt, r = 0.01 m: 100 rad/s², (10 + 2) kg × 1e-4 m² × 100 + rotor 0.01 + friction 0.02 = 0.15 N·m,
    ' then 0.02 N·m; RMS √((0.15² + 0.02²) / 2); 1 m/s / 0.0628 m × 60 = 954.93 rpm; ratio 0.012 / 0.001.
    ' Crank: slider position differenced over the samples, friction 2 N times the pitch radius.
    ' Rotary table: 2 kg added 0.1 m off the axis with 0.01 kg·m² of its own adds 0.03 kg·m².
    <Theory>
    <InlineData(0, 0.01, 0, 0.00001, 0.0001, 0.0624171, 0.0882136, 6000, 0.353303)>
    <InlineData(1, 0.02, 2, 0, 0.0001, 0.107005, 0.15, 954.93, 12)>
    <InlineData(2, 0.04, 2, 0, 0.0001, 0.203501, 0.285, 477.465, 48)>
    <InlineData(3, 0.02, 1, 0.00001, 0.0001, 0.1007, 0.141, 954.93, 11.1)>
    <InlineData(4, 0.02, 0.0005, 0.0005, 0.0001, 0.0930054, 0.13, 954.93, 10)>
    <InlineData(5, 1.2, 2, 0, 1.5, 12.9468, 18.2, 1, 8)>
    <InlineData(6, 0.1, 2, 0.01, 1, 9.3215047, 13.03, 9.5493, 10.03)>
    <InlineData(7, 0.1, 0.3, 0.001, 0.01, 0.206271, 0.24426, 9.5493, 2.51764)>
    Public Sub TorqueSpeedAndInertiaRatioPerMechanism(Mech As Integer, F1 As Double, F2 As Double, F3 As Double, J As Double,
                                                      Rms As Double, Peak As Double, Speed As Double, IRatio As Double)
        Dim P = Sized(Mech, F1, F2, F3, J)
        Assert.Equal(Rms, P.Profile.RMSTorque, Rms * 0.00001)
        Assert.Equal(Peak, P.Profile.MaxTorque, Peak * 0.00001)
        Assert.Equal(Speed, P.Profile.MaxVel, Speed * 0.00001)
        Assert.Equal(IRatio, P.Profile.IRatio(Mech = 7), IRatio * 0.00001)
    End Sub

    <Fact>
    Public Sub MissingFieldGivesTheMechanismMessage()
        Dim P As New ProjectClass
        Assert.Equal("Ballscrew lead cannot be 0", P.MechValid(0))
        Assert.Equal("Pinion diameter cannot be 0", P.MechValid(3))
        Assert.Equal("Force margin cannot be less than 1", P.MechValid(5))
        P.MechNumber = 7
        P.SetField(1, 0.3) : P.SetField(2, 0.1)
        Assert.Equal("Connecting rod length must be greater than the Crank radius", P.MechValid(7))
        Assert.Equal("", P.MechValid(6))
    End Sub
End Class

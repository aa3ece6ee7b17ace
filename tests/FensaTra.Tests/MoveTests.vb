''' <summary>The move types of the profile table, solved and sampled as the table does.</summary>
Public Class MoveTests
    Private Shared Function Samples(move As StructuresModule.Wizard) As List(Of ProfileDataStruct)
        Dim data As New List(Of ProfileDataStruct) From {New ProfileDataStruct}
        move.AddValues(data, 0)
        Return data
    End Function

    <Fact>
    Public Sub AccelerationWithLockedDistanceAndRateTakesThePositiveTimeThatReachesTheDistance()
        ' From 1 at -2 to -1: 1·t - t² = -1 gives t = 1.618 s and an end velocity of -2.236.
        Dim move As New AccelerationClass
        move.Lock(1) = False : move.Lock(3) = False
        move.StartingVelocity = 1
        move.Acceleration = -2
        move.Distance = -1
        Assert.True(move.AllValid)
        Assert.Equal(1.618034, move.Duration, 5)
        Assert.Equal(-2.236068, move.PeakVelocity, 5)
    End Sub

    <Fact>
    Public Sub DwellCarriesTheStartVelocityOverANewDuration()
        Dim move As New DwellClass
        move.StartingVelocity = 0.5
        move.Duration = 4
        Assert.Equal(2, move.Distance, 10)
        Assert.Equal(0.5, move.PeakVelocity, 10)
    End Sub

    ' Rate 10 for a peak of -2 with 0.1 s jerk ramps takes 0.3 s, 30% of the second.
    <Fact>
    Public Sub TriangleRateWithJerkOnANegativeMoveAddsTheRampTime()
        For Each decel In {False, True}
            Dim move As New TriangleClass
            move.Distance = -1
            move.Jerk = 0.1
            move.AccelType = 2
            If decel Then move.Deceleration = 10 Else move.Acceleration = 10
            Assert.True(move.AllValid)
            move.AccelType = 1
            Assert.Equal(If(decel, 70, 30), move.Acceleration, 6)
        Next
    End Sub

    <Fact>
    Public Sub TriangleRefusesANegativeTimeOrAnInstantRamp()
        Dim move As New TriangleClass
        move.Distance = 1
        move.Lock(1) = False : move.Lock(2) = False
        move.Distance = -1
        Assert.False(move.AllValid)
        Assert.Equal(1, move.Duration)
        For Each decel In {False, True}
            move = New TriangleClass
            move.Distance = 1
            If decel Then move.Deceleration = 0 Else move.Acceleration = 0
            Assert.False(move.Valid(3))
        Next
    End Sub

    ' With jerk ramps each sample's acceleration follows its change of velocity, and its jerk the
    ' change of acceleration, in moves of either direction.
    <Fact>
    Public Sub JerkRampsKeepTheSignsOfTheMotion()
        For Each distance In {1, -1}
            For Each move As StructuresModule.Wizard In {New TrapezoidClass, New TriangleClass}
                move.Distance = distance
                move.Jerk = 0.05
                Assert.True(move.AllValid)
                Dim data = Samples(move)
                For i = 1 To data.Count - 1
                    Dim dv = data(i).Velocity - data(i - 1).Velocity, da = data(i).Acceleration - data(i - 1).Acceleration
                    If data(i).Acceleration <> 0 And Math.Abs(dv) > 0.000001 Then Assert.Equal(Math.Sign(dv), Math.Sign(data(i).Acceleration))
                    If data(i).Jerk <> 0 And Math.Abs(da) > 0.000001 Then Assert.Equal(Math.Sign(da), Math.Sign(data(i).Jerk))
                Next
            Next
        Next
    End Sub
End Class

Public Class InertiaTests
    <Fact>
    Public Sub SolidCylinderLessBoreGivesTheDifference()
        ' A solid cylinder 2 kg, D 0.1 m: 2 x 0.01 / 8 = 0.0025; a bore 0.5 kg, D 0.04 m subtracts 0.5 x 0.0016 / 8 = 0.0001.
        Dim parts As New SumInertiaClass
        parts.Items(0).Mass = 2.0
        parts.Items(0).Field3 = 0.1
        Dim bore As New InertiaClass
        bore.Addition = False
        bore.Mass = 0.5
        bore.Field3 = 0.04
        parts.Items.Add(bore)
        Assert.Equal(0.0024, parts.Inertia, 10)
    End Sub
End Class

Public Class ProjectFileTests
    <Fact>
    Public Sub SavedProjectOpensWithRowsLocksAndFilters()
        Dim P As New ProjectClass
        For i = 0 To 3
            P.InertiaVals(i) = New SumInertiaClass
        Next
        P.MechNumber = 1 : P.SetField(1, 0.05)
        P.Load.Mass = 12.5
        P.Filters.MaxIRatio = 30 : P.Filters.Series.Junma = True : P.Filters.Model = "SGM"
        Dim T = P.Profile.TableData
        T.Add(New TableClass(0, 0, Nothing, 0))
        T.Add(New TableClass(2, 100, Nothing, 0))
        T(1).Type = "Accel/Decel"
        T(1).WizardValues.setLock(0) = False
        T(1).WizardValues.setLock(2) = False
        T(1).WizardValues.Duration = 2
        T(1).WizardValues.PeakVelocity = 100
        T.Add(New TableClass(2.5, 100, "Dwell/Traverse", 1.5))
        T(2).Type = "Dwell/Traverse"
        T(2).WizardValues.Duration = 0.5
        T.Add(New TableClass(0, 0, Nothing, 0))
        P.apppath = IO.Path.GetTempFileName()

        Assert.True(XMLModule.WriteXML(P))
        Dim Q As ProjectClass = XMLModule.ReadXML(P.apppath)
        IO.File.Delete(P.apppath)

        Assert.Equal(0.05, Q.GetField(1))
        Assert.Equal(12.5, Q.Load.Mass)
        Assert.Equal(30, Q.Filters.MaxIRatio)
        Assert.True(Q.Filters.Series.Junma)
        Assert.Equal("SGM", Q.Filters.Model)
        Assert.Equal(4, Q.Profile.TableData.Count)
        Dim A = Q.Profile.TableData(1).WizardValues
        Assert.IsType(Of AccelerationClass)(A)
        Assert.False(A(0) Or A(2))
        Assert.True(A.setLock(1))
        Assert.Equal(2.0, A.Duration)
        Assert.Equal(100.0, A.PeakVelocity)
        Assert.Equal(100.0, A.Distance)
        Assert.Equal(0.5, Q.Profile.TableData(2).WizardValues.Duration)
        Assert.Equal(1.5, Q.Profile.TableData(2).Torque)
    End Sub
End Class

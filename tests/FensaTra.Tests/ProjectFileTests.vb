''' <summary>
''' Builds a project in memory with a mechanism field, a load mass, motor filters and a four-row
''' profile. It writes the project with WriteXML to a temporary file and reads it back with ReadXML.
''' It then checks that the values, the row count, the acceleration move's type, locks and derived
''' distance, and the dwell's duration and torque all survive the round trip.
''' </summary>
Public Class ProjectFileTests
    <Fact>
    Public Sub SavedProjectOpensWithRowsLocksAndFilters()
        Dim P As New ProjectClass
        For i = 0 To 3
            P.InertiaVals(i) = New SumInertiaClass
        Next
        ' Field 1 of the mechanism, which is read back through GetField(1).
        P.MechNumber = 1 : P.SetField(1, 0.05)
        P.Load.Mass = 12.5
        P.Filters.MaxIRatio = 30 : P.Filters.Series.Junma = True : P.Filters.Model = "SGM"
        Dim Rows = P.Profile.TableData
        Rows.Add(New TableClass(0, 0, Nothing, 0))
        Rows.Add(New TableClass(2, 100, Nothing, 0))
        Rows(1).Type = "Accel/Decel"
        ' Locks 0 and 2 are cleared here and lock 1 is left set; the reopened move is checked for
        ' exactly that pattern.
        Rows(1).WizardValues.setLock(0) = False
        Rows(1).WizardValues.setLock(2) = False
        Rows(1).WizardValues.Duration = 2
        Rows(1).WizardValues.PeakVelocity = 100
        Rows.Add(New TableClass(2.5, 100, "Dwell/Traverse", 1.5))
        Rows(2).Type = "Dwell/Traverse"
        Rows(2).WizardValues.Duration = 0.5
        Rows.Add(New TableClass(0, 0, Nothing, 0))
        P.apppath = IO.Path.GetTempFileName()

        Assert.True(XMLModule.WriteXML(P))
        Dim Reopened As ProjectClass = XMLModule.ReadXML(P.apppath)
        ' The file is deleted before the assertions, so a failed check does not leave it behind.
        IO.File.Delete(P.apppath)

        Assert.Equal(0.05, Reopened.GetField(1))
        Assert.Equal(12.5, Reopened.Load.Mass)
        Assert.Equal(30, Reopened.Filters.MaxIRatio)
        Assert.True(Reopened.Filters.Series.Junma)
        Assert.Equal("SGM", Reopened.Filters.Model)
        Assert.Equal(4, Reopened.Profile.TableData.Count)
        Dim Accel = Reopened.Profile.TableData(1).WizardValues
        Assert.IsType(Of AccelerationClass)(Accel)
        Assert.False(Accel(0) Or Accel(2))
        Assert.True(Accel.setLock(1))
        Assert.Equal(2.0, Accel.Duration)
        Assert.Equal(100.0, Accel.PeakVelocity)
        ' Distance was never set: 100 matches ½ × 100 × 2, a ramp to the peak velocity over the 2
        ' s duration.
        Assert.Equal(100.0, Accel.Distance)
        Assert.Equal(0.5, Reopened.Profile.TableData(2).WizardValues.Duration)
        Assert.Equal(1.5, Reopened.Profile.TableData(2).Torque)
    End Sub
End Class

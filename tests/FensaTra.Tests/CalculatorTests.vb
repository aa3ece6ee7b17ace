''' <summary>
''' Drives the InertiaCalc and Transmission dialogs through their controls as a user does, then
''' checks the results they compute, the totals they print, and that Cancel leaves the caller's
''' object as it was. Each test shows its form inside Using so it is disposed, fills fields or grid
''' cells one at a time, and reads results back from the form's members once each edit has taken
''' effect.
''' </summary>
Public Class CalculatorTests
    <Fact>
    Public Sub InertiaCalcTotalsCylinderLessBoreAndCancelKeepsParts()
        ' Solid cylinder 2 kg, D 100 mm: 2 x 0.1² / 8 = 0.0025 kg·m²; a bore 0.5 kg, D 40 mm takes off 0.0001.
        Dim parts As New SumInertiaClass
        Using f As New InertiaCalc
            f.InitializeComponents(parts, 1)
            f.Show()
            ' Add is clicked before the bore's fields are set, so the bore goes into a new part
            ' instead of overwriting the cylinder; Subtract makes that part count negative.
            For Each bore As Boolean In {False, True}
                If bore Then f.btnAdd.PerformClick()
                f.ckSubtract.Checked = bore
                f.rbMass.Checked = True
                f.cbMassUnit.SelectedValue = 1.0
                f.cbUnit3.SelectedValue = 0.001
                f.tbMass.Text = If(bore, "0.5", "2")
                f.tbField3.Text = If(bore, "40", "100")
            Next
            ' 0.0025 - 0.0001 = 0.0024, compared to 10 decimal places; the label shows 24, a
            ' factor of 10000 over the stored value.
            Assert.Equal(0.0024, f.Inertia, 10)
            Assert.Equal("24", f.lblTotalVal.Text)
            f.btnCancel.PerformClick()
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
        ' After Cancel the caller's SumInertiaClass still has a single item and zero inertia, so
        ' neither part entered reached it.
        Assert.Single(parts.Items)
        Assert.Equal(0.0, parts.Inertia)
    End Sub

    <Fact>
    Public Sub TransmissionTotalsBeltAndGearboxInCallerUnitsAndCancelKeepsProject()
        ' Belt 2:1 with 100 kg·cm², then a 5:1 gearbox with 4000 kg·cm² and 100 N·cm: ratio 10,
        ' inertia 0.4 / 2² + 0.01 = 0.11 kg·m² (1100 kg·cm²), torque 1 / 2 = 0.5 N·m (50 N·cm).
        Dim project As New ProjectClass
        Using f As New Transmission
            ' Each unit name comes with its factor to SI, so cells are read as kg*cm² times 0.0001
            ' and N*cm times 0.01, and totals are printed divided by these factors: 0.11 / 0.0001
            ' = 1100 and 0.5 / 0.01 = 50.
            f.InitializeComponents(project, "kg*cm²", 0.0001, "N*cm", 0.01)
            f.Show()
            Dim rows As DataGridViewRowCollection = f.dgvComponents.Rows
            rows(0).Cells(f.colMotorSide.Index).Value = 2.0
            rows(0).Cells(f.colInertia.Index).Value = 100.0
            ' The second row's type is picked in its cell as a user does; later edits still count.
            Dim g = f.dgvComponents
            g.Focus()
            g.CurrentCell = rows(1).Cells(f.colType.Index)
            g.BeginEdit(True)
            CType(g.EditingControl, ComboBox).SelectedItem = "Gearbox"
            ' ProcessDialogKey is protected, so it is reached by reflection; Tab commits the
            ' combo's choice to the cell as the key press would.
            g.GetType().GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {Keys.Tab})
            ' DoEvents lets the queued commit run before the type is read back from Results as
            ' index 1.
            Application.DoEvents()
            Assert.Equal(1, f.Results.Component(1).TypeVal)
            rows(1).Cells(f.colMotorSide.Index).Value = 5.0
            rows(1).Cells(f.colInertia.Index).Value = 4000.0
            rows(1).Cells(f.colTorque.Index).Value = 100.0
            Assert.Equal(10.0, f.Results.GearRatio, 10)
            Assert.Equal(0.11, f.Results.Inertia, 10)
            Assert.Equal(0.5, f.Results.AddTorque, 10)
            Assert.Contains("Inertia: 1100 kg*cm²     Added torque: 50 N*cm", f.lblTotals.Text)
            f.btnCancel.PerformClick()
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
        ' The project's components keep their defaults after Cancel; the grid's edits only reached
        ' f.Results.
        Assert.Equal(1.0, project.Transmission.Component(0).GearVal)
        Assert.Equal(0.0, project.Transmission.Component(1).InertiaVal)
    End Sub
End Class

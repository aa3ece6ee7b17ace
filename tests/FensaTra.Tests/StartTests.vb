''' <summary>
''' Checks number parsing, the round trip of a setting through the saved settings store, the default
''' units chosen by the Units dialog and the coefficients shown by the Friction dialog. The settings
''' and units tests use the real My.Settings store, so they change saved values that later runs will
''' see. The units test fills the unit table from its database and passes it to SetUnitStrings
''' before it opens the dialog.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TestValueGivesTheNumberOrNaN()
        ' The number is formatted with the current culture before it is parsed.
        Assert.Equal(12.5, FunctionsModule.TestValue((12.5).ToString()))
        Assert.True(Double.IsNaN(FunctionsModule.TestValue("abc")))
    End Sub

    <Fact>
    Public Sub SettingIsWrittenAndReadBack()
        ' The window position starts unknown, so SetFormSize leaves the location alone.
        Dim settings = Global.FensaTra.My.Settings
        ' After Reset, X reads as NaN.
        settings.Reset()
        Assert.True(Double.IsNaN(settings.X))
        settings.Company = "Acme"
        settings.Save()
        ' Reload reads the saved store again, so the assertion checks the persisted value and not
        ' just the copy in memory.
        settings.Reload()
        Assert.Equal("Acme", settings.Company)
    End Sub

    <Fact>
    Public Sub UnitsButtonsAndOKGiveTheDefaultUnits()
        ' ServoSize keeps the SI and US unit names once its tables fill.
        Dim data As New ServoSizeDBDataSet
        Dim adapter As New ServoSizeDBDataSetTableAdapters.unitTableAdapter
        adapter.Fill(data.unit)
        FunctionsModule.SetUnitStrings(data)
        For Each unitSystem As String In {"si", "us"}
            Using form As New Units
                form.Show()
                If unitSystem = "si" Then form.btnSI.PerformClick() Else form.btnUS.PerformClick()
                form.btnOK.PerformClick()
                For Each combo As ComboBox In {form.cbLength, form.cbAngle, form.cbForce, form.cbTorque, form.cbMass, form.cbInertia, form.cbTime, form.cbDensity}
                    ' The combo's BindingSource filter string is the key into DefaultUnits; the
                    ' item at the index it gives must be flagged for the chosen unit system.
                    Dim row As DataRowView = combo.Items(form.DefaultUnits(CType(combo.DataSource, BindingSource).Filter))
                    Assert.True(row(unitSystem))
                Next
                Assert.Equal(form.DefaultUnits("item_id = 2"), Global.FensaTra.My.Settings.LengthUnit)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub FrictionGivesThePairOrMechanismCoefficient()
        Using form As New Friction
            form.Show()
            ' Material values 0 and 1 give 0.12 with lubrication and 0.61 without.
            form.cbMatA.SelectedValue = 0
            form.cbMatB.SelectedValue = 1
            form.ckLubrication.Checked = True
            Assert.Equal(0.12, CDbl(form.lblCoFVal.Text))
            form.ckLubrication.Checked = False
            Assert.Equal(0.61, CDbl(form.lblCoFVal.Text))
            ' A pair with no lubricated value clears and disables the box.
            form.ckLubrication.Checked = True
            form.cbMatA.SelectedValue = 4
            ' Or makes the assertion require that the box is both unchecked and disabled.
            Assert.False(form.ckLubrication.Checked Or form.ckLubrication.Enabled)
            Assert.Equal(0.35, CDbl(form.lblCoFVal.Text))
            form.MechanismRadioButton.Checked = True
            ' In mechanism mode, the third mechanism gives 0.15.
            form.cbMech.SelectedIndex = 2
            Assert.Equal(0.15, CDbl(form.lblCoFVal.Text))
        End Using
    End Sub
End Class

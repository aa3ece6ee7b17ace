''' <summary>
''' Loads every table of the typed ServoSizeDBDataSet through its XML table adapter and checks that
''' rows can be found by their keys. It also reads a derived table with computed columns and checks
''' what a fill does when the data file is absent. The expected values are those of the data file
''' placed beside the test assembly. The missing-file case runs in a separate AppDomain whose base
''' directory is a copy of the test directory without ServoSizeDB.xml, so the test's own domain
''' keeps its data.
''' </summary>
Public Class DatabaseTests
    <Fact>
    Public Sub FilledTablesAreFoundByTheirKeys()
        Dim ds As New ServoSizeDBDataSet
        Dim adapters As New Dictionary(Of Data.DataTable, ServoSizeDBDataSetTableAdapters.XmlTableAdapter) From {
            {ds.motorspec, New ServoSizeDBDataSetTableAdapters.motorspecTableAdapter}, {ds.motor, New ServoSizeDBDataSetTableAdapters.motorTableAdapter},
            {ds.power, New ServoSizeDBDataSetTableAdapters.powerTableAdapter}, {ds.modelspec, New ServoSizeDBDataSetTableAdapters.modelspecTableAdapter},
            {ds.model_voltage, New ServoSizeDBDataSetTableAdapters.model_voltageTableAdapter}, {ds.model_bus, New ServoSizeDBDataSetTableAdapters.model_busTableAdapter},
            {ds.motor_voltage, New ServoSizeDBDataSetTableAdapters.motor_voltageTableAdapter}, {ds.ipcode, New ServoSizeDBDataSetTableAdapters.ipcodeTableAdapter},
            {ds.friction_values, New ServoSizeDBDataSetTableAdapters.friction_valuesTableAdapter}, {ds.ThermalFunction, New ServoSizeDBDataSetTableAdapters.ThermalFunctionTableAdapter},
            {ds.CurrentFunction, New ServoSizeDBDataSetTableAdapters.CurrentFunctionTableAdapter}, {ds.WindingRise, New ServoSizeDBDataSetTableAdapters.WindingRiseTableAdapter},
            {ds.unit, New ServoSizeDBDataSetTableAdapters.unitTableAdapter}}
        For Each pair In adapters
            ' Fill returns the number of rows loaded; the table name is the failure message, so an
            ' empty table can be identified.
            Assert.True(pair.Value.Fill(pair.Key) > 0, pair.Key.TableName)
        Next
        ' A second fill replaces the rows instead of adding to them.
        Assert.Equal(ds.unit.Rows.Count, New ServoSizeDBDataSetTableAdapters.unitTableAdapter().Fill(ds.unit))

        Dim linear As ServoSizeDBDataSet.motorspecRow = ds.motorspec.FindBymotorsp_id(601)
        Assert.Equal(1, ds.motor.FindBymotor_id(linear.motor_id).category_id)
        Assert.Equal(360.0, linear.max_force)
        Assert.False(String.IsNullOrEmpty(ds.power.FindBypower_id(linear.power_id).power_string))
        ' RefreshMotorDetails reads these two tables by position.
        Assert.Equal("200 VAC", ds.motor_voltage(linear.voltage_id - 1).voltage_string)
        ' ipcode is indexed by ipcode_id unchanged, unlike motor_voltage above, which is indexed
        ' by id - 1.
        Assert.Equal("IP65", ds.ipcode(ds.motorspec.FindBymotorsp_id(101).ipcode_id).ipcode_name)
        Dim drive As ServoSizeDBDataSet.modelspecRow = ds.modelspec.FindByservosp_id(1001)
        Assert.Equal(0.0, drive.resistor)
        Assert.Equal(200.0, ds.model_voltage.FindByvoltage_id(drive.voltage_id).voltage)
        Assert.Equal(380.0, ds.model_bus.FindByservosp_id(1002).value_B)
        Assert.Equal(0.0, ds.friction_values.FindByMatAMatB(4, 0).Lub)
        ' The ThermalFunction key pairs a motor id with a Single speed, hence 1.5F.
        Assert.NotNull(ds.ThermalFunction.FindBymotorsp_idspeed(602, 1.5F))
        Assert.NotNull(ds.CurrentFunction.FindBymotorsp_id(602))
        Assert.Equal(46.0, ds.WindingRise.FindBymotorsp_idmaterial_id(602, 2).coef1)
        ' Select with a filter expression returns the rows of both item ids together, eight in
        ' all.
        Assert.Equal(8, ds.unit.Select("item_id = 10 OR item_id = 12").Length)
    End Sub

    <Fact>
    Public Sub ProfileReadsTheGearmotorFactors()
        ' A new ProfileClass already holds filled data, so add_factors is searched here without
        ' any Fill.
        Dim factors = CType(New ProfileClass().ServoSizeDBData.add_factors.Select("motorsp_id = 10001"), ServoSizeDBDataSet.add_factorsRow())
        Assert.Equal(0.9, factors(0).efficiency)
    End Sub

    <Fact>
    Public Sub DisplayTableGivesTheFactors()
        Dim ds As New ServoSizeDBDataSet
        Dim row As ServoSizeDBDataSet.DisplayTableRow = ds.DisplayTable.NewDisplayTableRow
        row.motorsp_id = 1
        ' A new row's motorcost reads 0 before it is set.
        Assert.Equal(0.0, row.motorcost)
        row.trmsrat = 2 : row.trmsreq = 1
        row.tmaxrat = 6 : row.tmaxreq = 2
        row.vrmsrat = 3000 : row.vrmsreq = 1500
        row.vmaxrat = 6000 : row.vmaxreq = 1500
        row.iratiorat = 10 : row.iratioreq = 5
        row.motorcost = 300 : row.mincost = 200
        ds.DisplayTable.AddDisplayTableRow(row)
        ' Torque: rated over required; speeds and inertia ratio: required over rated; cost over the cheapest.
        Assert.Equal(New Object() {2.0, 3.0, 0.5, 0.25, 0.5, 1.5},
                     {row("trmsfos"), row("tmaxfos"), row("vrmsfos"), row("vmaxfos"), row("iratiofos"), row("costfactor")})
        ' The row's values give 2/1, 6/2, 1500/3000, 1500/6000, 5/10 and 300/200; the filter tests
        ' only vmaxfos, 0.25, so the single row passes it.
        Assert.Equal(1, ds.DisplayTable.Select("vmaxfos <= 1").Length)
    End Sub

    <Fact>
    Public Sub FillThrowsWithoutTheDataFile()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        For Each f In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If IO.Path.GetFileName(f) <> "ServoSizeDB.xml" Then IO.File.Copy(f, IO.Path.Combine(dir, IO.Path.GetFileName(f)))
        Next
        ' ApplicationBase points the new domain at the copy, so code loaded there looks for the
        ' data file in a folder that lacks it.
        Dim domain As AppDomain = AppDomain.CreateDomain("nodata", Nothing, New AppDomainSetup With {.ApplicationBase = dir})
        Try
            ' ThrowsAny also accepts IOException subclasses such as FileNotFoundException, and the
            ' message must name the file; FillUnits is Shared, so no test instance has to cross
            ' into the other domain.
            Assert.Contains("ServoSizeDB.xml", Assert.ThrowsAny(Of IO.IOException)(Sub() domain.DoCallBack(AddressOf FillUnits)).Message)
        Finally
            ' The domain is unloaded first so that the copied assemblies it loaded are released
            ' before the folder is deleted.
            AppDomain.Unload(domain)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    Private Shared Sub FillUnits()
        Dim ds As New ServoSizeDBDataSet
        Call New ServoSizeDBDataSetTableAdapters.unitTableAdapter().Fill(ds.unit)
    End Sub
End Class

Partial Public Class ServoSizeDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAttraction = CType(MyBase.Tables("Attraction"),AttractionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttraction) Is Nothing) Then
                Me.tableAttraction.InitVars
            End If
        End If
        Me.tableCurrentFunction = CType(MyBase.Tables("CurrentFunction"),CurrentFunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentFunction) Is Nothing) Then
                Me.tableCurrentFunction.InitVars
            End If
        End If
        Me.tablefriction_materials = CType(MyBase.Tables("friction_materials"),friction_materialsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefriction_materials) Is Nothing) Then
                Me.tablefriction_materials.InitVars
            End If
        End If
        Me.tablefriction_values = CType(MyBase.Tables("friction_values"),friction_valuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefriction_values) Is Nothing) Then
                Me.tablefriction_values.InitVars
            End If
        End If
        Me.tableipcode = CType(MyBase.Tables("ipcode"),ipcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableipcode) Is Nothing) Then
                Me.tableipcode.InitVars
            End If
        End If
        Me.tablematerial = CType(MyBase.Tables("material"),materialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablematerial) Is Nothing) Then
                Me.tablematerial.InitVars
            End If
        End If
        Me.tablemodel = CType(MyBase.Tables("model"),modelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel) Is Nothing) Then
                Me.tablemodel.InitVars
            End If
        End If
        Me.tablemodel_appinfo = CType(MyBase.Tables("model_appinfo"),model_appinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_appinfo) Is Nothing) Then
                Me.tablemodel_appinfo.InitVars
            End If
        End If
        Me.tablemodel_if = CType(MyBase.Tables("model_if"),model_ifDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_if) Is Nothing) Then
                Me.tablemodel_if.InitVars
            End If
        End If
        Me.tablemodel_ifinfo = CType(MyBase.Tables("model_ifinfo"),model_ifinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_ifinfo) Is Nothing) Then
                Me.tablemodel_ifinfo.InitVars
            End If
        End If
        Me.tablemodel_inout = CType(MyBase.Tables("model_inout"),model_inoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_inout) Is Nothing) Then
                Me.tablemodel_inout.InitVars
            End If
        End If
        Me.tablemodel_option = CType(MyBase.Tables("model_option"),model_optionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_option) Is Nothing) Then
                Me.tablemodel_option.InitVars
            End If
        End If
        Me.tablemodel_optioninfo = CType(MyBase.Tables("model_optioninfo"),model_optioninfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_optioninfo) Is Nothing) Then
                Me.tablemodel_optioninfo.InitVars
            End If
        End If
        Me.tablemodel_resistor = CType(MyBase.Tables("model_resistor"),model_resistorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_resistor) Is Nothing) Then
                Me.tablemodel_resistor.InitVars
            End If
        End If
        Me.tablemodel_standard = CType(MyBase.Tables("model_standard"),model_standardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_standard) Is Nothing) Then
                Me.tablemodel_standard.InitVars
            End If
        End If
        Me.tablemodel_voltage = CType(MyBase.Tables("model_voltage"),model_voltageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_voltage) Is Nothing) Then
                Me.tablemodel_voltage.InitVars
            End If
        End If
        Me.tableModelMotor = CType(MyBase.Tables("ModelMotor"),ModelMotorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelMotor) Is Nothing) Then
                Me.tableModelMotor.InitVars
            End If
        End If
        Me.tableModelMotorUse = CType(MyBase.Tables("ModelMotorUse"),ModelMotorUseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelMotorUse) Is Nothing) Then
                Me.tableModelMotorUse.InitVars
            End If
        End If
        Me.tableModelMotorUseinfo = CType(MyBase.Tables("ModelMotorUseinfo"),ModelMotorUseinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelMotorUseinfo) Is Nothing) Then
                Me.tableModelMotorUseinfo.InitVars
            End If
        End If
        Me.tablemodelspec = CType(MyBase.Tables("modelspec"),modelspecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelspec) Is Nothing) Then
                Me.tablemodelspec.InitVars
            End If
        End If
        Me.tablemotor = CType(MyBase.Tables("motor"),motorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor) Is Nothing) Then
                Me.tablemotor.InitVars
            End If
        End If
        Me.tablemotor_encoder = CType(MyBase.Tables("motor_encoder"),motor_encoderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_encoder) Is Nothing) Then
                Me.tablemotor_encoder.InitVars
            End If
        End If
        Me.tablemotor_encoderinfo = CType(MyBase.Tables("motor_encoderinfo"),motor_encoderinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_encoderinfo) Is Nothing) Then
                Me.tablemotor_encoderinfo.InitVars
            End If
        End If
        Me.tablemotor_irr_options = CType(MyBase.Tables("motor_irr_options"),motor_irr_optionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_irr_options) Is Nothing) Then
                Me.tablemotor_irr_options.InitVars
            End If
        End If
        Me.tablemotor_linear = CType(MyBase.Tables("motor_linear"),motor_linearDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_linear) Is Nothing) Then
                Me.tablemotor_linear.InitVars
            End If
        End If
        Me.tablemotor_option = CType(MyBase.Tables("motor_option"),motor_optionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_option) Is Nothing) Then
                Me.tablemotor_option.InitVars
            End If
        End If
        Me.tablemotor_optioninfo = CType(MyBase.Tables("motor_optioninfo"),motor_optioninfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_optioninfo) Is Nothing) Then
                Me.tablemotor_optioninfo.InitVars
            End If
        End If
        Me.tablemotor_scale = CType(MyBase.Tables("motor_scale"),motor_scaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_scale) Is Nothing) Then
                Me.tablemotor_scale.InitVars
            End If
        End If
        Me.tablemotor_shaft = CType(MyBase.Tables("motor_shaft"),motor_shaftDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_shaft) Is Nothing) Then
                Me.tablemotor_shaft.InitVars
            End If
        End If
        Me.tablemotor_shaftinfo = CType(MyBase.Tables("motor_shaftinfo"),motor_shaftinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_shaftinfo) Is Nothing) Then
                Me.tablemotor_shaftinfo.InitVars
            End If
        End If
        Me.tablemotor_standard = CType(MyBase.Tables("motor_standard"),motor_standardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_standard) Is Nothing) Then
                Me.tablemotor_standard.InitVars
            End If
        End If
        Me.tablemotor_voltage = CType(MyBase.Tables("motor_voltage"),motor_voltageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_voltage) Is Nothing) Then
                Me.tablemotor_voltage.InitVars
            End If
        End If
        Me.tablemotorspec = CType(MyBase.Tables("motorspec"),motorspecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotorspec) Is Nothing) Then
                Me.tablemotorspec.InitVars
            End If
        End If
        Me.tablemotorspec_moment = CType(MyBase.Tables("motorspec_moment"),motorspec_momentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotorspec_moment) Is Nothing) Then
                Me.tablemotorspec_moment.InitVars
            End If
        End If
        Me.tablepower = CType(MyBase.Tables("power"),powerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepower) Is Nothing) Then
                Me.tablepower.InitVars
            End If
        End If
        Me.tableresistor_stock = CType(MyBase.Tables("resistor_stock"),resistor_stockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresistor_stock) Is Nothing) Then
                Me.tableresistor_stock.InitVars
            End If
        End If
        Me.tableseries = CType(MyBase.Tables("series"),seriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseries) Is Nothing) Then
                Me.tableseries.InitVars
            End If
        End If
        Me.tablespecstring = CType(MyBase.Tables("specstring"),specstringDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespecstring) Is Nothing) Then
                Me.tablespecstring.InitVars
            End If
        End If
        Me.tablestandard = CType(MyBase.Tables("standard"),standardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestandard) Is Nothing) Then
                Me.tablestandard.InitVars
            End If
        End If
        Me.tableThermalFunction = CType(MyBase.Tables("ThermalFunction"),ThermalFunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableThermalFunction) Is Nothing) Then
                Me.tableThermalFunction.InitVars
            End If
        End If
        Me.tabletorque_data = CType(MyBase.Tables("torque_data"),torque_dataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletorque_data) Is Nothing) Then
                Me.tabletorque_data.InitVars
            End If
        End If
        Me.tableunit = CType(MyBase.Tables("unit"),unitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunit) Is Nothing) Then
                Me.tableunit.InitVars
            End If
        End If
        Me.tableunit_prefix = CType(MyBase.Tables("unit_prefix"),unit_prefixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunit_prefix) Is Nothing) Then
                Me.tableunit_prefix.InitVars
            End If
        End If
        Me.tableunitinfo = CType(MyBase.Tables("unitinfo"),unitinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunitinfo) Is Nothing) Then
                Me.tableunitinfo.InitVars
            End If
        End If
        Me.tableversion = CType(MyBase.Tables("version"),versionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableversion) Is Nothing) Then
                Me.tableversion.InitVars
            End If
        End If
        Me.tableWindingRise = CType(MyBase.Tables("WindingRise"),WindingRiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWindingRise) Is Nothing) Then
                Me.tableWindingRise.InitVars
            End If
        End If
        Me.tablemotor_stock = CType(MyBase.Tables("motor_stock"),motor_stockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemotor_stock) Is Nothing) Then
                Me.tablemotor_stock.InitVars
            End If
        End If
        Me.tablefriction_mechanisms = CType(MyBase.Tables("friction_mechanisms"),friction_mechanismsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefriction_mechanisms) Is Nothing) Then
                Me.tablefriction_mechanisms.InitVars
            End If
        End If
        Me.tablemodel_bus = CType(MyBase.Tables("model_bus"),model_busDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodel_bus) Is Nothing) Then
                Me.tablemodel_bus.InitVars
            End If
        End If
        Me.tableadd_factors = CType(MyBase.Tables("add_factors"),add_factorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadd_factors) Is Nothing) Then
                Me.tableadd_factors.InitVars
            End If
        End If
        Me.tableDisplayTable = CType(MyBase.Tables("DisplayTable"),DisplayTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDisplayTable) Is Nothing) Then
                Me.tableDisplayTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ServoSizeDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ServoSizeDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAttraction = New AttractionDataTable()
        MyBase.Tables.Add(Me.tableAttraction)
        Me.tableCurrentFunction = New CurrentFunctionDataTable()
        MyBase.Tables.Add(Me.tableCurrentFunction)
        Me.tablefriction_materials = New friction_materialsDataTable()
        MyBase.Tables.Add(Me.tablefriction_materials)
        Me.tablefriction_values = New friction_valuesDataTable()
        MyBase.Tables.Add(Me.tablefriction_values)
        Me.tableipcode = New ipcodeDataTable()
        MyBase.Tables.Add(Me.tableipcode)
        Me.tablematerial = New materialDataTable()
        MyBase.Tables.Add(Me.tablematerial)
        Me.tablemodel = New modelDataTable()
        MyBase.Tables.Add(Me.tablemodel)
        Me.tablemodel_appinfo = New model_appinfoDataTable()
        MyBase.Tables.Add(Me.tablemodel_appinfo)
        Me.tablemodel_if = New model_ifDataTable()
        MyBase.Tables.Add(Me.tablemodel_if)
        Me.tablemodel_ifinfo = New model_ifinfoDataTable()
        MyBase.Tables.Add(Me.tablemodel_ifinfo)
        Me.tablemodel_inout = New model_inoutDataTable()
        MyBase.Tables.Add(Me.tablemodel_inout)
        Me.tablemodel_option = New model_optionDataTable()
        MyBase.Tables.Add(Me.tablemodel_option)
        Me.tablemodel_optioninfo = New model_optioninfoDataTable()
        MyBase.Tables.Add(Me.tablemodel_optioninfo)
        Me.tablemodel_resistor = New model_resistorDataTable()
        MyBase.Tables.Add(Me.tablemodel_resistor)
        Me.tablemodel_standard = New model_standardDataTable()
        MyBase.Tables.Add(Me.tablemodel_standard)
        Me.tablemodel_voltage = New model_voltageDataTable()
        MyBase.Tables.Add(Me.tablemodel_voltage)
        Me.tableModelMotor = New ModelMotorDataTable()
        MyBase.Tables.Add(Me.tableModelMotor)
        Me.tableModelMotorUse = New ModelMotorUseDataTable()
        MyBase.Tables.Add(Me.tableModelMotorUse)
        Me.tableModelMotorUseinfo = New ModelMotorUseinfoDataTable()
        MyBase.Tables.Add(Me.tableModelMotorUseinfo)
        Me.tablemodelspec = New modelspecDataTable()
        MyBase.Tables.Add(Me.tablemodelspec)
        Me.tablemotor = New motorDataTable()
        MyBase.Tables.Add(Me.tablemotor)
        Me.tablemotor_encoder = New motor_encoderDataTable()
        MyBase.Tables.Add(Me.tablemotor_encoder)
        Me.tablemotor_encoderinfo = New motor_encoderinfoDataTable()
        MyBase.Tables.Add(Me.tablemotor_encoderinfo)
        Me.tablemotor_irr_options = New motor_irr_optionsDataTable()
        MyBase.Tables.Add(Me.tablemotor_irr_options)
        Me.tablemotor_linear = New motor_linearDataTable()
        MyBase.Tables.Add(Me.tablemotor_linear)
        Me.tablemotor_option = New motor_optionDataTable()
        MyBase.Tables.Add(Me.tablemotor_option)
        Me.tablemotor_optioninfo = New motor_optioninfoDataTable()
        MyBase.Tables.Add(Me.tablemotor_optioninfo)
        Me.tablemotor_scale = New motor_scaleDataTable()
        MyBase.Tables.Add(Me.tablemotor_scale)
        Me.tablemotor_shaft = New motor_shaftDataTable()
        MyBase.Tables.Add(Me.tablemotor_shaft)
        Me.tablemotor_shaftinfo = New motor_shaftinfoDataTable()
        MyBase.Tables.Add(Me.tablemotor_shaftinfo)
        Me.tablemotor_standard = New motor_standardDataTable()
        MyBase.Tables.Add(Me.tablemotor_standard)
        Me.tablemotor_voltage = New motor_voltageDataTable()
        MyBase.Tables.Add(Me.tablemotor_voltage)
        Me.tablemotorspec = New motorspecDataTable()
        MyBase.Tables.Add(Me.tablemotorspec)
        Me.tablemotorspec_moment = New motorspec_momentDataTable()
        MyBase.Tables.Add(Me.tablemotorspec_moment)
        Me.tablepower = New powerDataTable()
        MyBase.Tables.Add(Me.tablepower)
        Me.tableresistor_stock = New resistor_stockDataTable()
        MyBase.Tables.Add(Me.tableresistor_stock)
        Me.tableseries = New seriesDataTable()
        MyBase.Tables.Add(Me.tableseries)
        Me.tablespecstring = New specstringDataTable()
        MyBase.Tables.Add(Me.tablespecstring)
        Me.tablestandard = New standardDataTable()
        MyBase.Tables.Add(Me.tablestandard)
        Me.tableThermalFunction = New ThermalFunctionDataTable()
        MyBase.Tables.Add(Me.tableThermalFunction)
        Me.tabletorque_data = New torque_dataDataTable()
        MyBase.Tables.Add(Me.tabletorque_data)
        Me.tableunit = New unitDataTable()
        MyBase.Tables.Add(Me.tableunit)
        Me.tableunit_prefix = New unit_prefixDataTable()
        MyBase.Tables.Add(Me.tableunit_prefix)
        Me.tableunitinfo = New unitinfoDataTable()
        MyBase.Tables.Add(Me.tableunitinfo)
        Me.tableversion = New versionDataTable()
        MyBase.Tables.Add(Me.tableversion)
        Me.tableWindingRise = New WindingRiseDataTable()
        MyBase.Tables.Add(Me.tableWindingRise)
        Me.tablemotor_stock = New motor_stockDataTable()
        MyBase.Tables.Add(Me.tablemotor_stock)
        Me.tablefriction_mechanisms = New friction_mechanismsDataTable()
        MyBase.Tables.Add(Me.tablefriction_mechanisms)
        Me.tablemodel_bus = New model_busDataTable()
        MyBase.Tables.Add(Me.tablemodel_bus)
        Me.tableadd_factors = New add_factorsDataTable()
        MyBase.Tables.Add(Me.tableadd_factors)
        Me.tableDisplayTable = New DisplayTableDataTable(false)
        MyBase.Tables.Add(Me.tableDisplayTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAttraction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCurrentFunction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializefriction_materials() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializefriction_values() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeipcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializematerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_appinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_if() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_ifinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_inout() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_option() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_optioninfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_resistor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_standard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodel_voltage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeModelMotor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeModelMotorUse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeModelMotorUseinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemodelspec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_encoder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_encoderinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_irr_options() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_linear() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_option() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_optioninfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_scale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_shaft() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_shaftinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_standard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotor_voltage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotorspec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializemotorspec_moment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializepower() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeresistor_stock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeseries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializespecstring() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializestandard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeThermalFunction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetorque_data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeunit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeunit_prefix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeunitinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeversion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeWindingRise() As Boolean
        Return false
    End Function
    
End Class

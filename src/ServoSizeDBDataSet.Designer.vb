'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ServoSizeDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ServoSizeDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAttraction As AttractionDataTable
    
    Private tableCurrentFunction As CurrentFunctionDataTable
    
    Private tablefriction_materials As friction_materialsDataTable
    
    Private tablefriction_values As friction_valuesDataTable
    
    Private tableipcode As ipcodeDataTable
    
    Private tablematerial As materialDataTable
    
    Private tablemodel As modelDataTable
    
    Private tablemodel_appinfo As model_appinfoDataTable
    
    Private tablemodel_if As model_ifDataTable
    
    Private tablemodel_ifinfo As model_ifinfoDataTable
    
    Private tablemodel_inout As model_inoutDataTable
    
    Private tablemodel_option As model_optionDataTable
    
    Private tablemodel_optioninfo As model_optioninfoDataTable
    
    Private tablemodel_resistor As model_resistorDataTable
    
    Private tablemodel_standard As model_standardDataTable
    
    Private tablemodel_voltage As model_voltageDataTable
    
    Private tableModelMotor As ModelMotorDataTable
    
    Private tableModelMotorUse As ModelMotorUseDataTable
    
    Private tableModelMotorUseinfo As ModelMotorUseinfoDataTable
    
    Private tablemodelspec As modelspecDataTable
    
    Private tablemotor As motorDataTable
    
    Private tablemotor_encoder As motor_encoderDataTable
    
    Private tablemotor_encoderinfo As motor_encoderinfoDataTable
    
    Private tablemotor_irr_options As motor_irr_optionsDataTable
    
    Private tablemotor_linear As motor_linearDataTable
    
    Private tablemotor_option As motor_optionDataTable
    
    Private tablemotor_optioninfo As motor_optioninfoDataTable
    
    Private tablemotor_scale As motor_scaleDataTable
    
    Private tablemotor_shaft As motor_shaftDataTable
    
    Private tablemotor_shaftinfo As motor_shaftinfoDataTable
    
    Private tablemotor_standard As motor_standardDataTable
    
    Private tablemotor_voltage As motor_voltageDataTable
    
    Private tablemotorspec As motorspecDataTable
    
    Private tablemotorspec_moment As motorspec_momentDataTable
    
    Private tablepower As powerDataTable
    
    Private tableresistor_stock As resistor_stockDataTable
    
    Private tableseries As seriesDataTable
    
    Private tablespecstring As specstringDataTable
    
    Private tablestandard As standardDataTable
    
    Private tableThermalFunction As ThermalFunctionDataTable
    
    Private tabletorque_data As torque_dataDataTable
    
    Private tableunit As unitDataTable
    
    Private tableunit_prefix As unit_prefixDataTable
    
    Private tableunitinfo As unitinfoDataTable
    
    Private tableversion As versionDataTable
    
    Private tableWindingRise As WindingRiseDataTable
    
    Private tablemotor_stock As motor_stockDataTable
    
    Private tablefriction_mechanisms As friction_mechanismsDataTable
    
    Private tablemodel_bus As model_busDataTable
    
    Private tableadd_factors As add_factorsDataTable
    
    Private tableDisplayTable As DisplayTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Attraction")) Is Nothing) Then
                MyBase.Tables.Add(New AttractionDataTable(ds.Tables("Attraction")))
            End If
            If (Not (ds.Tables("CurrentFunction")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentFunctionDataTable(ds.Tables("CurrentFunction")))
            End If
            If (Not (ds.Tables("friction_materials")) Is Nothing) Then
                MyBase.Tables.Add(New friction_materialsDataTable(ds.Tables("friction_materials")))
            End If
            If (Not (ds.Tables("friction_values")) Is Nothing) Then
                MyBase.Tables.Add(New friction_valuesDataTable(ds.Tables("friction_values")))
            End If
            If (Not (ds.Tables("ipcode")) Is Nothing) Then
                MyBase.Tables.Add(New ipcodeDataTable(ds.Tables("ipcode")))
            End If
            If (Not (ds.Tables("material")) Is Nothing) Then
                MyBase.Tables.Add(New materialDataTable(ds.Tables("material")))
            End If
            If (Not (ds.Tables("model")) Is Nothing) Then
                MyBase.Tables.Add(New modelDataTable(ds.Tables("model")))
            End If
            If (Not (ds.Tables("model_appinfo")) Is Nothing) Then
                MyBase.Tables.Add(New model_appinfoDataTable(ds.Tables("model_appinfo")))
            End If
            If (Not (ds.Tables("model_if")) Is Nothing) Then
                MyBase.Tables.Add(New model_ifDataTable(ds.Tables("model_if")))
            End If
            If (Not (ds.Tables("model_ifinfo")) Is Nothing) Then
                MyBase.Tables.Add(New model_ifinfoDataTable(ds.Tables("model_ifinfo")))
            End If
            If (Not (ds.Tables("model_inout")) Is Nothing) Then
                MyBase.Tables.Add(New model_inoutDataTable(ds.Tables("model_inout")))
            End If
            If (Not (ds.Tables("model_option")) Is Nothing) Then
                MyBase.Tables.Add(New model_optionDataTable(ds.Tables("model_option")))
            End If
            If (Not (ds.Tables("model_optioninfo")) Is Nothing) Then
                MyBase.Tables.Add(New model_optioninfoDataTable(ds.Tables("model_optioninfo")))
            End If
            If (Not (ds.Tables("model_resistor")) Is Nothing) Then
                MyBase.Tables.Add(New model_resistorDataTable(ds.Tables("model_resistor")))
            End If
            If (Not (ds.Tables("model_standard")) Is Nothing) Then
                MyBase.Tables.Add(New model_standardDataTable(ds.Tables("model_standard")))
            End If
            If (Not (ds.Tables("model_voltage")) Is Nothing) Then
                MyBase.Tables.Add(New model_voltageDataTable(ds.Tables("model_voltage")))
            End If
            If (Not (ds.Tables("ModelMotor")) Is Nothing) Then
                MyBase.Tables.Add(New ModelMotorDataTable(ds.Tables("ModelMotor")))
            End If
            If (Not (ds.Tables("ModelMotorUse")) Is Nothing) Then
                MyBase.Tables.Add(New ModelMotorUseDataTable(ds.Tables("ModelMotorUse")))
            End If
            If (Not (ds.Tables("ModelMotorUseinfo")) Is Nothing) Then
                MyBase.Tables.Add(New ModelMotorUseinfoDataTable(ds.Tables("ModelMotorUseinfo")))
            End If
            If (Not (ds.Tables("modelspec")) Is Nothing) Then
                MyBase.Tables.Add(New modelspecDataTable(ds.Tables("modelspec")))
            End If
            If (Not (ds.Tables("motor")) Is Nothing) Then
                MyBase.Tables.Add(New motorDataTable(ds.Tables("motor")))
            End If
            If (Not (ds.Tables("motor_encoder")) Is Nothing) Then
                MyBase.Tables.Add(New motor_encoderDataTable(ds.Tables("motor_encoder")))
            End If
            If (Not (ds.Tables("motor_encoderinfo")) Is Nothing) Then
                MyBase.Tables.Add(New motor_encoderinfoDataTable(ds.Tables("motor_encoderinfo")))
            End If
            If (Not (ds.Tables("motor_irr_options")) Is Nothing) Then
                MyBase.Tables.Add(New motor_irr_optionsDataTable(ds.Tables("motor_irr_options")))
            End If
            If (Not (ds.Tables("motor_linear")) Is Nothing) Then
                MyBase.Tables.Add(New motor_linearDataTable(ds.Tables("motor_linear")))
            End If
            If (Not (ds.Tables("motor_option")) Is Nothing) Then
                MyBase.Tables.Add(New motor_optionDataTable(ds.Tables("motor_option")))
            End If
            If (Not (ds.Tables("motor_optioninfo")) Is Nothing) Then
                MyBase.Tables.Add(New motor_optioninfoDataTable(ds.Tables("motor_optioninfo")))
            End If
            If (Not (ds.Tables("motor_scale")) Is Nothing) Then
                MyBase.Tables.Add(New motor_scaleDataTable(ds.Tables("motor_scale")))
            End If
            If (Not (ds.Tables("motor_shaft")) Is Nothing) Then
                MyBase.Tables.Add(New motor_shaftDataTable(ds.Tables("motor_shaft")))
            End If
            If (Not (ds.Tables("motor_shaftinfo")) Is Nothing) Then
                MyBase.Tables.Add(New motor_shaftinfoDataTable(ds.Tables("motor_shaftinfo")))
            End If
            If (Not (ds.Tables("motor_standard")) Is Nothing) Then
                MyBase.Tables.Add(New motor_standardDataTable(ds.Tables("motor_standard")))
            End If
            If (Not (ds.Tables("motor_voltage")) Is Nothing) Then
                MyBase.Tables.Add(New motor_voltageDataTable(ds.Tables("motor_voltage")))
            End If
            If (Not (ds.Tables("motorspec")) Is Nothing) Then
                MyBase.Tables.Add(New motorspecDataTable(ds.Tables("motorspec")))
            End If
            If (Not (ds.Tables("motorspec_moment")) Is Nothing) Then
                MyBase.Tables.Add(New motorspec_momentDataTable(ds.Tables("motorspec_moment")))
            End If
            If (Not (ds.Tables("power")) Is Nothing) Then
                MyBase.Tables.Add(New powerDataTable(ds.Tables("power")))
            End If
            If (Not (ds.Tables("resistor_stock")) Is Nothing) Then
                MyBase.Tables.Add(New resistor_stockDataTable(ds.Tables("resistor_stock")))
            End If
            If (Not (ds.Tables("series")) Is Nothing) Then
                MyBase.Tables.Add(New seriesDataTable(ds.Tables("series")))
            End If
            If (Not (ds.Tables("specstring")) Is Nothing) Then
                MyBase.Tables.Add(New specstringDataTable(ds.Tables("specstring")))
            End If
            If (Not (ds.Tables("standard")) Is Nothing) Then
                MyBase.Tables.Add(New standardDataTable(ds.Tables("standard")))
            End If
            If (Not (ds.Tables("ThermalFunction")) Is Nothing) Then
                MyBase.Tables.Add(New ThermalFunctionDataTable(ds.Tables("ThermalFunction")))
            End If
            If (Not (ds.Tables("torque_data")) Is Nothing) Then
                MyBase.Tables.Add(New torque_dataDataTable(ds.Tables("torque_data")))
            End If
            If (Not (ds.Tables("unit")) Is Nothing) Then
                MyBase.Tables.Add(New unitDataTable(ds.Tables("unit")))
            End If
            If (Not (ds.Tables("unit_prefix")) Is Nothing) Then
                MyBase.Tables.Add(New unit_prefixDataTable(ds.Tables("unit_prefix")))
            End If
            If (Not (ds.Tables("unitinfo")) Is Nothing) Then
                MyBase.Tables.Add(New unitinfoDataTable(ds.Tables("unitinfo")))
            End If
            If (Not (ds.Tables("version")) Is Nothing) Then
                MyBase.Tables.Add(New versionDataTable(ds.Tables("version")))
            End If
            If (Not (ds.Tables("WindingRise")) Is Nothing) Then
                MyBase.Tables.Add(New WindingRiseDataTable(ds.Tables("WindingRise")))
            End If
            If (Not (ds.Tables("motor_stock")) Is Nothing) Then
                MyBase.Tables.Add(New motor_stockDataTable(ds.Tables("motor_stock")))
            End If
            If (Not (ds.Tables("friction_mechanisms")) Is Nothing) Then
                MyBase.Tables.Add(New friction_mechanismsDataTable(ds.Tables("friction_mechanisms")))
            End If
            If (Not (ds.Tables("model_bus")) Is Nothing) Then
                MyBase.Tables.Add(New model_busDataTable(ds.Tables("model_bus")))
            End If
            If (Not (ds.Tables("add_factors")) Is Nothing) Then
                MyBase.Tables.Add(New add_factorsDataTable(ds.Tables("add_factors")))
            End If
            If (Not (ds.Tables("DisplayTable")) Is Nothing) Then
                MyBase.Tables.Add(New DisplayTableDataTable(ds.Tables("DisplayTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attraction() As AttractionDataTable
        Get
            Return Me.tableAttraction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrentFunction() As CurrentFunctionDataTable
        Get
            Return Me.tableCurrentFunction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property friction_materials() As friction_materialsDataTable
        Get
            Return Me.tablefriction_materials
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property friction_values() As friction_valuesDataTable
        Get
            Return Me.tablefriction_values
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ipcode() As ipcodeDataTable
        Get
            Return Me.tableipcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property material() As materialDataTable
        Get
            Return Me.tablematerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model() As modelDataTable
        Get
            Return Me.tablemodel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_appinfo() As model_appinfoDataTable
        Get
            Return Me.tablemodel_appinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_if() As model_ifDataTable
        Get
            Return Me.tablemodel_if
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_ifinfo() As model_ifinfoDataTable
        Get
            Return Me.tablemodel_ifinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_inout() As model_inoutDataTable
        Get
            Return Me.tablemodel_inout
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_option() As model_optionDataTable
        Get
            Return Me.tablemodel_option
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_optioninfo() As model_optioninfoDataTable
        Get
            Return Me.tablemodel_optioninfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_resistor() As model_resistorDataTable
        Get
            Return Me.tablemodel_resistor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_standard() As model_standardDataTable
        Get
            Return Me.tablemodel_standard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property model_voltage() As model_voltageDataTable
        Get
            Return Me.tablemodel_voltage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModelMotor() As ModelMotorDataTable
        Get
            Return Me.tableModelMotor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModelMotorUse() As ModelMotorUseDataTable
        Get
            Return Me.tableModelMotorUse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModelMotorUseinfo() As ModelMotorUseinfoDataTable
        Get
            Return Me.tableModelMotorUseinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelspec() As modelspecDataTable
        Get
            Return Me.tablemodelspec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor() As motorDataTable
        Get
            Return Me.tablemotor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor_encoder() As motor_encoderDataTable
        Get
            Return Me.tablemotor_encoder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor_encoderinfo() As motor_encoderinfoDataTable
        Get
            Return Me.tablemotor_encoderinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor_irr_options() As motor_irr_optionsDataTable
        Get
            Return Me.tablemotor_irr_options
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor_linear() As motor_linearDataTable
        Get
            Return Me.tablemotor_linear
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor_option() As motor_optionDataTable
        Get
            Return Me.tablemotor_option
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property motor_optioninfo() As motor_optioninfoDataTable
        Get
            Return Me.tablemotor_optioninfo
        End Get
    End Property
    
End Class

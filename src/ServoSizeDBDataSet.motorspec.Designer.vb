Partial Public Class ServoSizeDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class motorspecDataTable
        Inherits Global.System.Data.TypedTableBase(Of motorspecRow)
        
        Private columnmotorsp_id As Global.System.Data.DataColumn
        
        Private columnmotor_id As Global.System.Data.DataColumn
        
        Private columnmotorsp_name As Global.System.Data.DataColumn
        
        Private columnpower_id As Global.System.Data.DataColumn
        
        Private columnvoltage_id As Global.System.Data.DataColumn
        
        Private columnipcode_id As Global.System.Data.DataColumn
        
        Private columndisp_id As Global.System.Data.DataColumn
        
        Private columnbrand As Global.System.Data.DataColumn
        
        Private columnmask As Global.System.Data.DataColumn
        
        Private columnecmask As Global.System.Data.DataColumn
        
        Private columnoutput_value As Global.System.Data.DataColumn
        
        Private columntorque As Global.System.Data.DataColumn
        
        Private columnmax_torque As Global.System.Data.DataColumn
        
        Private columnforce As Global.System.Data.DataColumn
        
        Private columnmax_force As Global.System.Data.DataColumn
        
        Private columncurrent As Global.System.Data.DataColumn
        
        Private columnmax_current As Global.System.Data.DataColumn
        
        Private columnvelocity As Global.System.Data.DataColumn
        
        Private columnmax_velocity As Global.System.Data.DataColumn
        
        Private columntorque_constant As Global.System.Data.DataColumn
        
        Private columnmoment As Global.System.Data.DataColumn
        
        Private columnmoment_flag As Global.System.Data.DataColumn
        
        Private columnpower_rate As Global.System.Data.DataColumn
        
        Private columnradian As Global.System.Data.DataColumn
        
        Private columncoil_mass As Global.System.Data.DataColumn
        
        Private columnforce_constant As Global.System.Data.DataColumn
        
        Private columnvoltage_constant As Global.System.Data.DataColumn
        
        Private columnmachine_constant As Global.System.Data.DataColumn
        
        Private columnelectric_constant As Global.System.Data.DataColumn
        
        Private columninertia_correct As Global.System.Data.DataColumn
        
        Private columnoilseal_compensation As Global.System.Data.DataColumn
        
        Private columninertia_allowable As Global.System.Data.DataColumn
        
        Private columnthermal_allowable As Global.System.Data.DataColumn
        
        Private columncoil_resistance As Global.System.Data.DataColumn
        
        Private columninductance As Global.System.Data.DataColumn
        
        Private columnmagnet_pitch As Global.System.Data.DataColumn
        
        Private columnmax_hsr As Global.System.Data.DataColumn
        
        Private columnmotorsp_catalog As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property machine_constantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmachine_constant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property electric_constantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelectric_constant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property inertia_correctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninertia_correct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property oilseal_compensationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoilseal_compensation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property inertia_allowableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninertia_allowable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property thermal_allowableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthermal_allowable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property coil_resistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoil_resistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property inductanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninductance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property magnet_pitchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmagnet_pitch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property max_hsrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_hsr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property motorsp_catalogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotorsp_catalog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As motorspecRow
            Get
                Return CType(Me.Rows(index),motorspecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event motorspecRowChanging As motorspecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event motorspecRowChanged As motorspecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event motorspecRowDeleting As motorspecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event motorspecRowDeleted As motorspecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddmotorspecRow(ByVal row As motorspecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddmotorspecRow( _
                    ByVal motorsp_id As Integer,  _
                    ByVal motor_id As Integer,  _
                    ByVal motorsp_name As String,  _
                    ByVal power_id As Integer,  _
                    ByVal voltage_id As Integer,  _
                    ByVal ipcode_id As Integer,  _
                    ByVal disp_id As Integer,  _
                    ByVal brand As Integer,  _
                    ByVal mask As Integer,  _
                    ByVal ecmask As Integer,  _
                    ByVal output_value As Double,  _
                    ByVal torque As Double,  _
                    ByVal max_torque As Double,  _
                    ByVal force As Double,  _
                    ByVal max_force As Double,  _
                    ByVal current As Double,  _
                    ByVal max_current As Double,  _
                    ByVal velocity As Double,  _
                    ByVal max_velocity As Double,  _
                    ByVal torque_constant As Double,  _
                    ByVal moment As Double,  _
                    ByVal moment_flag As Short,  _
                    ByVal power_rate As Double,  _
                    ByVal radian As Double,  _
                    ByVal coil_mass As Double,  _
                    ByVal force_constant As Double,  _
                    ByVal voltage_constant As Double,  _
                    ByVal machine_constant As Double,  _
                    ByVal electric_constant As Double,  _
                    ByVal inertia_correct As Double,  _
                    ByVal oilseal_compensation As Double,  _
                    ByVal inertia_allowable As Double,  _
                    ByVal thermal_allowable As Double,  _
                    ByVal coil_resistance As Double,  _
                    ByVal inductance As Double,  _
                    ByVal magnet_pitch As Double,  _
                    ByVal max_hsr As Double,  _
                    ByVal motorsp_catalog As String) As motorspecRow
            Dim rowmotorspecRow As motorspecRow = CType(Me.NewRow,motorspecRow)
            Dim columnValuesArray() As Object = New Object() {motorsp_id, motor_id, motorsp_name, power_id, voltage_id, ipcode_id, disp_id, brand, mask, ecmask, output_value, torque, max_torque, force, max_force, current, max_current, velocity, max_velocity, torque_constant, moment, moment_flag, power_rate, radian, coil_mass, force_constant, voltage_constant, machine_constant, electric_constant, inertia_correct, oilseal_compensation, inertia_allowable, thermal_allowable, coil_resistance, inductance, magnet_pitch, max_hsr, motorsp_catalog}
            rowmotorspecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmotorspecRow)
            Return rowmotorspecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBymotorsp_id(ByVal motorsp_id As Integer) As motorspecRow
            Return CType(Me.Rows.Find(New Object() {motorsp_id}),motorspecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As motorspecDataTable = CType(MyBase.Clone,motorspecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New motorspecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmotorsp_id = MyBase.Columns("motorsp_id")
            Me.columnmotor_id = MyBase.Columns("motor_id")
            Me.columnmotorsp_name = MyBase.Columns("motorsp_name")
            Me.columnpower_id = MyBase.Columns("power_id")
            Me.columnvoltage_id = MyBase.Columns("voltage_id")
            Me.columnipcode_id = MyBase.Columns("ipcode_id")
            Me.columndisp_id = MyBase.Columns("disp_id")
            Me.columnbrand = MyBase.Columns("brand")
            Me.columnmask = MyBase.Columns("mask")
            Me.columnecmask = MyBase.Columns("ecmask")
            Me.columnoutput_value = MyBase.Columns("output_value")
            Me.columntorque = MyBase.Columns("torque")
            Me.columnmax_torque = MyBase.Columns("max_torque")
            Me.columnforce = MyBase.Columns("force")
            Me.columnmax_force = MyBase.Columns("max_force")
            Me.columncurrent = MyBase.Columns("current")
            Me.columnmax_current = MyBase.Columns("max_current")
            Me.columnvelocity = MyBase.Columns("velocity")
            Me.columnmax_velocity = MyBase.Columns("max_velocity")
            Me.columntorque_constant = MyBase.Columns("torque_constant")
            Me.columnmoment = MyBase.Columns("moment")
            Me.columnmoment_flag = MyBase.Columns("moment_flag")
            Me.columnpower_rate = MyBase.Columns("power_rate")
            Me.columnradian = MyBase.Columns("radian")
            Me.columncoil_mass = MyBase.Columns("coil_mass")
            Me.columnforce_constant = MyBase.Columns("force_constant")
            Me.columnvoltage_constant = MyBase.Columns("voltage_constant")
            Me.columnmachine_constant = MyBase.Columns("machine_constant")
            Me.columnelectric_constant = MyBase.Columns("electric_constant")
            Me.columninertia_correct = MyBase.Columns("inertia_correct")
            Me.columnoilseal_compensation = MyBase.Columns("oilseal_compensation")
            Me.columninertia_allowable = MyBase.Columns("inertia_allowable")
            Me.columnthermal_allowable = MyBase.Columns("thermal_allowable")
            Me.columncoil_resistance = MyBase.Columns("coil_resistance")
            Me.columninductance = MyBase.Columns("inductance")
            Me.columnmagnet_pitch = MyBase.Columns("magnet_pitch")
            Me.columnmax_hsr = MyBase.Columns("max_hsr")
            Me.columnmotorsp_catalog = MyBase.Columns("motorsp_catalog")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmotorsp_id = New Global.System.Data.DataColumn("motorsp_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotorsp_id)
            Me.columnmotor_id = New Global.System.Data.DataColumn("motor_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotor_id)
            Me.columnmotorsp_name = New Global.System.Data.DataColumn("motorsp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotorsp_name)
            Me.columnpower_id = New Global.System.Data.DataColumn("power_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpower_id)
            Me.columnvoltage_id = New Global.System.Data.DataColumn("voltage_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoltage_id)
            Me.columnipcode_id = New Global.System.Data.DataColumn("ipcode_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnipcode_id)
            Me.columndisp_id = New Global.System.Data.DataColumn("disp_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisp_id)
            Me.columnbrand = New Global.System.Data.DataColumn("brand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrand)
            Me.columnmask = New Global.System.Data.DataColumn("mask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmask)
            Me.columnecmask = New Global.System.Data.DataColumn("ecmask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecmask)
            Me.columnoutput_value = New Global.System.Data.DataColumn("output_value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutput_value)
            Me.columntorque = New Global.System.Data.DataColumn("torque", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntorque)
            Me.columnmax_torque = New Global.System.Data.DataColumn("max_torque", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_torque)
            Me.columnforce = New Global.System.Data.DataColumn("force", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforce)
            Me.columnmax_force = New Global.System.Data.DataColumn("max_force", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_force)
            Me.columncurrent = New Global.System.Data.DataColumn("current", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent)
            Me.columnmax_current = New Global.System.Data.DataColumn("max_current", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_current)
            Me.columnvelocity = New Global.System.Data.DataColumn("velocity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvelocity)
            Me.columnmax_velocity = New Global.System.Data.DataColumn("max_velocity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_velocity)
            Me.columntorque_constant = New Global.System.Data.DataColumn("torque_constant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntorque_constant)
            Me.columnmoment = New Global.System.Data.DataColumn("moment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoment)
            Me.columnmoment_flag = New Global.System.Data.DataColumn("moment_flag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoment_flag)
            Me.columnpower_rate = New Global.System.Data.DataColumn("power_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpower_rate)
            Me.columnradian = New Global.System.Data.DataColumn("radian", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnradian)
            Me.columncoil_mass = New Global.System.Data.DataColumn("coil_mass", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoil_mass)
            Me.columnforce_constant = New Global.System.Data.DataColumn("force_constant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforce_constant)
            Me.columnvoltage_constant = New Global.System.Data.DataColumn("voltage_constant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoltage_constant)
            Me.columnmachine_constant = New Global.System.Data.DataColumn("machine_constant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmachine_constant)
            Me.columnelectric_constant = New Global.System.Data.DataColumn("electric_constant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelectric_constant)
            Me.columninertia_correct = New Global.System.Data.DataColumn("inertia_correct", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninertia_correct)
            Me.columnoilseal_compensation = New Global.System.Data.DataColumn("oilseal_compensation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoilseal_compensation)
            Me.columninertia_allowable = New Global.System.Data.DataColumn("inertia_allowable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninertia_allowable)
            Me.columnthermal_allowable = New Global.System.Data.DataColumn("thermal_allowable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthermal_allowable)
            Me.columncoil_resistance = New Global.System.Data.DataColumn("coil_resistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoil_resistance)
            Me.columninductance = New Global.System.Data.DataColumn("inductance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninductance)
            Me.columnmagnet_pitch = New Global.System.Data.DataColumn("magnet_pitch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmagnet_pitch)
            Me.columnmax_hsr = New Global.System.Data.DataColumn("max_hsr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_hsr)
            Me.columnmotorsp_catalog = New Global.System.Data.DataColumn("motorsp_catalog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotorsp_catalog)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmotorsp_id}, true))
            Me.columnmotorsp_id.AllowDBNull = false
            Me.columnmotorsp_id.Unique = true
            Me.columnmotorsp_name.MaxLength = 50
            Me.columnmotorsp_catalog.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewmotorspecRow() As motorspecRow
            Return CType(Me.NewRow,motorspecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New motorspecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(motorspecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.motorspecRowChangedEvent) Is Nothing) Then
                RaiseEvent motorspecRowChanged(Me, New motorspecRowChangeEvent(CType(e.Row,motorspecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.motorspecRowChangingEvent) Is Nothing) Then
                RaiseEvent motorspecRowChanging(Me, New motorspecRowChangeEvent(CType(e.Row,motorspecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.motorspecRowDeletedEvent) Is Nothing) Then
                RaiseEvent motorspecRowDeleted(Me, New motorspecRowChangeEvent(CType(e.Row,motorspecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.motorspecRowDeletingEvent) Is Nothing) Then
                RaiseEvent motorspecRowDeleting(Me, New motorspecRowChangeEvent(CType(e.Row,motorspecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovemotorspecRow(ByVal row As motorspecRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ServoSizeDBDataSet = New ServoSizeDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "motorspecDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class

Namespace ServoSizeDBDataSetTableAdapters
    
    '''<summary>
    '''Fills a table of ServoSizeDBDataSet from ServoSizeDB.xml, the motor database that ships next to the program.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class XmlTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; it starts True, so by default each Fill replaces the
        ''' table's rows instead of adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = true
        
        ''' <summary>
        ''' When False, Fill merges the file's rows into the rows already in the table.
        ''' DataTable.Merge updates rows whose primary key matches and appends the rest, so a table
        ''' without a primary key gains duplicates on every repeated Fill.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every adapter class declared below inherits this Fill. Each call parses the whole XML
        ''' file again into a new typed dataset, then copies out only the table whose name matches
        ''' the one passed in. Filling several tables therefore reads the file once per table.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' A new typed dataset gives ReadXml the schema of ServoSizeDBDataSet, so the file's
            ' columns are read with their declared types, and nothing left from an earlier call
            ' can leak in.
            Dim data As ServoSizeDBDataSet = New ServoSizeDBDataSet()
            ' The path is built from the application's base directory rather than the working
            ' directory, so the file is found wherever the program is started from. A missing or
            ' malformed file throws here, before the Clear below, so the caller's table keeps its
            ' old rows.
            data.ReadXml(Global.System.IO.Path.Combine(Global.System.AppDomain.CurrentDomain.BaseDirectory, "ServoSizeDB.xml"))
            ' The table is cleared only after the file has been read successfully.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The table is looked up by the caller's TableName in the typed dataset. That name
            ' must be one of ServoSizeDBDataSet's tables, because the lookup gives Nothing for any
            ' other name. Merge also adds any columns the target lacks.
            dataTable.Merge(data.Tables(dataTable.TableName))
            ' The count is the number of rows read from the file, not the number now in dataTable.
            ' For example, with ClearBeforeFill False, a table holding 5 rows and a file with 3
            ' rows under new keys, this returns 3 while the table holds 8.
            Return data.Tables(dataTable.TableName).Rows.Count
        End Function
    End Class
    
    Partial Public Class add_factorsTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class AttractionTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class CurrentFunctionTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class friction_materialsTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class friction_mechanismsTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class friction_valuesTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class ipcodeTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class materialTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_busTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_ifinfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_ifTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_optioninfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_optionTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_resistorTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_standardTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class model_voltageTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class ModelMotorTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class ModelMotorUseinfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class ModelMotorUseTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class modelspecTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class modelTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_encoderinfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_encoderTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_irr_optionsTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_linearTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_optioninfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_optionTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_scaleTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_shaftinfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_shaftTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_standardTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_stockTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motor_voltageTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motorspec_momentTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motorspecTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class motorTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class powerTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class resistor_stockTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class seriesTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class specstringTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class standardTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class ThermalFunctionTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class torque_dataTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class unit_prefixTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class unitinfoTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class unitTableAdapter
        Inherits XmlTableAdapter
    End Class
    
    Partial Public Class WindingRiseTableAdapter
        Inherits XmlTableAdapter
    End Class
End Namespace

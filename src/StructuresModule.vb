''' <summary>
''' Declares definitions shared across the program: a gravity constant, two interfaces that
''' mechanism and motion-segment objects implement, and plain value structures. The structures hold
''' data only and have no behaviour. Because they are value types, assigning one copies all of its
''' fields. XMLModule saves and restores the wizard lock and valid flags through the Wizard indexers
''' with indexes 0 to 3, and stores UserInfoStruct unchanged.
''' </summary>
Public Module StructuresModule
    ''' <summary>
    ''' Standard gravity in m/s². It is a public field rather than a constant, so every module reads
    ''' the same value and any code can change it.
    ''' </summary>
    Public Grav As Double = 9.80665

    ''' <summary>
    ''' Contract for a mechanism. Its numeric parameters are read and written by integer field
    ''' number. CalculateTorque receives the profile by reference, together with the load,
    ''' counterbalance and transmission objects.
    ''' </summary>
    Public Interface IMech
        Function GetField(ByVal Field As Integer) As Double
        ReadOnly Property Valid() As String
        Sub CalculateTorque(ByRef Profile As ProfileClass, ByVal Load As LoadClass, ByVal Counter As CounterClass, ByVal Transmission As TransmissionClass)
        Sub SetField(ByVal Field As Integer, ByVal Value As Double)
    End Interface

    ''' <summary>
    ''' Contract for one motion-segment wizard. XMLModule uses indexes 0, 1, 2 and 3 for duration,
    ''' distance, velocity and acceleration, both in Valid and in the default property. Being the
    ''' default property, setLock lets callers write WizardValues(i) to get or set a lock flag.
    ''' </summary>
    Public Interface Wizard
        Property Duration() As Double
        Property Distance() As Double
        Property PeakVelocity() As Double
        Property AccelType() As Integer
        Property Acceleration() As Double
        Property Deceleration() As Double
        Property JerkType() As Integer
        Property Jerk() As Double

        Property Valid(ByVal index As Integer) As Boolean
        Default Property setLock(ByVal index As Integer) As Boolean
        ReadOnly Property AllValid() As Boolean
        ''' <summary>
        ''' PlotData is passed by reference, so an implementation can append samples, with the given
        ''' torque, directly to the caller's list.
        ''' </summary>
        Sub AddValues(ByRef PlotData As List(Of ProfileDataStruct), ByVal Torque As Double)
    End Interface

    Public Structure CrankStruct
        Dim CrankRadius As Double
        Dim ConrodLength As Double
        Dim CrankInertia As Double
        Dim Efficiency As Double
    End Structure
    Public Structure LinearStruct
        Dim ForceMargin As Double
        Dim SlideMass As Double
    End Structure
    Public Structure FrictionButtonStruct
        Dim FrictionValue As Double
        Dim MatAIndex As Integer
        Dim MatBIndex As Integer
        Dim Lubricated As Boolean
        Dim UseMech As Boolean
        Dim MechIndex As Integer
    End Structure
    Public Structure RotationalStruct
        Dim Offset As Double
        Dim AddMass As Double
        Dim AddInertia As Double
    End Structure
    Public Structure CounterStruct
        Dim Mass As Double
        Dim Ascending As Double
        Dim Descending As Double
    End Structure
    Public Structure CommonTypeStruct
        Dim Type As Integer
        Dim Pitch As Double
        Dim Mass As Double
        Dim Inertia As Double
        Dim Efficiency As Double
    End Structure
    Public Structure CableStruct
        Dim UseBool As Boolean
        Dim Type As Integer
        Dim Length As Integer
        Dim IncAbs As Integer
    End Structure

    Public Structure CrankCalcStruct
        Dim Alpha As Double
        Dim Beta As Double
        Dim PLinear As Double
        Dim VLinear As Double
        Dim ALinear As Double
        Dim FLinear As Double
        Dim TLinear As Double
    End Structure
    Public Structure MotorInfoStruct
        Dim Time As Double
        Dim Position As Double
        Dim Velocity As Double
        Dim Acceleration As Double
        Dim TFriction As Double
        Dim TInertia As Double
        Dim TExternal As Double
        Dim TGravity As Double
    End Structure
    ''' <summary>
    ''' One sample of a motion profile. When XMLModule rebuilds path data it fills only Time and
    ''' Position, so the other fields stay 0.
    ''' </summary>
    Public Structure ProfileDataStruct
        Dim Time As Double
        Dim Position As Double
        Dim Velocity As Double
        Dim Acceleration As Double
        Dim Jerk As Double
        Dim Torque As Double
    End Structure

    ''' <summary>
    ''' XmlSerializer writes this as the UserData element, with one child per field name. Renaming a
    ''' field changes the saved XML, and older files then lose that value on load.
    ''' </summary>
    Public Structure UserInfoStruct
        Dim Company As String
        Dim Address As String
        Dim Name As String
        Dim Telephone As String
        Dim Email As String
        Dim CCompany As String
        Dim CAddress As String
        Dim Customer As String
        Dim CTelephone As String
        Dim CEmail As String
        Dim Notes As String
        Dim Project As String
    End Structure
End Module

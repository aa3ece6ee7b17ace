Option Explicit On

''' <summary>
''' Stores the values of a single transmission component.
''' </summary>
''' <remarks>All units are based on the MKS system (meters, kilograms, seconds).</remarks>
Public Class TranCompClass
    ''' <summary>
    ''' Nested list that stores the inertias for each component of the machine.
    ''' </summary>
    Public Inertia As New SumInertiaClass

    ''' <summary>
    ''' A component left at these defaults (ratio 1, inertia 0, torque 0, efficiency 1) passes
    ''' through TransmissionClass.Calculate without changing any total.
    ''' </summary>
    Private _GearVal As Double = 1      'Gear ratio.
    Private _InertiaVal As Double = 0   'Inertia, in kg-m2.
    Private _TorVal As Double = 0       'Additional torque, in N-m.
    Private _EffVal As Double = 1       'Efficiency, must be between 0 and 1.
    Private _TypeVal As Integer = 0     'Component type (number selected from list in GUI).
    Private _ComName As String = ""     'Component name.
    ''' <summary>
    ''' GearVal is kept equal to MotorSide / LoadSide. Setting any one of the three recomputes
    ''' another. For example, MotorSide 3 and LoadSide 1.5 give GearVal 2.
    ''' </summary>
    Private _MotorSide As Double = 1    'Unitless ratio of motor RPM to unit RPM.
    Private _LoadSide As Double = 1     'Unitless ratio of load RPM to unit RPM.
    Private _TorqueUnits As Integer = 0
    Private _InertiaUnits As Integer = 0

    ''' <summary>
    ''' Resets this component to default values.
    ''' </summary>
    Public Sub Reset()
        ' Only the ratio fields, torque and efficiency return to defaults. Inertia, type, name,
        ' unit indexes and the nested inertia list keep their values.
        _MotorSide = 1
        _LoadSide = 1
        _GearVal = 1
        _TorVal = 0
        _EffVal = 1
    End Sub

    ''' <summary>
    ''' Creates a copy of this TranCompClass.
    ''' </summary>
    ''' <returns>Copy of this TranCompClass.</returns>
    ''' <remarks>Note: due to restrictions of the .NET framework, this function must be cast to the TranCompClass in order to be used. 
    ''' For example: newobject = DirectCast(oldobject.duplicate, TranCompClass)</remarks>
    Public Function Duplicate()
        'Copy scalar variables.
        Dim NewComponent As New TranCompClass
        ' Each of the next setters recomputes a partner field. After LoadSide is assigned last,
        ' GearVal ends as the source's MotorSide / LoadSide.
        NewComponent.GearVal = _GearVal
        NewComponent.InertiaVal = InertiaVal
        NewComponent.TorVal = _TorVal
        NewComponent.EffVal = _EffVal
        NewComponent.TypeVal = _TypeVal
        NewComponent.ComName = _ComName
        NewComponent.MotorSide = _MotorSide
        NewComponent.LoadSide = _LoadSide

        'Copy nested inertia list.
        Dim i As Integer = 0
        ' The entry at index 0 of the fresh list is removed before the source entries are
        ' appended, so the copies are not preceded by it.
        NewComponent.Inertia.Items.RemoveAt(0)
        For Each InertiaComp In Inertia.Items
            ' An entry is added first so that index i exists, and it is then replaced by the
            ' duplicate.
            NewComponent.Inertia.Items.Add(New InertiaClass)
            NewComponent.Inertia.Items(i) = InertiaComp.Duplicate
            For x As Integer = 0 To 6
                NewComponent.Inertia.Items(i).Unit(x) = InertiaComp.Unit(x)
            Next
            i += 1
        Next
        NewComponent.InertiaUnits = _InertiaUnits
        NewComponent.TorqueUnits = _TorqueUnits
        Return NewComponent
    End Function

    ''' <summary>
    ''' Gets or sets the gear ratio between the motor shaft and the load shaft for this component.
    ''' </summary>
    ''' <value>Gear ratio must be greater than 0.</value>
    ''' <returns>Gear ratio.</returns>
    Public Property GearVal() As Double
        Get
            Return _GearVal
        End Get
        Set(ByVal value As Double)
            _GearVal = value
            ' LoadSide stays fixed and MotorSide is rescaled to keep the ratio. For example,
            ' LoadSide 2 with a ratio of 3 gives MotorSide 6.
            _MotorSide = _GearVal * _LoadSide
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the equivalent mass moment of inertia in kg*m^2 for this component.
    ''' </summary>
    ''' <value>Inertia must be at least 0.</value>
    ''' <returns>Inertia of this component in kg*m^2.</returns>
    Public Property InertiaVal() As Double
        Get
            Return _InertiaVal
        End Get
        Set(ByVal value As Double)
            _InertiaVal = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets additional torque in N*m placed on this component.
    ''' </summary>
    ''' <value>Torque must be at least 0.</value>
    ''' <returns>Torque placed on motor shaft by this component in N*m.</returns>
    Public Property TorVal() As Double
        Get
            Return _TorVal
        End Get
        Set(ByVal value As Double)
            _TorVal = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the efficiency of this component.
    ''' </summary>
    ''' <value>Efficiency must be greater than 0 and less than or equal to 1.  1 represents 100%.</value>
    ''' <returns>Unitless efficiency based on a system of 0-1.</returns>
    Public Property EffVal() As Double
        Get
            Return _EffVal
        End Get
        Set(ByVal value As Double)
            _EffVal = value
        End Set
    End Property

    ''' <summary>
    ''' Represents the component type selected from the list in the GUI.
    ''' </summary>
    ''' <returns>Integer that matches the selected component from the GUI.  Actual meaning of this number is stored in the GUI only.</returns>
    Public Property TypeVal() As Integer
        Get
            Return _TypeVal
        End Get
        Set(ByVal value As Integer)
            _TypeVal = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the name of this component.
    ''' </summary>
    ''' <returns>Name of the component.</returns>
    Public Property ComName() As String
        Get
            Return _ComName
        End Get
        Set(ByVal value As String)
            _ComName = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets a unitless measurement for how fast the motor is moving compared to this component.
    ''' </summary>
    ''' <value>Must be greater than 0.</value>
    ''' <returns>Unitless ratio.</returns>
    Public Property MotorSide() As Double
        Get
            Return _MotorSide
        End Get
        Set(ByVal value As Double)
            _MotorSide = value
            ' A LoadSide of 0 makes GearVal infinite or NaN, because Double division does not
            ' throw.
            _GearVal = _MotorSide / _LoadSide
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets a unitless measurement for how fast the load is moving compared to this component.
    ''' </summary>
    ''' <value>Must be greater than 0.</value>
    ''' <returns>Unitless ratio.</returns>
    Public Property LoadSide() As Double
        Get
            Return _LoadSide
        End Get
        Set(ByVal value As Double)
            _LoadSide = value
            ' For example, MotorSide 2 with LoadSide 4 gives GearVal 0.5, a load turning twice as
            ' fast as the motor.
            _GearVal = _MotorSide / _LoadSide
        End Set
    End Property

    ''' <summary>
    ''' Represents the units used to measure torque in the GUI.
    ''' </summary>
    ''' <returns>Index of the torque unit selected in the GUI.</returns>
    ''' <remarks>This variable should be set to the value associated with a unit in TorqueCombo.SelectedIndex.</remarks>
    Public Property TorqueUnits() As Integer
        Get
            Return _TorqueUnits
        End Get
        Set(ByVal value As Integer)
            _TorqueUnits = value
        End Set
    End Property

    ''' <summary>
    ''' Represents the units used to measure inertia in the GUI.
    ''' </summary>
    ''' <returns>Index of the inertia unit selected in the GUI.</returns>
    ''' <remarks>This variable should be set to the value associated with a unit in InertiaCombo.SelectedIndex.</remarks>
    Public Property InertiaUnits() As Integer
        Get
            Return _InertiaUnits
        End Get
        Set(ByVal value As Integer)
            _InertiaUnits = value
        End Set
    End Property

End Class

''' <summary>
''' Represents a series of components that together define the total inertia reflected into the motor.  Contains a list of components which are stored in a TranCompClass.
''' </summary>
''' <remarks>Components are stored in the order that they are connected between the motor and the load (i.e. element 0 is the component connected directly to the motor shaft)</remarks>
Public Class TransmissionClass
    ''' <summary>
    ''' Array containing the components that make up the transmission.
    ''' </summary>
    Public Component(5) As TranCompClass
    
    ''' <summary>
    ''' These totals change only in Calculate or through the property setters. A direct set lasts
    ''' until the next Calculate overwrites it.
    ''' </summary>
    Private _TotRatio As Double = 1    'Represents the gear ratio due to all components.
    Private _TotInertia As Double = 0  'Represents the total inertia due to all components.
    Private _TotTorque As Double = 0   'Represents the total added torque due to all components.
    Private _TotEff As Double = 1      'Represents the total efficiency due to all components.

    ''' <summary>
    ''' All six slots are filled so that Calculate and Duplicate never meet an empty element.
    ''' </summary>
    Public Sub New()
        For i As Integer = 0 To 5
            Component(i) = New TranCompClass
        Next
    End Sub

    ''' <summary>
    ''' Resets the specified component to default values.
    ''' </summary>
    ''' <param name="CompNumber">Number of the component to be reset.</param>
    ''' <remarks>First component is number 0.</remarks>
    Public Sub Reset(ByVal CompNumber As Integer)
        Component(CompNumber).Reset()
    End Sub

    ''' <summary>
    ''' Creates a copy of this TransmissionClass object.
    ''' </summary>
    ''' <returns>Copy of this TransmissionClass object.</returns>
    ''' <remarks>Note: due to restrictions of the .NET framework, this function must be cast to the TransmissionClass in order to be used.  For example: NewTransmission = DirectCast(OldTransmission.Duplicate, TransmissionClass)</remarks>
    Public Function Duplicate()
        Dim NewTransmission As New TransmissionClass

        Dim i As Integer = 0
        For Each item In Component
            NewTransmission.Component(i) = item.Duplicate
            i += 1
        Next

        ' Totals are recomputed from the copied components. Any totals that were set directly on
        ' the source are therefore not carried over.
        NewTransmission.Calculate()

        Return NewTransmission
    End Function

    ''' <summary>
    ''' Calculates total transmission variables.
    ''' </summary>
    Public Sub Calculate()
        Dim i As Integer

        _TotRatio = 1
        _TotInertia = 0
        _TotTorque = 0
        _TotEff = 1

        ' This walks from the load end (5) to the motor (0). At each step the accumulated
        ' downstream inertia is divided by the ratio squared and the torque by the ratio, then the
        ' component's own values are added. For example, with component 1 at ratio 1, inertia 0.4
        ' and torque 1, and component 0 at ratio 2 and inertia 0.01, the inertia is 0.4/4 + 0.01 =
        ' 0.11, the torque is 0.5 and the ratio is 2.
        For i = 5 To 0 Step -1
            _TotRatio *= Component(i).GearVal
            _TotInertia = _TotInertia / (Component(i).GearVal ^ 2) + Component(i).InertiaVal
            _TotTorque = _TotTorque / Component(i).GearVal + Component(i).TorVal
            ' Efficiencies multiply, so 0.9 and 0.95 give 0.855.
            _TotEff *= Component(i).EffVal
        Next
    End Sub

    ''' <summary>
    ''' Gets or sets a unitless ratio between the motor shaft and the load shaft.  0.5 represents a load that spins twice as fast as the motor.
    ''' </summary>
    ''' <remarks>The gear ratio is not permitted to be set to a value less than or equal to 0.</remarks>
    Public Property GearRatio() As Double
        Get
            Return _TotRatio
        End Get
        Set(ByVal value As Double)
            ' Values of 0 or below are ignored silently and the previous total is kept.
            If value > 0 Then
                _TotRatio = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the total equivalent moment of inertia (or mass if no gear ratio is specified) in kg-m^2.
    ''' </summary>
    ''' <remarks>The total inertia is not permitted to be set to a value less than 0.</remarks>
    Public Property Inertia() As Double
        Get
            Return _TotInertia
        End Get
        Set(ByVal value As Double)
            If value >= 0 Then
                _TotInertia = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets an additional constant torque in N*m that this transmission places on the motor shaft during the entire time the machine is active.
    ''' </summary>
    ''' <remarks>The additional torque is not permitted to be set to a value less than 0.</remarks>
    Public Property AddTorque() As Double
        Get
            Return _TotTorque
        End Get
        Set(ByVal value As Double)
            If value >= 0 Then
                _TotTorque = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the efficiency for the motion of the load to translate to the motor.
    ''' </summary>
    ''' <remarks>The efficiency is not permitted to be set above 1 or to 0 and below (an efficiency of 100% is equal to 1).</remarks>
    Public Property Efficiency() As Double
        Get
            Return _TotEff
        End Get
        Set(ByVal value As Double)
            If value > 0 And value <= 1 Then
                _TotEff = value
            End If
        End Set
    End Property
End Class

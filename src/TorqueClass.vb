''' <summary>
''' Stores the parts of the torque required at the motor shaft.
''' </summary>
Public Class TorqueClass
    ''' <summary>
    ''' Values are stored unscaled. The getters below divide by efficiencies, so a property read
    ''' back differs from what was set unless the efficiencies are 1.
    ''' </summary>
    Private _Gravity As Double
    Private _Friction As Double
    Private _LoadInertia As Double
    Private _RotorInertia As Double
    Private _MechInertia As Double
    Private _TransInertia As Double
    Private _GearboxInertia As Double
    Private _External As Double
    ''' <summary>
    ''' Efficiencies default to 1 and have no range check. A zero makes the divided getters and the
    ''' totals return Infinity or NaN.
    ''' </summary>
    Private _TransEfficiency As Double = 1
    Private _GearboxEfficiency As Double = 1
    Private _MechEfficiency As Double = 1

    Public ReadOnly Property Total() As Double
        Get
            ' Load-side terms are divided by the mechanical efficiency. Then, together with the
            ' transmission and gearbox inertias, they are divided by the other two efficiencies,
            ' and rotor inertia is added unscaled. Example: gravity 2, mechanical 0.8, gearbox 1,
            ' transmission 0.5, rotor 1, others 0 gives (2 / 0.8) / 0.5 + 1 = 6. The result equals
            ' the sum of all eight part getters.
            Return ((_Gravity + _External + _LoadInertia + _MechInertia + _Friction) / _MechEfficiency + _TransInertia + _GearboxInertia) / (_GearboxEfficiency * _TransEfficiency) + _RotorInertia
        End Get
    End Property

    Public ReadOnly Property Estimated() As Double
        Get
            ' Uses the same reflected sum as Total, but replaces the rotor term with a tenth of
            ' the raw load and mechanical inertias.
            Return ((_Gravity + _External + _LoadInertia + _MechInertia + _Friction) / _MechEfficiency + _TransInertia + _GearboxInertia) / (_GearboxEfficiency * _TransEfficiency) + 0.1 * (_LoadInertia + _MechInertia)
        End Get
    End Property

    Public ReadOnly Property IRatio() As Double
        Get
            ' Uses raw, unscaled inertias. A zero rotor inertia gives Infinity or NaN.
            Return (_LoadInertia + _MechInertia + _TransInertia + _GearboxInertia) / _RotorInertia
        End Get
    End Property

    Public Property Gravity() As Double
        Get
            ' Divided by all three efficiencies, matching its share of Total. With the example
            ' values above, this returns 2 / (0.8 * 1 * 0.5) = 5.
            Return _Gravity / (_MechEfficiency * _GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _Gravity = value
        End Set
    End Property

    Public Property Friction() As Double
        Get
            Return _Friction / (_MechEfficiency * _GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _Friction = value
        End Set
    End Property

    Public Property LoadInertia() As Double
        Get
            Return _LoadInertia / (_MechEfficiency * _GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _LoadInertia = value
        End Set
    End Property

    Public Property RotorInertia() As Double
        Get
            ' Returned unscaled, because Total adds this term outside every efficiency division.
            Return _RotorInertia
        End Get
        Set(ByVal value As Double)
            _RotorInertia = value
        End Set
    End Property

    Public Property MechInertia() As Double
        Get
            Return _MechInertia / (_MechEfficiency * _GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _MechInertia = value
        End Set
    End Property

    Public Property TransInertia() As Double
        Get
            ' Only the gearbox and transmission efficiencies apply, because Total adds this term
            ' after the mechanical division.
            Return _TransInertia / (_GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _TransInertia = value
        End Set
    End Property

    Public Property GearboxInertia() As Double
        Get
            Return _GearboxInertia / (_GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _GearboxInertia = value
        End Set
    End Property

    Public Property External() As Double
        Get
            Return _External / (_MechEfficiency * _GearboxEfficiency * _TransEfficiency)
        End Get
        Set(ByVal value As Double)
            _External = value
        End Set
    End Property

    Public Property GearboxEfficiency() As Double
        Get
            Return _GearboxEfficiency
        End Get
        Set(ByVal value As Double)
            _GearboxEfficiency = value
        End Set
    End Property

    Public Property MechEfficiency() As Double
        Get
            Return _MechEfficiency
        End Get
        Set(ByVal value As Double)
            _MechEfficiency = value
        End Set
    End Property

    Public Property TransEfficiency() As Double
        Get
            Return _TransEfficiency
        End Get
        Set(ByVal value As Double)
            _TransEfficiency = value
        End Set
    End Property
End Class

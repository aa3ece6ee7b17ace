' Holds one row of a motion table: a time, a position, a torque and the name of a segment type.
' Each row keeps its own set of wizard objects, and the type name picks the active one. Because
' every instance builds its own wizards, rows never share wizard state.
Option Explicit On

Public Class TableClass
    Private _Time As Double
    Private _Position As Double
    Private _Type As String
    Private _Torque As Double

    Public WizardTypes As New Dictionary(Of String, StructuresModule.Wizard)
    Public WizardValues As StructuresModule.Wizard

    Public Sub New(ByVal Time As Double, ByVal Position As Double, ByVal Type As String, ByVal Torque As Double)
        _Time = Time
        _Position = Position
        ' The field is set directly, so WizardValues stays Nothing until the Type property is
        ' assigned.
        _Type = Type
        _Torque = Torque

        'Add new Wizards to this dictionary
        'Format: WizardTypes.Add(KeyValue, WizardName)
        'KeyValue is the string that is used in the program as the Type to check.
        'WizardName is the wizard itself as an object.
        Dim TempWizard As New AccelerationClass
        ' Dictionary.Add throws on a repeated key, so each wizard's TypeString must be distinct.
        WizardTypes.Add(TempWizard.TypeString, TempWizard)

        Dim TempWizard2 As New DwellClass
        WizardTypes.Add(TempWizard2.TypeString, TempWizard2)

        Dim TempWizard3 As New TriangleClass
        WizardTypes.Add(TempWizard3.TypeString, TempWizard3)

        Dim TempWizard4 As New TrapezoidClass
        WizardTypes.Add(TempWizard4.TypeString, TempWizard4)
    End Sub

    Public Property Time() As Double
        Get
            Return _Time
        End Get
        Set(ByVal value As Double)
            _Time = value
        End Set
    End Property

    Public Property Position() As Double
        Get
            Return _Position
        End Get
        Set(ByVal value As Double)
            _Position = value
        End Set
    End Property

    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            _Type = value
            ' An unknown name makes TryGetValue set WizardValues to Nothing rather than keep the
            ' previous wizard.
            WizardTypes.TryGetValue(_Type, WizardValues)
        End Set
    End Property

    Public Property Torque() As Double
        Get
            Return _Torque
        End Get
        Set(ByVal value As Double)
            _Torque = value
        End Set
    End Property


End Class

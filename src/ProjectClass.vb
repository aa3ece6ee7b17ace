''' <summary>
''' Holds the state of one sizing project: file name, load, counter, transmission, profile, filters,
''' motor, drive, cables and unit settings. The constructor creates a set of mechanism objects and
''' registers them by ID, and MechNumber picks which one the routing methods CalculateTorque,
''' SetField and GetField send their calls to. Setting MechNumber raises MechanismChangeEvent and
''' setting FileName raises FormChangeEvent, so listeners can refresh. Setting JRotation hands the
''' new value and this project to Profile.CalculateTorque.
''' </summary>
Public Class ProjectClass
    Event FormChangeEvent()
    Event MechanismChangeEvent()
    Private _FileName As String = "Untitled1"
    Dim _apppath As String = ""
    Public CSVpath As String = ""
    ''' <summary>
    ''' Starts at 0, so the routing methods do nothing until MechNumber holds the ID of a registered
    ''' mechanism.
    ''' </summary>
    Private _MechNumber As Integer = 0

    Private _JRot As Double = 0
    Private _InVoltage As Double = 0

   

    ''' <summary>
    ''' Keyed by each mechanism's own ID. Dictionary.Add throws if two mechanisms share an ID.
    ''' </summary>
    Public Mechanism As New Dictionary(Of Integer, IMech)
    Public Load As New LoadClass
    Public Counter As New CounterClass
    Public Transmission As New TransmissionClass
    Public Profile As New ProfileClass
    Public UserData As UserInfoStruct
    Public Filters As New FiltersClass
    ''' <summary>
    ''' Has no initializer, so it stays Nothing until a motor row is assigned.
    ''' </summary>
    Public Motor As ServoSizeDBDataSet.motorspecRow
    Public MotorSpId As Integer = 0

    Public DrivePartNo As String
    Public DriveSpId As Integer = 0
    ''' <summary>
    ''' VB array bounds are upper indexes: Options holds 3, InertiaVals 4 and Units 15 elements.
    ''' </summary>
    Public Options(2) As Integer
    Public InertiaVals(3) As SumInertiaClass
    Public Cables As New CableClass
    ''' <summary>
    ''' Starts with one MotorDataClass element rather than an empty array.
    ''' </summary>
    Public MotorData() As MotorDataClass = {New MotorDataClass}

    Public Units(14) As Integer

    Public Sub New()
        ' Each project builds its own mechanism instances here, so two ProjectClass objects never
        ' share mechanism state.
        Dim MechSel As New BallScrewClass
        Mechanism.Add(MechSel.ID, MechSel)
        Dim MechSel2 As New BeltClass
        Mechanism.Add(MechSel2.ID, MechSel2)
        Dim MechSel3 As New ChainClass
        Mechanism.Add(MechSel3.ID, MechSel3)
        Dim MechSel4 As New RackClass
        Mechanism.Add(MechSel4.ID, MechSel4)
        Dim MechSel5 As New RollFeedClass
        Mechanism.Add(MechSel5.ID, MechSel5)
        Dim MechSel6 As New LinearClass
        Mechanism.Add(MechSel6.ID, MechSel6)
        Dim MechSel7 As New RotationalClass
        Mechanism.Add(MechSel7.ID, MechSel7)
        Dim MechSel8 As New CrankClass
        Mechanism.Add(MechSel8.ID, MechSel8)

    End Sub
    Public Property MechNumber() As Integer
        Get
            Return _MechNumber
        End Get
        Set(ByVal value As Integer)
            ' The value is stored before the event is raised, so handlers that read MechNumber see
            ' the new value. The event fires on every assignment, even when the value is
            ' unchanged, and the value is not checked against the registered IDs.
            _MechNumber = value
            RaiseEvent MechanismChangeEvent()
        End Set
    End Property
    Public Property FileName() As String
        Get
            Return _FileName
        End Get
        Set(ByVal value As String)
            ' Handlers of FormChangeEvent see the new name because it is stored first.
            _FileName = value
            RaiseEvent FormChangeEvent()
        End Set
    End Property
    Public Property apppath() As String
        Get
            Return _apppath
        End Get
        Set(ByVal value As String)
            _apppath = value
        End Set
    End Property
    Public Property JRotation() As Double
        Get
            Return _JRot
        End Get
        Set(ByVal value As Double)
            ' Stored before the call, so the profile can read the new value through the project it
            ' receives.
            _JRot = value
            If _MechNumber = 5 Then
                Profile.CalculateTorque(_JRot, Me)
            Else
                Profile.CalculateTorque(_JRot, Me)
            End If
        End Set
    End Property

    Public Property InVoltage() As Double
        Get
            Return _InVoltage
        End Get
        Set(ByVal value As Double)
            _InVoltage = value
        End Set
    End Property

    ''' <summary>
    ''' An unknown MechNumber leaves the torque unchanged without any error.
    ''' </summary>
    Sub CalculateTorque()
        Dim MyMech As IMech = Nothing
        If Mechanism.TryGetValue(_MechNumber, MyMech) = True Then
            ' Only the selected mechanism computes. The other registered mechanisms are left
            ' untouched.
            MyMech.CalculateTorque(Profile, Load, Counter, Transmission)
        End If
    End Sub

    Sub SetField(ByVal Field As Integer, ByVal Value As Double)
        Dim MyMech As IMech = Nothing
        If Mechanism.TryGetValue(_MechNumber, MyMech) = True Then
            ' With no match, for example MechNumber 99, the value is dropped silently.
            MyMech.SetField(Field, Value)
        End If
    End Sub

    ''' <summary>
    ''' Returns a boxed 0 when no mechanism matches MechNumber, so callers cannot tell it from a
    ''' real zero.
    ''' </summary>
    Function GetField(ByVal Field As Integer) As Object
        Dim MyMech As IMech = Nothing
        If Mechanism.TryGetValue(_MechNumber, MyMech) = True Then
            Return MyMech.GetField(Field)
        Else
            Return 0
        End If
    End Function
    
    ''' <summary>
    ''' Returns an empty string for an unknown mechanism ID.
    ''' </summary>
    Function MechValid(ByVal MechId) As String
        Dim MyMech As IMech = Nothing
        ' Unlike the other lookups, this one uses the ID passed in rather than MechNumber, so any
        ' registered mechanism can be checked.
        If Mechanism.TryGetValue(MechId, MyMech) = True Then
            Return MyMech.Valid
        Else
            Return ""
        End If
    End Function
End Class

''' <summary>
''' Models one component's moment of inertia as a hollow cylinder, a rectangular box or a directly
''' entered value, chosen by Type 0, 1 or 2. Each adds an offset term from Field4 and is scaled by
''' Quantity and by Ratio squared. Mass and density are linked through the shape's volume. Whichever
''' of the two was set last stays fixed, and the other is recomputed when a dimension field changes.
''' Inertia is recalculated on every read.
''' </summary>
Public Class InertiaClass
    Private _Addition As Boolean = True
    Private _Name As String = "NewComponent"
    Private _Ratio As Double = 1.0
    Private _Material As Integer = 0
    Private _Density As Double = 0.0
    Private _Mass As Double = 0.0
    Private _Type As Integer = 0
    Private _Axis As Integer = 0
    Private _Field1 As Double = 0.0
    Private _Field2 As Double = 0.0
    Private _Field3 As Double = 0.0
    Private _Field4 As Double = 0.0
    Private _Quantity As Integer = 1
    ''' <summary>
    ''' Seven unit selectors kept alongside the values; Duplicate expects exactly seven entries.
    ''' </summary>
    Private _Units() As Integer = {0, 2, 2, 2, 2, 0, 0}
    Private _UseDensity As Boolean = True

    Public ReadOnly Property Inertia As Double
        Get
            Return CalculateInertia()
        End Get
    End Property

    Private Function CalculateInertia()
        Select Case _Type
            Case 0
                ' Hollow cylinder with diameters D1 and D2: m(D1²+D2²)/8 plus m·r² for the offset.
                ' Example: mass 2, D1 0, D2 0.1, r 0 gives 0.0025, and Ratio 2 raises it to 0.01.
                Return _Quantity * Ratio ^ 2 * (_Mass * (_Field2 ^ 2 + _Field3 ^ 2) / 8.0 + _Mass * _Field4 ^ 2)
            Case 1
                ' Box about the axis across width and length: m(W²+L²)/12 plus m·r². Height does
                ' not enter.
                Return _Quantity * Ratio ^ 2 * (_Mass * (_Field2 ^ 2 + _Field3 ^ 2) / 12.0 + _Mass * _Field4 ^ 2)
            Case 2
                ' Field1 is taken as the component's own inertia, and only the offset term uses
                ' the mass.
                Return _Quantity * Ratio ^ 2 * (_Field1 + _Mass * _Field4 ^ 2)
            Case Else
                Return 0
        End Select
    End Function

    Public Function Duplicate()
        ' Setters run on a new object whose dimensions are still zero, so Density and Mass are
        ' stored without recomputation. Because Mass is set after Density, UseDensity is false
        ' while the fields are copied, and it is restored last.
        Dim newInertia As New InertiaClass
        newInertia.Addition = _Addition
        newInertia.Name = _Name
        newInertia.Ratio = _Ratio
        newInertia.Material = _Material
        newInertia.Density = _Density
        newInertia.Mass = _Mass
        newInertia.Type = _Type
        newInertia.Axis = _Axis
        newInertia.Field1 = _Field1
        newInertia.Field2 = _Field2
        newInertia.Field3 = _Field3
        newInertia.Field4 = _Field4
        newInertia.Quantity = _Quantity
        newInertia.UseDensity = _UseDensity
        ' Units are copied element by element so the copy gets its own array instead of sharing
        ' this one.
        For iField As Integer = 0 To 6
            newInertia.Unit(iField) = _Units(iField)
        Next
        Return newInertia
    End Function

    Public ReadOnly Property Titles() As String()
        Get
            Select Case _Type
                Case 0
                    Return {"Height [h]", "Inner Diameter [D₁]", "Outer Diameter [D₂]", "Offset [r]"}
                Case 1
                    Return {"Height [H]", "Width [W]", "Length [L]", "Offset, [r]"}
                Case 2
                    ' The two blank titles mark fields the custom type does not use.
                    Return {"Inertia [I]", "", "", "Offset [r]"}
                Case Else
                    Return {"Field 1", "Field 2", "Field 3", "Field 4"}
            End Select
        End Get
    End Property

    Public Property Addition() As Boolean
        Get
            Return _Addition
        End Get
        Set(ByVal value As Boolean)
            _Addition = value
        End Set
    End Property


    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property Material() As Integer
        Get
            Return _Material
        End Get
        Set(ByVal value As Integer)
            _Material = value
            ' Choosing a material leaves Density unchanged and only marks density as the value to
            ' keep.
            _UseDensity = True
        End Set
    End Property

    Public Property Density() As Double
        Get
            Return _Density
        End Get
        Set(ByVal value As Double)
            _Density = value
            _UseDensity = True
            ' With zero volume, as for the custom type or unset dimensions, mass is left as it
            ' was.
            If Volume > 0.0 Then _Mass = _Density * Volume
        End Set
    End Property

    Public Property Mass() As Double
        Get
            Return _Mass
        End Get
        Set(ByVal value As Double)
            _Mass = value
            _UseDensity = False
            ' Example: a box 1×2×3 (volume 6) given mass 12 gets density 2.
            If Volume > 0.0 Then _Density = _Mass / Volume
        End Set
    End Property

    Private ReadOnly Property Volume() As Double
        Get
            Select Case _Type
                Case 0 ' Cylinder
                    ' Height times the ring area π/4·(D2²−D1²). If D1 exceeds D2 the result is
                    ' negative, and the mass and density updates skip it.
                    Return _Field1 * (Math.PI * (_Field3 / 2) ^ 2 - Math.PI * (_Field2 / 2) ^ 2)
                Case 1 ' Box
                    Return _Field1 * _Field2 * _Field3
                Case Else ' Custom
                    Return 0.0
            End Select
        End Get
    End Property

    Public Property Type() As Integer
        Get
            Return _Type
        End Get
        Set(ByVal value As Integer)
            ' Changing Type does not recompute mass or density; that happens on the next change to
            ' Field1, Field2 or Field3.
            _Type = value
        End Set
    End Property

    Public Property Axis() As Integer
        Get
            Return _Axis
        End Get
        Set(ByVal value As Integer)
            _Axis = value
        End Set
    End Property

    Public Property Field1() As Double
        Get
            Return _Field1
        End Get
        Set(ByVal value As Double)
            _Field1 = value
            RefreshMass()
        End Set
    End Property

    Public Property Field2() As Double
        Get
            Return _Field2
        End Get
        Set(ByVal value As Double)
            _Field2 = value
            RefreshMass()
        End Set
    End Property

    Public Property Field3() As Double
        Get
            Return _Field3
        End Get
        Set(ByVal value As Double)
            _Field3 = value
            RefreshMass()
        End Set
    End Property

    Public Property Field4() As Double
        Get
            Return _Field4
        End Get
        Set(ByVal value As Double)
            ' Field4 is only the offset and not part of the volume, so no mass refresh follows.
            _Field4 = value
        End Set
    End Property

    Public Property Ratio() As Double
        Get
            Return _Ratio
        End Get
        Set(ByVal value As Double)
            _Ratio = value
        End Set
    End Property

    Public Property Quantity() As Integer
        Get
            Return _Quantity
        End Get
        Set(ByVal value As Integer)
            _Quantity = value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the value named by UseDensity fixed and derives the other from the current volume.
    ''' Nothing changes while the volume is zero or negative.
    ''' </summary>
    Private Sub RefreshMass()
        If _UseDensity Then
            If Volume > 0.0 Then
                _Mass = _Density * Volume
            End If
        Else
            If Volume > 0.0 Then
                _Density = _Mass / Volume
            End If
        End If
    End Sub

    Public Property Unit() As Integer()
        Get
            ' Returns the internal array, so writing its elements changes this object. The setter
            ' likewise keeps the caller's array.
            Return _Units
        End Get
        Set(ByVal value As Integer())
            _Units = value
        End Set
    End Property

    Public Property UseDensity() As Boolean
        Get
            Return _UseDensity
        End Get
        Set(ByVal value As Boolean)
            _UseDensity = value
        End Set
    End Property

End Class

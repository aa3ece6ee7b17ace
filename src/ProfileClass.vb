''' <summary>
''' Turns a motion profile into sizing figures for a drive. ProfileData holds the linear points and
''' their times, AngularData holds the matching angular points, and Torque holds one torque
''' breakdown per point, all using the same index. CalculateTorque fills each point's torque terms
''' using the rotor inertia and the gearbox factors that the constructor loads from the add_factors
''' table, then stores the peak and time-weighted RMS torque. CalculateVelocity does the same for
''' angular velocity. The read-only properties only return what the last calculation stored.
''' </summary>
Public Class ProfileClass
    Private _UseCSV As Boolean = False
    Private _RMST As Double
    Private _MaxT As Double
    Private _RMSV As Double
    Private _MaxV As Double


    Public LengthUnit As Double = 1
    Public TorqueUnit As Double = 1
    Public TimeUnit As Double = 1
    Public LUnitIndex As Integer = 0
    Public TUnitIndex As Integer = 0

    Public SUnitIndex As Integer = 0

    Public Torque() As TorqueClass = New TorqueClass(-1) {}
    Public ProfileData As New List(Of ProfileDataStruct)
    Public AngularData() As ProfileDataStruct = New ProfileDataStruct(-1) {}


    Public TableData As New List(Of TableClass)

    Friend WithEvents ServoSizeDBData As ServoSizeDBDataSet
    Friend WithEvents Add_factorsTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.add_factorsTableAdapter

    Public Sub New()
        ServoSizeDBData = New ServoSizeDBDataSet
        Add_factorsTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.add_factorsTableAdapter
        Try
            ' If Fill throws, add_factors stays empty, so CalculateTorque later uses no gearbox
            ' inertia and an efficiency of 1.
            Add_factorsTableAdapter.Fill(ServoSizeDBData.add_factors)
        Catch ex As Exception
            ' A missing database is reported by ServoSize's setAdapters, which closes the window.
        End Try
        Add_factorsTableAdapter.ClearBeforeFill = True
    End Sub

    ''' <summary>
    ''' With Crank set, this returns the largest IRatio among points with positive RotorInertia and
    ''' an acceleration-to-velocity ratio above 1e-9. Otherwise, since MaxRatio starts at 0, it
    ''' returns the first positive IRatio at a point with positive RotorInertia, or 0 if there is
    ''' none.
    ''' </summary>
    ReadOnly Property IRatio(ByVal Crank As Boolean) As Double
        Get
            Dim i As Integer
            Dim MaxRatio As Double = 0
            If Crank Then
                For i = 0 To ProfileData.Count - 1
                    If Torque(i).RotorInertia > 0 AndAlso _
                            (ProfileData(i).Acceleration / ProfileData(i).Velocity) > 0.000000001 AndAlso MaxRatio < Torque(i).IRatio Then
                        MaxRatio = Torque(i).IRatio
                    End If
                Next
            Else
                For i = 0 To ProfileData.Count - 1
                    If Torque(i).RotorInertia > 0 AndAlso MaxRatio < Torque(i).IRatio Then
                        MaxRatio = Torque(i).IRatio
                        Return MaxRatio
                    End If
                Next
            End If
            Return MaxRatio
        End Get
    End Property
    Property EnableCSV() As Boolean
        Get
            Return _UseCSV
        End Get
        Set(ByVal value As Boolean)
            _UseCSV = value
        End Set
    End Property

    ReadOnly Property RMSTorque() As Double
        Get
            Return _RMST
        End Get
    End Property

    ReadOnly Property MaxTorque() As Double
        Get
            Return _MaxT
        End Get
    End Property
    ReadOnly Property RMSVel() As Double
        Get
            Return _RMSV
        End Get
    End Property

    ReadOnly Property MaxVel() As Double
        Get
            Return _MaxV
        End Get
    End Property

    Sub CalculateTorque(ByVal JRotation As Double, ByVal Data As ProjectClass)
        CalculateTorque(JRotation, Data, Data.MotorSpId)
    End Sub

   
    Sub CalculateTorque(ByVal JRotation As Double, ByVal Data As ProjectClass, ByVal motorsp_id As Integer)
        Dim RMSTorque As Double = 0
        Dim MaxTorque As Double = 0
        Dim GbInertia As Double = 0
        Dim GbEfficiency As Double = 1
        ' Only the first row matching motorsp_id is used. add_inertia is divided by 10000, so a
        ' stored 5 becomes a gearbox inertia of 0.0005.
        Dim addfact_Rows() As ServoSizeDBDataSet.add_factorsRow = _
           ServoSizeDBData.add_factors.Select("motorsp_id = " + motorsp_id.ToString())
        If addfact_Rows.Length > 0 Then
            GbInertia = addfact_Rows(0).add_inertia / 10000
            GbEfficiency = addfact_Rows(0).efficiency
        End If

        ' When MechNumber is 5, GetField(1) scales the rotor-inertia term and Gravity is
        ' recomputed from the incline. GearboxInertia is not assigned in this branch.
        If Data.MechNumber = 5 Then
            Dim i As Integer
            ' The loop starts at 1 because each point is weighted by the interval since the
            ' previous point, so point 0 is never updated or counted. RMS is the square root of
            ' the sum of Total² × dt / end time: totals 2 and 4 over dt 1 and 3 with end time 4
            ' give √((4·1+16·3)/4) = √13 ≈ 3.61.
            For i = 1 To ProfileData.Count - 1
                Torque(i).RotorInertia = Data.GetField(1) * AngularData(i).Acceleration * JRotation
                Torque(i).Gravity = ((Data.Load.Mass + Data.GetField(2) - Data.Counter.Mass) + JRotation) * Grav * Math.Sin(Data.Load.Incline)

                Torque(i).GearboxEfficiency = GbEfficiency
                If System.Math.Abs(Torque(i).Total) > MaxTorque Then MaxTorque = System.Math.Abs(Torque(i).Total)
                RMSTorque += Math.Pow(Torque(i).Total, 2) * (ProfileData(i).Time - ProfileData(i - 1).Time) / ProfileData(ProfileData.Count - 1).Time
            Next
        Else
            Dim i As Integer
            For i = 1 To ProfileData.Count - 1
                Torque(i).RotorInertia = AngularData(i).Acceleration * JRotation
                Torque(i).GearboxInertia = AngularData(i).Acceleration * GbInertia
                Torque(i).GearboxEfficiency = GbEfficiency
                If System.Math.Abs(Torque(i).Total) > MaxTorque Then MaxTorque = System.Math.Abs(Torque(i).Total)
                RMSTorque += Math.Pow(Torque(i).Total, 2) * (ProfileData(i).Time - ProfileData(i - 1).Time) / ProfileData(ProfileData.Count - 1).Time
            Next
        End If
        RMSTorque = Math.Sqrt(RMSTorque)
        _RMST = RMSTorque
        _MaxT = MaxTorque
    End Sub

    Sub CalculateVelocity()
        ' Both fields are reset here so that repeated calls do not add to an earlier result.
        _RMSV = 0
        _MaxV = 0
        Dim i As Integer
        For i = 1 To ProfileData.Count - 1
            If (System.Math.Abs(AngularData(i).Velocity) > _MaxV) Then _MaxV = System.Math.Abs(AngularData(i).Velocity)
            ' Each interval uses the mean of its endpoint velocities, so velocities 0 and 2 over
            ' dt 2 with end time 2 give (1)²·2/2 = 1 and an RMS of 1. The peak, in contrast, only
            ' checks points 1 onward.
            _RMSV += Math.Pow(0.5 * (AngularData(i).Velocity + AngularData(i - 1).Velocity), 2) * _
                            (ProfileData(i).Time - ProfileData(i - 1).Time) / ProfileData(ProfileData.Count - 1).Time
        Next
        _RMSV = Math.Sqrt(_RMSV)
    End Sub
End Class

' Saves a ProjectClass to an XML file and loads it back, using XmlSerializer on the flat
' SaveItemsClass as the file's shape. WriteXML copies the project into SaveItemsClass through
' SetSaveItems and writes the result to Project.apppath. ReadXML deserializes the file, rebuilds a
' new ProjectClass through GetSaveItems, and then sets the path on it. The profile table is stored
' as parallel arrays with one index per row; when path data is enabled, only time and position
' samples are stored instead. Writing reports any error in a message box and returns False, while
' reading lets exceptions reach the caller.
Imports System.Xml.Serialization
Imports System.IO

Public Module XMLModule
    ''' <summary>
    ''' Has no declared return type, so it returns Object holding True after a complete write, or
    ''' False after the error message.
    ''' </summary>
    Public Function WriteXML(ByRef Project As ProjectClass)
        Dim SaveItems As New SaveItemsClass

        Try
            SaveItems = SetSaveItems(Project)

            Dim Serializer As New XmlSerializer(GetType(SaveItemsClass))
            ' A StreamWriter opened on a path creates the file or overwrites an existing one.
            ' Using closes it even when Serialize throws.
            Using Writer As New StreamWriter(Project.apppath)
                Serializer.Serialize(Writer, SaveItems)
            End Using
            Return True

        Catch ex As Exception
            ' Any exception ends here, whether it comes from copying the project or from writing
            ' the file, and the method then returns False.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Error")

        End Try

        Return False
    End Function

    ''' <summary>
    ''' Has no Try block, so a missing file or malformed XML throws to the caller. apppath is passed
    ''' ByRef but is only read.
    ''' </summary>
    Public Function ReadXML(ByRef apppath As String)
        Dim SaveItems As New SaveItemsClass
        Dim Project As ProjectClass

        Dim Serializer As New XmlSerializer(GetType(SaveItemsClass))
        Using reader As New StreamReader(apppath)
            SaveItems = CType(Serializer.Deserialize(reader), SaveItemsClass)
        End Using
        ' GetSaveItems builds a fresh ProjectClass, so the path has to be set on it afterwards.
        Project = GetSaveItems(SaveItems)
        Project.apppath = apppath

        Return Project
    End Function

    Private Function SetSaveItems(ByRef Project As ProjectClass)
        Dim SaveItems As New SaveItemsClass
        Dim LastTableRow As Integer
        Dim LastPathRow As Integer

        SaveItems.MechNumber = Project.MechNumber
        SaveItems.UsePathData = Project.Profile.EnableCSV
        SaveItems.CSVPath = Project.CSVpath

        ' Field numbers 1 to 4 are restored by SetField with the same numbers in GetSaveItems, so
        ' both lists must stay matched.
        SaveItems.Field1 = Project.GetField(1)
        SaveItems.Field2 = Project.GetField(2)
        SaveItems.Field3 = Project.GetField(3)
        SaveItems.Field4 = Project.GetField(4)
        SaveItems.Load = Project.Load
        SaveItems.Counter = Project.Counter
        SaveItems.Transmission = Project.Transmission

        ' The last TableData row is the blank row that GetSaveItems appends, so it is left out.
        ' Example: 5 rows gives LastTableRow 3 and arrays indexed 0 to 3.
        LastTableRow = Project.Profile.TableData.Count - 2
        ' Index of the last path sample; every sample is saved, with none left out.
        LastPathRow = Project.Profile.ProfileData.Count - 1

        ' Table arrays are written only when LastTableRow > 0. For example, 3 rows give 1 and are
        ' saved, but 2 rows (one real row plus the blank row) give 0 and are not. Path data
        ' likewise needs at least two samples. In either case Time stays Nothing, and GetSaveItems
        ' then adds no rows.
        If (SaveItems.UsePathData = False) And (LastTableRow > 0) Then
            ReDim SaveItems.Time(LastTableRow)
            ReDim SaveItems.Position(LastTableRow)
            ReDim SaveItems.Type(LastTableRow)
            ReDim SaveItems.Torque(LastTableRow)
            ReDim SaveItems.Duration(LastTableRow)
            ReDim SaveItems.Distance(LastTableRow)
            ReDim SaveItems.Velocity(LastTableRow)
            ReDim SaveItems.AccelType(LastTableRow)
            ReDim SaveItems.Accel(LastTableRow)
            ReDim SaveItems.Decel(LastTableRow)
            ReDim SaveItems.JerkType(LastTableRow)
            ReDim SaveItems.Jerk(LastTableRow)
            ReDim SaveItems.ValidDuration(LastTableRow)
            ReDim SaveItems.ValidDistance(LastTableRow)
            ReDim SaveItems.ValidVelocity(LastTableRow)
            ReDim SaveItems.ValidAccel(LastTableRow)
            ReDim SaveItems.LockDuration(LastTableRow)
            ReDim SaveItems.LockDistance(LastTableRow)
            ReDim SaveItems.LockVelocity(LastTableRow)
            ReDim SaveItems.LockAccel(LastTableRow)

            ' Row 0 contributes only its position, and the loop starts at 1. Index 0 of every
            ' other array therefore keeps its default of 0, Nothing or False.
            SaveItems.Position(0) = Project.Profile.TableData(0).Position
            For I As Integer = 1 To LastTableRow
                SaveItems.Time(I) = Project.Profile.TableData(I).Time
                SaveItems.Position(I) = Project.Profile.TableData(I).Position
                SaveItems.Type(I) = Project.Profile.TableData(I).Type
                SaveItems.Torque(I) = Project.Profile.TableData(I).Torque
                ' Every row from 1 to LastTableRow must have WizardValues set, because its
                ' properties are read here without a check.
                SaveItems.Duration(I) = Project.Profile.TableData(I).WizardValues.Duration
                SaveItems.Distance(I) = Project.Profile.TableData(I).WizardValues.Distance
                SaveItems.Velocity(I) = Project.Profile.TableData(I).WizardValues.PeakVelocity
                SaveItems.AccelType(I) = Project.Profile.TableData(I).WizardValues.AccelType
                SaveItems.Accel(I) = Project.Profile.TableData(I).WizardValues.Acceleration
                SaveItems.Decel(I) = Project.Profile.TableData(I).WizardValues.Deceleration
                SaveItems.JerkType(I) = Project.Profile.TableData(I).WizardValues.JerkType
                SaveItems.Jerk(I) = Project.Profile.TableData(I).WizardValues.Jerk

                ' Indexes 0 to 3 map to duration, distance, velocity and acceleration.
                ' GetSaveItems restores them with the same indexes.
                SaveItems.ValidDuration(I) = Project.Profile.TableData(I).WizardValues.Valid(0)
                SaveItems.ValidDistance(I) = Project.Profile.TableData(I).WizardValues.Valid(1)
                SaveItems.ValidVelocity(I) = Project.Profile.TableData(I).WizardValues.Valid(2)
                SaveItems.ValidAccel(I) = Project.Profile.TableData(I).WizardValues.Valid(3)

                ' Uses the Wizard default property, so WizardValues(0) is the duration lock flag,
                ' not an array element.
                SaveItems.LockDuration(I) = Project.Profile.TableData(I).WizardValues(0)
                SaveItems.LockDistance(I) = Project.Profile.TableData(I).WizardValues(1)
                SaveItems.LockVelocity(I) = Project.Profile.TableData(I).WizardValues(2)
                SaveItems.LockAccel(I) = Project.Profile.TableData(I).WizardValues(3)
            Next
        ElseIf (SaveItems.UsePathData = True) And (LastPathRow > 0) Then
            'Instead load the pathdata plot data to the xml file.
            ReDim SaveItems.Time(LastPathRow)
            ReDim SaveItems.Position(LastPathRow)
            ' Unlike the table branch, this loop includes index 0, so the first sample's time is
            ' kept.
            For I As Integer = 0 To LastPathRow
                SaveItems.Time(I) = Project.Profile.ProfileData(I).Time
                SaveItems.Position(I) = Project.Profile.ProfileData(I).Position
            Next

        End If

        SaveItems.SUnitIndex = Project.Profile.SUnitIndex
        SaveItems.LUnitIndex = Project.Profile.LUnitIndex
        SaveItems.TUnitIndex = Project.Profile.TUnitIndex

        If Not IsNothing(Project.Motor) Then
            SaveItems.MotorSpId = Project.Motor.motorsp_id
        Else
            ' 0 is stored when the project has no motor.
            SaveItems.MotorSpId = 0
        End If

        SaveItems.DriveSpId = Project.DriveSpId
        ' These assignments share the project's arrays and objects rather than copying them, until
        ' Serialize writes them out.
        SaveItems.Options = Project.Options
        SaveItems.InertiaVals = Project.InertiaVals

        SaveItems.Cables = Project.Cables
        SaveItems.Units = Project.Units
        SaveItems.UserData = Project.UserData
        SaveItems.Filters = Project.Filters
        SaveItems.InVoltage = Project.InVoltage


        Return SaveItems
    End Function

    Private Function GetSaveItems(ByRef SaveItems As SaveItemsClass)
        Dim Project As New ProjectClass
        Dim LastTableRow As Integer
        Dim LastPathRow As Integer
        Dim PreviousVelocity As Double
        Dim ProfData As ProfileDataStruct

        Project.MechNumber = SaveItems.MechNumber
        ' EnableCSV is set before the branch below, because that branch depends on it.
        Project.Profile.EnableCSV = SaveItems.UsePathData

        Project.CSVpath = SaveItems.CSVPath

        Project.SetField(1, SaveItems.Field1)
        Project.SetField(2, SaveItems.Field2)
        Project.SetField(3, SaveItems.Field3)
        Project.SetField(4, SaveItems.Field4)
        Project.Load = SaveItems.Load
        Project.Counter = SaveItems.Counter
        Project.Transmission = SaveItems.Transmission

        ' Path data is restored only when it was enabled and Time exists. If it was enabled but
        ' Time is Nothing, neither branch runs.
        If Project.Profile.EnableCSV And Not IsNothing(SaveItems.Time) Then
            LastPathRow = SaveItems.Time.Length - 1

            'clear out existing pathdata profiledata.
            Project.Profile.ProfileData.Clear()

            'Add pathdata profiledata
            For I As Integer = 0 To LastPathRow
                ProfData = New ProfileDataStruct
                ProfData.Time = SaveItems.Time(I)
                ProfData.Position = SaveItems.Position(I)
                Project.Profile.ProfileData.Add(ProfData)
            Next

        ElseIf Not IsNothing(SaveItems.Time) Then
            LastTableRow = SaveItems.Time.Length - 1
            PreviousVelocity = 0

            For I As Integer = 0 To LastTableRow
                ' Each saved index becomes one row, including index 0. Row 0's Type is Nothing
                ' when SetSaveItems wrote it, so row 0 gets no wizard values.
                Project.Profile.TableData.Add(New TableClass(SaveItems.Time(I), SaveItems.Position(I), SaveItems.Type(I), SaveItems.Torque(I)))
                If Not IsNothing(SaveItems.Type(I)) Then
                    ' The saved type name selects this row's wizard object, which TryGetValue
                    ' stores into WizardValues through its ByRef argument. All of the following
                    ' writes go into that object.
                    Project.Profile.TableData.Last.WizardTypes.TryGetValue(SaveItems.Type(I), Project.Profile.TableData.Last.WizardValues)

                    ' The lock and valid arrays are checked as a group through LockDuration alone.
                    ' Files without them keep the wizard's own flags.
                    If Not IsNothing(SaveItems.LockDuration) Then
                        Project.Profile.TableData.Last.WizardValues(0) = SaveItems.LockDuration(I)
                        Project.Profile.TableData.Last.WizardValues(1) = SaveItems.LockDistance(I)
                        Project.Profile.TableData.Last.WizardValues(2) = SaveItems.LockVelocity(I)
                        Project.Profile.TableData.Last.WizardValues(3) = SaveItems.LockAccel(I)

                        Project.Profile.TableData.Last.WizardValues.Valid(0) = SaveItems.ValidDuration(I)
                        Project.Profile.TableData.Last.WizardValues.Valid(1) = SaveItems.ValidDistance(I)
                        Project.Profile.TableData.Last.WizardValues.Valid(2) = SaveItems.ValidVelocity(I)
                        Project.Profile.TableData.Last.WizardValues.Valid(3) = SaveItems.ValidAccel(I)
                    End If

                    ' PreviousVelocity holds the velocity saved for the previous acceleration segment, or 0
                    ' before the first. Example: velocities 100 then 50 give starting velocities 0
                    ' then 100. StartingVelocity must be set before PreviousVelocity is overwritten.
                    If (TypeOf Project.Profile.TableData.Last.WizardValues Is AccelerationClass) Then
                        CType(Project.Profile.TableData.Last.WizardValues, AccelerationClass).StartingVelocity = PreviousVelocity
                        PreviousVelocity = SaveItems.Velocity(I)
                    End If

                    Project.Profile.TableData.Last.WizardValues.Duration = SaveItems.Duration(I)
                    Project.Profile.TableData.Last.WizardValues.Distance = SaveItems.Distance(I)
                    Project.Profile.TableData.Last.WizardValues.PeakVelocity = SaveItems.Velocity(I)
                    Project.Profile.TableData.Last.WizardValues.AccelType = SaveItems.AccelType(I)
                    Project.Profile.TableData.Last.WizardValues.Acceleration = SaveItems.Accel(I)
                    Project.Profile.TableData.Last.WizardValues.Deceleration = SaveItems.Decel(I)
                    Project.Profile.TableData.Last.WizardValues.JerkType = SaveItems.JerkType(I)
                    Project.Profile.TableData.Last.WizardValues.Jerk = SaveItems.Jerk(I)
                    Project.Profile.TableData.Last.WizardValues.PeakVelocity = SaveItems.Velocity(I)
                End If
            Next
        End If
        ' A blank row with type Nothing is always appended, in both branches. SetSaveItems drops
        ' this row through Count - 2, so a save followed by a load keeps the row count the same.
        Project.Profile.TableData.Add(New TableClass(0.0, 0.0, Nothing, 0.0))

        Project.Profile.SUnitIndex = SaveItems.SUnitIndex
        Project.Profile.LUnitIndex = SaveItems.LUnitIndex
        Project.Profile.TUnitIndex = SaveItems.TUnitIndex

        Project.MotorSpId = SaveItems.MotorSpId
        Project.DriveSpId = SaveItems.DriveSpId
        Project.Options = SaveItems.Options

        'Remove the extra 0 entries in inertia lists that I started with in previous versions.
        For Each InVal In SaveItems.InertiaVals
            ' Every load removes the first item of each list. Saved lists are therefore expected
            ' to begin with that extra entry, and an empty list makes RemoveAt throw, which
            ' nothing here catches.
            InVal.Items.RemoveAt(0)
        Next
        ' Applies the same first-item removal to each transmission component's inertia list.
        For Each Component In SaveItems.Transmission.Component
            Component.Inertia.Items.RemoveAt(0)
        Next
        'Include everything else
        Project.InertiaVals = SaveItems.InertiaVals

        Project.Cables = SaveItems.Cables
        Project.Units = SaveItems.Units
        Project.UserData = SaveItems.UserData
        Project.Filters = SaveItems.Filters
        Project.InVoltage = SaveItems.InVoltage

        Return Project
    End Function

    Public Class SaveItemsClass
        Public MechNumber As Integer
        Public Field1 As Double
        Public Field2 As Double
        Public Field3 As Double
        Public Field4 As Double
        Public Load As New LoadClass
        Public Counter As New CounterClass
        Public Transmission As New TransmissionClass
        Public TableDataSize As Integer
        Public UserData As UserInfoStruct
        Public Filters As New FiltersClass

        Public CSVPath As String
        Public UsePathData As Boolean
        ''' <summary>
        ''' Shared by both modes, holding either table row times and positions or path samples.
        ''' </summary>
        Public Time() As Double
        Public Position() As Double

        ''' <summary>
        ''' Wizard type names used as lookup keys on load. Index 0 is Nothing.
        ''' </summary>
        Public Type() As String
        Public Torque() As Double
        Public Duration() As Double
        Public ValidDuration() As Boolean
        Public LockDuration() As Boolean
        Public Distance() As Double
        Public ValidDistance() As Boolean
        Public LockDistance() As Boolean
        Public Velocity() As Double
        Public ValidVelocity() As Boolean
        Public LockVelocity() As Boolean
        Public AccelType() As Integer
        Public Accel() As Double
        Public ValidAccel() As Boolean
        Public LockAccel() As Boolean
        Public Decel() As Double
        Public JerkType() As Integer
        Public Jerk() As Double

        Public SUnitIndex As Integer
        Public LUnitIndex As Integer
        Public TUnitIndex As Integer
        Public MotorSpId As Integer
        Public DriveSpId As Integer
        ''' <summary>
        ''' VB array bounds are inclusive: Options(4) has 5 elements, InertiaVals(3) has 4, and
        ''' Units(14) has 15.
        ''' </summary>
        Public Options(4) As Integer
        Public InertiaVals(3) As SumInertiaClass
        Public Cables As New CableClass
        Public Units(14) As Integer
        Public InVoltage As Double

    End Class
End Module

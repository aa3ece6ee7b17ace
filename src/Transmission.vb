Public Class Transmission
    Public Results As TransmissionClass
    ' Factors from the caller's units to kg·m² and N·m.
    Dim InertiaConv As Double = 1
    Dim TorqueConv As Double = 1
    Dim InertiaText As String = ""
    Dim TorqueText As String = ""
    ' True while code fills the grid, so its change handler writes nothing back.
    Dim Loading As Boolean

    Public Sub InitializeComponents(ByVal Project As ProjectClass, ByVal inertiaUnit As String, ByVal inertiaFactor As Double, ByVal torqueUnit As String, ByVal torqueFactor As Double)
        ' The dialog edits a copy, so Cancel leaves the project's transmission as it was.
        Results = DirectCast(Project.Transmission.Duplicate, TransmissionClass)
        InertiaConv = inertiaFactor
        TorqueConv = torqueFactor
        InertiaText = inertiaUnit
        TorqueText = torqueUnit
        colInertia.HeaderText = "Inertia [" & inertiaUnit & "]"
        colTorque.HeaderText = "Added torque [" & torqueUnit & "]"
        ' Made now: Mono makes it when a Type cell first opens, and ends that edit with an empty type.
        BindingContext = New BindingContext
        If dgvComponents.Rows.Count = 0 Then dgvComponents.Rows.Add(6)
        ShowComponents()
    End Sub

    ''' <summary>
    ''' Recalculates and shows each component (motor first) and the totals in the caller's units.
    ''' </summary>
    Private Sub ShowComponents()
        Loading = True
        Results.Calculate()
        For i As Integer = 0 To 5
            Dim c As TranCompClass = Results.Component(i)
            dgvComponents.Rows(i).SetValues(c.ComName, colType.Items(c.TypeVal), c.MotorSide, c.LoadSide, c.GearVal, c.InertiaVal / InertiaConv, Nothing, c.TorVal / TorqueConv, c.EffVal)
        Next
        lblTotals.Text = String.Format("Gear ratio: {0:G6}     Inertia: {1:G6} {2}     Added torque: {3:G6} {4}     Efficiency: {5:G6}", _
            Results.GearRatio, Results.Inertia / InertiaConv, InertiaText, Results.AddTorque / TorqueConv, TorqueText, Results.Efficiency)
        Loading = False
    End Sub

    Private Sub dgvComponents_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvComponents.CellValueChanged
        If Loading Or e.RowIndex < 0 Then Exit Sub
        Dim c As TranCompClass = Results.Component(e.RowIndex)
        Dim v As Object = dgvComponents.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        If IsNothing(v) Or IsDBNull(v) Then Exit Sub
        Select Case e.ColumnIndex
            Case colName.Index
                c.ComName = v
            Case colType.Index
                c.TypeVal = colType.Items.IndexOf(v)
            Case colMotorSide.Index
                c.MotorSide = v
            Case colLoadSide.Index
                c.LoadSide = v
            Case colInertia.Index
                c.InertiaVal = v * InertiaConv
            Case colTorque.Index
                c.TorVal = v * TorqueConv
            Case colEfficiency.Index
                c.EffVal = v
        End Select
        ShowComponents()
    End Sub

    Private Sub dgvComponents_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvComponents.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim c As TranCompClass = Results.Component(e.RowIndex)
        If e.ColumnIndex = colReset.Index Then
            Results.Reset(e.RowIndex)
        ElseIf e.ColumnIndex = colInertiaCalc.Index Then
            ' The component's own parts and unit index are kept for the next time.
            Dim inertiaform As New InertiaCalc
            inertiaform.InitializeComponents(c.Inertia, c.InertiaUnits)
            If inertiaform.ShowDialog = DialogResult.OK Then
                c.Inertia = inertiaform.Inertias
                c.InertiaUnits = inertiaform.TotalUnit
                c.InertiaVal = inertiaform.Inertia
            End If
        Else
            Exit Sub
        End If
        ShowComponents()
    End Sub
End Class

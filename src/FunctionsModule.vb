''' <summary>
''' Shared helpers for unit combo boxes, text parsing and charts.
''' </summary>
Module FunctionsModule

    ' Names of the units that the SI and US buttons of the Units dialog select, from the unit table.
    Private SiUnits As New List(Of String)
    Private UsUnits As New List(Of String)

    ''' <summary>
    ''' Keeps the names of the SI and US units of the unit table, once the tables are filled.
    ''' </summary>
    Public Sub SetUnitStrings(ByVal DataSet As ServoSizeDBDataSet)
        SiUnits.Clear()
        UsUnits.Clear()
        For Each Row As ServoSizeDBDataSet.unitRow In DataSet.unit
            If Row.si Then SiUnits.Add(Row.unit_name)
            If Row.us Then UsUnits.Add(Row.unit_name)
        Next
    End Sub

    ''' <summary>
    ''' Selects the SI unit in a unit combo box.
    ''' </summary>
    Public Sub SetToSi(ByVal Combo As ComboBox)
        SelectUnit(Combo, SiUnits)
    End Sub

    ''' <summary>
    ''' Selects the US unit in a unit combo box.
    ''' </summary>
    Public Sub SetToUs(ByVal Combo As ComboBox)
        SelectUnit(Combo, UsUnits)
    End Sub

    Private Sub SelectUnit(ByVal Combo As ComboBox, ByVal Names As List(Of String))
        For i As Integer = 0 To Combo.Items.Count - 1
            If Names.Contains(Combo.GetItemText(Combo.Items(i))) Then
                Combo.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the number in Text, or NaN when Text is not a number.
    ''' </summary>
    Public Function TestValue(ByVal Text As String) As Double
        Dim Value As Double
        If Double.TryParse(Text, Value) Then Return Value
        Return Double.NaN
    End Function

    ''' <summary>
    ''' Returns the index of the point of Series whose X value is nearest to X.
    ''' </summary>
    Public Function FindNearestPoint(ByVal X As Double, ByVal Series As System.Windows.Forms.DataVisualization.Charting.Series) As Integer
        Dim Nearest As Integer = 0
        For i As Integer = 1 To Series.Points.Count - 1
            If Math.Abs(Series.Points(i).XValue - X) < Math.Abs(Series.Points(Nearest).XValue - X) Then Nearest = i
        Next
        Return Nearest
    End Function

End Module

''' <summary>
''' Shared helpers for unit combo boxes, text parsing and charts.
''' </summary>
Module FunctionsModule

    ''' <summary>
    ''' Returns the number in Text, or NaN when Text is not a number.
    ''' </summary>
    Public Function TestValue(ByVal Text As String) As Double
        Dim Value As Double
        If Double.TryParse(Text, Value) Then Return Value
        Return Double.NaN
    End Function

End Module

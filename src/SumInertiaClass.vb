''' <summary>
''' Totals its items' inertias, adding items with Addition true and subtracting the rest. It starts
''' with one default item of inertia 0, and an empty list totals 0.
''' </summary>
Public Class SumInertiaClass
    Public Items As New List(Of InertiaClass)
    Public Sub New()
        Items.Add(New InertiaClass)
    End Sub

    Public ReadOnly Property Inertia() As Double
        Get
            Dim total As Double = 0.0
            For Each oneItem In Items
                If oneItem.Addition Then
                    total = total + oneItem.Inertia
                Else
                    total = total - oneItem.Inertia
                End If
            Next
            Return total
        End Get
    End Property

End Class

' Draws a numeric value as a bar whose length and colour show how it compares with 1, along with a
' column type that accepts only this cell. Paint draws the cell chrome first, then a red bar below
' 1 or a green bar from 1 up, then the text on top. Values of 2 or more fill the cell.
Option Explicit On

Imports System.Drawing
Imports System.ComponentModel

Public Class DataGridViewRedGreenCell
    Inherits DataGridViewTextBoxCell
    ''' <summary>
    ''' Holds the brush from the latest paint; it is disposed and rebuilt for each bar drawn.
    ''' </summary>
    Private brushPercent As Brush

    Public Sub New()
        Me.Style.Format = ""
        Me.Style.SelectionForeColor = Color.Black
    End Sub

    Public Overrides ReadOnly Property EditType() As Type
        ' Return Nothing, because there is no editing control.
        Get
            Return Nothing
        End Get
    End Property

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)

        Dim d As Double = 0

        If Not value Is Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) Then
            d = value
        End If

        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, (DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border Or DataGridViewPaintParts.ErrorIcon Or DataGridViewPaintParts.Focus Or DataGridViewPaintParts.SelectionBackground))

        Dim rect As New Rectangle

        ' Zero, negative and non-numeric values draw no bar, and only the text pass below runs.
        If d > 0 Then

            rect.X = cellBounds.X + 2

            rect.Y = cellBounds.Y + 2

            If d < 1 Then
                ' Width is half the value's share of the cell: in a 100 px cell, d = 0.5 gives 25
                ' - 6 = 19, while d = 0.1 gives -1, which is raised to the 7% floor of 7.
                rect.Width = cellBounds.Width * (d / 2) - 6
                If rect.Width < (0.07 * cellBounds.Width) Then rect.Width = (0.07 * cellBounds.Width)
            ElseIf d < 2 Then
                ' Between 1 and 2 no floor is applied; for example, d = 1.5 gives 75 - 6 = 69.
                rect.Width = cellBounds.Width * (d / 2) - 6
            Else
                ' Values of 2 or more are capped at the full inner width.
                rect.Width = cellBounds.Width - 6
            End If

            rect.Height = cellBounds.Height - 6

            If rect.Width > 0 Then

                If Not brushPercent Is Nothing Then
                    brushPercent.Dispose()
                    brushPercent = Nothing
                End If

                ' The colour splits at 1, the same point where the floor stops applying: green
                ' from 1 up, red below it.
                If d >= 1 Then
                    brushPercent = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.LawnGreen, Color.Green, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
                Else
                    brushPercent = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.Tomato, Color.Red, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
                End If

                graphics.FillRectangle(brushPercent, rect)
                graphics.DrawRectangle(Pens.DimGray, rect)

            End If

        End If

        ' Any numeric value under 0.01, including zero and negatives, is shown as "0" whatever the
        ' column format would produce.
        If IsNumeric(value) AndAlso value < 0.01 Then formattedValue = "0"

        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, (DataGridViewPaintParts.ContentForeground))

    End Sub
End Class

Public Class DataGridViewRedGreenColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New DataGridViewRedGreenCell())
    End Sub

    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)

            ' Ensure that the cell used for the template is a DataGridViewRedGreenCell.
            If Not (value Is Nothing) AndAlso _
                Not GetType(DataGridViewRedGreenCell).IsAssignableFrom(value.GetType()) Then
                ' Any template that is not a DataGridViewRedGreenCell is rejected, while Nothing
                ' passes through.
                Throw New InvalidCastException("Must be a DataGridViewRedGreenCell")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property
End Class

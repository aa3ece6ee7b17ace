' Draws a numeric ratio, shown as a percentage, as a bar that is full and green up to 1 and that
' shrinks and turns yellow above 1, along with a column type limited to this cell. Paint uses two
' base Paint passes with separate parts (chrome first, text last) and draws the bar between them.
Option Explicit On

Imports System.Drawing
Imports System.ComponentModel

Public Class DataGridViewYellowGreenCell
    Inherits DataGridViewTextBoxCell
    ''' <summary>
    ''' Holds the brush from the latest paint; it is disposed and rebuilt for each bar drawn.
    ''' </summary>
    Private brushPercent As Brush

    Public Sub New()
        ' The "0%" format multiplies the value by 100 for display, so 1.25 shows as 125%.
        Me.Style.Format = "0%"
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

        ' Zero, negative, Nothing, DBNull and non-numeric values skip the bar and show only text.
        If d > 0 Then

            rect.X = cellBounds.X + 2
            rect.Y = cellBounds.Y + 2

            If d > 1 Then

                ' Above 1 the width falls as 1/d: in a 100 px cell, d = 1.25 gives 80 - 6 = 74,
                ' while d = 20 gives -1, which is raised to the 7% floor of 7.
                rect.Width = cellBounds.Width / d - 6

                If rect.Width < (0.07 * cellBounds.Width) Then rect.Width = (0.07 * cellBounds.Width)

            Else

                ' Any value above 0 up to 1 fills the inner width, which is 94 in a 100 px cell.
                rect.Width = cellBounds.Width - 6

            End If

            rect.Height = cellBounds.Height - 6

            If rect.Width > 0 Then

                If Not brushPercent Is Nothing Then
                    brushPercent.Dispose()
                    brushPercent = Nothing
                End If

                ' Green marks the full-width case, and yellow marks the shrunken bar for values
                ' above 1.
                If d <= 1 Then
                    brushPercent = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.LawnGreen, Color.Green, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
                Else
                    brushPercent = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.LightYellow, Color.Yellow, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
                End If

                graphics.FillRectangle(brushPercent, rect)
                graphics.DrawRectangle(Pens.DimGray, rect)

            End If

        End If

        ' Second pass draws only the text, so it sits on top of the bar.
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, (DataGridViewPaintParts.ContentForeground))

    End Sub
End Class

Public Class DataGridViewYellowGreenColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New DataGridViewYellowGreenCell())
    End Sub

    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)

            ' Ensure that the cell used for the template is a DataGridViewYellowGreenCell.
            If Not (value Is Nothing) AndAlso _
                Not GetType(DataGridViewYellowGreenCell).IsAssignableFrom(value.GetType()) Then
                ' Any template that is not a DataGridViewYellowGreenCell is rejected, while
                ' Nothing passes through.
                Throw New InvalidCastException("Must be a DataGridViewYellowGreenCell")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property
End Class

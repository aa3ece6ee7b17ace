' Paints a numeric cell value as a shaded bar behind its text, and supplies a column type that
' hosts only this cell. Paint draws the cell chrome first, then a green bar whose width shrinks as
' the value rises above 1, then the text on top. A missing, non-numeric or non-positive value gets
' a full-width yellow bar labelled "Non-Stock" instead.
Option Explicit On

Imports System.Drawing
Imports System.ComponentModel

Public Class DataGridViewCostCell
    Inherits DataGridViewTextBoxCell
    ''' <summary>
    ''' Holds the gradient brush from the latest paint; each bar drawn disposes the previous brush
    ''' before building one sized to the new rectangle.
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

        ' Stays 0 for Nothing, DBNull or non-numeric values, which sends them to the "Non-Stock"
        ' branch.
        Dim d As Double = 0 

        If Not value Is Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) Then
            d = value
        End If

        ' First pass draws everything except the text, so the bar can cover the background and the
        ' text can still be drawn above the bar.
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, (DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border Or DataGridViewPaintParts.ErrorIcon Or DataGridViewPaintParts.Focus Or DataGridViewPaintParts.SelectionBackground))

        Dim rect As New Rectangle

        If d > 0 Then

            rect.X = cellBounds.X + 2
            rect.Y = cellBounds.Y + 2

            If d >= 1 Then

                ' Width falls as 1/d: in a 100 px cell, d = 2 gives 100 * 0.5 - 6 = 44, while d =
                ' 20 gives -1, which the next line raises to the 7% floor of 7.
                rect.Width = cellBounds.Width * (1 / d) - 6
                If rect.Width < (0.07 * cellBounds.Width) Then rect.Width = (0.07 * cellBounds.Width)

            Else

                ' Values between 0 and 1 get the same full inner width as d = 1, which is 94 in a
                ' 100 px cell.
                rect.Width = cellBounds.Width - 6

            End If


            rect.Height = cellBounds.Height - 6

            If rect.Width > 0 Then

                If Not brushPercent Is Nothing Then
                    brushPercent.Dispose()
                    brushPercent = Nothing
                End If

                brushPercent = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.LawnGreen, Color.Green, System.Drawing.Drawing2D.LinearGradientMode.Vertical)

                graphics.FillRectangle(brushPercent, rect)
                graphics.DrawRectangle(Pens.DimGray, rect)

            End If

            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, (DataGridViewPaintParts.ContentForeground))

        Else

            ' Zero, negative and non-numeric values fill the whole inner rectangle in yellow
            ' rather than drawing a proportional bar.
            Dim r As New Rectangle

            r.X = cellBounds.X + 2
            r.Y = cellBounds.Y + 2

            r.Width = cellBounds.Width - 6

            r.Height = cellBounds.Height - 6

            If r.Width > 0 Then

                If Not brushPercent Is Nothing Then
                    brushPercent.Dispose()
                    brushPercent = Nothing
                End If

                brushPercent = New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.LightYellow, Color.Yellow, System.Drawing.Drawing2D.LinearGradientMode.Vertical)

                graphics.FillRectangle(brushPercent, r)
                graphics.DrawRectangle(Pens.DimGray, r)

            End If

            ' Passes the literal "Non-Stock" as the formatted value, so it replaces whatever the
            ' cell style's format would have produced.
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, "Non-Stock", errorText, cellStyle, advancedBorderStyle, (DataGridViewPaintParts.ContentForeground))

        End If

    End Sub
End Class

Public Class DataGridViewCostColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New DataGridViewCostCell())
    End Sub

    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)

            ' Ensure that the cell used for the template is a DataGridViewCostCell.
            If Not (value Is Nothing) AndAlso _
                Not GetType(DataGridViewCostCell).IsAssignableFrom(value.GetType()) Then
                ' Any template that is not a DataGridViewCostCell fails here, while Nothing passes
                ' through to the base setter.
                Throw New InvalidCastException("Must be a DataGridViewCostCell")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property
End Class

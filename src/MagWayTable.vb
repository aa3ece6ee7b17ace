''' <summary>
''' Loads motor stock into a grid, filters it by the motor name label's Tag, and shows the total of
''' quantity times length in a label. That total is recomputed after every cell edit. On load the
''' fill runs before the filter and the total, so both work on loaded rows.
''' </summary>
Public Class MagWayTable


    Private Sub MagWayTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Motor_stockTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_stock)
        MagWayDataGrid.Columns("MotorspidDataGridViewTextBoxColumn").Visible = False
        findWays()
        calcLength()
    End Sub
    Private Sub MagWayDataGrid_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MagWayDataGrid.CellEndEdit
        calcLength()
    End Sub
    Private Sub calcLength()
        Dim totalLength As Integer = 0
        Dim qty As Integer
        Dim row As Integer
        For row = 0 To MagWayDataGrid.RowCount - 1
            ' Rows whose quantity is not an integer are set to 0 and add nothing. Each product is
            ' rounded into the Integer total, so 2 × 1.5 adds 3.
            If Integer.TryParse(MagWayDataGrid("Quantity", row).Value, qty) Then
                totalLength += CDbl(MagWayDataGrid("Quantity", row).Value) * CDbl(MagWayDataGrid("LengthDataGridViewTextBoxColumn", row).Value)
            Else
                MagWayDataGrid("Quantity", row).Value = 0
            End If
        Next
        lblValue.Text = totalLength
    End Sub
    Private Sub findWays()
        MagWayDataGrid.Columns("MotorspidDataGridViewTextBoxColumn").Visible = False
        ' The label's Tag is used as the row filter expression.
        MotorStockBindingSource.Filter = lblMotorName.Tag

    End Sub
End Class

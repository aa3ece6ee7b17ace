''' <summary>
''' Keeps one chosen unit for each of eight quantities, each picked in its own combo box. On load it
''' fills the unit table and restores every box's selection from the saved settings. The SI and US
''' buttons apply SetToSi or SetToUs to all eight boxes. OK records each selection twice: in
''' DefaultUnits, keyed by the box's binding filter, and in the settings that the next load reads
''' back.
''' </summary>
Public Class Units
    ''' <summary>
    ''' Maps a filter string to a list position, not to a row id, and is written only when OK is
    ''' clicked.
    ''' </summary>
    Public DefaultUnits As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)

    Private Sub Units_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The fill must come first, because the bound boxes have no items until it runs and
        ' setting a SelectedIndex beyond the item count throws.
        Me.UnitTableAdapter.Fill(Me.ServoSizeDBDataSet.unit)
        cbLength.SelectedIndex = My.Settings.LengthUnit
        cbAngle.SelectedIndex = My.Settings.AngleUnit
        cbForce.SelectedIndex = My.Settings.ForceUnit
        cbTorque.SelectedIndex = My.Settings.TorqueUnit
        cbMass.SelectedIndex = My.Settings.MassUnit
        cbInertia.SelectedIndex = My.Settings.InertiaUnit
        cbTime.SelectedIndex = My.Settings.TimeUnit
        cbDensity.SelectedIndex = My.Settings.DensityUnit
    End Sub

    Private Sub btnSI_Click(sender As System.Object, e As System.EventArgs) Handles btnSI.Click
        ' Selections changed by these buttons are stored only once OK is clicked.
        SetToSi(cbLength)
        SetToSi(cbAngle)
        SetToSi(cbForce)
        SetToSi(cbTorque)
        SetToSi(cbMass)
        SetToSi(cbInertia)
        SetToSi(cbTime)
        SetToSi(cbDensity)
    End Sub

    Private Sub btnUS_Click(sender As System.Object, e As System.EventArgs) Handles btnUS.Click
        SetToUs(cbLength)
        SetToUs(cbAngle)
        SetToUs(cbForce)
        SetToUs(cbTorque)
        SetToUs(cbMass)
        SetToUs(cbInertia)
        SetToUs(cbTime)
        SetToUs(cbDensity)
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' Keys are the filter strings, e.g. "item_id = 8" for angle. A repeated OK overwrites the
        ' earlier entries.
        DefaultUnits(CType(cbAngle.DataSource, BindingSource).Filter) = cbAngle.SelectedIndex
        DefaultUnits(CType(cbForce.DataSource, BindingSource).Filter) = cbForce.SelectedIndex
        DefaultUnits(CType(cbTorque.DataSource, BindingSource).Filter) = cbTorque.SelectedIndex
        DefaultUnits(CType(cbMass.DataSource, BindingSource).Filter) = cbMass.SelectedIndex
        DefaultUnits(CType(cbLength.DataSource, BindingSource).Filter) = cbLength.SelectedIndex
        DefaultUnits(CType(cbInertia.DataSource, BindingSource).Filter) = cbInertia.SelectedIndex
        DefaultUnits(CType(cbTime.DataSource, BindingSource).Filter) = cbTime.SelectedIndex
        DefaultUnits(CType(cbDensity.DataSource, BindingSource).Filter) = cbDensity.SelectedIndex

        ' A saved index must still fit the box's filtered list when Units_Load restores it.
        My.Settings.LengthUnit = cbLength.SelectedIndex
        My.Settings.AngleUnit = cbAngle.SelectedIndex
        My.Settings.ForceUnit = cbForce.SelectedIndex
        My.Settings.TorqueUnit = cbTorque.SelectedIndex
        My.Settings.MassUnit = cbMass.SelectedIndex
        My.Settings.InertiaUnit = cbInertia.SelectedIndex
        My.Settings.TimeUnit = cbTime.SelectedIndex
        My.Settings.DensityUnit = cbDensity.SelectedIndex
    End Sub
End Class

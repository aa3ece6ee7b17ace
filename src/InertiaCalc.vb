''' <summary>
''' Edits a list of inertia parts duplicated from the caller's and shows their summed inertia.
''' InitializeComponents must run before the form loads, because InertiaCalc_Load fills the part
''' list from Inertias, applies StartUnit and then selects the first part. Selecting a part copies
''' its settings into the controls, and ShowFields shows each stored value divided by its unit's
''' factor. Each edit handler writes the typed value, times its unit factor, back into the selected
''' part and refreshes the display. The Loading flag is set whenever code fills controls, so the
''' change events this raises write nothing back.
''' </summary>
Public Class InertiaCalc
    Public Inertias As SumInertiaClass
    Dim StartUnit As Integer
    ' True while code fills the controls, so their change handlers write nothing back.
    Dim Loading As Boolean = True
    ''' <summary>
    ''' Fields, FieldLabels and FieldUnits run in parallel: index i, from 0 to 3, addresses the
    ''' part's property Field(i+1) through CallByName, its title Titles(i) and unit slot i+1.
    ''' </summary>
    Dim Fields() As CustomTextBox
    Dim FieldLabels() As Label
    Dim FieldUnits() As ComboBox

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Fields = {tbField1, tbField2, tbField3, tbField4}
        FieldLabels = {lblField1, lblField2, lblField3, lblField4}
        FieldUnits = {cbUnit1, cbUnit2, cbUnit3, cbUnit4}
    End Sub

    Public Sub InitializeComponents(ByVal parts As SumInertiaClass, ByVal unitIndex As Integer)
        ' The dialog edits copies, so Cancel leaves the caller's parts unchanged.
        Inertias = New SumInertiaClass
        Inertias.Items.Clear()
        For Each item As InertiaClass In parts.Items
            Inertias.Items.Add(item.Duplicate)
        Next
        StartUnit = unitIndex
    End Sub

    ''' <summary>
    ''' Total of all parts in kg·m².
    ''' </summary>
    Public ReadOnly Property Inertia() As Double
        Get
            Return Inertias.Inertia
        End Get
    End Property

    Public ReadOnly Property TotalUnit() As Integer
        Get
            Return cbTotalUnit.SelectedIndex
        End Get
    End Property

    ''' <summary>
    ''' The tables are filled before StartUnit is applied and a part is shown. Selecting index 0
    ''' after Loading is cleared raises lbParts_SelectedIndexChanged, which shows the first part, so
    ''' at least one part is needed here.
    ''' </summary>
    Private Sub InertiaCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UnitTableAdapter.Fill(Me.ServoSizeDBDataSet.unit)
        Me.MaterialTableAdapter.Fill(Me.ServoSizeDBDataSet.material)
        cbTotalUnit.SelectedIndex = StartUnit
        For Each item As InertiaClass In Inertias.Items
            lbParts.Items.Add(item.Name)
        Next
        Loading = False
        lbParts.SelectedIndex = 0
    End Sub

    Private Function Part() As InertiaClass
        ' Inertias.Items and lbParts hold the parts in the same order, so the list index picks the
        ' part.
        Return Inertias.Items(lbParts.SelectedIndex)
    End Function

    ' For the custom shape Field1 is an inertia, kept in unit slot 0.
    Private Function FieldUnit(ByVal i As Integer) As ComboBox
        ' For a type 2 part, field 1 is converted with cbUnit0's factor; all other fields use
        ' FieldUnits(i).
        If i = 0 And Part().Type = 2 Then Return cbUnit0
        Return FieldUnits(i)
    End Function

    Private Sub lbParts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbParts.SelectedIndexChanged
        ' Index -1, with nothing selected, has no part to show.
        If Loading Or lbParts.SelectedIndex < 0 Then Exit Sub
        ' Loading stays set while the controls take the part's values, so their handlers do not
        ' write half-updated units or values back into it.
        Loading = True
        Dim p As InertiaClass = Part()
        tbName.Text = p.Name
        ckSubtract.Checked = Not p.Addition
        cbType.SelectedIndex = p.Type
        cbUnit0.SelectedIndex = p.Unit(0)
        For i As Integer = 0 To 3
            ' Unit slot 0 is the custom shape's inertia unit, slots 1 to 4 are the field units, 5
            ' is density and 6 is mass.
            FieldUnits(i).SelectedIndex = p.Unit(i + 1)
        Next
        cbDensityUnit.SelectedIndex = p.Unit(5)
        cbMassUnit.SelectedIndex = p.Unit(6)
        ' A part whose density was never set shows no material, so choosing one sets it.
        cbMaterial.SelectedIndex = If(p.Density = 0, -1, p.Material)
        tbQuantity.Text = p.Quantity
        tbRatio.Text = p.Ratio
        Loading = False
        ShowFields()
    End Sub

    ''' <summary>
    ''' Shows the selected part's titles and values in its units, and the total.
    ''' </summary>
    Private Sub ShowFields()
        Loading = True
        Dim p As InertiaClass = Part()
        For i As Integer = 0 To 3
            FieldLabels(i).Text = p.Titles(i)
            ' A blank title hides the field together with its label and unit box, so each type
            ' shows only the fields it titles.
            FieldLabels(i).Visible = p.Titles(i) <> ""
            Fields(i).Visible = FieldLabels(i).Visible
            FieldUnits(i).Visible = FieldLabels(i).Visible
            ' Reads Field1 to Field4 by name and divides the stored value by the unit factor; for
            ' example, 0.05 with a factor of 0.001 shows as 50.
            Fields(i).Text = Format(CallByName(p, "Field" & (i + 1), CallType.Get) / FieldUnit(i).SelectedValue, "G6")
        Next
        cbUnit0.Visible = p.Type = 2
        cbUnit1.Visible = Not cbUnit0.Visible
        rbDensity.Checked = p.UseDensity
        rbMass.Checked = Not p.UseDensity
        tbMass.Enabled = rbMass.Checked
        cbMaterial.Enabled = rbDensity.Checked
        tbDensity.Enabled = rbDensity.Checked
        tbMass.Text = Format(p.Mass / cbMassUnit.SelectedValue, "G6")
        tbDensity.Text = Format(p.Density / cbDensityUnit.SelectedValue, "G6")
        lblTotalVal.Text = Format(Inertias.Inertia / cbTotalUnit.SelectedValue, "G6")
        Loading = False
    End Sub

    ''' <summary>
    ''' After a typed value: shows the mass or density it drives, and the total.
    ''' </summary>
    Private Sub ShowMass()
        Loading = True
        ' Only the value that is not driving is rewritten, so a mass or density being typed keeps
        ' its text while the other one follows.
        If Part().UseDensity Then
            tbMass.Text = Format(Part().Mass / cbMassUnit.SelectedValue, "G6")
        Else
            tbDensity.Text = Format(Part().Density / cbDensityUnit.SelectedValue, "G6")
        End If
        lblTotalVal.Text = Format(Inertias.Inertia / cbTotalUnit.SelectedValue, "G6")
        Loading = False
    End Sub

    Private Sub tbField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbField1.TextChanged, tbField2.TextChanged, tbField3.TextChanged, tbField4.TextChanged
        If Loading Then Exit Sub
        Dim i As Integer = Array.IndexOf(Fields, sender)
        ' Unparsable text leaves the part unchanged until it becomes a valid number.
        If Not Fields(i).IsValid Then Exit Sub
        ' Stores the typed value times the unit factor; for example, 2 with a factor of 0.0254
        ' stores 0.0508.
        CallByName(Part(), "Field" & (i + 1), CallType.Let, Fields(i).TextValue * FieldUnit(i).SelectedValue)
        ShowMass()
    End Sub

    Private Sub tbMass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMass.TextChanged
        If Loading Or Not tbMass.IsValid Then Exit Sub
        Part().Mass = tbMass.TextValue * cbMassUnit.SelectedValue
        ShowMass()
    End Sub

    Private Sub tbDensity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDensity.TextChanged
        If Loading Or Not tbDensity.IsValid Then Exit Sub
        Part().Density = tbDensity.TextValue * cbDensityUnit.SelectedValue
        ShowMass()
    End Sub

    Private Sub tbQuantity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQuantity.TextChanged
        If Loading Or Not tbQuantity.IsValid Then Exit Sub
        Part().Quantity = tbQuantity.TextValue
        ShowMass()
    End Sub

    Private Sub tbRatio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRatio.TextChanged
        If Loading Or Not tbRatio.IsValid Then Exit Sub
        Part().Ratio = tbRatio.TextValue
        ShowMass()
    End Sub

    Private Sub ckSubtract_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckSubtract.CheckedChanged
        If Loading Then Exit Sub
        ' Checked means subtracted, so Addition takes the inverse of the box.
        Part().Addition = Not ckSubtract.Checked
        ShowMass()
    End Sub

    Private Sub tbName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbName.TextChanged
        If Loading Then Exit Sub
        Part().Name = tbName.Text
        ' Loading is set while the list entry is replaced, so any selection event that this raises
        ' does not reload the controls during typing.
        Loading = True
        lbParts.Items(lbParts.SelectedIndex) = tbName.Text
        Loading = False
    End Sub

    Private Sub cbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbType.SelectedIndexChanged
        If Loading Then Exit Sub
        Part().Type = cbType.SelectedIndex
        ShowFields()
    End Sub

    Private Sub rbDensity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDensity.CheckedChanged
        If Loading Then Exit Sub
        ' Setting a value again makes it the one that drives the other.
        If rbDensity.Checked Then Part().Density = Part().Density Else Part().Mass = Part().Mass
        ShowFields()
    End Sub

    Private Sub cbMaterial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMaterial.SelectedIndexChanged
        ' Index -1 is the no-material state shown for parts whose density is 0.
        If Loading Or cbMaterial.SelectedIndex < 0 Then Exit Sub
        Part().Material = cbMaterial.SelectedIndex
        Part().Density = cbMaterial.SelectedValue
        ShowFields()
    End Sub

    Private Sub cbUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUnit0.SelectedIndexChanged, cbUnit1.SelectedIndexChanged, cbUnit2.SelectedIndexChanged, cbUnit3.SelectedIndexChanged, cbUnit4.SelectedIndexChanged, cbDensityUnit.SelectedIndexChanged, cbMassUnit.SelectedIndexChanged, cbTotalUnit.SelectedIndexChanged
        If Loading Then Exit Sub
        Dim p As InertiaClass = Part()
        ' Every unit slot is read back whichever combo changed. Stored values keep their base
        ' units, so only the displayed numbers change when ShowFields divides them again. A
        ' cbTotalUnit change also arrives here.
        p.Unit(0) = cbUnit0.SelectedIndex
        For i As Integer = 0 To 3
            p.Unit(i + 1) = FieldUnits(i).SelectedIndex
        Next
        p.Unit(5) = cbDensityUnit.SelectedIndex
        p.Unit(6) = cbMassUnit.SelectedIndex
        ShowFields()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click, btnDuplicate.Click
        ' Add appends a default part and Duplicate a duplicate of the selected one; selecting the
        ' new last entry then loads it into the controls.
        If sender Is btnAdd Then
            Inertias.Items.Add(New InertiaClass)
        Else
            Inertias.Items.Add(Part().Duplicate)
        End If
        lbParts.Items.Add(Inertias.Items.Last.Name)
        lbParts.SelectedIndex = lbParts.Items.Count - 1
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' One part always stays, so the editor always has a part to show.
        If Inertias.Items.Count = 1 Then Exit Sub
        Dim i As Integer = lbParts.SelectedIndex
        ' The part and its entry are removed with Loading set and the selection cleared, so no
        ' handler reads the removed index. The same index, or the new last one, is then selected
        ' and shown; for example, removing index 2 of 3 selects index 1.
        Inertias.Items.RemoveAt(i)
        Loading = True
        lbParts.Items.RemoveAt(i)
        lbParts.SelectedIndex = -1
        Loading = False
        lbParts.SelectedIndex = Math.Min(i, Inertias.Items.Count - 1)
    End Sub
End Class

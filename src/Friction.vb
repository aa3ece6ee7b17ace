' Lets the user choose a friction coefficient either from a pair of materials, with optional
' lubrication, or from a list of mechanisms, and shows it in lblCoFVal. Loading fills three tables
' of the typed dataset. Every change to the material combos, the lubrication box, the mechanism
' combo or the mode radio buttons ends in UpdateFriction. Choosing material A limits material B to
' partners that have a row in friction_values. Showing the form restores the selections stored on
' ServoSize.FrictionButton.
Imports System.Data.OleDb
Public Class Friction

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Mono drops a DataMember set while the parent binding source has no data source yet.
        FrictionBindingSourceA.DataMember = "friction_materials"
        FrictionBindingSourceB.DataMember = "friction_materials"
        FrictionmechanismsBindingSource.DataMember = "friction_mechanisms"

    End Sub

    ''' <summary>
    ''' Last coefficient found for a material pair, starting at 0.3; mechanism mode only writes the
    ''' label and leaves this unchanged.
    ''' </summary>
    Dim CoF As Double = 0.3
    Private Sub Friction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Friction_mechanismsTableAdapter.Fill(Me.ServoSizeDBDataSet.friction_mechanisms)
        Me.Friction_valuesTableAdapter.Fill(Me.ServoSizeDBDataSet.friction_values)
        Me.Friction_materialsTableAdapter.Fill(Me.ServoSizeDBDataSet.friction_materials)
        ' Mono leaves a bound combo unselected when its table fills after binding; .NET shows the first row.
        If cbMech.SelectedIndex < 0 And cbMech.Items.Count > 0 Then cbMech.SelectedIndex = 0

    End Sub

    Private Sub cbMatA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMatA.SelectedIndexChanged
        'If the Material A is changed, looks at friction values and only shows material B's that have values.
        If cbMatA.SelectedIndex >= 0 Then
            ' Starting with "ID = 0" keeps the filter a valid expression when no row matches; for
            ' example, partners with IDs 2 and 5 give "ID = 0 OR ID = 2 OR ID = 5".
            Dim Filterstr As String = "ID = 0"
            For i = 0 To (ServoSizeDBDataSet.friction_values.Rows.Count - 1)
                If ServoSizeDBDataSet.friction_values.Item(i).MatA = cbMatA.SelectedValue Then
                    Filterstr = Filterstr & " OR ID = " & ServoSizeDBDataSet.friction_values.Item(i).MatB
                End If
            Next
            FrictionBindingSourceB.Filter = Filterstr

            ' Moves B to the first partner still shown before the coefficient is recomputed.
            cbMatB.SelectedIndex = 0

            UpdateFriction()
        End If
    End Sub

    Private Sub cbMatB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMatB.SelectedIndexChanged
        UpdateFriction()
    End Sub

    Private Sub ckLubrication_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckLubrication.CheckedChanged
        UpdateFriction()
    End Sub

    Private Sub UpdateFriction()
        If MaterialRadioButton.Checked Then
            If cbMatA.SelectedIndex >= 0 And cbMatB.SelectedIndex >= 0 Then
                ' Looks up the row by its MatA and MatB key; if no row exists, CoF and the label
                ' keep their previous values.
                Dim ValRow As ServoSizeDBDataSet.friction_valuesRow = ServoSizeDBDataSet.friction_values.FindByMatAMatB(cbMatA.SelectedValue, cbMatB.SelectedValue)
                If Not IsNothing(ValRow) Then
                    ' A Lub of 0 means the pair has no lubricated value, so the box is cleared and
                    ' locked; clearing a checked box raises CheckedChanged, which runs
                    ' UpdateFriction again.
                    If ValRow.Lub = 0 Then
                        ckLubrication.Enabled = False
                        ckLubrication.Checked = False
                    Else
                        ckLubrication.Enabled = True
                    End If

                    If ckLubrication.Checked Then
                        CoF = ValRow.Lub
                    Else
                        CoF = ValRow.NonLub
                    End If
                    lblCoFVal.Text = CoF
                End If
            End If
        ElseIf MechanismRadioButton.Checked Then
            'Else, grabs mech coefficient value.
            lblCoFVal.Text = cbMech.SelectedValue
        End If
    End Sub

    Private Sub Friction_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then ' we want to set all the selections to the current friction values
            ' Restores the last choice from FrictionButton; setting these raises the selection
            ' handlers, so the label is recomputed.
            cbMatA.SelectedIndex = ServoSize.FrictionButton.MatAIndex
            cbMatB.SelectedIndex = ServoSize.FrictionButton.MatBIndex
            ckLubrication.Checked = ServoSize.FrictionButton.Lubricated
        End If
    End Sub

    Private Sub MaterialRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaterialRadioButton.CheckedChanged
        ' Each radio handler sets the other to the opposite state; this does not loop because
        ' setting Checked to its current value raises no event.
        MechanismRadioButton.Checked = Not MaterialRadioButton.Checked
        cbMatA.Enabled = MaterialRadioButton.Checked
        cbMatB.Enabled = MaterialRadioButton.Checked
        ' UpdateFriction may disable this again when the chosen pair has no lubricated value.
        ckLubrication.Enabled = MaterialRadioButton.Checked
        UpdateFriction()
    End Sub

    Private Sub MechanismRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MechanismRadioButton.CheckedChanged
        MaterialRadioButton.Checked = Not MechanismRadioButton.Checked
        cbMech.Enabled = MechanismRadioButton.Checked
        UpdateFriction()
    End Sub

    Private Sub cbMech_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMech.SelectedIndexChanged
        UpdateFriction()
    End Sub
End Class

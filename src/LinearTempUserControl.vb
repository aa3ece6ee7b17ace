''' <summary>
''' Estimates the steady temperature of a coil and of six points around it, and shows them next to
''' the coil rise and the coil temperature. A host calls SetValues first. It stores the area,
''' thermal-resistance, current and per-material percentage data, then sets CoilType. That setter
''' relabels the result boxes for the chosen shape and runs CalculateTemp. After that, any edit to
''' the size, material or ambient temperature runs CalculateTemp again; it does nothing until every
''' input parses. HideBG clears the diagram, and ShowBG restores it by replaying CoilType.
''' </summary>
Public Class LinearTempUserControl

#Region "Private members"
    ''' <summary>
    ''' -1 until a coil type is set; ShowBG replays whatever value is stored here.
    ''' </summary>
    Private _CoilID As Integer = -1

    ''' <summary>
    ''' Six percentages, one per result box, each scaling the coil rise for one point; SetValues
    ''' replaces these arrays with the caller's own arrays rather than copies.
    ''' </summary>
    Private _ALValues(5) As Double
    Private _FEValues(5) As Double

    ''' <summary>
    ''' Coil temperature above this limit shows WarningLabel.
    ''' </summary>
    Private _TAllow As Double = 0.0


    ''' <summary>
    ''' SACoef has two entries and RthCoef three, because Rth is a quadratic in Hsr.
    ''' </summary>
    Private SACoef(1) As Double
    Private RthCoef(2) As Double
    Private Irms2 As Double = 0.0
    Private FRMS As Double = 0.0
    Private FMAX As Double = 0.0
    Private Ro As Double = 0.0
    Private Max_hsr As Double = 0.0

    Public ReadOnly Property Valid() As Boolean
        Get
            ' Checking these first lets CalculateTemp call CDbl without risk of a parse exception.
            Return IsNumeric(WidthTextBox.Text) And IsNumeric(LengthTextBox.Text) And _
                      IsNumeric(HeightTextBox.Text) And IsNumeric(AmbientTextBox.Text) And _
                      MaterialComboBox.SelectedIndex >= 0
        End Get
    End Property
#End Region
    Public WriteOnly Property CoilType() As Integer
        Set(ByVal value As Integer)
            ' Any value outside 0 to 3 falls to Case Else, which clears the image and labels.
            _CoilID = value
            Select Case _CoilID
                Case 0
                    LinearTempSplitContainer.Panel1.BackgroundImage = My.Resources.Resources.CTemp
                    TResult1Label.Text = "Heatsink upper face edge"
                    TResult2Label.Text = "Heatsink upper face center"
                    TResult3Label.Text = "Moving coil attached face"
                    TResult4Label.Text = "Moving coil edge face"
                    TResult5Label.Text = "" ' hide this one from the C coil
                    TResult5Label.Visible = False
                    TResult5TextBox.Visible = False
                    TResult6Label.Text = "Moving coil side face"
                Case 1
                    LinearTempSplitContainer.Panel1.BackgroundImage = My.Resources.Resources.GTemp
                    TResult1Label.Text = "Heatsink upper face edge"
                    TResult2Label.Text = "Heatsink upper face center"
                    TResult3Label.Text = "Moving coil base edge"
                    TResult4Label.Text = "Moving coil base front face"
                    TResult5Label.Text = "Molding resin surface"
                    TResult5Label.Visible = True
                    TResult5TextBox.Visible = True
                    TResult6Label.Text = "Moving coil base center"
                Case 2
                    LinearTempSplitContainer.Panel1.BackgroundImage = My.Resources.Resources.TTemp
                    TResult1Label.Text = "Heatsink upper face edge"
                    TResult2Label.Text = "Heatsink upper face center"
                    TResult3Label.Text = "Moving coil base upper face edge"
                    TResult4Label.Text = "Molding resin front face"
                    TResult5Label.Text = "Molding resin bottom face"
                    TResult5Label.Visible = True
                    TResult5TextBox.Visible = True
                    TResult6Label.Text = "Iron core side face"
                Case 3
                    LinearTempSplitContainer.Panel1.BackgroundImage = My.Resources.Resources.FTemp
                    TResult1Label.Text = "Heatsink upper face edge"
                    TResult2Label.Text = "Heatsink upper face center"
                    TResult3Label.Text = "Iron core attached face"
                    TResult4Label.Text = "Molding resin front face"
                    TResult5Label.Text = "Iron core bottom face"
                    TResult5Label.Visible = True
                    TResult5TextBox.Visible = True
                    TResult6Label.Text = "Molding resin side face"
                Case Else
                    LinearTempSplitContainer.Panel1.BackgroundImage = Nothing
                    TResult1Label.Text = ""
                    TResult2Label.Text = ""
                    TResult3Label.Text = ""
                    TResult4Label.Text = ""
                    TResult5Label.Text = ""
                    TResult6Label.Text = ""

            End Select

            ' update results if everything is defined
            CalculateTemp()

        End Set
    End Property

#Region "Calculate and Display"
    Private Sub CalculateTemp()

        ' Incomplete input leaves the previous results on screen rather than clearing them.
        If Not Me.Valid Then Exit Sub
        Dim H1, W1, L1 As Double
        Dim MaterialID As Integer
        Dim T_ambient As Double
        Dim Hsr As Double
        Dim Rth As Double
        Dim MaterialTData() As Double
        Dim Beta As Double
        Dim Alpha As Double
        Dim Delta_T As Double

        L1 = CDbl(LengthTextBox.Text) / 1000
        H1 = CDbl(HeightTextBox.Text) / 1000
        W1 = CDbl(WidthTextBox.Text) / 1000

        MaterialID = MaterialComboBox.SelectedIndex + 1
        T_ambient = CDbl(AmbientTextBox.Text)
        ' Size is scaled by 1/1000 before the box's surface area 2(LW+WH+HL) is formed. For
        ' example, 100 mm sides give 0.06, and with SACoef (0.02, 0.02) Hsr becomes 0.06/0.02 = 3.
        Hsr = (2 * (L1 * W1 + W1 * H1 + H1 * L1) + SACoef(0) - SACoef(1)) / SACoef(0)
        ' Only an upper bound is applied; small boxes are not clamped from below.
        If Hsr > Max_hsr Then Hsr = Max_hsr
        ' Horner form of a·Hsr² + b·Hsr + c.
        Rth = (RthCoef(0) * Hsr + RthCoef(1)) * Hsr + RthCoef(2)

        ' Combo index 1 selects iron and its 1.5× resistance; every other index uses the aluminium
        ' table.
        If MaterialID = 2 Then ' iron material
            MaterialTData = Me._FEValues
            Rth *= 1.5
        Else ' Aluminum
            MaterialTData = Me._ALValues
        End If

        Dim iter As Integer = 1
        Dim T_coil As Double = 0.0

        Do
            T_coil = ((234.5 + T_ambient + T_coil) / (254.5) * Ro) * 3 * Irms2 * Rth
            iter += 1
        Loop Until iter > 3

        ' The formula below solves Delta = Beta·(1 + Alpha·(Dt_amb + Delta)), where resistance
        ' grows by Alpha per degree above 20.
        Beta = 3 * Ro * Irms2 * Rth
        Alpha = 0.00393
        Dim Dt_amb As Double = T_ambient - 20
        ' Closed form for the coil rise. With Beta 10 and ambient 25, the divisor is 1 - 0.0393 =
        ' 0.9607 and the numerator is 10*0.00393*5 + 10 = 10.1965, giving about 10.6. Once
        ' Beta*Alpha reaches 1, there is no steady rise and the coil runs away.
        Delta_T = ((Beta * Alpha * Dt_amb) + Beta) / (1 - (Beta * Alpha))
        ' The override follows the division, so Beta·Alpha = 1 and any larger value both give
        ' infinity instead of a zero divisor or a negative rise.
        If Beta * Alpha >= 1 Then Delta_T = Double.PositiveInfinity

        ' Each point is ambient plus a percentage of the rise; for example, 80 with a rise of 10.6
        ' and ambient 25 gives 33.48, shown as "33.5".
        TResult1TextBox.Text = (MaterialTData(0) * Delta_T / 100 + T_ambient).ToString("F1")
        TResult2TextBox.Text = (MaterialTData(1) * Delta_T / 100 + T_ambient).ToString("F1")
        TResult3TextBox.Text = (MaterialTData(2) * Delta_T / 100 + T_ambient).ToString("F1")
        TResult4TextBox.Text = (MaterialTData(3) * Delta_T / 100 + T_ambient).ToString("F1")
        TResult5TextBox.Text = (MaterialTData(4) * Delta_T / 100 + T_ambient).ToString("F1")
        TResult6TextBox.Text = (MaterialTData(5) * Delta_T / 100 + T_ambient).ToString("F1")

        ' coil rise output
        CoilRiseTextBox.Text = Delta_T.ToString("F1")

        ' coil temperature
        CoilTempTextBox.Text = (Delta_T + T_ambient).ToString("F1")

        WarningLabel.Visible = (Delta_T + T_ambient) > _TAllow

    End Sub

    ''' <summary>
    ''' Coefficients must be stored before CoilType is set, because the setter calculates straight
    ''' away.
    ''' </summary>
    Public Sub SetValues(ByVal CoilID As Integer, ByVal SurfaceArea() As Double, ByVal RThermal() As Double, _
                         ByVal CurrentCoefs() As Double, ByRef IRms_2 As Double, ByVal CoilResistance As Double, _
                         ByVal ALValues() As Double, ByVal FEValues() As Double, ByVal Maxhsr As Double, _
                         ByVal Thermal_Allowable As Double)
        Me._TAllow = Thermal_Allowable
        Me.SACoef = SurfaceArea
        Me.RthCoef = RThermal
        Me.Irms2 = IRms_2
        Me.Ro = CoilResistance
        Me.Max_hsr = Maxhsr
        Me._ALValues = ALValues
        Me._FEValues = FEValues
        ' Setting CoilType recalculates at once, with the coefficients assigned above.
        Me.CoilType = CoilID

    End Sub
#End Region
    ''' <summary>
    ''' Only the image is cleared; the labels and results stay.
    ''' </summary>
    Public Sub HideBG()
        LinearTempSplitContainer.Panel1.BackgroundImage = Nothing
    End Sub

    Public Sub ShowBG()
        ' Reassigning the stored type reloads the image, but it also relabels the boxes and
        ' recalculates.
        CoilType = _CoilID
    End Sub

#Region "Change Event Handlers"
    ''' <summary>
    ''' Each dimension edit recalculates at once; until all fields parse, the Valid guard blocks
    ''' this.
    ''' </summary>
    Private Sub WidthTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidthTextBox.TextChanged
        CalculateTemp()
    End Sub

    Private Sub LengthTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LengthTextBox.TextChanged
        CalculateTemp()
    End Sub


    Private Sub HeightTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeightTextBox.TextChanged
        CalculateTemp()
    End Sub
    Private Sub MaterialComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaterialComboBox.SelectedIndexChanged
        CalculateTemp()
    End Sub

    Private Sub AmbientTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmbientTextBox.TextChanged
        If IsNumeric(AmbientTextBox.Text) Then
            ' Writing Text raises this handler again, so the clamped value is recalculated in the
            ' nested call and once more when the outer call finishes.
            If CDbl(AmbientTextBox.Text) < 0 Then AmbientTextBox.Text = 0
            ' The ambient temperature is kept between 0 and 40.
            If CDbl(AmbientTextBox.Text) > 40 Then AmbientTextBox.Text = 40
        End If
        CalculateTemp()
    End Sub
#End Region


End Class

' Numeric-entry TextBox. Key presses are limited to digits, the current culture's decimal
' separator and negative sign, and control keys. The whole text is then checked against a settable
' minimum and maximum. IsValid is the one check used everywhere: TextValue returns 0 when it
' fails, and each text change colours the box red or black by it. TooltipText turns the same
' bounds into a readable hint.
Imports System.Globalization

Public Class CustomTextBox
    Inherits System.Windows.Forms.TextBox

    ''' <summary>
    ''' Defaults of Double.MinValue and Double.MaxValue mean no limit, and TooltipText leaves out a
    ''' bound still at its default. A minimum of Double.Epsilon is shown as "greater than zero".
    ''' </summary>
    Dim _MinVal As Double = Double.MinValue
    Dim _MaxVal As Double = Double.MaxValue
    Dim _type As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

    Public Overloads ReadOnly Property TextValue() As Double
        Get
            If IsValid Then
                ' Parse uses the current culture, like TryParse in IsValid, so it succeeds
                ' whenever IsValid is true.
                Return Double.Parse(Text)
            Else
                Return 0
            End If
        End Get
    End Property

    Public Overloads Property MinimumValue() As Double
        Get
            Return _MinVal
        End Get
        Set(ByVal value As Double)
            _MinVal = value
        End Set
    End Property

    Public Overloads Property MaximumValue() As Double
        Get
            Return _MaxVal
        End Get
        Set(ByVal value As Double)
            _MaxVal = value
        End Set
    End Property

    Public Overloads ReadOnly Property IsValid() As Boolean
        Get
            Dim testValue As Double

            ' Empty or non-numeric text fails here, so it counts as invalid even with no limits
            ' set. Bounds are inclusive: with min 0 and max 10, "0" and "10" pass but "10.5" does
            ' not.
            If Double.TryParse(Text, testValue) Then
                If testValue <= _MaxVal And testValue >= _MinVal Then
                    Return True
                End If
            End If
            Return False
        End Get
    End Property

    Public Overloads ReadOnly Property TooltipText() As String
        Get
            Dim minText As String = ""
            Dim maxText As String = ""
            Dim minMaxText As String = ""
            If _MinVal > Double.MinValue Then
                If _MinVal = Double.Epsilon Then
                    minText = "Minimum > 0"
                Else
                    minText = "Minimum = " & _MinVal.ToString
                End If
            End If
            If _MaxVal < Double.MaxValue Then
                maxText = "Maximum = " & _MaxVal.ToString
            End If
            ' With minimum 0 and maximum 100 this gives "Minimum = 0, Maximum = 100". With both
            ' bounds at their defaults it returns an empty string.
            If minText.Length > 0 And maxText.Length > 0 Then
                minMaxText = minText & ", " & maxText
            ElseIf minText.Length > 0 Then
                minMaxText = minText
            ElseIf maxText.Length > 0 Then
                minMaxText = maxText
            End If
            Return minMaxText
        End Get
    End Property

    Public Overloads Property Type() As String
        Get
            Return _type
        End Get
        Set(ByVal value As String)
            _type = value
        End Set
    End Property

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        MyBase.OnKeyPress(e)

        Dim format As NumberFormatInfo = System.Globalization.CultureInfo.CurrentCulture.NumberFormat
        Dim decimalSeparator As String = format.NumberDecimalSeparator
        Dim negativeSign As String = format.NegativeSign
        Dim keyInput As String = e.KeyChar.ToString()

        ' Only single keystrokes are screened here. Text that still fails to parse, such as two
        ' separators, is caught by IsValid and shown in red.
        If Char.IsDigit(e.KeyChar) Then
            ' Digits are OK
        ElseIf keyInput.Equals(decimalSeparator) Then
            ' Decimal separator is OK
        ElseIf keyInput.Equals(negativeSign) Then
            ' Negative sign
        ElseIf e.KeyChar = vbBack Then
            ' Let the edit control handle control and backspace
        ElseIf Char.IsControl(e.KeyChar) Then
            ' Let the edit control handle control and backspace
        Else
            ' Consume this invalid key
            e.Handled = True
        End If

    End Sub

    ' Mark that data is valid or not based on value ranges specified
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        MyBase.OnTextChanged(e)
        ' The base class raises TextChanged first, and the colour then follows the new text,
        ' whether typed, pasted or set by code.
        If Me.IsValid Then
            Me.ForeColor = Color.Black
        Else
            Me.ForeColor = Color.Red
        End If

    End Sub

End Class

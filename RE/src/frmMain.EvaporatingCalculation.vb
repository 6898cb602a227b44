' Runs an evaporating-coil rating from this form and shows its results, and maps language names to
' numeric codes. The Calculate button handler first lets a selected preset overwrite text boxes
' and shared coil fields. It then validates the inputs, builds airflow, temperatures, power and
' coil size from text boxes and shared fields, and passes them in one positional call to
' REcalcFunctions.DLL. After checking the return code and warnings, it scales and rounds the
' result variables into labels. The shared fields are written by the preset step and by other form
' code, and read here, so the preset must run before any input is read. The language menu handlers
' store a code in LANGUAGE__FILE and reload through Get_Language_FILE.
Imports RegistrationControl

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Variable dichiarate come public per poter essere accedute da altri moduli
    Public Shared TUBI__Evaporator__RE As Integer
    Public Shared PASSO__Evaporator__RE As Integer
    Public Shared PASSO_LIBERO__Evaporator__RE As Double
    Public Shared ALETTE__Evaporator__RE As Integer
    Public Shared FLUIDO__Evaporator__RE, COLLETTORE_dd_evap__Evaporator__RE, COLLETTORE_dd_cond__Evaporator__RE As Integer
    Public Shared COLLETTORE__Evaporator__RE As Integer
    Public Shared CIRCUITI__Evaporator__RE As Integer
    Public Shared TUBI_SALTATI__Evaporator__RE As Double
    ''' <summary>
    ''' PORTATA2_m3h__Evaporator__RE sets the airflow unit: 0 uses the airflow text as typed, and 1
    ''' divides it by 3600 going in and multiplies by 3600 coming out. PORTATA1_lh__Evaporator__RE
    ''' picks which fluid-flow result Label413 shows.
    ''' </summary>
    Public Shared PORTATA2_m3h__Evaporator__RE, PORTATA1_lh__Evaporator__RE As Integer
    ''' <summary>
    ''' ALTEZZA_slm__Evaporator__RE goes to the calculation only through Globals.GetAMSLForDLLCall.
    ''' The two factors are sent as stored and displayed scaled: FATTORE_SICUREZZA ×100 in Label378
    ''' and FATTORE_SPORCAMENTO ×10000 in Label373.
    ''' </summary>
    Public Shared ALTEZZA_slm__Evaporator__RE, FATTORE_SPORCAMENTO__Evaporator__RE, FATTORE_SICUREZZA__Evaporator__RE As Double
    ''' <summary>
    ''' T1_D_SURR and T1_D_SOTT are passed as superheat and subcooling. T1_COND is passed to the
    ''' calculation, shown in Label554, and capped at 30 when FLUIDO__Evaporator__RE is 3.
    ''' </summary>
    Public Shared T1_D_SURR__Evaporator__RE, T1_COND__Evaporator__RE, T1_D_SOTT__Evaporator__RE As Double
    Public Shared DEFINIZIONE_ARIA__Evaporator__RE As Double

    Friend WithEvents lblReynoldsEvaporating As System.Windows.Forms.Label
    Friend WithEvents lblTitleReynoldsEvaporating As System.Windows.Forms.Label
    Friend WithEvents lblEvaporatorDew As System.Windows.Forms.Label

    ''' <summary>
    ''' Fills in a preset coil only when vMivaDex is set. Combo index 0 means no preset,
    ''' and index n selects case n-1. The preset values replace whatever the user had entered.
    ''' </summary>
    Private Sub NewHeatingSolutionsPreCalcEvaporating()
        ' GEOMETRIA and TUBI get the same values for every preset; fins, text-box sizes, rows,
        ' circuits and collector values vary by case.
        If vMivaDex And (cmbMivaDexEvaporating.SelectedIndex > 0) Then
            GEOMETRIA__Evaporator__RE = 2
            TUBI__Evaporator__RE = 4
            ' Example: SelectedIndex 3 selects Case 2, which gives 3 rows, length 740 and 5
            ' circuits. SelectedIndex 6 or higher matches no case, so only GEOMETRIA and TUBI
            ' change.
            Select Case cmbMivaDexEvaporating.SelectedIndex - 1
                Case 0
                    ALETTE__Evaporator__RE = 3
                    ' Presets write the text boxes rather than local variables because the handler
                    ' later reads TextBox237 as height, TextBox238 as length and TextBox232 as
                    ' circuits.
                    TextBox237.Text = "250"
                    txtNRows_Evaporating.Text = "4"
                    TextBox238.Text = "1740"
                    PASSO__Evaporator__RE = 9
                    TextBox232.Text = "10"
                    TUBI_SALTATI__Evaporator__RE = 0
                    COLLETTORE_dd_evap__Evaporator__RE = 2
                    COLLETTORE_dd_cond__Evaporator__RE = 1
                Case 1
                    ALETTE__Evaporator__RE = 3
                    TextBox237.Text = "250"
                    txtNRows_Evaporating.Text = "3"
                    TextBox238.Text = "1250"
                    PASSO__Evaporator__RE = 9
                    TextBox232.Text = "5"
                    TUBI_SALTATI__Evaporator__RE = 0
                    COLLETTORE_dd_evap__Evaporator__RE = 2
                    COLLETTORE_dd_cond__Evaporator__RE = 1
                Case 2
                    ALETTE__Evaporator__RE = 3
                    TextBox237.Text = "250"
                    txtNRows_Evaporating.Text = "3"
                    TextBox238.Text = "740"
                    PASSO__Evaporator__RE = 9
                    TextBox232.Text = "5"
                    TUBI_SALTATI__Evaporator__RE = 0
                    COLLETTORE_dd_evap__Evaporator__RE = 2
                    COLLETTORE_dd_cond__Evaporator__RE = 1
                Case 3
                    ALETTE__Evaporator__RE = 3
                    TextBox237.Text = "250"
                    txtNRows_Evaporating.Text = "3"
                    TextBox238.Text = "1740"
                    PASSO__Evaporator__RE = 9
                    TextBox232.Text = "5"
                    TUBI_SALTATI__Evaporator__RE = 0
                    COLLETTORE_dd_evap__Evaporator__RE = 2
                    COLLETTORE_dd_cond__Evaporator__RE = 1
                Case 4
                    ALETTE__Evaporator__RE = 4
                    TextBox237.Text = "250"
                    txtNRows_Evaporating.Text = "3"
                    TextBox238.Text = "2240"
                    PASSO__Evaporator__RE = 9
                    TextBox232.Text = "7"
                    TUBI_SALTATI__Evaporator__RE = 0
                    COLLETTORE_dd_evap__Evaporator__RE = 3
                    COLLETTORE_dd_cond__Evaporator__RE = 1
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Each run overwrites every result label from one calculation call. Any early exit leaves the
    ''' previous results on screen.
    ''' </summary>
    Private Sub btnCalcEvaporatingCoil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcEvaporatingCoil.Click
        ' This must come first: the preset writes text boxes and shared fields that the lines
        ' below read.
        NewHeatingSolutionsPreCalcEvaporating()

        DRAWING_PONTE = 0

        ' INPUT DATA
        Dim _DP_Max, _AirFlow, _Tin1, _UIN, _Tin2, _Ref1, _Ref2 As Double
        Dim _Superheat, _Subcooling, _Power, _Length, _Height, _NRows, _Circuits As Double
        Dim _Arrangement As Integer
        Dim _Password As String
        Dim _OutExtra, _Reynolds As Double
        Dim _CalcDry As Integer
        Dim _DP_Dry As Double
        Dim _str_err As String
        Dim _DLLReturn As Long
        Dim _MsgTrans As String
        Dim warnings_ As Integer
        Dim _OutText, _OutText2 As String

        ' OUTPUT DATA
        Dim _Out433, _Out432, _Out431, _Out430, _Out429, _Out428, _DP_Air, _Out449, _Out448 As Double
        Dim _Spare1, _Spare2, _Out412, _Out414, _Out415, _FluidFlow1, _Spare3, _Out411, _Out406, _Out405 As Double
        Dim _Out388, _Out387, _Out386, _Out385, _Out367, _Out366, _Out360, _Out362, _Out379, _Out384 As Double
        Dim _Out549, _FluidFlow2, _Out552, _Out553, _Out555 As Double
        Dim _Spare4, _Spare5, _Spare6, _Spare7 As Double

        ' A call with a Nothing sender keeps the existing text__STAMPA__RE content; a button click
        ' clears it.
        If sender IsNot Nothing Then
            text__STAMPA__RE.Clear()
        End If

        If RECheckMyInputTRE() = False Then Exit Sub

        ' The starting limit of 175000 is reduced to MAX_dp1__Evaporator__RE further down if that
        ' value is smaller.
        _DP_Max = 175000

        ' If TextBox249 is blank, airflow is TextBox248 × length × height × 1e-6. Example: 2.5 ×
        ' 1740 × 250 × 1e-6 = 1.0875. If TextBox248 is blank, TextBox249 is used directly or
        ' divided by 3600. If both are filled, neither branch runs and _AirFlow stays 0.
        If TextBox249.Text = "" Then _AirFlow = CDbl(TextBox248.Text) * CDbl(TextBox238.Text) * CDbl(TextBox237.Text) * 0.000001
        If TextBox248.Text = "" Then
            If PORTATA2_m3h__Evaporator__RE = 0 Then
                _AirFlow = CDbl(TextBox249.Text)
            ElseIf PORTATA2_m3h__Evaporator__RE = 1 Then
                _AirFlow = CDbl(TextBox249.Text) / 3600
            End If
        End If
        If TextBox249.Text = "" Then _AirFlow = CDbl(TextBox248.Text) * CDbl(TextBox238.Text) * CDbl(TextBox237.Text) * 0.000001
        If TextBox248.Text = "" Then
            If PORTATA2_m3h__Evaporator__RE = 0 Then
                _AirFlow = CDbl(TextBox249.Text)
            ElseIf PORTATA2_m3h__Evaporator__RE = 1 Then
                _AirFlow = CDbl(TextBox249.Text) / 3600
            End If
        End If

        _Tin1 = CDbl(TextBox247.Text)
        ' The percentage becomes a fraction, so 50 is passed as 0.5.
        _UIN = CDbl(TextBox246.Text) / 100
        ' Optional inputs that are left blank stay at their default of 0.
        If TextBox245.Text <> "" Then _Tin2 = CDbl(TextBox245.Text)
        _Superheat = T1_D_SURR__Evaporator__RE
        _Subcooling = T1_D_SOTT__Evaporator__RE
        ' The power text is scaled by 1000, so 12.5 is passed as 12500.
        If TextBox240.Text <> "" Then _Power = CDbl(TextBox240.Text) * 1000
        _Length = CDbl(TextBox238.Text)
        _Height = CDbl(TextBox237.Text)
        If txtNRows_Evaporating.Text <> "" Then _NRows = CDbl(txtNRows_Evaporating.Text)
        ' The entries "Same" and "Opp." leave _Circuits at 0.
        If TextBox232.Text <> "Same" And TextBox232.Text <> "Opp." Then _Circuits = CDbl(TextBox232.Text)
        _Arrangement = ComboBox22.SelectedIndex
        _OutExtra = 0
        _Password = GlobalVars.regCtl.REcalcPassword
        _Reynolds = 0

        ' The smaller limit wins. For example, if MAX_dp1__Evaporator__RE is 120000, the call
        ' receives 120000.
        _DP_Max = System.Math.Min(_DP_Max, MAX_dp1__Evaporator__RE)

        _DP_Dry = 0

        ' This flag is also passed to the call and decides whether the dry pressure-drop label is
        ' filled at the end.
        _CalcDry = GetCalculateDryData()

        'Correction factor for design condition
        If Not Check(4, FLUIDO__Evaporator__RE, TUBI__Evaporator__RE) Then
            Exit Sub
        End If

        'WATER LIMITATION
        If FLUIDO__Evaporator__RE = 3 Then
            If T1_COND__Evaporator__RE > 30 Then
                MsgBox("Out of range [Tfluid > 30]")
                Exit Sub
            End If
        End If

        _MsgTrans = ""
        ' Arguments are matched by position, so any insertion or removal must keep the order
        ' exactly aligned. Boolean fin options are sent as 1 or 0, TUBI_SALTATI is rounded by
        ' CInt, and the dehumidification percentage is sent as a fraction. The _Out, _FluidFlow,
        ' _OutText, _Reynolds, warnings_ and _DP_Dry variables passed here are the ones read back
        ' as results afterwards.
        _DLLReturn = REcalcFunctions.DLL(4,
                      GEOMETRIA__Evaporator__RE,
                      TUBI__Evaporator__RE,
                      PASSO__Evaporator__RE,
                      PASSO_LIBERO__Evaporator__RE,
                      ALETTE__Evaporator__RE,
                      If(RippleEdgeFin_Evaporator, 1, 0),
                      If(TurboFin_Evaporator, 1, 0),
                      FLUIDO__Evaporator__RE,
                      0,
                      COLLETTORE_dd_evap__Evaporator__RE,
                      COLLETTORE_dd_cond__Evaporator__RE,
                      CIRCUITI__Evaporator__RE,
                      CInt(TUBI_SALTATI__Evaporator__RE),
                      _DP_Max,
                      Globals.GetAMSLForDLLCall(ALTEZZA_slm__Evaporator__RE),
                      FATTORE_SPORCAMENTO__Evaporator__RE,
                      FATTORE_SICUREZZA__Evaporator__RE,
                      _AirFlow,
                      2.5,
                      _Tin1,
                      _UIN,
                      _Tin2,
                      _Ref1,
                      _Ref2,
                      _Superheat,
                      _Subcooling,
                      CDbl(TextBox243.Text),
                      0,
                      T1_COND__Evaporator__RE,
                      _Power,
                      _Length,
                      _Height,
                      _NRows,
                      _Circuits,
                      _Arrangement,
                      FLUID_PERC_DEHUMIDIFICATION / 100,
                      _Out433,
                      _Out432,
                      _Out431,
                      _Out430,
                      _Out429,
                      _Out428,
                      _DP_Air,
                      _Out449,
                      _Out448,
                      _Spare1,
                      _Spare2,
                      _Out412,
                      _Out414,
                      _Out415,
                      _FluidFlow1,
                      _Spare3,
                      _Out411,
                      _Out406,
                      _Out405,
                      _Out388,
                      _Out387,
                      _Out386,
                      _Out385,
                      _Out367,
                      _Out366,
                      _Out360,
                      _Out362,
                      _Out379,
                      _Out384,
                      _Out549,
                      _FluidFlow2,
                      _Out552,
                      _Out553,
                      _Out555,
                      _OutText,
                      _OutText2,
                      _OutExtra,
                      _Password,
                      DEFINIZIONE_ARIA__Evaporator__RE,
                      _MsgTrans,
                      0,
                      0,
                      0,
                      0,
                      1,
                      Globals.REcalcTimeoutMS,
                      _Reynolds,
                      warnings_,
                      _Spare4,
                      _Spare5,
                      _Spare6,
                      _Spare7,
                      CInt(GlobalVars.regCtl.RecalcCheckInput),
                      _CalcDry,
                      _DP_Dry,
                      0,
                      0)
        ' A failed return code exits before any label is touched.
        If Not REcalcFunctions.CheckReturnValue(CInt(_DLLReturn), False, False) Then
            Exit Sub
        End If
        ' Warnings are reported but do not stop the display of results.
        REcalcFunctions.CheckWarningsValue(warnings_, False)

        ' These values are rescaled once before display: _Out411 by 0.001 and _FluidFlow1 by 1000.
        ' _FluidFlow2 is shown unscaled.
        _Out411 *= 0.001

        ' When _Out405 comes back as 0, the _Out406 value is shown in its place, and both are then
        ' displayed ×0.001.
        If _Out405 = 0 Then _Out405 = _Out406
        _FluidFlow1 *= 1000

        Label405.Text = ToTwoDigits(_Out405 * 0.001)
        If PORTATA2_m3h__Evaporator__RE = 0 Then
            Label433.Text = ToTwoDigits(_Out433)
        ElseIf PORTATA2_m3h__Evaporator__RE = 1 Then
            ' In unit 1 the airflow is shown with no decimals; for example, 1.0875 × 3600 becomes
            ' 3915.
            Label433.Text = CDbl(String.Format("{0:F0}", _Out433 * 3600))
        End If
        Label432.Text = ToTwoDigits(_Out432)
        Label431.Text = ToTwoDigits(_Out431)
        Label430.Text = ToTwoDigits(_Out430 * 100)
        Label429.Text = ToTwoDigits(_Out429)
        Label428.Text = ToTwoDigits(_Out428 * 100)
        lblEvaporanteAriaPerditaDiCarico.Text = ToTwoDigits(_DP_Air)
        Label449.Text = ToTwoDigits(_Out449)
        Label448.Text = ToTwoDigits(_Out448 * 1000)
        Label412.Text = ToTwoDigits(_Out412)
        Label414.Text = ToTwoDigits(_Out414)
        If PORTATA1_lh__Evaporator__RE = 0 Then
            Label413.Text = ToTwoSignificantDigits(_FluidFlow1)
        ElseIf PORTATA1_lh__Evaporator__RE = 1 Then
            Label413.Text = ToTwoSignificantDigits(_FluidFlow2)
        End If
        Label415.Text = ToTwoDigits(_Out415)
        Label411.Text = ToTwoDigits(_Out411)
        Label557.Text = ToTwoDigits(_OutExtra)

        Label406.Text = ToTwoDigits(_Out406 * 0.001)
        Label388.Text = ToTwoDigits(_Out388 * 1000)
        Label387.Text = ToTwoDigits(_Out387 * 1000)
        Label386.Text = String.Format("{0:F0}", _Out386)

        ' The comma replacement happens before CDbl, which parses with the current culture. The
        ' comma form is therefore read as a decimal separator only under a culture that uses a
        ' comma.
        _str_err = TextBox234.Text
        _str_err = _str_err.Replace(".", ",")
        Label404.Text = ToTwoDigits(CDbl(_str_err))

        Label385.Text = ToTwoDigits(_Out385)
        Label384.Text = ToTwoDigits(_Out384 * 0.001)
        Label367.Text = ToTwoDigits(_Out367)
        Label366.Text = ToTwoDigits(_Out366)
        Label360.Text = ToTwoDigits(_Out360)
        Label362.Text = ToTwoDigits(_Out362)
        Label379.Text = ToTwoDigits(_Out379 * 0.001)
        Label378.Text = ToTwoDigits(FATTORE_SICUREZZA__Evaporator__RE * 100)
        Label373.Text = ToTwoDigits(FATTORE_SPORCAMENTO__Evaporator__RE * 10000)

        'Summary
        TextBox231.Text = _OutText

        Label548.Text = _Out433
        Label549.Text = ToTwoDigits(_Out549)
        Label550.Text = ToTwoSignificantDigits(_FluidFlow1)
        Label551.Text = ToTwoSignificantDigits(_FluidFlow2)
        Label554.Text = ToTwoDigits(T1_COND__Evaporator__RE)
        Label552.Text = ToTwoDigits(_Out552 * 1000)
        Label553.Text = ToTwoDigits(_Out553 * 1000)
        Label555.Text = ToTwoDigits(_Out555)

        ' The dry pressure drop appears in brackets only when a dry calculation was requested and
        ' the returned value is not negative; otherwise the label is blanked.
        If (_CalcDry = 0 Or _DP_Dry < 0) Then
            lblEvaporanteAriaPerditaDiCarico_Dry.Text = ""
        Else
            lblEvaporanteAriaPerditaDiCarico_Dry.Text = "(" + CStr(ToTwoDigits(_DP_Dry)) + ")"
        End If
        ' Reynolds is shown rounded to a whole number.
        lblReynoldsEvaporating.Text = CDbl(String.Format("{0:F0}", _Reynolds))
    End Sub

    ''' <summary>
    ''' Parses the text with CDbl and applies the same significant-digit rounding.
    ''' </summary>
    Private Function GetFormatForTwoSignificantDigits(ByVal inValueString As String) As Double
        Return ToTwoSignificantDigits(CDbl(inValueString))
    End Function

    ''' <summary>
    ''' Starts at 2 decimals and adds one decimal, up to 7, for each factor of ten by which
    ''' |inValue|×100 is below 10. Example: 0.0347 gives 3.47, then 34.5, so the result is
    ''' Math.Round(0.0347, 3) = 0.035. Values of 0.1 or more keep 2 decimals, so 1234.567 becomes
    ''' 1234.57. Zero runs the loop to 7 decimals and returns 0.
    ''' </summary>
    Private Function ToTwoSignificantDigits(ByVal inValue As Double) As Double
        ' THE NEW ROUNDING PROCEDURE
        ' LA PROCEDURE DI ARROTONDAMENTO
        Dim _X2 As Integer = 2
        Dim value As Double = Math.Abs(inValue) * 100
        While value < 10 And _X2 < 7
            _X2 += 1
            value *= 10
        End While
        Return Math.Round(inValue, _X2)
    End Function

    ''' <summary>
    ''' Math.Round with a digit count uses its default midpoint rule, which rounds halves to the
    ''' even digit.
    ''' </summary>
    Private Function ToTwoDigits(ByVal inValue As Double) As Double
        Return Math.Round(inValue, 2)
    End Function

    ''' <summary>
    ''' Matching ignores case through ToLower. Any unrecognised name returns 1, the same code as
    ''' "english". The codes do not follow the order of the checks: "other" is 7, while "russian"
    ''' and "français" are 8 and 9.
    ''' </summary>
    Private Function GetLanguageCode(ByVal lang As String) As Integer


        If lang.ToLower = "italiano" Then
            Return 0
        End If

        If lang.ToLower = "english" Then
            Return 1
        End If

        If lang.ToLower = "svenska" Then
            Return 2
        End If

        If lang.ToLower = "deutsch" Then
            Return 3
        End If

        If lang.ToLower = "espanol" Then
            Return 4
        End If

        If lang.ToLower = "slovensky" Then
            Return 5
        End If

        If lang.ToLower = "polski" Then
            Return 6
        End If

        If lang.ToLower = "russian" Then
            Return 8
        End If

        If lang.ToLower = "français" Then
            Return 9
        End If

        If lang.ToLower = "other" Then
            Return 7
        End If
        Return 1
    End Function

    ''' <summary>
    ''' This is the inverse of GetLanguageCode and returns the capitalised name. Any code outside 0
    ''' to 9 gives "English", matching the fallback in GetLanguageCode.
    ''' </summary>
    Private Function GetLanguageFromCode(ByVal lang As Integer) As String


        If lang = 0 Then
            Return "Italiano"
        End If

        If lang = 1 Then
            Return "English"
        End If

        If lang = 2 Then
            Return "Svenska"
        End If

        If lang = 3 Then
            Return "Deutsch"
        End If

        If lang = 4 Then
            Return "Espanol"
        End If

        If lang = 5 Then
            Return "Slovensky"
        End If

        If lang = 6 Then
            Return "Polski"
        End If

        If lang = 8 Then
            Return "Russian"
        End If

        If lang = 9 Then
            Return "Français"
        End If

        If lang = 7 Then
            Return "Other"
        End If

        Return "English"
    End Function

    ''' <summary>
    ''' Each language menu handler stores the same code that GetLanguageFromCode maps to its
    ''' language, then reloads the text through Get_Language_FILE; here 0 is Italiano.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 0
        Get_Language_FILE()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 1
        Get_Language_FILE()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 2
        Get_Language_FILE()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 3
        Get_Language_FILE()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 4
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 5
        Get_Language_FILE()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 6
        Get_Language_FILE()
    End Sub

    ''' <summary>
    ''' Code 8 is Russian, placed after Polski even though code 7 is handled last.
    ''' </summary>
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 8
        Get_Language_FILE()
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 9
        Get_Language_FILE()
    End Sub

    ''' <summary>
    ''' Code 7 is the "Other" entry, the last value checked in both mapping functions.
    ''' </summary>
    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGE__FILE = 7
        Get_Language_FILE()
    End Sub

End Class

' Collects a coil type and optional extras from the user, then derives a price and an adjusted
' MDOP from the code string, base price and MDOP held on frmPrices. The type buttons store a
' numeric selection in _TASTO_ATTIVO, and some of them open modal dialogs. The extras are read
' from the other Shared option fields, which Load resets to defaults. Button13 runs
' calcolaprezzi_ale, which writes _PREZZO and _PAR, then sets _RESULT_PRICE_ACTIVATE and opens
' Form62 with a reference back to this form. While that flag is set, every button handler returns
' at once and Closing cancels the close, so the selection stays frozen; a normal close hands focus
' back to attiva60.
Imports System.Linq
Imports System.Windows.Forms

Public Class Form61

    ''' <summary>
    ''' Set by Button13 once a result is computed. While True, every click handler here exits
    ''' immediately and Form61_Closing refuses to close the form.
    ''' </summary>
    Public Shared _RESULT_PRICE_ACTIVATE As Boolean
    Public Shared _SELLING_FACTOR As Double = 2
    Public Shared _BUYING_FACTOR As Double = 1
    ''' <summary>
    ''' Selected coil type code, read by the Select Case in calcolaprezzi_ale. 99 means nothing
    ''' chosen yet and makes Button13 refuse to calculate. The values 0 to 3 and 5 to 9 come from
    ''' the type buttons, and no button here produces 4.
    ''' </summary>
    Public Shared _TASTO_ATTIVO As Integer = 99
    ''' <summary>
    ''' Price written by calcolaprezzi_ale: the base price from frmPrices plus every surcharge
    ''' chosen here.
    ''' </summary>
    Public Shared _PREZZO As Double = 0
    ''' <summary>
    ''' MDOP from frmPrices after the type and option adjustments, written by calcolaprezzi_ale
    ''' together with _PREZZO.
    ''' </summary>
    Public Shared _PAR As Double = 0

    ''' <summary>
    ''' Sub-options of the type selections. _Drip_CW_A picks between two surcharges for type 5, and
    ''' _Drip_CW_B and _Box_CW_B together pick one of four for type 6. _Type_CH_W and _Type_CC_W
    ''' pick a table row for types 8 and 9, where row 9 uses the matching A, B and C values instead.
    ''' </summary>
    Public Shared _Drip_CW_A As Integer = 1
    Public Shared _Drip_CW_B As Integer = 1
    Public Shared _Box_CW_B As Integer = 1
    Public Shared _Type_CH_W As Integer = 0
    Public Shared _A_CH_W As Integer = 0
    Public Shared _B_CH_W As Integer = 0
    Public Shared _C_CH_W As Integer = 0
    Public Shared _Type_CC_W As Integer = 0
    Public Shared _A_CC_W As Integer = 0
    Public Shared _B_CC_W As Integer = 0
    Public Shared _C_CC_W As Integer = 0

    ''' <summary>
    ''' Extras applied after the type surcharge whatever type is chosen. All zero means none, which
    ''' is also what Activated checks to colour Button11.
    ''' </summary>
    Public Shared _Thermostat As Integer = 0
    Public Shared _Circuits As Integer = 0
    Public Shared _Nylon As Integer = 0
    Public Shared _Flanges As Integer = 0

    ''' <summary>
    ''' Keeps DpiLabel from running more than once for this instance, even if Load is raised again.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' Form to activate when this one closes normally. It must be assigned before closing, or
    ''' calling Activate on Nothing throws.
    ''' </summary>
    Public attiva60 As frmPrices


    ''' <summary>
    ''' Each type button paints itself red and the other type buttons with the default colour, so
    ''' exactly one shows as selected, then stores its code in _TASTO_ATTIVO. Button1 stores 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = Color.Red
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = Color.Red
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 2
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = Color.Red
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 3
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = Color.Red
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        ' The codes skip 4: Button4 stores 5, Button5 6, Button6 7, Button7 8 and Button8 9,
        ' matching the Case labels in calcolaprezzi_ale.
        _TASTO_ATTIVO = 5
        ' ShowDialog is modal, so this handler does not return and the other buttons cannot be
        ' used until Form63 is closed.
        Dim form63 As New Form63
        form63.ShowDialog()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = Color.Red
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 6
        Dim form64 As New Form64
        form64.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = Color.Red
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 7
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = Color.Red
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 8
        Dim form65 As New Form65
        form65.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = Color.Red
        Button10.BackColor = SystemColors.Control
        _TASTO_ATTIVO = 9
        Dim form66 As New Form66
        form66.ShowDialog()
    End Sub


    ''' <summary>
    ''' Button10 stores 0, the plain type that adds no surcharge to the base price.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button1.BackColor = SystemColors.Control
        Button2.BackColor = SystemColors.Control
        Button3.BackColor = SystemColors.Control
        Button4.BackColor = SystemColors.Control
        Button5.BackColor = SystemColors.Control
        Button6.BackColor = SystemColors.Control
        Button7.BackColor = SystemColors.Control
        Button8.BackColor = SystemColors.Control
        Button10.BackColor = Color.Red
        _TASTO_ATTIVO = 0
    End Sub

    ''' <summary>
    ''' Opens the extras dialog modally. The red colour set here is re-evaluated by Activated when
    ''' focus returns, so it stays red only if some extra is non-zero.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        Button11.BackColor = Color.Red
        Dim form67 As New Form67
        form67.ShowDialog()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        ' 99 is the value Load sets, so the calculation is refused until some type button has been
        ' pressed.
        If _TASTO_ATTIVO = 99 Then SharedFunctions.ShowMessage("Specify Coil Type   ", "  ZenreVan",
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub

        ' Runs before Form62 is created, so _PREZZO and _PAR already hold the new result when it
        ' is shown.
        calcolaprezzi_ale()
        ' Set after the calculation, which locks every selection here while the result is shown.
        _RESULT_PRICE_ACTIVATE = True
        Dim formP As Form62 = New Form62
        ' Form62 gets a back reference to this instance. Show is modeless, so this form stays open
        ' beneath it.
        formP.attiva61 = Me
        formP.Show()
    End Sub


    Private Sub Form61_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SharedFunctions.TranslateCtl(Me)
        SharedFunctions.TranslateCtl(Button1)
        SharedFunctions.TranslateCtl(Button2)
        SharedFunctions.TranslateCtl(Button3)
        SharedFunctions.TranslateCtl(Button4)
        SharedFunctions.TranslateCtl(Button5)
        SharedFunctions.TranslateCtl(Button6)
        SharedFunctions.TranslateCtl(Button10)
        SharedFunctions.TranslateCtl(Button11)

        ' The Shared fields outlive any single instance, so each load restores the defaults. This
        ' keeps a previous session's choices from reaching the next calculation.
        _SELLING_FACTOR = 2
        _BUYING_FACTOR = 1
        _TASTO_ATTIVO = 99
        _PREZZO = 0
        _PAR = 0

        _Drip_CW_A = 1
        _Drip_CW_B = 1
        _Box_CW_B = 1
        _Type_CH_W = 0
        _A_CH_W = 0
        _B_CH_W = 0
        _C_CH_W = 0
        _Type_CC_W = 0
        _A_CC_W = 0
        _B_CC_W = 0
        _C_CC_W = 0

        _Thermostat = 0
        _Circuits = 0
        _Nylon = 0
        _Flanges = 0

        ' DPI scaling runs only on the first load of this instance, while the reset above still
        ' runs every time.
        If loadedFormDpi = True Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)

    End Sub


    Private Sub Form61_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' When the close-all flag is set, this form closes as soon as it is activated. The colour
        ' update below still runs on the closing form.
        If frmPrices._CLOSE_ALL = True Then Me.Close()

        'coil c
        If _Thermostat = 0 And
           _Circuits = 0 And
           _Nylon = 0 And
           _Flanges = 0 Then
            ' Button11 is shown red only while at least one of the four extras is non-zero. This
            ' also clears the red set by Button11_Click when the dialog closed with nothing
            ' chosen.
            Button11.BackColor = SystemColors.Control
        Else
            Button11.BackColor = Color.Red
        End If
    End Sub


    Private Sub Form61_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' While a result is displayed, the form cannot close. The open Form62, if any, is given
        ' this instance again and brought to the front, and the close is cancelled.
        If _RESULT_PRICE_ACTIVATE = True Then
            Dim frm62 As Form62 = Application.OpenForms.OfType(Of Form62)().FirstOrDefault()
            If frm62 IsNot Nothing Then
                frm62.attiva61 = Me
                frm62.Activate()
            End If
            e.Cancel = True
        Else
            ' A normal close clears the flag on frmPrices and returns focus to attiva60.
            frmPrices._COIL_TYPE_ACTIVATE = False
            attiva60.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Builds the price in Movimenti(3) and the adjusted MDOP in one pass: fixed tier tables first,
    ''' then the surcharge for the chosen type, then the extras, and finally both are stored in
    ''' _PREZZO and _PAR. It reads frmPrices._Code, _Price and _MDOP, so those must be set before it
    ''' runs.
    ''' </summary>
    Public Sub calcolaprezzi_ale()

        Dim razzo_cod, flange_cod, par_spprincipale As Double
        Dim sigla_cod As String

        Dim muratura(0 To 3), fondo_piede_costiera As Double
        Dim bolliti As Double
        Dim prezzominimo As Double
        Dim Movimenti(3) As Double

        Dim MDOP, MDOP_CH, MDOP_CC, MDOP_M2, MDOP_M3, MDOP_FP As Double

        Dim Maggiorazione_troncoconici(3) As Double
        Dim A1, A2, A3, A4, PP1 As Double
        Dim Nipples, BOX As Integer

        ' Every tabled amount below is multiplied by k_muratura, which the next line raises by 27
        ' percent (the literal times 1.27). Changing either line therefore rescales all surcharges
        ' at once.
        Dim k_muratura As Double = 0.10845594880879217
        k_muratura += (k_muratura * 27) / 100

        ' Fixed positions in the code string: two characters at index 14, two at 17 and four at
        ' 20. The string must be at least 24 characters long and those slices must be numeric, or
        ' Substring or CDbl throws.
        razzo_cod = CDbl(frmPrices._Code.Substring(14, 2))
        flange_cod = CDbl(frmPrices._Code.Substring(17, 2))
        par_spprincipale = CDbl(frmPrices._Code.Substring(20, 4))
        ' The first character selects the multiplier for bolliti. A character not listed leaves
        ' bolliti at 0, which falls into the lowest tier below. For example, a code starting with
        ' "8" and razzo_cod 12 gives bolliti 420, the middle tier.
        sigla_cod = frmPrices._Code.Substring(0, 1)

        If sigla_cod = "5" Or
                sigla_cod = "6" Or
                sigla_cod = "7" Then bolliti = razzo_cod * 25
        If sigla_cod = "8" Or
                sigla_cod = "B" Then bolliti = razzo_cod * 35
        If sigla_cod = "A" Then bolliti = razzo_cod * 40.5
        If sigla_cod = "F" Then bolliti = razzo_cod * 40
        If sigla_cod = "G" Then bolliti = razzo_cod * 35

        ' MDOP_CH starts as the frmPrices MDOP, but one of the four par_spprincipale tiers below
        ' always overwrites it.
        prezzominimo = frmPrices._Price
        MDOP = frmPrices._MDOP
        MDOP_CH = frmPrices._MDOP
        Dim Qty = frmPrices._Quantity

        ' Tiers on par_spprincipale: up to 300, above 300 to 1000, above 1000 to 2000, and above
        ' 2000. Each tier fixes a surcharge and the MDOP addition that goes with it; for example,
        ' 500 gives muratura(0) = 320 × k and MDOP_CH 0.85.
        If par_spprincipale <= 300 Then muratura(0) = (250 * k_muratura)
        If par_spprincipale <= 300 Then MDOP_CH = 0.7
        If par_spprincipale > 300 And par_spprincipale <= 1000 Then muratura(0) = (320 * k_muratura)
        If par_spprincipale > 300 And par_spprincipale <= 1000 Then MDOP_CH = 0.85
        If par_spprincipale > 1000 And par_spprincipale <= 2000 Then muratura(0) = (400 * k_muratura)
        If par_spprincipale > 1000 And par_spprincipale <= 2000 Then MDOP_CH = 1
        If par_spprincipale > 2000 Then muratura(0) = (530 * k_muratura)
        If par_spprincipale > 2000 Then MDOP_CH = 1.2

        ' Same tiers with larger amounts, used by the alternative branches of types 5 and 6 and by
        ' type 7.
        If par_spprincipale <= 300 Then muratura(1) = (450 * k_muratura)
        If par_spprincipale <= 300 Then MDOP_CC = 0.7
        If par_spprincipale > 300 And par_spprincipale <= 1000 Then muratura(1) = (650 * k_muratura)
        If par_spprincipale > 300 And par_spprincipale <= 1000 Then MDOP_CC = 0.85
        If par_spprincipale > 1000 And par_spprincipale <= 2000 Then muratura(1) = (900 * k_muratura)
        If par_spprincipale > 1000 And par_spprincipale <= 2000 Then MDOP_CC = 1
        If par_spprincipale > 2000 Then muratura(1) = (1300 * k_muratura)
        If par_spprincipale > 2000 Then MDOP_CC = 1.2

        ' Three tiers on bolliti: up to 300, above 300 to 1000, and above 1000. muratura(2),
        ' muratura(3) and fondo_piede_costiera all follow these tiers, each with its own MDOP
        ' step.
        If bolliti <= 300 Then muratura(2) = (300 * k_muratura)
        If bolliti <= 300 Then MDOP_M2 = 0.4
        If bolliti > 300 And bolliti <= 1000 Then muratura(2) = (350 * k_muratura)
        If bolliti > 300 And bolliti <= 1000 Then MDOP_M2 = 0.5
        If bolliti > 1000 Then muratura(2) = (450 * k_muratura)
        If bolliti > 1000 Then MDOP_M2 = 0.65

        If bolliti <= 300 Then muratura(3) = (400 * k_muratura)
        If bolliti <= 300 Then MDOP_M3 = 0.4
        If bolliti > 300 And bolliti <= 1000 Then muratura(3) = (700 * k_muratura)
        If bolliti > 300 And bolliti <= 1000 Then MDOP_M3 = 0.5
        If bolliti > 1000 Then muratura(3) = (1200 * k_muratura)
        If bolliti > 1000 Then MDOP_M3 = 0.65

        If bolliti <= 300 Then fondo_piede_costiera = (200 * k_muratura)
        If bolliti <= 300 Then MDOP_FP = 0.4
        If bolliti > 300 And bolliti <= 1000 Then fondo_piede_costiera = (250 * k_muratura)
        If bolliti > 300 And bolliti <= 1000 Then MDOP_FP = 0.5
        If bolliti > 1000 Then fondo_piede_costiera = (350 * k_muratura)
        If bolliti > 1000 Then MDOP_FP = 0.65

        'select type
        Select Case _TASTO_ATTIVO

            ' Each case sets Movimenti(3) from the base price and adds to MDOP. Code 0 and any
            ' code without a case, including 99, keep the base price and the MDOP from frmPrices
            ' unchanged.
            Case 0
                Movimenti(3) = prezzominimo
            ' Codes 1 to 3 share a flat 50 × k and 0.15. Codes 2 and 3 add a bolliti-tier amount
            ' and its MDOP step on top.
            Case 1 'na
                Movimenti(3) = prezzominimo + (50 * k_muratura)
                MDOP = MDOP + 0.15
            Case 2 'nb
                Movimenti(3) = prezzominimo + fondo_piede_costiera + (50 * k_muratura)
                MDOP = MDOP + 0.15
                MDOP = MDOP + MDOP_FP
            Case 3 'nc
                Movimenti(3) = prezzominimo + muratura(2) + (50 * k_muratura)
                MDOP = MDOP + 0.15
                MDOP = MDOP + MDOP_M2
            Case 5 'pma
                ' For _Drip_CW_A 1 the first par_spprincipale table applies, and for 2 the second.
                ' Any other value leaves Movimenti(3) at 0 and MDOP unchanged.
                Select Case _Drip_CW_A
                    Case 1
                        Movimenti(3) = prezzominimo + muratura(0)
                        MDOP = MDOP + MDOP_CH
                    Case 2
                        Movimenti(3) = prezzominimo + muratura(1)
                        MDOP = MDOP + MDOP_CC
                End Select

            Case 6 'pmb
                Select Case _Drip_CW_B
                    Case 1
                        Nipples = 1
                    Case 2
                        Nipples = 0
                End Select
                Select Case _Box_CW_B
                    Case 1
                        BOX = 1
                    Case 2
                        BOX = 0
                End Select
                ' Nipples and BOX default to 0, so a value other than 1 or 2 behaves like 2. Each
                ' of the four combinations adds one par_spprincipale amount and one bolliti
                ' amount; for example, both 1 gives muratura(0) plus fondo_piede_costiera.
                If Nipples = 1 And BOX = 1 Then Movimenti(3) = prezzominimo + muratura(0) + fondo_piede_costiera : MDOP = MDOP + MDOP_CH + MDOP_FP
                If Nipples = 0 And BOX = 1 Then Movimenti(3) = prezzominimo + muratura(1) + fondo_piede_costiera : MDOP = MDOP + MDOP_CC + MDOP_FP
                If Nipples = 1 And BOX = 0 Then Movimenti(3) = prezzominimo + muratura(0) + muratura(3) : MDOP = MDOP + MDOP_CH + MDOP_M3
                If Nipples = 0 And BOX = 0 Then Movimenti(3) = prezzominimo + muratura(1) + muratura(3) : MDOP = MDOP + MDOP_CC + MDOP_M3

            ' Type code 8 adds both the middle bolliti amount and the second par_spprincipale
            ' amount, with both MDOP steps.
            Case 7 'mc
                Movimenti(3) = prezzominimo + muratura(2) + muratura(1)
                MDOP = MDOP + MDOP_M2 + MDOP_CC

            Case 8 'ph
                ' Rows 0 to 8 set PP1 from flange_cod in three bands (4 or less, 5 or 6, 7 or
                ' more) and add a fixed MDOP step that grows with the row.
                Select Case _Type_CH_W
                    Case 0
                        If flange_cod <= 4 Then PP1 = 325 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 0.7
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 329 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 0.7
                        If flange_cod >= 7 Then PP1 = 338 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 0.7
                    Case 1
                        If flange_cod <= 4 Then PP1 = 334 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 0.75
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 339 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 0.75
                        If flange_cod >= 7 Then PP1 = 349 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 0.75
                    Case 2
                        If flange_cod <= 4 Then PP1 = 342 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 0.8
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 356 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 0.8
                        If flange_cod >= 7 Then PP1 = 371 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 0.8
                    Case 3
                        If flange_cod <= 4 Then PP1 = 362 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 0.85
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 383 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 0.85
                        If flange_cod >= 7 Then PP1 = 404 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 0.85
                    Case 4
                        If flange_cod <= 4 Then PP1 = 386 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 0.9
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 415 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 0.9
                        If flange_cod >= 7 Then PP1 = 443 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 0.9
                    Case 5
                        If flange_cod <= 4 Then PP1 = 444 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 1
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 493 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 1
                        If flange_cod >= 7 Then PP1 = 541 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 1
                    Case 6
                        If flange_cod <= 4 Then PP1 = 518 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 1.1
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 591 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 1.1
                        If flange_cod >= 7 Then PP1 = 663 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 1.1
                    Case 7
                        If flange_cod <= 4 Then PP1 = 607 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 1.2
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 709 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 1.2
                        If flange_cod >= 7 Then PP1 = 811 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 1.2
                    Case 8
                        If flange_cod <= 4 Then PP1 = 725 * k_muratura
                        If flange_cod <= 4 Then MDOP = MDOP + 1.3
                        If flange_cod = 5 Or flange_cod = 6 Then PP1 = 866 * k_muratura
                        If flange_cod = 5 Or flange_cod = 6 Then MDOP = MDOP + 1.3
                        If flange_cod >= 7 Then PP1 = 1007 * k_muratura
                        If flange_cod >= 7 Then MDOP = MDOP + 1.3
                    Case 9
                        ' Row 9 divides the three dimensions by 10 using floating division. For
                        ' example, A 100, B 200 and C 300 give 2.5 × 10 × 20 × 30 + 300 = 15300,
                        ' times k. This row adds no fixed MDOP step.
                        Dim Ach = (_A_CH_W / 10)
                        Dim Bch = (_B_CH_W / 10)
                        Dim Cch = (_C_CH_W / 10)
                        PP1 = ((2.5 * Ach * Bch * Cch) + 300) * k_muratura
                End Select
                ' A row outside 0 to 9 leaves PP1 at 0, so only the base price remains.
                Movimenti(3) = prezzominimo + PP1
                ' MDOP also grows in proportion to PP1, on top of the fixed step for rows 0 to 8.
                ' For example, PP1 = 607 × k adds a further 1.2 × k.
                MDOP = MDOP + (1.2 * PP1) / 607

            Case 9 'pc
                ' Rows 0 to 8 each give a single amount with a fixed MDOP step. Row 9 computes
                ' from A, B and C divided by 10; for example, 10, 20 and 30 after division give
                ' 15000 + 300 + 2400 + 210 = 17910, times k.
                Select Case _Type_CC_W
                    Case 0
                        Maggiorazione_troncoconici(0) = 605 * k_muratura
                        MDOP = MDOP + 1.2
                    Case 1
                        Maggiorazione_troncoconici(0) = 668 * k_muratura
                        MDOP = MDOP + 1.3
                    Case 2
                        Maggiorazione_troncoconici(0) = 717 * k_muratura
                        MDOP = MDOP + 1.4
                    Case 3
                        Maggiorazione_troncoconici(0) = 774 * k_muratura
                        MDOP = MDOP + 1.5
                    Case 4
                        Maggiorazione_troncoconici(0) = 836 * k_muratura
                        MDOP = MDOP + 1.6
                    Case 5
                        Maggiorazione_troncoconici(0) = 981 * k_muratura
                        MDOP = MDOP + 1.75
                    Case 6
                        Maggiorazione_troncoconici(0) = 1150 * k_muratura
                        MDOP = MDOP + 1.9
                    Case 7
                        Maggiorazione_troncoconici(0) = 1344 * k_muratura
                        MDOP = MDOP + 2.05
                    Case 8
                        Maggiorazione_troncoconici(0) = 1563 * k_muratura
                        MDOP = MDOP + 2.2
                    Case 9
                        Dim Aco = (_A_CC_W / 10)
                        Dim Bco = (_B_CC_W / 10)
                        Dim Cco = (_C_CC_W / 10)
                        Maggiorazione_troncoconici(0) = ((2.5 * Aco * Bco * Cco) + 300 + (8 * (Aco * Cco)) + 210) * k_muratura
                End Select
                Movimenti(3) = prezzominimo + Maggiorazione_troncoconici(0)
                ' As with type 8, MDOP also rises in proportion to the amount, scaled so that 1344
                ' × k adds 2.05 × k.
                MDOP = MDOP + (2.05 * Maggiorazione_troncoconici(0)) / 1344

            Case Else
                Movimenti(3) = prezzominimo
        End Select


        Dim A As Integer '-- thermostat
        Dim B As Integer '-- circuits
        Dim C As Integer '-- nylon
        Dim D As Integer '-- ribbed flanges

        A = _Thermostat
        ' Extras are applied in a fixed order on the running totals. The thermostat adds 50 × k
        ' and 0.15 before the circuits factor, so that 0.15 is multiplied too.
        If A = 1 Then Movimenti(3) = Movimenti(3) + (50 * k_muratura) : MDOP = MDOP + 0.15

        B = _Circuits
        ' Circuit surcharges are a percentage of the base price, not of the running total, while
        ' MDOP is multiplied. For example, a base of 1000 with code 3 adds 150; codes other than 2
        ' to 4 add nothing.
        If B = 2 Then Movimenti(3) = Movimenti(3) + prezzominimo * (9 / 100) : MDOP = MDOP * 1.2
        If B = 3 Then Movimenti(3) = Movimenti(3) + prezzominimo * (15 / 100) : MDOP = MDOP * 1.3
        If B = 4 Then Movimenti(3) = Movimenti(3) + prezzominimo * (25 / 100) : MDOP = MDOP * 1.4

        C = _Nylon
        ' Nylon adds 5 percent of the base price and a flat 1.1 to MDOP after the circuits
        ' multiplier, so that 1.1 is not scaled.
        If C = 1 Then Movimenti(3) = Movimenti(3) + prezzominimo * (5 / 100) : MDOP = MDOP + 1.1

        D = _Flanges
        ' Flange codes 1 to 9 pick an amount times k, and any other code leaves slot (1) at 0, so
        ' the addition below changes nothing. Slot (1) is separate from slot (0), which type 9
        ' uses, so both can apply.
        If D = 1 Then Maggiorazione_troncoconici(1) = 252 * k_muratura
        If D = 2 Then Maggiorazione_troncoconici(1) = 274 * k_muratura
        If D = 3 Then Maggiorazione_troncoconici(1) = 297 * k_muratura
        If D = 4 Then Maggiorazione_troncoconici(1) = 319 * k_muratura
        If D = 5 Then Maggiorazione_troncoconici(1) = 342 * k_muratura
        If D = 6 Then Maggiorazione_troncoconici(1) = 362 * k_muratura
        If D = 7 Then Maggiorazione_troncoconici(1) = 403 * k_muratura
        If D = 8 Then Maggiorazione_troncoconici(1) = 504 * k_muratura
        If D = 9 Then Maggiorazione_troncoconici(1) = 627 * k_muratura
        Movimenti(3) = Movimenti(3) + Maggiorazione_troncoconici(1)

        ' Both results are stored only here, at the end. An exception earlier leaves the previous
        ' values in place.
        _PREZZO = Movimenti(3)
        _PAR = MDOP
    End Sub


    ''' <summary>
    ''' Sets the close-all flag that Activated also checks, then closes this form through the normal
    ''' Closing path.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If _RESULT_PRICE_ACTIVATE = True Then Exit Sub
        frmPrices._CLOSE_ALL = True
        Me.Close()
    End Sub

End Class

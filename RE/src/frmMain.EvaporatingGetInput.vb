' Fills the evaporator input panel of frmMain from shared evaporator state and keeps the
' temperatures derived from it up to date. REGetInputTRE applies first-time defaults when the
' geometry code is 0. It then turns the numeric codes for geometry, tubes, fin pitch, fins and
' fluid into display text, snaps the coil side length to the geometry's module and sets up the
' circuit box, pressure labels and flow-unit labels. Last, it derives two temperatures from the
' evaporation temperature, using fluidoTRE's glide. The Leave handler of TextBox243 repeats that
' derivation when the user edits the value. Button64 opens Form30 with captions read from
' ListBox4.
Option Explicit On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens Form30 modally after captioning its controls from ListBox4, which serves as a string
    ''' table indexed by base number plus LANGUAGE__FILE.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button64.Click
        Dim dlg As New Form30
        ' The bases used below are as little as 10 apart (800, 810, 820), so a LANGUAGE__FILE of
        ' 10 or more would read the next caption's entries. For example, lang 1 gives title item
        ' 671 and GroupBox1 item 801.
        Dim lang As Integer = LANGUAGE__FILE
        dlg.Text = ListBox4.Items.Item(670 + lang)
        dlg.GroupBox1.Text = ListBox4.Items.Item(800 + lang)
        dlg.GroupBox2.Text = ListBox4.Items.Item(810 + lang)
        dlg.GroupBox3.Text = ListBox4.Items.Item(920 + lang)
        dlg.GroupBox4.Text = ListBox4.Items.Item(820 + lang)
        ' Label5 and Label6 share caption 830, and Label19 below reuses GroupBox1's caption 800.
        dlg.Label5.Text = ListBox4.Items.Item(830 + lang)
        dlg.Label6.Text = ListBox4.Items.Item(830 + lang)
        dlg.Label1.Text = ListBox4.Items.Item(860 + lang)
        dlg.Label7.Text = ListBox4.Items.Item(870 + lang)
        dlg.Label2.Text = ListBox4.Items.Item(880 + lang)
        dlg.Label14.Text = ListBox4.Items.Item(930 + lang)
        dlg.Label12.Text = ListBox4.Items.Item(940 + lang)
        dlg.Label13.Text = ListBox4.Items.Item(950 + lang)
        dlg.Label16.Text = ListBox4.Items.Item(960 + lang)
        dlg.Label18.Text = ListBox4.Items.Item(970 + lang)
        dlg.Label19.Text = ListBox4.Items.Item(800 + lang)
        dlg.RadioButton5.Text = ListBox4.Items.Item(890 + lang)
        dlg.RadioButton6.Text = ListBox4.Items.Item(900 + lang)
        dlg.RadioButton7.Text = ListBox4.Items.Item(910 + lang)

        ' The dehumidification row is only labelled when vDaldenia is set; otherwise its label, box
        ' and percent sign are hidden.
        If vDaldenia Then
            dlg.lblDehumidification.Text = ListBox4.Items.Item(3260 + lang)
        Else
            dlg.lblDehumidification.Visible = False
            dlg.txtDehumidification.Visible = False
            dlg.lblDehumidificationPerc.Visible = False
        End If

        ' ShowDialog blocks until the dialog closes. A form shown this way is not disposed on
        ' closing, so Dispose is called explicitly.
        dlg.ShowDialog()
        dlg.Dispose()
    End Sub

#Region "Dati input/output TRE"

    ''' <summary>
    ''' Copies evaporator state into the panel's text boxes and labels. Most mappings are plain If
    ''' chains, so a code missing from a chain leaves that box's previous text unchanged.
    ''' </summary>
    Public Function REGetInputTRE()
        Dim glide As Double
        Dim DIMENSIONE_LATO_BATTERIA_mm As Double
        Dim Patm As Double
        Dim t_stringa As String

        ' Geometry code 0 marks unset state. This block sets it to 2, so the defaults are applied
        ' only once and later calls keep whatever the user has chosen.
        If GEOMETRIA__Evaporator__RE = 0 Then
            GEOMETRIA__Evaporator__RE = 2
            TUBI__Evaporator__RE = 2
            PASSO__Evaporator__RE = 4
            ALETTE__Evaporator__RE = 1
            TurboFin_Evaporator = False
            ' Fluid, flow rates and air definition start from the FILE-level values rather than
            ' fixed numbers.
            FLUIDO__Evaporator__RE = FLUIDOb__FILE
            COLLETTORE__Evaporator__RE = 1
            COLLETTORE_dd_evap__Evaporator__RE = 10
            COLLETTORE_dd_cond__Evaporator__RE = 10
            CIRCUITI__Evaporator__RE = 1
            TUBI_SALTATI__Evaporator__RE = 0
            ' Button116 starts hidden. Its text is still set at the end of the method.
            Button116.Visible = False
            PORTATA2_m3h__Evaporator__RE = PORTATA2_m3h__FILE
            PORTATA1_lh__Evaporator__RE = PORTATA1b_lh__FILE
            MAX_dp1__Evaporator__RE = 30000
            MAX_dp1__Condenser__RE = 60000
            ALTEZZA_slm__Evaporator__RE = 0
            FATTORE_SPORCAMENTO__Evaporator__RE = 0
            FATTORE_SICUREZZA__Evaporator__RE = 0
            DEFINIZIONE_ARIA__Evaporator__RE = DEFINIZIONE_ARIA__FILE
            T1_D_SURR__Evaporator__RE = 5
            T1_COND__Evaporator__RE = 50
            T1_D_SOTT__Evaporator__RE = 3

            ' ComboBox22 gets index 0 when vDaldenia is set and 1 otherwise, and vBrivetec below
            ' may override it again.
            If vDaldenia Then
                ComboBox22.SelectedIndex = 0
            Else
                ComboBox22.SelectedIndex = 1
            End If

            ' These overrides run after the general defaults and must stay after them. When both
            ' flags are set, vBrivetec runs last and its tubes, pitch and ComboBox22 index win.
            If vDaldenia Then
                TUBI__Evaporator__RE = 1
                PASSO__Evaporator__RE = 4
            End If
            If vBrivetec Then
                TUBI__Evaporator__RE = 4
                PASSO__Evaporator__RE = 6
                ALETTE__Evaporator__RE = 4
                ComboBox22.SelectedIndex = 0
            End If

        End If

        ' Each geometry code maps to one catalogue label. The codes are not contiguous, for
        ' example 23 and 31 sit among the lower codes.
        If GEOMETRIA__Evaporator__RE = 1 Then TextBox239.Text = "S22-8"
        If GEOMETRIA__Evaporator__RE = 2 Then TextBox239.Text = "S22-10"
        If GEOMETRIA__Evaporator__RE = 3 Then TextBox239.Text = "S30-12"
        If GEOMETRIA__Evaporator__RE = 23 Then TextBox239.Text = "S22-3"
        If GEOMETRIA__Evaporator__RE = 4 Then TextBox239.Text = "S22-7"
        If GEOMETRIA__Evaporator__RE = 9 Then TextBox239.Text = "L35-10"
        If GEOMETRIA__Evaporator__RE = 31 Then TextBox239.Text = "S30-12.0"
        If GEOMETRIA__Evaporator__RE = 11 Then TextBox239.Text = "S35-12"
        If GEOMETRIA__Evaporator__RE = 12 Then TextBox239.Text = "L35-12"
        If GEOMETRIA__Evaporator__RE = 16 Then TextBox239.Text = "S36-16"
        If GEOMETRIA__Evaporator__RE = 17 Then TextBox239.Text = "S60-16"
        If GEOMETRIA__Evaporator__RE = 18 Then TextBox239.Text = "L50-16"
        If GEOMETRIA__Evaporator__RE = 19 Then TextBox239.Text = "S50-16"
        If GEOMETRIA__Evaporator__RE = 20 Then TextBox239.Text = "S35-16"
        If GEOMETRIA__Evaporator__RE = 21 Then TextBox239.Text = "L35-16"
        If GEOMETRIA__Evaporator__RE = 24 Then TextBox239.Text = "52017"
        If GEOMETRIA__Evaporator__RE = 25 Then TextBox239.Text = "51916"
        If GEOMETRIA__Evaporator__RE = 26 Then TextBox239.Text = "51816"
        If GEOMETRIA__Evaporator__RE = 27 Then TextBox239.Text = "52522"
        If GEOMETRIA__Evaporator__RE = 28 Then TextBox239.Text = "52512"
        If GEOMETRIA__Evaporator__RE = 29 Then TextBox239.Text = "52525"
        If GEOMETRIA__Evaporator__RE = 30 Then TextBox239.Text = "51913"

        ' Codes 3 and 12 both show "CU-.35", and codes 4 and 13 both show "CU-.50", so the text
        ' alone does not identify the code.
        If TUBI__Evaporator__RE = 1 Then TextBox235.Text = "CU-.28"
        If TUBI__Evaporator__RE = 2 Then TextBox235.Text = "CU-.30"
        If TUBI__Evaporator__RE = 3 Then TextBox235.Text = "CU-.35"
        If TUBI__Evaporator__RE = 4 Then TextBox235.Text = "CU-.50"
        If TUBI__Evaporator__RE = 21 Then TextBox235.Text = "CR-.31"
        If TUBI__Evaporator__RE = 5 Then TextBox235.Text = "CR-.33"
        If TUBI__Evaporator__RE = 6 Then TextBox235.Text = "CX-.36"
        If TUBI__Evaporator__RE = 7 Then TextBox235.Text = "CU-.25"
        If TUBI__Evaporator__RE = 8 Then TextBox235.Text = "CR-.40"
        If TUBI__Evaporator__RE = 11 Then TextBox235.Text = "CU-.32"
        If TUBI__Evaporator__RE = 12 Then TextBox235.Text = "CU-.35"
        If TUBI__Evaporator__RE = 13 Then TextBox235.Text = "CU-.50"
        If TUBI__Evaporator__RE = 14 Then TextBox235.Text = "CR-.32"
        If TUBI__Evaporator__RE = 15 Then TextBox235.Text = "CR-.35"
        If TUBI__Evaporator__RE = 16 Then TextBox235.Text = "CR-.50"
        If TUBI__Evaporator__RE = 17 Then TextBox235.Text = "AL-.60"
        If TUBI__Evaporator__RE = 18 Then TextBox235.Text = "AL-.80"
        If TUBI__Evaporator__RE = 19 Then TextBox235.Text = "IN-.50"
        If TUBI__Evaporator__RE = 20 Then TextBox235.Text = "CU-.70"
        If TUBI__Evaporator__RE = 22 Then TextBox235.Text = "CU-.41"
        If TUBI__Evaporator__RE = 23 Then TextBox235.Text = "CU-.23"
        If TUBI__Evaporator__RE = 24 Then TextBox235.Text = "CR-.21"
        If TUBI__Evaporator__RE = 25 Then TextBox235.Text = "CR-.23"
        If TUBI__Evaporator__RE = 26 Then TextBox235.Text = "CU-.40"
        If TUBI__Evaporator__RE = 27 Then TextBox235.Text = "CU-.27"

        ' Code 21 is the only pitch that is not a fixed string. It shows
        ' PASSO_LIBERO__Evaporator__RE as entered.
        If PASSO__Evaporator__RE = 1 Then TextBox234.Text = "1.6"
        If PASSO__Evaporator__RE = 2 Then TextBox234.Text = "1.8"
        If PASSO__Evaporator__RE = 3 Then TextBox234.Text = "2"
        If PASSO__Evaporator__RE = 4 Then TextBox234.Text = "2.1"
        If PASSO__Evaporator__RE = 5 Then TextBox234.Text = "2.3"
        If PASSO__Evaporator__RE = 6 Then TextBox234.Text = "2.5"
        If PASSO__Evaporator__RE = 7 Then TextBox234.Text = "2.8"
        If PASSO__Evaporator__RE = 8 Then TextBox234.Text = "3"
        If PASSO__Evaporator__RE = 9 Then TextBox234.Text = "3.2"
        If PASSO__Evaporator__RE = 10 Then TextBox234.Text = "3.6"
        If PASSO__Evaporator__RE = 11 Then TextBox234.Text = "4"
        If PASSO__Evaporator__RE = 12 Then TextBox234.Text = "4.2"
        If PASSO__Evaporator__RE = 13 Then TextBox234.Text = "5"
        If PASSO__Evaporator__RE = 14 Then TextBox234.Text = "5.5"
        If PASSO__Evaporator__RE = 15 Then TextBox234.Text = "6"
        If PASSO__Evaporator__RE = 16 Then TextBox234.Text = "1.4"
        If PASSO__Evaporator__RE = 21 Then TextBox234.Text = PASSO_LIBERO__Evaporator__RE

        ' Codes 21 to 30 repeat texts from the 1 to 11 range (for example 3 and 21 both give
        ' "AL-.12"). The first letter is replaced right afterwards.
        If ALETTE__Evaporator__RE = 1 Then TextBox233.Text = "AL-.10"
        If ALETTE__Evaporator__RE = 2 Then TextBox233.Text = "AL-.11"
        If ALETTE__Evaporator__RE = 3 Then TextBox233.Text = "AL-.12"
        If ALETTE__Evaporator__RE = 4 Then TextBox233.Text = "AL-.15"
        If ALETTE__Evaporator__RE = 5 Then TextBox233.Text = "AL-.18"
        If ALETTE__Evaporator__RE = 6 Then TextBox233.Text = "AP-.10"
        If ALETTE__Evaporator__RE = 7 Then TextBox233.Text = "AP-.12"
        If ALETTE__Evaporator__RE = 8 Then TextBox233.Text = "AP-.15"
        If ALETTE__Evaporator__RE = 9 Then TextBox233.Text = "AI-.10"
        If ALETTE__Evaporator__RE = 10 Then TextBox233.Text = "CU-.10"
        If ALETTE__Evaporator__RE = 11 Then TextBox233.Text = "CS-.10"
        If ALETTE__Evaporator__RE = 21 Then TextBox233.Text = "AL-.12"
        If ALETTE__Evaporator__RE = 22 Then TextBox233.Text = "AL-.15"
        If ALETTE__Evaporator__RE = 23 Then TextBox233.Text = "AL-.18"
        If ALETTE__Evaporator__RE = 24 Then TextBox233.Text = "AL-.20"
        If ALETTE__Evaporator__RE = 25 Then TextBox233.Text = "AL-.23"
        If ALETTE__Evaporator__RE = 26 Then TextBox233.Text = "AL-.25"
        If ALETTE__Evaporator__RE = 27 Then TextBox233.Text = "AP-.12"
        If ALETTE__Evaporator__RE = 28 Then TextBox233.Text = "AP-.20"
        If ALETTE__Evaporator__RE = 29 Then TextBox233.Text = "AL-.14"
        If ALETTE__Evaporator__RE = 30 Then TextBox233.Text = "AP-.15"

        ' The first character of the fin text is swapped for a letter encoding the fin surface.
        ' For example, "AL-.15" becomes "ZL-.15" with RippleEdgeFin_Evaporator, "XL-.15" with
        ' TurboFin only and "YL-.15" with both. Copper codes 10 and 11 keep a leading "C".
        t_stringa = TextBox233.Text
        If TurboFin_Evaporator = False Then
            ' Remove(0, 1) needs at least one character, so TextBox233 must be non-empty: either
            ' ALETTE__Evaporator__RE matched a code above or the box already held text.
            t_stringa = t_stringa.Remove(0, 1)
            If RippleEdgeFin_Evaporator Then
                t_stringa = t_stringa.Insert(0, "Z")
            Else
                If ALETTE__Evaporator__RE = 10 Or ALETTE__Evaporator__RE = 11 Then
                    t_stringa = t_stringa.Insert(0, "C")
                Else
                    t_stringa = t_stringa.Insert(0, "A")
                End If
            End If
        Else
            t_stringa = t_stringa.Remove(0, 1)
            If RippleEdgeFin_Evaporator Then
                t_stringa = t_stringa.Insert(0, "Y")
            Else
                t_stringa = t_stringa.Insert(0, "X")
            End If
        End If
        TextBox233.Text = t_stringa

        ' Unknown fluid codes fall through to the Else branch. Code 3 is tested last, which does
        ' not change the outcome because every branch tests a different value.
        If FLUIDO__Evaporator__RE = 1 Then
            TextBox244.Text = "R718 / G2"
        ElseIf FLUIDO__Evaporator__RE = 2 Then
            TextBox244.Text = "R717 / G1"
        ElseIf FLUIDO__Evaporator__RE = 4 Then
            TextBox244.Text = "R22 / G2"
        ElseIf FLUIDO__Evaporator__RE = 5 Then
            TextBox244.Text = "R123 / G1"
        ElseIf FLUIDO__Evaporator__RE = 6 Then
            TextBox244.Text = "R134a / G2"
        ElseIf FLUIDO__Evaporator__RE = 7 Then
            TextBox244.Text = "R152a / G1"
        ElseIf FLUIDO__Evaporator__RE = 8 Then
            TextBox244.Text = "R404A / G2"
        ElseIf FLUIDO__Evaporator__RE = 9 Then
            TextBox244.Text = "R407C / G2"
        ElseIf FLUIDO__Evaporator__RE = 10 Then
            TextBox244.Text = "R410A / G2"
        ElseIf FLUIDO__Evaporator__RE = 11 Then
            TextBox244.Text = "R507A / G2"
        ElseIf FLUIDO__Evaporator__RE = 12 Then
            TextBox244.Text = "R290 / G1"
        ElseIf FLUIDO__Evaporator__RE = 15 Then
            TextBox244.Text = "R1234yf / G1"
        ElseIf FLUIDO__Evaporator__RE = 16 Then
            TextBox244.Text = "R448A / G2"
        ElseIf FLUIDO__Evaporator__RE = 17 Then
            TextBox244.Text = "R449A / G2"
        ElseIf FLUIDO__Evaporator__RE = 18 Then
            TextBox244.Text = "R407F / G2"
        ElseIf FLUIDO__Evaporator__RE = 19 Then
            TextBox244.Text = "R1233zd(E) / G2"
        ElseIf FLUIDO__Evaporator__RE = 20 Then
            TextBox244.Text = "R32 / G1"
        ElseIf FLUIDO__Evaporator__RE = 21 Then
            TextBox244.Text = "R455A / G1"
        ElseIf FLUIDO__Evaporator__RE = 22 Then
            TextBox244.Text = "R452A / G2"
        ElseIf FLUIDO__Evaporator__RE = 23 Then
            TextBox244.Text = "R245fa / G2"
        ElseIf FLUIDO__Evaporator__RE = 24 Then
            TextBox244.Text = "R513A / G2"
        ElseIf FLUIDO__Evaporator__RE = 25 Then
            TextBox244.Text = "R1234ze(E) / G1"
        ElseIf FLUIDO__Evaporator__RE = 26 Then
            TextBox244.Text = "R417A / G2"
        ElseIf FLUIDO__Evaporator__RE = 3 Then
            TextBox244.Text = "R744 / G2"
        Else
            TextBox244.Text = "R404A / G2"
            ' The code is forced to 8 as well as the text, so the glide calculation below works on
            ' the same fluid the box shows.
            FLUIDO__Evaporator__RE = 8
        End If

        ' Rounds the coil side length down to a whole number of tube modules for the current
        ' geometry. Any conversion failure is swallowed and the box keeps its text.
        Try
            Dim Input2 As Object = TextBox237.Text
            DIMENSIONE_LATO_BATTERIA_mm = SharedFunctions.REConvertiNumero(Input2)
            If GEOMETRIA__Evaporator__RE = 1 Or GEOMETRIA__Evaporator__RE = 2 Or GEOMETRIA__Evaporator__RE = 4 Then
                ' Int floors, so 1010 mm with geometry 2 gives Int(40.4) × 25 = 1000. Lengths
                ' below one module become 0.
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__Evaporator__RE = 3 Or GEOMETRIA__Evaporator__RE = 9 Or GEOMETRIA__Evaporator__RE = 31 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ElseIf GEOMETRIA__Evaporator__RE = 11 Then
                ' Geometry 11 uses a non-integer module: 1000 gives Int(24.69) × 40.5 = 972.
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40.5) * 40.5
            ElseIf GEOMETRIA__Evaporator__RE = 12 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ElseIf GEOMETRIA__Evaporator__RE = 16 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 42) * 42
            ElseIf GEOMETRIA__Evaporator__RE = 17 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 60) * 60
            ElseIf GEOMETRIA__Evaporator__RE = 18 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
            ElseIf GEOMETRIA__Evaporator__RE = 19 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
            ElseIf GEOMETRIA__Evaporator__RE = 20 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40) * 40
            ElseIf GEOMETRIA__Evaporator__RE = 21 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ElseIf GEOMETRIA__Evaporator__RE = 23 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
            ElseIf GEOMETRIA__Evaporator__RE = 24 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 20) * 20
            ElseIf GEOMETRIA__Evaporator__RE = 25 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
            ElseIf GEOMETRIA__Evaporator__RE = 26 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 18) * 18
            ElseIf GEOMETRIA__Evaporator__RE = 27 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__Evaporator__RE = 28 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__Evaporator__RE = 29 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__Evaporator__RE = 30 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19.05) * 19.05
            End If
            ' The result is written back even for geometries not listed above. In that case only
            ' the number's formatting can change.
            TextBox237.Text = DIMENSIONE_LATO_BATTERIA_mm
        Catch
        Finally
        End Try

        ' Codes 1 and 2 store a fixed word in the hidden, read-only circuit box and show
        ' lblNCircuitiEvaporante instead. Code 3 makes the box editable and visible. Any other
        ' code leaves all four properties as they were.
        If CIRCUITI__Evaporator__RE = 1 Then
            TextBox232.Text = "Same"
            TextBox232.ReadOnly = True
            TextBox232.Visible = False
            lblNCircuitiEvaporante.Visible = True
        ElseIf CIRCUITI__Evaporator__RE = 2 Then
            TextBox232.Text = "Opp."
            TextBox232.ReadOnly = True
            TextBox232.Visible = False
            lblNCircuitiEvaporante.Visible = True
        ElseIf CIRCUITI__Evaporator__RE = 3 Then
            ' Clears the placeholder word left by codes 1 or 2, so the user starts from an empty
            ' box instead of non-numeric text.
            If TextBox232.Text = "Same" Or TextBox232.Text = "Opp." Then TextBox232.Text = ""
            TextBox232.ReadOnly = False
            TextBox232.Visible = True
            lblNCircuitiEvaporante.Visible = False
        End If

        ' Pressure at the evaporator's altitude. With the default altitude of 0 it is the
        ' sea-level value from PressureAMSL.
        Patm = REcalcFunctions.PressureAMSL(Globals.GetAMSLForDLLCall(ALTEZZA_slm__Evaporator__RE))

        ' Formatting with F2 and converting back to Double rounds to two decimals and then drops
        ' trailing zeros. For example, a Patm of 101325 shows as 101.33, and a safety factor of
        ' 0.05 shows as 5. Both steps use the current culture.
        Label379.Text = CDbl(String.Format("{0:F2}", Patm * 0.001))
        Label378.Text = CDbl(String.Format("{0:F2}", FATTORE_SICUREZZA__Evaporator__RE * 100))
        Label373.Text = CDbl(String.Format("{0:F2}", FATTORE_SPORCAMENTO__Evaporator__RE * 10000))

        ' A unit label is switched only when it disagrees with its flag: 1 selects per-hour units
        ' and 0 selects m³/s or g/s. Each switch clears the paired value label (Label433 or
        ' Label413). Flag values other than 0 and 1 change nothing.
        If Label440.Text = "m³/s" And PORTATA2_m3h__Evaporator__RE = 1 Then
            Label440.Text = "m³/h"
            Label433.Text = ""
        ElseIf Label440.Text = "m³/h" And PORTATA2_m3h__Evaporator__RE = 0 Then
            Label440.Text = "m³/s"
            Label433.Text = ""
        End If
        If Label418.Text = "g/s" And PORTATA1_lh__Evaporator__RE = 1 Then
            Label418.Text = "kg/h"
            Label413.Text = ""
        ElseIf Label418.Text = "kg/h" And PORTATA1_lh__Evaporator__RE = 0 Then
            Label418.Text = "g/s"
            Label413.Text = ""
        End If

        ' The derived temperatures are computed only when an evaporation temperature has been
        ' entered. Otherwise TextBox241 and TextBox242 keep their text.
        If TextBox243.Text <> "" Then


            ' glide is filled by fluidoTRE. With condensing temperature 50 and subcooling 3, the
            ' derived temperature is 47 - glide.
            Call fluidoTRE(FLUIDO__Evaporator__RE, T1_COND__Evaporator__RE, T1_COND__Evaporator__RE, 1, 0, glide)

            ' With R407C (code 9) at 50 °C, fluidoTRE returns about 4.46. The box then shows 50 −
            ' 4.46 − 3 = 42.54.
            TextBox241.Text = T1_COND__Evaporator__RE - glide - T1_D_SOTT__Evaporator__RE

            Try
                ' With a string on one side and a Double on the other, + adds numerically, so
                ' "-10" plus superheat 5 gives -5. Non-numeric text throws, and the Catch leaves
                ' the method before Button116's text is set.
                TextBox242.Text = TextBox243.Text + T1_D_SURR__Evaporator__RE

            Catch
                Exit Function
            Finally
            End Try
        End If

        ' Runs on every call where TextBox243 is empty or numeric, including right after the
        ' default block, which sets TUBI_SALTATI__Evaporator__RE to 0.
        Button116.Text = TUBI_SALTATI__Evaporator__RE

    End Function

#End Region

    ''' <summary>
    ''' Despite its name, this handler is wired to Leave, not TextChanged, so it runs once when
    ''' focus leaves the box rather than on every keystroke.
    ''' </summary>
    Private Sub TextBox243_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox243.Leave

        TextBox243_TextChange()

    End Sub

    ''' <summary>
    ''' Validates the evaporation temperature and recomputes the two derived temperatures with the
    ''' same formulas REGetInputTRE uses, so changes to one calculation must be mirrored in the
    ''' other.
    ''' </summary>
    Private Sub TextBox243_TextChange()

        Dim flagInput As Boolean
        SharedFunctions.REInputNumerico(TextBox243.Text, flagInput, False)

        ' Invalid non-empty input shows a message and clears the entry and both derived boxes, so
        ' no derived value outlives the input it came from.
        If flagInput = False And TextBox243.Text <> "" Then
            SharedFunctions.ShowMessage("Specify Fluid Temp. Evaporation")
            TextBox243.Clear()
            TextBox241.Text = ""
            TextBox242.Text = ""
        ElseIf TextBox243.Text = "" Then
            TextBox241.Text = ""
            TextBox242.Text = ""
        ElseIf TextBox243.Text <> "" Then

            Dim glide As Double

            ' Uses FLUIDO__Evaporator__RE as last stored. An unknown code is reset to 8 only
            ' inside REGetInputTRE, so here such a code gets a glide of 0.
            Call fluidoTRE(FLUIDO__Evaporator__RE, T1_COND__Evaporator__RE, T1_COND__Evaporator__RE, 1, 0, glide)

            TextBox241.Text = T1_COND__Evaporator__RE - glide - T1_D_SOTT__Evaporator__RE

            ' The input has already passed REInputNumerico, so the string-plus-Double addition
            ' works on validated text here.
            TextBox242.Text = TextBox243.Text + T1_D_SURR__Evaporator__RE

        End If

    End Sub

    ''' <summary>
    ''' Temperature glide (dew point minus bubble point, K) of the refrigerant at the saturation
    ''' temperature t1 (°C): 0 for pure fluids and azeotropes. Every caller passes t1 twice and 1, 0.
    ''' The glide at 1 atm shrinks towards the critical point with Watson's exponent 0.38.
    ''' </summary>
    Private Sub fluidoTRE(ByVal fluid As Integer, ByVal t1 As Double, ByVal t2 As Double, ByVal p4 As Integer, ByVal p5 As Integer, ByRef glide As Double)
        ' glide at 1 atm (K), dew point at 1 atm (°C), critical temperature (°C)
        Dim g0, tDew, tCrit As Double
        ' Only the nine blend codes listed have a glide. Every other code, including unknown ones,
        ' returns 0 immediately.
        Select Case fluid
            Case 8 : g0 = 0.8 : tDew = -45.8 : tCrit = 72.1     ' R404A
            Case 9 : g0 = 7.1 : tDew = -36.7 : tCrit = 86.2     ' R407C
            Case 10 : g0 = 0.1 : tDew = -51.5 : tCrit = 71.3    ' R410A
            Case 16 : g0 = 6.1 : tDew = -39.8 : tCrit = 83.6    ' R448A
            Case 17 : g0 = 6.1 : tDew = -39.9 : tCrit = 82.7    ' R449A
            Case 18 : g0 = 6.4 : tDew = -39.7 : tCrit = 82.4    ' R407F
            Case 21 : g0 = 12.8 : tDew = -39.1 : tCrit = 85.5   ' R455A
            Case 22 : g0 = 3.8 : tDew = -43.2 : tCrit = 75.1    ' R452A
            Case 26 : g0 = 5.6 : tDew = -32.9 : tCrit = 87.0    ' R417A
            Case Else
                glide = 0
                Exit Sub
        End Select
        ' At or above the critical temperature the base would be zero or negative, and raising a
        ' negative number to 0.38 has no real result, so the glide is pinned to 0.
        If t1 >= tCrit Then
            glide = 0
        Else
            ' For R455A at 50 °C the ratio is 35.5 / 124.6 = 0.285, and 0.285 ^ 0.38 ≈ 0.62, so
            ' the glide is about 12.8 × 0.62 ≈ 7.9. Below the dew point the ratio exceeds 1, so
            ' the glide grows slightly above g0.
            glide = g0 * ((tCrit - t1) / (tCrit - tDew)) ^ 0.38
        End If
    End Sub

End Class

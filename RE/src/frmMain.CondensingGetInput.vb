' Fills the condenser input panel of the main form from shared fields that hold the chosen options
' as integer codes. The first call, while the geometry code is still 0, seeds default codes,
' partly from the file-level values, and two boolean flags can then override some of them. Each
' code is then turned into display text, and the fin label's first letter is rewritten from two
' fin-type flags. Other steps round a typed value, set the circuit box, show derived figures and
' unit labels, and derive two temperatures from TextBox262. TextBox262_TextChange runs that last
' calculation again when the user leaves TextBox262.
Option Explicit On
Imports System.Runtime.InteropServices

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copied into PORTATA1_lh__Condenser__RE only when the defaults are seeded.
    ''' </summary>
    Public Shared PORTATA1b_lh__FILE As Integer
    ''' <summary>
    ''' Seeds FLUIDO__Condenser__RE in the defaults block, before the fluid fallback below can
    ''' replace it.
    ''' </summary>
    Public Shared FLUIDOb__FILE As Integer

#Region "FLAG per Varibili GENERALI forzate da codice"
    'GENERALI = VARIABILI UTILIZZATE IN PIU' DI UNA SCHEDA DI INPUT 
    Public Shared GEOMETRIA__Evaporator__RE As Integer       'SCHEDA: 18
    ''' <summary>
    ''' Set to 30000 with the condenser defaults, even though it is named for the evaporator.
    ''' </summary>
    Public Shared MAX_dp1__Evaporator__RE As Double          'SCHEDA: 18
#End Region

#Region "FLAG per Varibili CONDENSER forzate da codice"
    ''' <summary>
    ''' A value of 0 means the condenser defaults have not been seeded yet. These fields are Shared,
    ''' so once a value is set, later calls and any other frmMain instance see it and skip the
    ''' defaults block.
    ''' </summary>
    Public Shared GEOMETRIA__Condenser__RE As Integer
    Public Shared TUBI__Condenser__RE As Integer
    Public Shared PASSO__Condenser__RE As Integer
    ''' <summary>
    ''' Shown as it is in the pitch box only when PASSO__Condenser__RE is 21.
    ''' </summary>
    Public Shared PASSO_LIBERO__Condenser__RE As Double
    Public Shared ALETTE__Condenser__RE As Integer
    Public Shared FLUIDO__Condenser__RE As Integer
    Public Shared COLLETTORE__Condenser__RE As Integer
    Public Shared COLLETTORE_dd_evap__Condenser__RE As Integer
    Public Shared COLLETTORE_dd_cond__Condenser__RE As Integer
    ''' <summary>
    ''' 1 and 2 show fixed text in a hidden, read-only box; 3 lets the user type into TextBox251.
    ''' </summary>
    Public Shared CIRCUITI__Condenser__RE As Integer
    Public Shared TUBI_SALTATI__Condenser__RE As Double
    ''' <summary>
    ''' 1 selects the per-hour label for Label540 and 0 the per-second label. Other values leave the
    ''' label as it is.
    ''' </summary>
    Public Shared PORTATA2_m3h__Condenser__RE As Integer
    ''' <summary>
    ''' Same rule as the field above, applied to Label516.
    ''' </summary>
    Public Shared PORTATA1_lh__Condenser__RE As Integer
    Public Shared MAX_dp1__Condenser__RE As Double
    Public Shared ALTEZZA_slm__Condenser__RE As Double
    ''' <summary>
    ''' Shown multiplied by 10000.
    ''' </summary>
    Public Shared FATTORE_SPORCAMENTO__Condenser__RE As Double

    ''' <summary>
    ''' Shown multiplied by 100.
    ''' </summary>
    Public Shared FATTORE_SICUREZZA__Condenser__RE As Double
    ''' <summary>
    ''' Added to the TextBox262 temperature to give TextBox261.
    ''' </summary>
    Public Shared T1_D_SURR__Condenser__RE As Double
    ''' <summary>
    ''' Subtracted, together with the glide, from the TextBox262 temperature to give TextBox260.
    ''' </summary>
    Public Shared T1_D_SOTT__Condenser__RE As Double
    ''' <summary>
    ''' Seeded from DEFINIZIONE_ARIA__FILE and not read anywhere else in this method.
    ''' </summary>
    Public Shared DEFINIZIONE_ARIA__Condenser__RE As Double
#End Region


    ''' <summary>
    ''' Refreshes the panel from the shared fields and writes back only where a rule forces it: the
    ''' fluid fallback and the default seeding. Callers use it for its side effects, since no return
    ''' value is assigned.
    ''' </summary>
    Public Function REGetInputQUA()

        ' This block runs only while the geometry code is 0, so user choices made later are not
        ' replaced by defaults on the next refresh.
        If GEOMETRIA__Condenser__RE = 0 Then
            GEOMETRIA__Condenser__RE = 2
            TUBI__Condenser__RE = 2
            PASSO__Condenser__RE = 4
            ALETTE__Condenser__RE = 1
            TurboFin_Condenser = False
            FLUIDO__Condenser__RE = FLUIDOb__FILE
            COLLETTORE__Condenser__RE = 1
            COLLETTORE_dd_evap__Condenser__RE = 10
            COLLETTORE_dd_cond__Condenser__RE = 10
            CIRCUITI__Condenser__RE = 1
            TUBI_SALTATI__Condenser__RE = 0
            Button117.Visible = False
            PORTATA2_m3h__Condenser__RE = PORTATA2_m3h__FILE
            PORTATA1_lh__Condenser__RE = PORTATA1b_lh__FILE
            MAX_dp1__Evaporator__RE = 30000
            MAX_dp1__Condenser__RE = 60000
            ALTEZZA_slm__Condenser__RE = 0
            FATTORE_SPORCAMENTO__Condenser__RE = 0
            FATTORE_SICUREZZA__Condenser__RE = 0
            DEFINIZIONE_ARIA__Condenser__RE = DEFINIZIONE_ARIA__FILE

            ' Computed from the fluid code taken from the file. If that code is unknown, the
            ' fallback to code 8 happens later, so this default still comes from the unknown code.
            T1_D_SURR__Condenser__RE = T1_D_SURR__Condenser__RE_default(FLUIDO__Condenser__RE)
            T1_D_SOTT__Condenser__RE = 2

            ' This combo index is decided before the override blocks. The second flag block can
            ' set it to 0 again.
            If vDaldenia Then
                ComboBox23.SelectedIndex = 0
            Else
                ComboBox23.SelectedIndex = 1
            End If


            ' Only the tube code really changes here, because the pitch code is already 4.
            If vDaldenia Then
                TUBI__Condenser__RE = 1
                PASSO__Condenser__RE = 4
            End If

            ' Runs after the vDaldenia block, so when both flags are set these values and
            ' SelectedIndex 0 win.
            If vBrivetec Then
                TUBI__Condenser__RE = 4
                PASSO__Condenser__RE = 6
                ALETTE__Condenser__RE = 4
                ComboBox23.SelectedIndex = 0
            End If

        End If

        '///////////////////////////////////////


        If GEOMETRIA__Condenser__RE = 1 Then
            ' Maps the geometry code to its label. A code that is not listed leaves TextBox258
            ' with its earlier text.
            TextBox258.Text = "S22-8"
        ElseIf GEOMETRIA__Condenser__RE = 2 Then
            TextBox258.Text = "S22-10"
        ElseIf GEOMETRIA__Condenser__RE = 3 Then
            TextBox258.Text = "S30-12"
        ElseIf GEOMETRIA__Condenser__RE = 23 Then
            TextBox258.Text = "S22-3"
        ElseIf GEOMETRIA__Condenser__RE = 4 Then
            TextBox258.Text = "S22-7"
        ElseIf GEOMETRIA__Condenser__RE = 9 Then
            TextBox258.Text = "L35-10"
        ElseIf GEOMETRIA__Condenser__RE = 31 Then
            TextBox258.Text = "S30-12.0"
        ElseIf GEOMETRIA__Condenser__RE = 11 Then
            TextBox258.Text = "S35-12"
        ElseIf GEOMETRIA__Condenser__RE = 12 Then
            TextBox258.Text = "L35-12"
        ElseIf GEOMETRIA__Condenser__RE = 16 Then
            TextBox258.Text = "S36-16"
        ElseIf GEOMETRIA__Condenser__RE = 17 Then
            TextBox258.Text = "S60-16"
        ElseIf GEOMETRIA__Condenser__RE = 18 Then
            TextBox258.Text = "L50-16"
        ElseIf GEOMETRIA__Condenser__RE = 19 Then
            TextBox258.Text = "S50-16"
        ElseIf GEOMETRIA__Condenser__RE = 20 Then
            TextBox258.Text = "S35-16"
        ElseIf GEOMETRIA__Condenser__RE = 21 Then
            TextBox258.Text = "L35-16"

        ElseIf GEOMETRIA__Condenser__RE = 24 Then
            TextBox258.Text = "52017"
        ElseIf GEOMETRIA__Condenser__RE = 25 Then
            TextBox258.Text = "51916"
        ElseIf GEOMETRIA__Condenser__RE = 26 Then
            TextBox258.Text = "51816"
        ElseIf GEOMETRIA__Condenser__RE = 27 Then
            TextBox258.Text = "52522"
        ElseIf GEOMETRIA__Condenser__RE = 28 Then
            TextBox258.Text = "52512"
        ElseIf GEOMETRIA__Condenser__RE = 29 Then
            TextBox258.Text = "52525"
        ElseIf GEOMETRIA__Condenser__RE = 30 Then
            TextBox258.Text = "51913"
        End If

        ' The mapping is many-to-one: codes 3 and 12 both show "CU-.35", and 4 and 13 both show
        ' "CU-.50". So the text cannot be turned back into a unique code.
        If TUBI__Condenser__RE = 1 Then
            TextBox254.Text = "CU-.28"
        ElseIf TUBI__Condenser__RE = 2 Then
            TextBox254.Text = "CU-.30"
        ElseIf TUBI__Condenser__RE = 3 Then
            TextBox254.Text = "CU-.35"
        ElseIf TUBI__Condenser__RE = 4 Then
            TextBox254.Text = "CU-.50"
        ElseIf TUBI__Condenser__RE = 21 Then
            TextBox254.Text = "CR-.31"
        ElseIf TUBI__Condenser__RE = 5 Then
            TextBox254.Text = "CR-.33"
        ElseIf TUBI__Condenser__RE = 6 Then
            TextBox254.Text = "CX-.36"
        ElseIf TUBI__Condenser__RE = 7 Then
            TextBox254.Text = "CU-.25"
        ElseIf TUBI__Condenser__RE = 8 Then
            TextBox254.Text = "CR-.40"
        ElseIf TUBI__Condenser__RE = 11 Then
            TextBox254.Text = "CU-.32"
        ElseIf TUBI__Condenser__RE = 12 Then
            TextBox254.Text = "CU-.35"
        ElseIf TUBI__Condenser__RE = 13 Then
            TextBox254.Text = "CU-.50"
        ElseIf TUBI__Condenser__RE = 14 Then
            TextBox254.Text = "CR-.32"
        ElseIf TUBI__Condenser__RE = 15 Then
            TextBox254.Text = "CR-.35"
        ElseIf TUBI__Condenser__RE = 16 Then
            TextBox254.Text = "CR-.50"
        ElseIf TUBI__Condenser__RE = 17 Then
            TextBox254.Text = "AL-.60"
        ElseIf TUBI__Condenser__RE = 18 Then
            TextBox254.Text = "AL-.80"
        ElseIf TUBI__Condenser__RE = 19 Then
            TextBox254.Text = "IN-.50"
        ElseIf TUBI__Condenser__RE = 20 Then
            TextBox254.Text = "CU-.70"
        ElseIf TUBI__Condenser__RE = 22 Then
            TextBox254.Text = "CU-.41"
        ElseIf TUBI__Condenser__RE = 23 Then
            TextBox254.Text = "CU-.23"
        ElseIf TUBI__Condenser__RE = 24 Then
            TextBox254.Text = "CR-.21"
        ElseIf TUBI__Condenser__RE = 25 Then
            TextBox254.Text = "CR-.23"
        ElseIf TUBI__Condenser__RE = 26 Then
            TextBox254.Text = "CU-.40"
        ElseIf TUBI__Condenser__RE = 27 Then
            TextBox254.Text = "CU-.27"
        End If

        ' Pitch codes are not in numeric order of the pitch: code 16 shows the smallest value.
        If PASSO__Condenser__RE = 1 Then
            TextBox253.Text = "1.6"
        ElseIf PASSO__Condenser__RE = 2 Then
            TextBox253.Text = "1.8"
        ElseIf PASSO__Condenser__RE = 3 Then
            TextBox253.Text = "2"
        ElseIf PASSO__Condenser__RE = 4 Then
            TextBox253.Text = "2.1"
        ElseIf PASSO__Condenser__RE = 5 Then
            TextBox253.Text = "2.3"
        ElseIf PASSO__Condenser__RE = 6 Then
            TextBox253.Text = "2.5"
        ElseIf PASSO__Condenser__RE = 7 Then
            TextBox253.Text = "2.8"
        ElseIf PASSO__Condenser__RE = 8 Then
            TextBox253.Text = "3"
        ElseIf PASSO__Condenser__RE = 9 Then
            TextBox253.Text = "3.2"
        ElseIf PASSO__Condenser__RE = 10 Then
            TextBox253.Text = "3.6"
        ElseIf PASSO__Condenser__RE = 11 Then
            TextBox253.Text = "4"
        ElseIf PASSO__Condenser__RE = 12 Then
            TextBox253.Text = "4.2"
        ElseIf PASSO__Condenser__RE = 13 Then
            TextBox253.Text = "5"
        ElseIf PASSO__Condenser__RE = 14 Then
            TextBox253.Text = "5.5"
        ElseIf PASSO__Condenser__RE = 15 Then
            TextBox253.Text = "6"
        ElseIf PASSO__Condenser__RE = 16 Then
            TextBox253.Text = "1.4"
        ElseIf PASSO__Condenser__RE = 21 Then
            ' Free pitch: the Double field is converted to text implicitly, using the current
            ' culture.
            TextBox253.Text = PASSO_LIBERO__Condenser__RE
        End If

        ' Codes 21 and up repeat several labels from the lower codes, for example 3 and 21 both
        ' show "AL-.12".
        If ALETTE__Condenser__RE = 1 Then
            TextBox252.Text = "AL-.10"
        ElseIf ALETTE__Condenser__RE = 2 Then
            TextBox252.Text = "AL-.11"
        ElseIf ALETTE__Condenser__RE = 3 Then
            TextBox252.Text = "AL-.12"
        ElseIf ALETTE__Condenser__RE = 4 Then
            TextBox252.Text = "AL-.15"
        ElseIf ALETTE__Condenser__RE = 5 Then
            TextBox252.Text = "AL-.18"
        ElseIf ALETTE__Condenser__RE = 6 Then
            TextBox252.Text = "AP-.10"
        ElseIf ALETTE__Condenser__RE = 7 Then
            TextBox252.Text = "AP-.12"
        ElseIf ALETTE__Condenser__RE = 8 Then
            TextBox252.Text = "AP-.15"
        ElseIf ALETTE__Condenser__RE = 9 Then
            TextBox252.Text = "AI-.10"
        ElseIf ALETTE__Condenser__RE = 10 Then
            TextBox252.Text = "CU-.10"
        ElseIf ALETTE__Condenser__RE = 11 Then
            TextBox252.Text = "CS-.10"
        ElseIf ALETTE__Condenser__RE = 21 Then
            TextBox252.Text = "AL-.12"
        ElseIf ALETTE__Condenser__RE = 22 Then
            TextBox252.Text = "AL-.15"
        ElseIf ALETTE__Condenser__RE = 23 Then
            TextBox252.Text = "AL-.18"
        ElseIf ALETTE__Condenser__RE = 24 Then
            TextBox252.Text = "AL-.20"
        ElseIf ALETTE__Condenser__RE = 25 Then
            TextBox252.Text = "AL-.23"
        ElseIf ALETTE__Condenser__RE = 26 Then
            TextBox252.Text = "AL-.25"
        ElseIf ALETTE__Condenser__RE = 27 Then
            TextBox252.Text = "AP-.12"
        ElseIf ALETTE__Condenser__RE = 28 Then
            TextBox252.Text = "AP-.20"
        ElseIf ALETTE__Condenser__RE = 29 Then
            TextBox252.Text = "AL-.14"
        ElseIf ALETTE__Condenser__RE = 30 Then
            TextBox252.Text = "AP-.15"
        End If

        ' The fin label's first letter is replaced according to the two fin-type flags. If no fin
        ' code matched above, the box keeps its earlier text, and that text is what gets edited
        ' here.
        Dim temp_turbofin As String

        temp_turbofin = TextBox252.Text

        If TurboFin_Condenser = False Then
            ' Worked case: with TurboFin_Condenser off and the ripple flag off, code 1 "AL-.10"
            ' becomes "A" + "L-.10", which is unchanged.
            temp_turbofin = temp_turbofin.Remove(0, 1)
            If RippleEdgeFin_Condenser Then
                temp_turbofin = temp_turbofin.Insert(0, "Z")
            Else
                ' Codes 10 and 11 are the only fin labels that start with C, so their prefix stays
                ' C instead of becoming A.
                If ALETTE__Condenser__RE = 10 Or ALETTE__Condenser__RE = 11 Then 'CU o CS
                    temp_turbofin = temp_turbofin.Insert(0, "C")
                Else
                    temp_turbofin = temp_turbofin.Insert(0, "A")
                End If
            End If
        Else
            ' Worked case: with TurboFin_Condenser on and the ripple flag off, "AL-.10" becomes
            ' "XL-.10". With the ripple flag on it becomes "YL-.10".
            temp_turbofin = temp_turbofin.Remove(0, 1)
            If RippleEdgeFin_Condenser Then
                temp_turbofin = temp_turbofin.Insert(0, "Y")
            Else
                temp_turbofin = temp_turbofin.Insert(0, "X")
            End If
        End If

        TextBox252.Text = temp_turbofin

        '///////////////////////////////////


        If FLUIDO__Condenser__RE = 1 Then
            ' An unknown fluid code falls through to the Else branch, which shows code 8's label
            ' and also overwrites the field.
            TextBox263.Text = "R718 / G2"
        ElseIf FLUIDO__Condenser__RE = 2 Then
            TextBox263.Text = "R717 / G1"
        ElseIf FLUIDO__Condenser__RE = 4 Then
            TextBox263.Text = "R22 / G2"
        ElseIf FLUIDO__Condenser__RE = 5 Then
            TextBox263.Text = "R123 / G1"
        ElseIf FLUIDO__Condenser__RE = 6 Then
            TextBox263.Text = "R134a / G2"
        ElseIf FLUIDO__Condenser__RE = 7 Then
            TextBox263.Text = "R152a / G1"
        ElseIf FLUIDO__Condenser__RE = 8 Then
            TextBox263.Text = "R404A / G2"
        ElseIf FLUIDO__Condenser__RE = 9 Then
            TextBox263.Text = "R407C / G2"
        ElseIf FLUIDO__Condenser__RE = 10 Then
            TextBox263.Text = "R410A / G2"
        ElseIf FLUIDO__Condenser__RE = 11 Then
            TextBox263.Text = "R507A / G2"
        ElseIf FLUIDO__Condenser__RE = 12 Then
            TextBox263.Text = "R290 / G1"
        ElseIf FLUIDO__Condenser__RE = 15 Then
            TextBox263.Text = "R1234yf / G1"
        ElseIf FLUIDO__Condenser__RE = 16 Then
            TextBox263.Text = "R448A / G2"
        ElseIf FLUIDO__Condenser__RE = 17 Then
            TextBox263.Text = "R449A / G2"
        ElseIf FLUIDO__Condenser__RE = 18 Then
            TextBox263.Text = "R407F / G2"
        ElseIf FLUIDO__Condenser__RE = 19 Then
            TextBox263.Text = "R1233zd(E) / G2"
        ElseIf FLUIDO__Condenser__RE = 20 Then
            TextBox263.Text = "R32 / G1"
        ElseIf FLUIDO__Condenser__RE = 21 Then
            TextBox263.Text = "R455A / G1"
        ElseIf FLUIDO__Condenser__RE = 22 Then
            TextBox263.Text = "R452A / G2"
        ElseIf FLUIDO__Condenser__RE = 23 Then
            TextBox263.Text = "R245fa / G2"
        ElseIf FLUIDO__Condenser__RE = 24 Then
            TextBox263.Text = "R513A / G2"
        ElseIf FLUIDO__Condenser__RE = 25 Then
            TextBox263.Text = "R1234ze(E) / G1"
        ElseIf FLUIDO__Condenser__RE = 26 Then
            TextBox263.Text = "R417A / G2"
        ElseIf FLUIDO__Condenser__RE = 3 Then
            TextBox263.Text = "R744 / G2"
        Else
            TextBox263.Text = "R404A / G2"
            FLUIDO__Condenser__RE = 8
        End If

        ' Any failure here, for example text that REConvertiNumero cannot convert, is swallowed,
        ' and TextBox256 keeps what the user typed.
        Try
            Dim MAX_delta_Tsat_2__adimTEMP As Double

            MAX_delta_Tsat_2__adimTEMP = REConvertiNumero((TextBox256.Text))

            ' Int floors, so the value is rounded down to a whole multiple of a step that depends
            ' on the geometry. For geometry 2, 130 becomes Int(5.2)*25 = 125. A negative value
            ' goes further from zero: -10 becomes -25.
            If GEOMETRIA__Condenser__RE = 1 Or GEOMETRIA__Condenser__RE = 2 Or GEOMETRIA__Condenser__RE = 4 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 25) * 25
            ElseIf GEOMETRIA__Condenser__RE = 3 Or GEOMETRIA__Condenser__RE = 9 Or GEOMETRIA__Condenser__RE = 31 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 35) * 35
            ElseIf GEOMETRIA__Condenser__RE = 11 Then
                ' Non-integer steps work the same way: 100 becomes Int(2.469)*40.5 = 81.
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 40.5) * 40.5
            ElseIf GEOMETRIA__Condenser__RE = 12 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 35) * 35
            ElseIf GEOMETRIA__Condenser__RE = 16 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 42) * 42
            ElseIf GEOMETRIA__Condenser__RE = 17 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 60) * 60
            ElseIf GEOMETRIA__Condenser__RE = 18 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 50) * 50
            ElseIf GEOMETRIA__Condenser__RE = 19 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 50) * 50
            ElseIf GEOMETRIA__Condenser__RE = 20 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 40) * 40
            ElseIf GEOMETRIA__Condenser__RE = 21 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 35) * 35
            ElseIf GEOMETRIA__Condenser__RE = 23 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 19) * 19
            ElseIf GEOMETRIA__Condenser__RE = 24 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 20) * 20
            ElseIf GEOMETRIA__Condenser__RE = 25 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 19) * 19
            ElseIf GEOMETRIA__Condenser__RE = 26 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 18) * 18
            ElseIf GEOMETRIA__Condenser__RE = 27 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 25) * 25
            ElseIf GEOMETRIA__Condenser__RE = 28 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 25) * 25
            ElseIf GEOMETRIA__Condenser__RE = 29 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 25) * 25
            ElseIf GEOMETRIA__Condenser__RE = 30 Then
                MAX_delta_Tsat_2__adimTEMP = Int(MAX_delta_Tsat_2__adimTEMP / 19.05) * 19.05
            End If

            ' Geometry codes that are not listed keep the converted value unchanged, but it is
            ' still written back as text.
            TextBox256.Text = MAX_delta_Tsat_2__adimTEMP
        Catch
        Finally

        End Try

        ' Circuit codes other than 1 to 3 leave TextBox251 and the label as they are.
        If CIRCUITI__Condenser__RE = 1 Then
            TextBox251.Text = "Same"
            TextBox251.ReadOnly = True
            TextBox251.Visible = False
            lblNCircuitiCondensante.Visible = True
        ElseIf CIRCUITI__Condenser__RE = 2 Then
            TextBox251.Text = "Opp."
            TextBox251.ReadOnly = True
            TextBox251.Visible = False
            lblNCircuitiCondensante.Visible = True
        ElseIf CIRCUITI__Condenser__RE = 3 Then
            ' Removes only the fixed texts that modes 1 and 2 put there, so a number the user
            ' typed earlier survives the switch to mode 3.
            If TextBox251.Text = "Same" Or TextBox251.Text = "Opp." Then
                TextBox251.Text = ""
            End If
            TextBox251.ReadOnly = False
            TextBox251.Visible = True
            lblNCircuitiCondensante.Visible = False
        End If

        Dim PatmTemp As Double
        ' The altitude passes through GetAMSLForDLLCall before PressureAMSL. The result is scaled
        ' by 0.001 for display.
        PatmTemp = PressureAMSL(GetAMSLForDLLCall(ALTEZZA_slm__Condenser__RE))
        ' Formatting to two decimals and converting back to Double rounds the value and drops
        ' trailing zeros. For example 101325 * 0.001 = 101.325 gives "101.33" and then 101.33.
        ' Both steps use the current culture.
        Label473.Text = CDbl(String.Format("{0:F2}", PatmTemp * 0.001))
        Label472.Text = CDbl(String.Format("{0:F2}", FATTORE_SICUREZZA__Condenser__RE * 100))
        ' For example a fouling factor of 0.00035 gives 3.5 after formatting and converting.
        Label467.Text = CDbl(String.Format("{0:F2}", FATTORE_SPORCAMENTO__Condenser__RE * 10000))

        ' The label is switched only when it disagrees with the flag. The companion label is
        ' cleared at that moment, so its old text does not stay next to the new unit.
        If Label540.Text = "m³/s" And PORTATA2_m3h__Condenser__RE = 1 Then
            Label540.Text = "m³/h"
            Label533.Text = ""
        ElseIf Label540.Text = "m³/h" And PORTATA2_m3h__Condenser__RE = 0 Then
            Label540.Text = "m³/s"
            Label533.Text = ""
        End If

        ' The same switch-and-clear rule, applied to the flow units in Label516 and Label512.
        If Label516.Text = "g/s" And PORTATA1_lh__Condenser__RE = 1 Then
            Label516.Text = "kg/h"
            Label512.Text = ""
        ElseIf Label516.Text = "kg/h" And PORTATA1_lh__Condenser__RE = 0 Then
            Label516.Text = "g/s"
            Label512.Text = ""
        End If

        ' The same calculation as TextBox262_TextChange, but wrapped in a Try, because this runs
        ' during a refresh and not on user input.
        If TextBox262.Text <> "" Then
            Dim glide As Double
            Try
                ' The typed temperature is passed as two arguments. glide starts at 0, and the
                ' next lines use whatever value the call leaves in it.
                fluidoTRE(FLUIDO__Condenser__RE, TextBox262.Text, TextBox262.Text, 1, 0, glide)
                ' The text is converted to Double for the subtraction; with 40 entered, glide
                ' 3 and T1_D_SOTT__Condenser__RE 2 the result is 35.
                TextBox260.Text = TextBox262.Text - glide - T1_D_SOTT__Condenser__RE
                ' With Option Strict off, adding a String and a Double converts the text to a
                ' number and adds. For example 40 plus a superheat of 5 gives 45.
                TextBox261.Text = TextBox262.Text + T1_D_SURR__Condenser__RE
            Catch
                ' Leaving here also skips the update of Button117.Text, so after a failure the
                ' button keeps its old caption.
                Exit Function
            Finally
                ' Do Nothing
            End Try
        End If

        ' The Double is shown as the button caption through implicit conversion.
        Button117.Text = TUBI_SALTATI__Condenser__RE

    End Function

    ''' <summary>
    ''' Checks TextBox262 and then derives TextBox260 and TextBox261 from it, using the same
    ''' formulas as the refresh method.
    ''' </summary>
    Private Sub TextBox262_TextChange()

        ' Stays False unless REInputNumerico sets it, so the text is treated as invalid by
        ' default.
        Dim dummy_ As Boolean

        REInputNumerico(TextBox262.Text, dummy_, False)

        ' Non-numeric text is rejected: a message is shown and all three boxes are cleared. An
        ' empty box is not an error and falls through to the clearing branch below.
        If dummy_ = False And TextBox262.Text <> "" Then
            ShowMessage("Specify Fluid Temp. Evaporation")
            TextBox262.Clear()
            TextBox261.Text = ""
            TextBox260.Text = ""
            Return
        End If

        If TextBox262.Text = "" Then
            TextBox261.Text = ""
            TextBox260.Text = ""
        ElseIf TextBox262.Text <> "" Then
            Dim glide As Double
            ' There is no Try around this call, unlike in REGetInputQUA, so a failure in fluidoTRE
            ' or in the text conversion passes to the Leave handler.
            fluidoTRE(FLUIDO__Condenser__RE, TextBox262.Text, TextBox262.Text, 1, 0, glide)
            TextBox260.Text = TextBox262.Text - glide - T1_D_SOTT__Condenser__RE
            TextBox261.Text = TextBox262.Text + T1_D_SURR__Condenser__RE
        End If

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is attached to the Leave event. Typing does not trigger a
    ''' recalculation; it runs only when focus leaves the box.
    ''' </summary>
    Private Sub TextBox262_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox262.Leave
        TextBox262_TextChange()
    End Sub

End Class

' Fills the heating-coil input panel from the coded selection fields and seeds defaults the first
' time it runs. REGetInputUNO first checks GEOMETRIA__RE; a zero value triggers default seeding,
' with the vAircoil and vArktika flags changing some defaults. It then turns each numeric code
' (geometry, tube, fin pitch, fin, fluid) into display text and rewrites the fin code prefix from
' the TurboFin_Heater and RippleEdgeFin_Heater flags. It also snaps the coil side length in
' TextBox204 down to a multiple of the geometry's module and sets up the circuit field. Finally it
' shows pressure, safety and fouling values and matches the flow unit labels to the flags.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Web.HttpUtility

Imports System.Data.OleDb

Imports System.Data.Common
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared flow unit flags, copied into PORTATA2_m3h__RE and PORTATA1_lh__RE only while defaults
    ''' are seeded; the label toggles at the end treat 1 as per-hour units and 0 as per-second
    ''' units.
    ''' </summary>
    Public Shared PORTATA2_m3h__FILE As Integer
    Public Shared PORTATA1_lh__FILE As Integer
    ''' <summary>
    ''' Shared air definition value, copied into DEFINIZIONE_ARIA__RE only while defaults are
    ''' seeded.
    ''' </summary>
    Public Shared DEFINIZIONE_ARIA__FILE As Integer

    ''' <summary>
    ''' When True during seeding, tube, pitch and fin codes become 4, 6 and 4 and ComboBox20 goes to
    ''' index 0. This is checked after the vAircoil override, so it wins when both flags are set.
    ''' </summary>
    Dim vArktika As Boolean

    Public Shared DEFINIZIONE_ARIA__RE As Double

    ''' <summary>
    ''' No return type and no Return statement, so under Option Strict Off the result is an Object
    ''' left as Nothing; the work is done through shared fields and controls.
    ''' </summary>
    Function REGetInputUNO()

        ' BLOCCO ALcuni DatiRE_GEOME_TUBI e ALETTE
        Dim output_aux As String

        ' A zero geometry code means nothing has been chosen yet, so defaults are seeded once;
        ' later calls skip this block and keep the current codes.
        If GEOMETRIA__RE = 0 Then
            GEOMETRIA__RE = 2
            TUBI__RE = 2
            PASSO__RE = 4
            ALETTE__RE = 1
            TurboFin_Heater = False
            FLUIDO__RE = 1
            FLUIDO_bis__RE = 0
            COLLETTORE__RE = 2
            COLLETTORE_dd__RE = -1
            CIRCUITI__RE = 1
            TUBI_SALTATI__RE = 0

            Button114.Visible = False

            PORTATA2_m3h__RE = PORTATA2_m3h__FILE
            PORTATA1_lh__RE = PORTATA1_lh__FILE

            ' The two pressure drop limits depend on vAircoil: 15000 and 30000 when it is set,
            ' otherwise 29000 and 39000.
            If vAircoil = True Then
                MAX_dp1_UNO__RE = 15000
                MAX_dp1_DUE__RE = 30000
            Else
                MAX_dp1_UNO__RE = 29000
                MAX_dp1_DUE__RE = 39000
            End If
            ALTEZZA_slm__RE = 0
            FATTORE_SPORCAMENTO__RE = 0
            FATTORE_SICUREZZA__RE = 0
            DEFINIZIONE_ARIA__RE = DEFINIZIONE_ARIA__FILE

            If vAircoil = True Then
                ComboBox20.SelectedIndex = 0
            Else
                ComboBox20.SelectedIndex = 1
            End If

            ' This runs after the general defaults, so an aircoil start has TUBI__RE 1 instead of
            ' 2. With both flags set, the Arktika block below then gives TUBI__RE 4.
            If vAircoil = True Then
                TUBI__RE = 1
                PASSO__RE = 4
            End If

            If vArktika = True Then
                TUBI__RE = 4
                PASSO__RE = 6
                ALETTE__RE = 4
                ComboBox20.SelectedIndex = 0
            End If

        End If

        ' estrazione lettere per alnco dei tubi normali
        If GEOMETRIA__RE = 1 Then
            ' Maps the geometry code to its label. The codes are not contiguous (23 sits between 3
            ' and 4), and a code with no branch leaves TextBox206 holding its previous text.
            TextBox206.Text = "S22-8"
        ElseIf GEOMETRIA__RE = 2 Then
            TextBox206.Text = "S22-10"
        ElseIf GEOMETRIA__RE = 3 Then
            TextBox206.Text = "S30-12"
        ElseIf GEOMETRIA__RE = 23 Then
            TextBox206.Text = "S22-3"
        ElseIf GEOMETRIA__RE = 4 Then
            TextBox206.Text = "S22-7"
        ElseIf GEOMETRIA__RE = 9 Then
            TextBox206.Text = "L35-10"
        ElseIf GEOMETRIA__RE = 31 Then
            TextBox206.Text = "S30-12.0"
        ElseIf GEOMETRIA__RE = 11 Then
            TextBox206.Text = "S35-12"
        ElseIf GEOMETRIA__RE = 12 Then
            TextBox206.Text = "L35-12"
        ElseIf GEOMETRIA__RE = 16 Then
            TextBox206.Text = "S36-16"
        ElseIf GEOMETRIA__RE = 17 Then
            TextBox206.Text = "S60-16"
        ElseIf GEOMETRIA__RE = 18 Then
            TextBox206.Text = "L50-16"
        ElseIf GEOMETRIA__RE = 19 Then
            TextBox206.Text = "S50-16"
        ElseIf GEOMETRIA__RE = 20 Then
            TextBox206.Text = "S35-16"
        ElseIf GEOMETRIA__RE = 21 Then
            TextBox206.Text = "L35-16"
        ElseIf GEOMETRIA__RE = 24 Then
            TextBox206.Text = "52017"
        ElseIf GEOMETRIA__RE = 25 Then
            TextBox206.Text = "51916"
        ElseIf GEOMETRIA__RE = 26 Then
            TextBox206.Text = "51816"
        ElseIf GEOMETRIA__RE = 27 Then
            TextBox206.Text = "52522"
        ElseIf GEOMETRIA__RE = 28 Then
            TextBox206.Text = "52512"
        ElseIf GEOMETRIA__RE = 29 Then
            TextBox206.Text = "52525"
        ElseIf GEOMETRIA__RE = 30 Then
            TextBox206.Text = "51913"
        End If


        '*********
        If TUBI__RE = 1 Then
            ' Maps the tube code to its label. Some codes share a label: 3 and 12 both show
            ' CU-.35, and 4 and 13 both show CU-.50.
            TextBox202.Text = "CU-.28"
        ElseIf TUBI__RE = 2 Then
            TextBox202.Text = "CU-.30"
        ElseIf TUBI__RE = 3 Then
            TextBox202.Text = "CU-.35"
        ElseIf TUBI__RE = 4 Then
            TextBox202.Text = "CU-.50"
        ElseIf TUBI__RE = 21 Then
            TextBox202.Text = "CR-.31"
        ElseIf TUBI__RE = 5 Then
            TextBox202.Text = "CR-.33"
        ElseIf TUBI__RE = 6 Then
            TextBox202.Text = "CX-.36"
        ElseIf TUBI__RE = 7 Then
            TextBox202.Text = "CU-.25"
        ElseIf TUBI__RE = 8 Then
            TextBox202.Text = "CR-.40"
        ElseIf TUBI__RE = 11 Then
            TextBox202.Text = "CU-.32"
        ElseIf TUBI__RE = 12 Then
            TextBox202.Text = "CU-.35"
        ElseIf TUBI__RE = 13 Then
            TextBox202.Text = "CU-.50"
        ElseIf TUBI__RE = 14 Then
            TextBox202.Text = "CR-.32"
        ElseIf TUBI__RE = 15 Then
            TextBox202.Text = "CR-.35"
        ElseIf TUBI__RE = 16 Then
            TextBox202.Text = "CR-.50"
        ElseIf TUBI__RE = 17 Then
            TextBox202.Text = "AL-.60"
        ElseIf TUBI__RE = 18 Then
            TextBox202.Text = "AL-.80"
        ElseIf TUBI__RE = 19 Then
            TextBox202.Text = "IN-.50"
        ElseIf TUBI__RE = 20 Then
            TextBox202.Text = "CU-.70"
        ElseIf TUBI__RE = 22 Then
            TextBox202.Text = "CU-.41"
        ElseIf TUBI__RE = 23 Then
            TextBox202.Text = "CU-.23"
        ElseIf TUBI__RE = 24 Then
            TextBox202.Text = "CR-.21"
        ElseIf TUBI__RE = 25 Then
            TextBox202.Text = "CR-.23"
        ElseIf TUBI__RE = 26 Then
            TextBox202.Text = "CU-.40"
        ElseIf TUBI__RE = 27 Then
            TextBox202.Text = "CU-.27"
        End If

        '*******************
        If PASSO__RE = 1 Then
            ' Maps the fin pitch code to millimetres. Code 21 shows the free value
            ' PASSO_LIBERO__RE in place of a fixed step.
            TextBox209.Text = "1.6"
        ElseIf PASSO__RE = 2 Then
            TextBox209.Text = "1.8"
        ElseIf PASSO__RE = 3 Then
            TextBox209.Text = "2"
        ElseIf PASSO__RE = 4 Then
            TextBox209.Text = "2.1"
        ElseIf PASSO__RE = 5 Then
            TextBox209.Text = "2.3"
        ElseIf PASSO__RE = 6 Then
            TextBox209.Text = "2.5"
        ElseIf PASSO__RE = 7 Then
            TextBox209.Text = "2.8"
        ElseIf PASSO__RE = 8 Then
            TextBox209.Text = "3"
        ElseIf PASSO__RE = 9 Then
            TextBox209.Text = "3.2"
        ElseIf PASSO__RE = 10 Then
            TextBox209.Text = "3.6"
        ElseIf PASSO__RE = 11 Then
            TextBox209.Text = "4"
        ElseIf PASSO__RE = 12 Then
            TextBox209.Text = "4.2"
        ElseIf PASSO__RE = 13 Then
            TextBox209.Text = "5"
        ElseIf PASSO__RE = 14 Then
            TextBox209.Text = "5.5"
        ElseIf PASSO__RE = 15 Then
            TextBox209.Text = "6"
        ElseIf PASSO__RE = 16 Then
            TextBox209.Text = "1.4"
        ElseIf PASSO__RE = 21 Then
            TextBox209.Text = CStr(PASSO_LIBERO__RE)

        End If

        '**************************

        If ALETTE__RE = 1 Then
            ' Maps the fin code to a label whose first letter is replaced in the next step, so
            ' only the rest of the label survives as shown here.
            TextBox208.Text = "AL-.10"
        ElseIf ALETTE__RE = 2 Then
            TextBox208.Text = "AL-.11"
        ElseIf ALETTE__RE = 3 Then
            TextBox208.Text = "AL-.12"
        ElseIf ALETTE__RE = 4 Then
            TextBox208.Text = "AL-.15"
        ElseIf ALETTE__RE = 5 Then
            TextBox208.Text = "AL-.18"
        ElseIf ALETTE__RE = 6 Then
            TextBox208.Text = "AP-.10"
        ElseIf ALETTE__RE = 7 Then
            TextBox208.Text = "AP-.12"
        ElseIf ALETTE__RE = 8 Then
            TextBox208.Text = "AP-.15"
        ElseIf ALETTE__RE = 9 Then
            TextBox208.Text = "AI-.10"
        ElseIf ALETTE__RE = 10 Then
            TextBox208.Text = "CU-.10"
        ElseIf ALETTE__RE = 11 Then
            TextBox208.Text = "CS-.10"

        ElseIf ALETTE__RE = 21 Then
            TextBox208.Text = "AL-.12"
        ElseIf ALETTE__RE = 22 Then
            TextBox208.Text = "AL-.15"
        ElseIf ALETTE__RE = 23 Then
            TextBox208.Text = "AL-.18"
        ElseIf ALETTE__RE = 24 Then
            TextBox208.Text = "AL-.20"
        ElseIf ALETTE__RE = 25 Then
            TextBox208.Text = "AL-.23"
        ElseIf ALETTE__RE = 26 Then
            TextBox208.Text = "AL-.25"
        ElseIf ALETTE__RE = 27 Then
            TextBox208.Text = "AP-.12"
        ElseIf ALETTE__RE = 28 Then
            TextBox208.Text = "AP-.20"
        ElseIf ALETTE__RE = 29 Then
            TextBox208.Text = "AL-.14"
        ElseIf ALETTE__RE = 30 Then
            TextBox208.Text = "AP-.15"
        End If

        ' The first character is dropped and a new prefix is inserted, so TextBox208 must hold at
        ' least one character here. Example with code 1 (AL-.10): plain gives AL-.10, ripple edge
        ' gives ZL-.10, TurboFin gives XL-.10, and TurboFin with ripple edge gives YL-.10.
        output_aux = TextBox208.Text

        If TurboFin_Heater = False Then
            output_aux = output_aux.Remove(0, 1)

            If RippleEdgeFin_Heater Then
                output_aux = output_aux.Insert(0, "Z")
            ElseIf ALETTE__RE = 10 Or ALETTE__RE = 11 Then
                output_aux = output_aux.Insert(0, "C")
            Else
                output_aux = output_aux.Insert(0, "A")
            End If
        Else
            output_aux = output_aux.Remove(0, 1)

            If RippleEdgeFin_Heater Then
                output_aux = output_aux.Insert(0, "Y")
            Else
                output_aux = output_aux.Insert(0, "X")
            End If
        End If

        TextBox208.Text = output_aux

        ' For codes 2 to 6 and 11, FLUIDO_bis__RE is shown as a percentage. For codes 7, 8 and 9
        ' it picks a grade instead; an index with no branch leaves TextBox201 unchanged.
        If FLUIDO__RE = 1 Then
            TextBox201.Text = "Water"
        ElseIf FLUIDO__RE = 10 Then
            TextBox201.Text = "Other"
        ElseIf FLUIDO__RE = 2 Then
            TextBox201.Text = "Etyl. Glyc. " & CStr(FLUIDO_bis__RE) & "%"
        ElseIf FLUIDO__RE = 3 Then
            TextBox201.Text = "Prop. Glyc. " & CStr(FLUIDO_bis__RE) & "%"
        ElseIf FLUIDO__RE = 4 Then
            TextBox201.Text = "Pekasol 50 " & CStr(FLUIDO_bis__RE) & "%"
        ElseIf FLUIDO__RE = 5 Then
            TextBox201.Text = "Pekasol L " & CStr(FLUIDO_bis__RE) & "%"
        ElseIf FLUIDO__RE = 6 Then
            TextBox201.Text = "Glykosol " & CStr(FLUIDO_bis__RE) & "%"
        ElseIf FLUIDO__RE = 7 Then
            If FLUIDO_bis__RE = 0 Then
                TextBox201.Text = "Tyfoxit 1.10"
            ElseIf FLUIDO_bis__RE = 1 Then
                TextBox201.Text = "Tyfoxit 1.15"
            ElseIf FLUIDO_bis__RE = 2 Then
                TextBox201.Text = "Tyfoxit 1.20"
            ElseIf FLUIDO_bis__RE = 3 Then
                TextBox201.Text = "Tyfoxit 1.24"
            End If

        ElseIf FLUIDO__RE = 8 Then
            If FLUIDO_bis__RE = 0 Then
                TextBox201.Text = "Tyfoxit F 20"
            ElseIf FLUIDO_bis__RE = 1 Then
                TextBox201.Text = "Tyfoxit F 30"
            ElseIf FLUIDO_bis__RE = 2 Then
                TextBox201.Text = "Tyfoxit F 40"
            ElseIf FLUIDO_bis__RE = 3 Then
                TextBox201.Text = "Tyfoxit F 50"
            ElseIf FLUIDO_bis__RE = 4 Then
                TextBox201.Text = "Tyfoxit F 60"
            End If

        ElseIf FLUIDO__RE = 9 Then
            If FLUIDO_bis__RE = 0 Then
                TextBox201.Text = "Hycool 20"
            ElseIf FLUIDO_bis__RE = 1 Then
                TextBox201.Text = "Hycool 30"
            ElseIf FLUIDO_bis__RE = 2 Then
                TextBox201.Text = "Hycool 40"
            ElseIf FLUIDO_bis__RE = 3 Then
                TextBox201.Text = "Hycool 45"
            ElseIf FLUIDO_bis__RE = 4 Then
                TextBox201.Text = "Hycool 50"
            End If

        ElseIf FLUIDO__RE = 11 Then
            TextBox201.Text = "Ethanol " & CStr(FLUIDO_bis__RE) & "%"
        End If

        Dim DIMENSIONE_LATO_BATTERIA_mm As Double
        ' Untyped local, so it holds the text box string as an Object before conversion.
        Dim LATO_BATTERIA

        ' Any failure while converting or snapping is swallowed by the empty Catch, and TextBox204
        ' keeps whatever it held.
        Try
            LATO_BATTERIA = TextBox204.Text
            DIMENSIONE_LATO_BATTERIA_mm = REConvertiNumero(LATO_BATTERIA)

            If GEOMETRIA__RE = 1 Or GEOMETRIA__RE = 2 Or GEOMETRIA__RE = 4 Then
                ' Int floors, so the side is rounded down to a whole multiple of the module. For
                ' example, 1010 mm with geometry 2 gives Int(40.4) = 40, which is 1000 mm. With
                ' geometry 11, 500 mm gives Int(12.35) = 12, which is 486 mm. A geometry with no
                ' branch keeps the converted value unsnapped.
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__RE = 3 Or GEOMETRIA__RE = 9 Or GEOMETRIA__RE = 31 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ElseIf GEOMETRIA__RE = 11 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40.5) * 40.5
            ElseIf GEOMETRIA__RE = 12 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ElseIf GEOMETRIA__RE = 16 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 42) * 42
            ElseIf GEOMETRIA__RE = 17 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 60) * 60
            ElseIf GEOMETRIA__RE = 18 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
            ElseIf GEOMETRIA__RE = 19 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
            ElseIf GEOMETRIA__RE = 20 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40) * 40
            ElseIf GEOMETRIA__RE = 21 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ElseIf GEOMETRIA__RE = 23 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
            ElseIf GEOMETRIA__RE = 24 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 20) * 20
            ElseIf GEOMETRIA__RE = 25 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
            ElseIf GEOMETRIA__RE = 26 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 18) * 18
            ElseIf GEOMETRIA__RE = 27 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__RE = 28 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__RE = 29 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ElseIf GEOMETRIA__RE = 30 Then
                DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19.05) * 19.05
            End If
            ' The Double is written into Text by implicit conversion under Option Strict Off,
            ' using the current culture's decimal separator.
            TextBox204.Text = DIMENSIONE_LATO_BATTERIA_mm
        Catch
        Finally
        End Try

        ' Codes 1 and 2 show a fixed arrangement: the field is locked and hidden and
        ' lblNCircuitiRiscaldante is shown.
        If CIRCUITI__RE = 1 Then
            TextBox207.Text = "Same"
            TextBox207.ReadOnly = True
            lblNCircuitiRiscaldante.Visible = True
            TextBox207.Visible = False

        ElseIf CIRCUITI__RE = 2 Then
            TextBox207.Text = "Opp."
            TextBox207.ReadOnly = True
            lblNCircuitiRiscaldante.Visible = True
            TextBox207.Visible = False

        ElseIf CIRCUITI__RE = 3 Then
            ' Code 3 makes the field an editable entry. The fixed words are cleared first so they
            ' are not kept as a typed value, but any number already typed is kept.
            If TextBox207.Text = "Same" Or _
                TextBox207.Text = "Opp." Then
                TextBox207.Text = ""
            End If
            TextBox207.ReadOnly = False
            lblNCircuitiRiscaldante.Visible = False
            TextBox207.Visible = True
        End If

        Dim Patm As Double
        ' Atmospheric pressure at the altitude in ALTEZZA_slm__RE; the altitude goes through
        ' Globals.GetAMSLForDLLCall before PressureAMSL is called.
        Patm = PressureAMSL(Globals.GetAMSLForDLLCall(ALTEZZA_slm__RE))


        ' Formatting to two decimals and then converting back to Double drops trailing zeros. For
        ' example, a pressure of 101325 × 0.001 shows as 101.33, while 101.3 shows as 101.3 rather
        ' than 101.30.
        Label255.Text = CDbl(String.Format("{0:F2}", Patm * 0.001))
        ' The safety factor is shown times 100, so 0.05 displays as 5. The fouling factor below is
        ' shown times 10000, so 0.0001 displays as 1.
        Label254.Text = CDbl(String.Format("{0:F2}", FATTORE_SICUREZZA__RE * 100))
        Label249.Text = CDbl(String.Format("{0:F2}", FATTORE_SPORCAMENTO__RE * 10000))

        ' A flow unit label changes only when it disagrees with its flag, and its companion value
        ' label is then cleared. A label showing any other text is left as it is.
        If Label190.Text = "m³/s" And PORTATA2_m3h__RE = 1 Then
            Label190.Text = "m³/h"
            Label197.Text = ""
        ElseIf Label190.Text = "m³/h" And PORTATA2_m3h__RE = 0 Then
            Label190.Text = "m³/s"
            Label197.Text = ""
        End If

        If Label201.Text = "l/s" And PORTATA1_lh__RE = 1 Then
            Label201.Text = "l/h"
            Label211.Text = ""
        ElseIf Label201.Text = "l/h" And PORTATA1_lh__RE = 0 Then
            Label201.Text = "l/s"
            Label211.Text = ""
        End If

        ' Shows the skipped-tube count as the button caption, even though seeding hides the
        ' button.
        Button114.Text = CStr(TUBI_SALTATI__RE)

    End Function


    ''' <summary>
    ''' Form labels written by this method: 190 and 201 hold the flow units, and 249, 254 and 255
    ''' hold fouling, safety and pressure.
    ''' </summary>
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
End Class

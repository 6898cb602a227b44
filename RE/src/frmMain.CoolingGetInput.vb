Imports RE.SharedFunctions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox21 gets its starting index only during the first-use defaults in REGetInputDUE. It
    ''' is 0 when vDaldenia or vBrivetec is set and 1 when neither is.
    ''' </summary>
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox222 holds either the "Same" or "Opp." placeholder in a hidden, read-only box, or a
    ''' circuit count the user types, depending on CIRCUITI__DUE__RE.
    ''' </summary>
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These buttons are declared WithEvents so that the Handles clauses of the cooling-coil dialog
    ''' handlers can attach. Button58 opens the fin-type dialog, Button59 the tube-type dialog,
    ''' Button55 Form18, Button56 Form19 and Button57 the fin-spacing dialog.
    ''' </summary>
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents TextBox221 As System.Windows.Forms.TextBox
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button24 opens the notes dialog, Form20. That dialog shows its dehumidification row only
    ''' when vAircoil is set.
    ''' </summary>
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents lblReynoldsCooler As System.Windows.Forms.Label
    Friend WithEvents lblTitleReynoldsCooler As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button9 opens the fluid dialog, frmFluidCooling, after its captions are set from ListBox4.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents lblRaffreddanteAriaPerditaDiCarico As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label

    ''' <summary>
    ''' This flag is read only in the first-use defaults of REGetInputDUE. When it is True, its
    ''' tube, pitch, fin and ComboBox21 values replace the ones set before it.
    ''' </summary>
    Private vBrivetec As Boolean
    ''' <summary>
    ''' This flag is read only in the first-use defaults, where it picks the dp1 limits, the
    ''' ComboBox21 index and tube code 1.
    ''' </summary>
    Private vDaldenia As Boolean
    '
    '
    '
    Public Shared DEFINIZIONE_ARIA__DUE__RE As Double

    ''' <summary>
    ''' Applies default coil-two settings on first use, then refreshes the summary controls from the
    ''' shared fields. A code that matches no entry in a table leaves that control showing its
    ''' previous text.
    ''' </summary>
    Public Function REGetInputDUE()
        ' Zero means no settings have been chosen yet. Setting GEOMETRIA to 2 inside this block
        ' means the defaults are applied only once.
        If GEOMETRIA__DUE__RE = 0 Then
            ' A worked example with neither flag set and RippleEdgeFin_Cooler False: the summary
            ' then shows "S22-10", "CU-.30", "2.1", "AL-.10" and "Water", and the circuit box is
            ' hidden and holds "Same".
            GEOMETRIA__DUE__RE = 2
            TUBI__DUE__RE = 2
            PASSO__DUE__RE = 4
            ALETTE__DUE__RE = 1
            ' Resetting this flag makes the fin-prefix step further down take its non-TurboFin
            ' branch on first use.
            TurboFin_Cooler = False
            FLUIDO__DUE__RE = 1
            FLUIDO_bis__DUE__RE = 0
            COLLETTORE__DUE__RE = 2
            COLLETTORE_dd__DUE__RE = -1
            CIRCUITI__DUE__RE = 1
            TUBI_SALTATI__DUE__RE = 0
            ' Button115 is hidden only here, and nothing in this method shows it again. Its text
            ' is still refreshed on every call at the end of the method.
            Button115.Visible = False
            '
            PORTATA2_m3h__DUE__RE = PORTATA2_m3h__FILE
            PORTATA1_lh__DUE__RE = PORTATA1_lh__FILE
            ' The upper limits for dp1 depend on vDaldenia and are set only here.
            If vDaldenia Then
                ' With vDaldenia the limits are 15000 and 30000, otherwise 29000 and 39000. They
                ' are written only while defaults are applied, so a later change of the flag does
                ' not change them here.
                MAX_dp1_UNO__RE = 15000
                MAX_dp1_DUE__RE = 30000
            Else
                MAX_dp1_UNO__RE = 29000
                MAX_dp1_DUE__RE = 39000
            End If
            ' With altitude, fouling and safety all at zero, Label343 and Label348 show 0, and the
            ' pressure comes from PressureAMSL for altitude 0 as passed through GetAMSLForDLLCall.
            ALTEZZA_slm__DUE__RE = 0
            FATTORE_SPORCAMENTO__DUE__RE = 0
            FATTORE_SICUREZZA__DUE__RE = 0
            ' This value is copied from the file-level value once. Later calls keep whatever value
            ' the field holds at that time.
            DEFINIZIONE_ARIA__DUE__RE = DEFINIZIONE_ARIA__FILE

            'caso particolare, nelle release precedenti alla REv. 1.87 il default era "diversa"
            If vDaldenia Then
                ' Setting SelectedIndex needs ComboBox21 to hold enough items. Index 1 on a list
                ' with fewer than two items raises ArgumentOutOfRangeException.
                ComboBox21.SelectedIndex = 0
            Else
                ComboBox21.SelectedIndex = 1
            End If

            ' This sets the tube code to 1 and repeats the default pitch of 4.
            If vDaldenia Then
                TUBI__DUE__RE = 1

                PASSO__DUE__RE = 4
            End If
            ' This runs after the vDaldenia block, so when both flags are set, these tube, pitch,
            ' fin and ComboBox21 values win.
            If vBrivetec Then
                ' With vBrivetec the summary shows tube "CU-.50", pitch "2.5" and fin "AL-.15",
                ' and then the first letter of the fin text is rewritten further down.
                TUBI__DUE__RE = 4
                PASSO__DUE__RE = 6
                ALETTE__DUE__RE = 4
                ComboBox21.SelectedIndex = 0
            End If
        End If
        '
        If GEOMETRIA__DUE__RE = 1 Then TextBox229.Text = "S22-8"
        ' Each code is tested in its own If rather than in an ElseIf chain. The codes are
        ' distinct, so at most one line matches. Codes 5 to 8, 10, 13 to 15 and 22 match none and
        ' leave TextBox229 unchanged.
        If GEOMETRIA__DUE__RE = 2 Then TextBox229.Text = "S22-10"
        If GEOMETRIA__DUE__RE = 3 Then TextBox229.Text = "S30-12"
        If GEOMETRIA__DUE__RE = 23 Then TextBox229.Text = "S22-3"
        If GEOMETRIA__DUE__RE = 4 Then TextBox229.Text = "S22-7"
        If GEOMETRIA__DUE__RE = 9 Then TextBox229.Text = "L35-10"
        If GEOMETRIA__DUE__RE = 31 Then TextBox229.Text = "S30-12.0"
        If GEOMETRIA__DUE__RE = 11 Then TextBox229.Text = "S35-12"
        If GEOMETRIA__DUE__RE = 12 Then TextBox229.Text = "L35-12"
        If GEOMETRIA__DUE__RE = 16 Then TextBox229.Text = "S36-16"
        If GEOMETRIA__DUE__RE = 17 Then TextBox229.Text = "S60-16"
        If GEOMETRIA__DUE__RE = 18 Then TextBox229.Text = "L50-16"
        If GEOMETRIA__DUE__RE = 19 Then TextBox229.Text = "S50-16"
        If GEOMETRIA__DUE__RE = 20 Then TextBox229.Text = "S35-16"
        If GEOMETRIA__DUE__RE = 21 Then TextBox229.Text = "L35-16"
        '
        If GEOMETRIA__DUE__RE = 24 Then TextBox229.Text = "52017"
        ' Codes 24 to 30 show numeric names. In the rounding step below they use steps of 20, 19,
        ' 18, 25, 25, 25 and 19.05 mm, in that order.
        If GEOMETRIA__DUE__RE = 25 Then TextBox229.Text = "51916"
        If GEOMETRIA__DUE__RE = 26 Then TextBox229.Text = "51816"
        If GEOMETRIA__DUE__RE = 27 Then TextBox229.Text = "52522"
        If GEOMETRIA__DUE__RE = 28 Then TextBox229.Text = "52512"
        If GEOMETRIA__DUE__RE = 29 Then TextBox229.Text = "52525"
        If GEOMETRIA__DUE__RE = 30 Then TextBox229.Text = "51913"
        '
        If TUBI__DUE__RE = 1 Then TextBox225.Text = "CU-.28"
        ' Codes 3 and 12, and codes 4 and 13, show the same text, so the label alone does not
        ' identify the code.
        If TUBI__DUE__RE = 2 Then TextBox225.Text = "CU-.30"
        If TUBI__DUE__RE = 3 Then TextBox225.Text = "CU-.35"
        If TUBI__DUE__RE = 4 Then TextBox225.Text = "CU-.50"
        ' Code 21 sits out of numeric order. Codes 9 and 10 have no entry, so they leave
        ' TextBox225 as it was.
        If TUBI__DUE__RE = 21 Then TextBox225.Text = "CR-.31"
        If TUBI__DUE__RE = 5 Then TextBox225.Text = "CR-.33"
        If TUBI__DUE__RE = 6 Then TextBox225.Text = "CX-.36"
        If TUBI__DUE__RE = 7 Then TextBox225.Text = "CU-.25"
        If TUBI__DUE__RE = 8 Then TextBox225.Text = "CR-.40"
        If TUBI__DUE__RE = 11 Then TextBox225.Text = "CU-.32"
        If TUBI__DUE__RE = 12 Then TextBox225.Text = "CU-.35"
        If TUBI__DUE__RE = 13 Then TextBox225.Text = "CU-.50"
        If TUBI__DUE__RE = 14 Then TextBox225.Text = "CR-.32"
        If TUBI__DUE__RE = 15 Then TextBox225.Text = "CR-.35"
        If TUBI__DUE__RE = 16 Then TextBox225.Text = "CR-.50"
        If TUBI__DUE__RE = 17 Then TextBox225.Text = "AL-.60"

        If TUBI__DUE__RE = 18 Then TextBox225.Text = "AL-.80"
        If TUBI__DUE__RE = 19 Then TextBox225.Text = "IN-.50"
        If TUBI__DUE__RE = 20 Then TextBox225.Text = "CU-.70"
        '
        If TUBI__DUE__RE = 22 Then TextBox225.Text = "CU-.41"
        If TUBI__DUE__RE = 23 Then TextBox225.Text = "CU-.23"
        If TUBI__DUE__RE = 24 Then TextBox225.Text = "CR-.21"
        If TUBI__DUE__RE = 25 Then TextBox225.Text = "CR-.23"
        If TUBI__DUE__RE = 26 Then TextBox225.Text = "CU-.40"
        If TUBI__DUE__RE = 27 Then TextBox225.Text = "CU-.27"
        '
        If PASSO__DUE__RE = 1 Then TextBox224.Text = "1.6"
        ' Pitch codes 1 to 15 rise from 1.6 to 6, while code 16 gives the smallest pitch, 1.4.
        ' Codes 17 to 20 have no entry and leave TextBox224 unchanged.
        If PASSO__DUE__RE = 2 Then TextBox224.Text = "1.8"
        If PASSO__DUE__RE = 3 Then TextBox224.Text = "2"
        If PASSO__DUE__RE = 4 Then TextBox224.Text = "2.1"
        If PASSO__DUE__RE = 5 Then TextBox224.Text = "2.3"
        If PASSO__DUE__RE = 6 Then TextBox224.Text = "2.5"
        If PASSO__DUE__RE = 7 Then TextBox224.Text = "2.8"
        If PASSO__DUE__RE = 8 Then TextBox224.Text = "3"
        If PASSO__DUE__RE = 9 Then TextBox224.Text = "3.2"
        If PASSO__DUE__RE = 10 Then TextBox224.Text = "3.6"
        If PASSO__DUE__RE = 11 Then TextBox224.Text = "4"
        If PASSO__DUE__RE = 12 Then TextBox224.Text = "4.2"

        If PASSO__DUE__RE = 13 Then TextBox224.Text = "5"
        If PASSO__DUE__RE = 14 Then TextBox224.Text = "5.5"
        If PASSO__DUE__RE = 15 Then TextBox224.Text = "6"
        If PASSO__DUE__RE = 16 Then TextBox224.Text = "1.4"
        ' Code 21 shows the free pitch value instead of a fixed entry.
        If PASSO__DUE__RE = 21 Then TextBox224.Text = CStr(PASSO_LIBERO__DUE__RE)
        '
        If ALETTE__DUE__RE = 1 Then TextBox223.Text = "AL-.10"
        ' Codes 21 to 30 reuse the texts of lower codes; for example, 21 and 3 both give "AL-.12".
        ' Codes 12 to 20 have no entry. In each case the first letter is rewritten below.
        If ALETTE__DUE__RE = 2 Then TextBox223.Text = "AL-.11"
        If ALETTE__DUE__RE = 3 Then TextBox223.Text = "AL-.12"
        If ALETTE__DUE__RE = 4 Then TextBox223.Text = "AL-.15"
        If ALETTE__DUE__RE = 5 Then TextBox223.Text = "AL-.18"
        If ALETTE__DUE__RE = 6 Then TextBox223.Text = "AP-.10"
        If ALETTE__DUE__RE = 7 Then TextBox223.Text = "AP-.12"
        If ALETTE__DUE__RE = 8 Then TextBox223.Text = "AP-.15"
        If ALETTE__DUE__RE = 9 Then TextBox223.Text = "AI-.10"
        If ALETTE__DUE__RE = 10 Then TextBox223.Text = "CU-.10"
        If ALETTE__DUE__RE = 11 Then TextBox223.Text = "CS-.10"
        '
        If ALETTE__DUE__RE = 21 Then TextBox223.Text = "AL-.12"
        If ALETTE__DUE__RE = 22 Then TextBox223.Text = "AL-.15"
        If ALETTE__DUE__RE = 23 Then TextBox223.Text = "AL-.18"
        If ALETTE__DUE__RE = 24 Then TextBox223.Text = "AL-.20"
        If ALETTE__DUE__RE = 25 Then TextBox223.Text = "AL-.23"
        If ALETTE__DUE__RE = 26 Then TextBox223.Text = "AL-.25"
        If ALETTE__DUE__RE = 27 Then TextBox223.Text = "AP-.12"
        If ALETTE__DUE__RE = 28 Then TextBox223.Text = "AP-.20"
        If ALETTE__DUE__RE = 29 Then TextBox223.Text = "AL-.14"
        If ALETTE__DUE__RE = 30 Then TextBox223.Text = "AP-.15"

        '11052017
        Dim temp_turbofin As String = TextBox223.Text
        ' The first character of the fin text is always replaced, so TextBox223 must hold at least
        ' one character. Without TurboFin the new letter is "Z" for ripple edge, "C" for codes 10
        ' and 11, and "A" otherwise. With TurboFin it is "Y" or "X". For example, code 4 "AL-.15"
        ' becomes "XL-.15" with TurboFin and no ripple edge. When no code matched above, the swap
        ' applies to the text left from before.
        If Not TurboFin_Cooler Then
            temp_turbofin = temp_turbofin.Remove(0, 1)
            If RippleEdgeFin_Cooler Then
                temp_turbofin = temp_turbofin.Insert(0, "Z")
            Else
                ' Codes 10 and 11 are the only fin texts starting with "C", so this branch keeps
                ' that letter instead of forcing "A".
                If ALETTE__DUE__RE = 10 Or ALETTE__DUE__RE = 11 Then
                    temp_turbofin = temp_turbofin.Insert(0, "C")
                Else
                    temp_turbofin = temp_turbofin.Insert(0, "A")
                End If
            End If
        Else
            ' In the TurboFin branch the fin code plays no part, so every fin gets "X" or "Y".
            temp_turbofin = temp_turbofin.Remove(0, 1)
            If RippleEdgeFin_Cooler Then
                temp_turbofin = temp_turbofin.Insert(0, "Y")
            Else
                temp_turbofin = temp_turbofin.Insert(0, "X")
            End If
        End If
        ' The text is written back even when the letter is unchanged. For example, code 6 "AP-.10"
        ' without TurboFin or ripple edge stays "AP-.10".
        TextBox223.Text = temp_turbofin
        '
        If FLUIDO__DUE__RE = 1 Then TextBox220.Text = "Water"
        ' Codes 1 and 10 ignore FLUIDO_bis__DUE__RE. A fluid code outside 1 to 11 leaves
        ' TextBox220 unchanged.
        If FLUIDO__DUE__RE = 10 Then TextBox220.Text = "Other"
        ' For codes 2 to 6 and 11, FLUIDO_bis is a percentage, so code 2 with 30 gives "Etyl.
        ' Glyc. 30%". For codes 7, 8 and 9 it is an index that picks a grade.
        If FLUIDO__DUE__RE = 2 Then TextBox220.Text = "Etyl. Glyc. " & FLUIDO_bis__DUE__RE & "%"
        If FLUIDO__DUE__RE = 3 Then TextBox220.Text = "Prop. Glyc. " & FLUIDO_bis__DUE__RE & "%"
        'Pekasol 50% - new brine
        If FLUIDO__DUE__RE = 4 Then TextBox220.Text = "Pekasol 50 " & FLUIDO_bis__DUE__RE & "%"
        'Pekasol L beige
        If FLUIDO__DUE__RE = 5 Then TextBox220.Text = "Pekasol L " & FLUIDO_bis__DUE__RE & "%"
        If FLUIDO__DUE__RE = 6 Then TextBox220.Text = "Glykosol " & FLUIDO_bis__DUE__RE & "%"
        '
        'Tyfoxit 1.10 (-20°C)
        'Tyfoxit 1.15 (-30°C)
        'Tyfoxit 1.20 (-40°C)
        'Tyfoxit 1.24 (-50°C)
        If FLUIDO__DUE__RE = 7 Then
            ' FLUIDO_bis is a Double here, so only the exact values 0 to 3 match; for example, 2
            ' picks the third grade. Any other value, such as 1.5 or 4, leaves the earlier text.
            If FLUIDO_bis__DUE__RE = 0 Then TextBox220.Text = "Tyfoxit 1.10"
            If FLUIDO_bis__DUE__RE = 1 Then TextBox220.Text = "Tyfoxit 1.15"
            If FLUIDO_bis__DUE__RE = 2 Then TextBox220.Text = "Tyfoxit 1.20"
            If FLUIDO_bis__DUE__RE = 3 Then TextBox220.Text = "Tyfoxit 1.24"
        End If
        'Tyfoxit F 1.19 (-20°C)
        'Tyfoxit F 1.27 (-30°C)
        'Tyfoxit F 1.32 (-40°C)
        'Tyfoxit F 1.37 (-50°C)
        'Tyfoxit F 1.41 (-60°C)
        If FLUIDO__DUE__RE = 8 Then
            ' Code 8 has five grades, at indexes 0 to 4, each named by its temperature figure, so
            ' index 2 shows the 40 entry.
            If FLUIDO_bis__DUE__RE = 0 Then TextBox220.Text = "Tyfoxit F 20"
            If FLUIDO_bis__DUE__RE = 1 Then TextBox220.Text = "Tyfoxit F 30"
            If FLUIDO_bis__DUE__RE = 2 Then TextBox220.Text = "Tyfoxit F 40"
            If FLUIDO_bis__DUE__RE = 3 Then TextBox220.Text = "Tyfoxit F 50"
            If FLUIDO_bis__DUE__RE = 4 Then TextBox220.Text = "Tyfoxit F 60"
        End If
        '
        'Hycool 1.08 (-20°C)
        'Hycool 1.14 (-30°C)
        'Hycool 1.19 (-40°C)
        'Hycool 1.22 (-45°C)
        'Hycool 1.26 (-50°C)
        If FLUIDO__DUE__RE = 9 Then
            ' Code 9 also has five grades, but its steps are 20, 30, 40, 45 and 50, so index 3
            ' shows the 45 entry and not 50.
            If FLUIDO_bis__DUE__RE = 0 Then TextBox220.Text = "Hycool 20"
            If FLUIDO_bis__DUE__RE = 1 Then TextBox220.Text = "Hycool 30"
            If FLUIDO_bis__DUE__RE = 2 Then TextBox220.Text = "Hycool 40"
            If FLUIDO_bis__DUE__RE = 3 Then TextBox220.Text = "Hycool 45"
            If FLUIDO_bis__DUE__RE = 4 Then TextBox220.Text = "Hycool 50"
        End If
        'Ethanol 20%
        If FLUIDO__DUE__RE = 11 Then TextBox220.Text = "Ethanol " & FLUIDO_bis__DUE__RE & "%"
        '
        '
        Try
            ' Rounds the TextBox227 value down to a whole multiple of the step for the current
            ' geometry. With geometry 2 and 260, Int(260 / 25) * 25 gives 250. With geometry 30
            ' and 1000, Int(1000 / 19.05) * 19.05 gives about 990.6. If parsing or conversion
            ' fails, the empty Catch leaves the text as typed. Geometries with no step listed here
            ' keep the parsed value unchanged.
            Dim vTesto As Object = TextBox227.Text
            ' The parsed value feeds the step rounding below. A failure here jumps to the Catch
            ' before any rounding or write-back happens.
            Dim DIMENSIONE_LATO_BATTERIA_mm As Double = REConvertiNumero(vTesto)
            If GEOMETRIA__DUE__RE = 1 Or GEOMETRIA__DUE__RE = 2 Or GEOMETRIA__DUE__RE = 4 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            ' Geometry 31 shares step 35 with code 3, as do their names "S30-12.0" and "S30-12".
            ' For example, 400 becomes Int(11.43) * 35 = 385.
            If GEOMETRIA__DUE__RE = 3 Or GEOMETRIA__DUE__RE = 9 Or GEOMETRIA__DUE__RE = 31 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            '
            If GEOMETRIA__DUE__RE = 11 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40.5) * 40.5
            If GEOMETRIA__DUE__RE = 12 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            ' A worked number for geometry 16: 500 gives Int(11.9) = 11, and 11 * 42 = 462.
            If GEOMETRIA__DUE__RE = 16 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 42) * 42
            If GEOMETRIA__DUE__RE = 17 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 60) * 60
            If GEOMETRIA__DUE__RE = 18 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
            If GEOMETRIA__DUE__RE = 19 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
            If GEOMETRIA__DUE__RE = 20 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40) * 40
            If GEOMETRIA__DUE__RE = 21 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
            'TurboFin
            If GEOMETRIA__DUE__RE = 23 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
            If GEOMETRIA__DUE__RE = 24 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 20) * 20
            If GEOMETRIA__DUE__RE = 25 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
            If GEOMETRIA__DUE__RE = 26 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 18) * 18
            If GEOMETRIA__DUE__RE = 27 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            If GEOMETRIA__DUE__RE = 28 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            If GEOMETRIA__DUE__RE = 29 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
            If GEOMETRIA__DUE__RE = 30 Then DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19.05) * 19.05
            ' With a whole-number step, a value already on a multiple rounds to itself, so a
            ' repeat call leaves the text as it is. Int rounds toward negative infinity, so with
            ' step 25 an entry of -10 becomes -25.
            TextBox227.Text = CStr(DIMENSIONE_LATO_BATTERIA_mm)
        Catch
        Finally
        End Try
        '
        If CIRCUITI__DUE__RE = 1 Then
            ' Codes 1 and 2 keep their placeholder in the hidden box, so code 3 can tell it apart
            ' from a typed count. Circuit codes other than 1 to 3 change nothing in this part.
            TextBox222.Text = "Same"
            TextBox222.ReadOnly = True
            TextBox222.Visible = False
            lblNCircuitiRaffreddante.Visible = True
        End If
        If CIRCUITI__DUE__RE = 2 Then
            TextBox222.Text = "Opp."
            TextBox222.ReadOnly = True
            TextBox222.Visible = False
            lblNCircuitiRaffreddante.Visible = True
        End If
        ' Only the "Same" and "Opp." placeholders are cleared, so a circuit count the user already
        ' typed is kept when free entry is enabled.
        If CIRCUITI__DUE__RE = 3 Then
            If TextBox222.Text = "Same" Or TextBox222.Text = "Opp." Then
                TextBox222.Text = ""
            End If
            TextBox222.ReadOnly = False
            TextBox222.Visible = True
            ' With code 3 the label is hidden and the editable box is shown. For codes 1 and 2 it
            ' is the other way round.
            lblNCircuitiRaffreddante.Visible = False
        End If
        '
        Dim vPressure As Double = REcalcFunctions.PressureAMSL(Globals.GetAMSLForDLLCall(ALTEZZA_slm__DUE__RE))
        ' Formatting with F2 and then converting back with CDbl rounds to two decimals and drops
        ' trailing zeros. For example, 101.325 shows as "101.33" and 1.50 shows as "1.5". Both
        ' steps use the current culture.
        Label349.Text = CDbl(String.Format("{0:F2}", vPressure * 0.001))
        ' The safety factor is shown times 100, so 0.05 shows as 5. The fouling factor on the next
        ' line is shown times 10000, so 0.0002 shows as 2.
        Label348.Text = CDbl(String.Format("{0:F2}", FATTORE_SICUREZZA__DUE__RE * 100))
        Label343.Text = CDbl(String.Format("{0:F2}", FATTORE_SPORCAMENTO__DUE__RE * 10000))
        '
        If Label279.Text = "m³/s" And PORTATA2_m3h__DUE__RE = 1 Then
            ' Label279 switches only when its text disagrees with the flag, so a repeat call with
            ' the same flag leaves it and Label272 untouched. A flag other than 0 or 1, or a label
            ' showing neither unit, changes nothing.
            Label279.Text = "m³/h"
            Label272.Text = ""
        ElseIf Label279.Text = "m³/h" And PORTATA2_m3h__DUE__RE = 0 Then
            Label279.Text = "m³/s"
            Label272.Text = ""
        End If
        '
        If Label294.Text = "l/s" And PORTATA1_lh__DUE__RE = 1 Then
            ' The second flow follows the same rule: Label294 switches between l/s and l/h, and
            ' Label289 is emptied on each switch.
            Label294.Text = "l/h"
            Label289.Text = ""
        ElseIf Label294.Text = "l/h" And PORTATA1_lh__DUE__RE = 0 Then
            Label294.Text = "l/s"
            Label289.Text = ""
        End If
        ' Shows the skipped-tube count. The button is hidden when defaults are applied.
        Button115.Text = CStr(TUBI_SALTATI__DUE__RE)

    End Function

End Class

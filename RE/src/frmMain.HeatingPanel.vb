' Drives the heating-coil tab of the main window. It clears and refills that tab's result labels
' and input boxes, keeps paired input boxes exclusive when the user leaves one, and snaps the
' tube-spacing box to a step chosen by GEOMETRIA__RE. It also opens the modal sub-dialogs, taking
' their captions from ListBox4 by language. Coil settings live in Shared fields, so all code
' reaching frmMain reads and writes one copy. Each time the window is activated, or re-enabled
' under Mono, Form1_activated rereads the current tab's inputs, then saves or loads a data file
' according to SAVE__FILE, and after a successful load reruns that tab's calculation.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Object
Imports System.IO
Imports System.Convert
Imports System.Char


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'file variables
    Public Shared REcounter__FILE As Integer
    ''' <summary>
    ''' SAVE__FILE selects what Form1_activated does after rereading inputs: 1 writes the data file,
    ''' 2 loads one and recalculates, and any other value does neither.
    ''' </summary>
    Public Shared SAVE__FILE As Integer
    ''' <summary>
    ''' LANGUAGE__FILE is added to a base index in ListBox4 to pick a caption; the bases step by 10,
    ''' so with LANGUAGE__FILE = 2 the geometry dialog title comes from item 772.
    ''' </summary>
    Public Shared LANGUAGE__FILE As Integer
    Public Shared SCONTO__FILE As Integer
    Public Shared RT_SV__FILE As Integer
    Public Shared REprint__FILE As String = ""
    Public Shared PORTATA2_m3h__FILE__PONTE As Integer
    Public Shared PORTATA1_lh__FILE__PONTE As Integer
    Public Shared PORTATA1b_lh__FILE__PONTE As Integer
    Public Shared FLUIDOb__FILE__PONTE As Integer

    ''' <summary>
    ''' vAircoil is read here only in Button7_Click: True shows and translates the dehumidification
    ''' row of the Form10 dialog, and False hides that row's three controls.
    ''' </summary>
    Dim vAircoil As Boolean
    ''' <summary>
    ''' Set when an activation error has been reported, and cleared by the next activation that
    ''' completes; closing the error box activates the window again, so without this flag a
    ''' repeating error would reopen the box over and over.
    ''' </summary>
    Private activationErrorShown As Boolean
    ''' <summary>
    ''' currentTab decides which REGetInput routine and which calculation handler Form1_activated
    ''' calls; a value other than the four tabs tested there gets no reread and no recalculation.
    ''' </summary>
    Public currentTab As TAB

    ' coil geometry
    Public Shared GEOMETRIA__RE As Integer
    ''' <summary>
    ''' These coil parameters are Shared, so there is one copy for the whole program; Button47_Click
    ''' lists them all in one message, and RENewUNO, RETestUNO and TextBox_Mod set some of them
    ''' directly.
    ''' </summary>
    Public Shared TUBI__RE As Integer
    Public Shared PASSO__RE As Integer
    Public Shared PASSO_LIBERO__RE As Double
    Public Shared ALETTE__RE As Integer
    ' fluid chraracteristics
    Public Shared FLUIDO__RE As Integer
    Public Shared FLUIDO_bis__RE As Double
    ' header
    Public Shared COLLETTORE__RE As Integer
    Public Shared COLLETTORE_dd__RE As Integer
    ' circuiszione
    Public Shared CIRCUITI__RE As Integer
    ''' <summary>
    ''' TextBox_Mod resets TUBI_SALTATI__RE to 0 whenever either fin box is edited, and writes its
    ''' value into the caption of Button114.
    ''' </summary>
    Public Shared TUBI_SALTATI__RE As Double
    ' flow rates
    Public Shared PORTATA2_m3h__RE As Integer
    Public Shared PORTATA1_lh__RE As Integer
    ' max delta P
    Public Shared MAX_dp1_UNO__RE As Double
    Public Shared MAX_dp1_DUE__RE As Double
    Public Shared ALTEZZA_slm__RE As Double
    Public Shared FATTORE_SPORCAMENTO__RE As Double
    Public Shared FATTORE_SICUREZZA__RE As Double


    Private Const LOGPIXELSX = 88
    ''' <summary>
    ''' RETestUNO writes the value of LOGPIXELSY, 90, into TextBox200 as one of its sample inputs.
    ''' </summary>
    Private Const LOGPIXELSY = 90

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class, such as TextBox_Modified and the
    ''' button click handlers, bind to these fields.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblReynoldsHeater As System.Windows.Forms.Label
    Friend WithEvents cmbDorvoVexHeating As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents lblRiscaldanteAriaPerditaDiCarico As System.Windows.Forms.Label
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents txtNRows_Heating As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitleReynoldsHeater As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label

    ''' <summary>
    ''' Blanks every computed-result label of the heating tab, so a new or test setup shows no
    ''' figures left over from the last calculation; it is declared as a Function but returns
    ''' nothing and is called as a statement.
    ''' </summary>
    Public Function REClearLabelUNO()
        Label191.Text = ""  'lblRiscaldanteAreaLibera_FluidSide
        Label192.Text = ""  'lblRiscaldanteVolumeFluido
        Label193.Text = ""  'lblRiscaldanteMassaFluido
        Label194.Text = ""  'lblRiscaldanteAreaTotaleScambio
        Label195.Text = ""  'lblRiscaldanteCoeffConvezioneFluido
        lblRiscaldanteAriaPerditaDiCarico.Text = ""  'lblRiscaldanteAriaPerditaDiCarico
        lblRiscaldanteAriaPerditaDiCarico_Dry.Text = ""  'lblRiscaldanteAriaPerditaDiCarico_Dry
        lblReynoldsHeater.Text = ""  'lblReynoldsHeater
        Label197.Text = ""  'lblRiscaldanteRE
        Label198.Text = ""  'lblRiscaldanteRH
        Label210.Text = ""  'lblRiscaldantePortataFluido_kgh
        Label211.Text = ""
        Label212.Text = ""  'lblRiscaldantePortataFluido_m3h
        Label213.Text = ""
        Label218.Text = ""  'lblRiscaldanteCoeffConvezioneA
        Label219.Text = ""  'lblRiscaldanteHA
        Label261.Text = ""  'lblRiscaldanteFATTORE_x_ENTALPIA
        Label262.Text = ""  'lblRiscaldanteFATTORE_x_KA
        Label263.Text = ""  'lblRiscaldanteTMLD
        Label264.Text = ""  'lblRiscaldanteREMLD
        Label265.Text = ""  'lblRiscaldanteF_EUROVENT
        Label266.Text = ""  'lblRiscaldanteRH_x_K
        Label236.Text = ""  'lblRiscaldanteFattoreAcustico_Uscita_FluidoBis
        Label237.Text = ""  'lblRiscaldanteFattoreAcustico_Entrata_FluidoBis
        Label242.Text = ""  'lblRiscaldanteFattoreAcustico_Uscita_FluidoIngresso
        Label243.Text = ""  'lblRiscaldanteFattoreAcustico_Entrata_FluidoIngresso
    End Function

    ''' <summary>
    ''' Called by RENewUNO and RETestUNO before REGetInputUNO, so the reread that follows starts
    ''' from empty input boxes instead of the previous coil's values.
    ''' </summary>
    Public Function REClearTextBoxUNO()
        TextBox192.Clear()  'txtRiscaldanteLarghezza
        TextBox193.Clear()  'txtRiscaldanteAltezza
        TextBox194.Clear()  'txtRiscaldanteProfondita
        TextBox195.Clear()
        TextBox196.Clear()  ' txtRiscaldanteNumeroAlette
        TextBox197.Clear()  'txtRiscaldanteInterferro
        TextBox198.Clear()  'txtRiscaldanteNumeroRighe
        TextBox199.Clear()  'txtRiscaldanteNumeroTubiSuRiga
        TextBox200.Clear()  'txtRiscaldanteNumeroTubiTotali
        txtNRows_Heating.Clear()  'txtRiscaldanteNumeroIngressi 
        TextBox204.Clear()  'txtRiscaldanteInterAcciaio
        TextBox205.Clear()  'txtRiscaldanteHeigth_MaxCircuit_mm
        TextBox207.Clear()  'txtRiscaldanteTubiXCircuito

        TextBox210.Text = ""

    End Function

    ''' <summary>
    ''' Resets the heating tab to an empty coil through RENewUNO.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' new solution
        RENewUNO()
    End Sub

    ''' <summary>
    ''' Order matters here: the three combos go to their first item, labels and boxes are cleared
    ''' and GEOMETRIA__RE goes to 0 before REGetInputUNO runs, so the reread happens only after
    ''' every reset.
    ''' </summary>
    Private Sub RENewUNO()
        cmbMilazoHeating.SelectedIndex = 0
        cmbDorvoVexHeating.SelectedIndex = 0
        cmbMivaDexHeating.SelectedIndex = 0

        REClearLabelUNO()
        REClearTextBoxUNO()
        ComboBox20.SelectedIndex = 0
        GEOMETRIA__RE = 0
        REGetInputUNO()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' compilazione automatica per ricalcolo direttamente il rame nella forma 
        RETestUNO()
    End Sub

    ''' <summary>
    ''' Starts from the same reset as RENewUNO, then sets PASSO__RE to 6, reruns REGetInputUNO and
    ''' writes fixed sample numbers into the input boxes. The boxes are filled after the last
    ''' REGetInputUNO call, so this routine itself does not reread them.
    ''' </summary>
    Private Sub RETestUNO()
        cmbMilazoHeating.SelectedIndex = 0
        cmbDorvoVexHeating.SelectedIndex = 0
        cmbMivaDexHeating.SelectedIndex = 0

        REClearLabelUNO()
        REClearTextBoxUNO()
        ComboBox20.SelectedIndex = 0
        GEOMETRIA__RE = 0
        REGetInputUNO()
        PASSO__RE = 6
        REGetInputUNO()
        ' With Option Strict Off each number is turned into text using the current culture, so 2.5
        ' may show as "2,5" where a comma is the decimal separator.
        TextBox193.Text = 2.5
        TextBox194.Text = 0
        TextBox196.Text = 35
        TextBox200.Text = LOGPIXELSY
        TextBox195.Text = 50
        TextBox199.Text = 70
        TextBox205.Text = 1000
        TextBox204.Text = 1000
        FLUID_PERC_DEHUMIDIFICATION = 100
    End Sub
    '--------------------------------------------------------------------------------------------

    Private Sub TextBox_Modified(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox192.Leave, TextBox193.Leave, TextBox196.Leave, TextBox198.Leave, TextBox199.Leave, txtNRows_Heating.Leave
        ' This is wired to the Leave events of 192, 193, 196, 198, 199 and txtNRows_Heating. Changes to
        ' TextBox204 or TextBox197 are handled the next time one of those boxes loses focus.
        TextBox_Mod()
    End Sub
    ''' <summary>
    ''' Runs on Leave of the six wired boxes. Each block acts only if its box's Modified flag is
    ''' set, meaning the user edited it, and most blocks then lower the flag so the same edit is not
    ''' handled again on the next Leave. The pairs 192/193, 198/199 and 196/197 are kept exclusive,
    ''' because editing one side clears the other. It is declared as a Function but returns nothing.
    ''' </summary>
    Public Function TextBox_Mod()
        Dim ValueDouble As Double
        Dim ValueObject As Object
        Dim IsNumber As Boolean
        ' LARGHEZZA
        If TextBox192.Modified Then
            ' Editing 192 blanks 193 and editing 193 blanks 192, so of this pair only the side
            ' last edited keeps a value; when both were edited before one Leave, 192 is tested
            ' first.
            TextBox193.Clear()  'txtRiscaldanteAltezza
            TextBox192.Modified = False
        End If
        ' ALTEZZA 
        If TextBox193.Modified Then
            TextBox192.Clear() 'txtRiscaldanteLarghezza
            TextBox193.Modified = False
        End If

        ' NUMERO DI RIGHE
        If TextBox198.Modified Then
            ' Same exclusion for 198 and 199: an edit to either one empties the other.
            TextBox199.Clear()
            TextBox198.Modified = False
        End If

        ' NUMERO DI TUBI PER RIGA
        If TextBox199.Modified Then
            TextBox198.Clear()
            TextBox199.Modified = False
        End If

        ' Interasse tubi
        If TextBox204.Modified Then

            ' REConvertiNumero turns the text into a number; any exception from it or from the
            ' rounding below clears the box instead of leaving text that could not be converted.
            Try

                ValueObject = TextBox204.Text
                ' function to convert the value into numeric value
                ValueDouble = REConvertiNumero(ValueObject)

                ' The value is snapped down to a whole multiple of a step chosen by GEOMETRIA__RE,
                ' using Int, which rounds toward negative infinity. With GEOMETRIA__RE = 3, an
                ' entry of 100 gives Int(100 / 35) * 35 = 70; with 30, an entry of 40 gives
                ' Int(2.0997) * 19.05 = 38.1; with 1, an entry of 20 gives 0. Codes not listed,
                ' including 0 after RENewUNO, keep the converted value unchanged.
                If GEOMETRIA__RE = 1 Or GEOMETRIA__RE = 2 Or GEOMETRIA__RE = 4 Then
                    ValueDouble = Int(ValueDouble / 25) * 25
                ElseIf GEOMETRIA__RE = 3 Or GEOMETRIA__RE = 9 Or GEOMETRIA__RE = 31 Then
                    ValueDouble = Int(ValueDouble / 35) * 35
                ElseIf GEOMETRIA__RE = 11 Then
                    ValueDouble = Int(ValueDouble / 40.5) * 40.5
                ElseIf GEOMETRIA__RE = 12 Then
                    ValueDouble = Int(ValueDouble / 35) * 35
                ElseIf GEOMETRIA__RE = 16 Then
                    ValueDouble = Int(ValueDouble / 42) * 42
                ElseIf GEOMETRIA__RE = 17 Then
                    ValueDouble = Int(ValueDouble / 60) * 60
                ElseIf GEOMETRIA__RE = 18 Then
                    ValueDouble = Int(ValueDouble / 50) * 50
                ElseIf GEOMETRIA__RE = 19 Then
                    ValueDouble = Int(ValueDouble / 50) * 50
                ElseIf GEOMETRIA__RE = 20 Then
                    ValueDouble = Int(ValueDouble / 40) * 40
                ElseIf GEOMETRIA__RE = 21 Then
                    ValueDouble = Int(ValueDouble / 35) * 35
                ElseIf GEOMETRIA__RE = 23 Then
                    ValueDouble = Int(ValueDouble / 19) * 19
                ElseIf GEOMETRIA__RE = 24 Then
                    ValueDouble = Int(ValueDouble / 20) * 20
                ElseIf GEOMETRIA__RE = 25 Then
                    ValueDouble = Int(ValueDouble / 19) * 19
                ElseIf GEOMETRIA__RE = 26 Then
                    ValueDouble = Int(ValueDouble / 18) * 18
                ElseIf GEOMETRIA__RE = 27 Then
                    ValueDouble = Int(ValueDouble / 25) * 25
                ElseIf GEOMETRIA__RE = 28 Then
                    ValueDouble = Int(ValueDouble / 25) * 25
                ElseIf GEOMETRIA__RE = 29 Then
                    ValueDouble = Int(ValueDouble / 25) * 25
                ElseIf GEOMETRIA__RE = 30 Then
                    ValueDouble = Int(ValueDouble / 19.05) * 19.05
                End If

                ' return the recalculated and resettled value
                TextBox204.Text = ValueDouble

            Catch
                TextBox204.Clear()
            End Try
        End If

        ' INTERFERRO

        If TextBox196.Modified And TextBox196.Text <> "" Then
            ' The And evaluates both sides, and an emptied 196 skips this block entirely. A
            ' non-empty edit clears 197 and txtNRows_Heating, hides Button114 and shows the zeroed
            ' TUBI_SALTATI__RE as its caption.
            TextBox197.Clear()  'txtRiscaldanteInterferro 
            txtNRows_Heating.Clear() 'txtRiscaldanteNumeroIngressi 
            TextBox196.Modified = False
            Button114.Visible = False
            TUBI_SALTATI__RE = 0
            Button114.Text = TUBI_SALTATI__RE
        End If


        ' NUMERO DI ALETTE NON SUPERARE H-6
        If TextBox197.Modified Then
            ' An edit of 197 mirrors the 196 block, clearing 196 instead, together with
            ' txtNRows_Heating, Button114 and TUBI_SALTATI__RE.
            TextBox196.Clear()  'txtRiscaldanteNumeroAlette 
            txtNRows_Heating.Clear() 'txtRiscaldanteNumeroIngressi 
            TextBox197.Modified = False
            Button114.Visible = False
            TUBI_SALTATI__RE = 0
            Button114.Text = TUBI_SALTATI__RE
        End If

        ' NUMERO INGRESSI
        If txtNRows_Heating.Modified Then
            ' The box is blanked before the check, so it gets its text back only when
            ' REInputNumerico leaves IsNumber True and the value is above 0; "0", "-2" or any
            ' entry for which IsNumber comes back False all end as an empty box.
            ValueObject = txtNRows_Heating.Text
            REInputNumerico(ValueObject, IsNumber, False)
            txtNRows_Heating.Modified = False
            txtNRows_Heating.Text = ""
            If IsNumber Then
                ' Under Option Strict Off, ValueObject > 0 is a late-bound comparison on whatever
                ' REInputNumerico left in ValueObject.
                If ValueObject > 0 Then
                    TextBox197.Clear()
                    txtNRows_Heating.Text = ValueObject
                    Button114.Visible = True
                    ' An entry of exactly 1 is a special case: ALETTE__RE becomes 4 and
                    ' REGetInputUNO runs at once, so the tab is reread with that setting.
                    If ValueObject = 1 Then
                        ALETTE__RE = 4
                        REGetInputUNO()
                    End If

                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Shows every shared heating-coil parameter in one message, one per line, for checking the
    ''' current state at a glance.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' vbCr breaks the lines, and the extra vbTab after the shorter names keeps the values
        ' roughly lined up in one column.
        ShowMessage("GEOMETRIA__RE    " & vbTab & GEOMETRIA__RE & _
        vbCr & "TUBI__RE   " & vbTab & vbTab & TUBI__RE & _
        vbCr & "PASSO__RE   " & vbTab & vbTab & PASSO__RE & _
        vbCr & "PASSO_LIBERO__RE   " & vbTab & PASSO_LIBERO__RE & _
        vbCr & "ALETTE__RE   " & vbTab & vbTab & ALETTE__RE & _
        vbCr & "TurboFin_Heater   " & vbTab & TurboFin_Heater & _
        vbCr & "FLUIDO__RE   " & vbTab & vbTab & FLUIDO__RE & _
        vbCr & "FLUIDO_bis__RE   " & vbTab & vbTab & FLUIDO_bis__RE & _
        vbCr & "COLLETTORE__RE   " & vbTab & COLLETTORE__RE & _
        vbCr & "COLLETTORE_dd__RE   " & vbTab & COLLETTORE_dd__RE & _
        vbCr & "CIRCUITI__RE   " & vbTab & vbTab & CIRCUITI__RE & _
        vbCr & "PORTATA2_m3h__RE   " & vbTab & PORTATA2_m3h__RE & _
        vbCr & "PORTATA1_lh__RE   " & vbTab & PORTATA1_lh__RE & _
        vbCr & "MAX_dp1_UNO__RE   " & vbTab & MAX_dp1_UNO__RE & _
         vbCr & "MAX_dp1_DUE__RE   " & vbTab & MAX_dp1_DUE__RE & _
         vbCr & "ALTEZZA_slm__RE   " & vbTab & ALTEZZA_slm__RE & _
     vbCr & "F...E_SPORCAMENTO__RE   " & vbTab & FATTORE_SPORCAMENTO__RE & _
   vbCr & "FATTORE_SICUREZZA__RE   " & vbTab & FATTORE_SICUREZZA__RE & _
             vbCr & "TUBI_SALTATI__RE   " & vbTab & TUBI_SALTATI__RE)
    End Sub
    ''' <summary>
    ''' ActualCoilType is set to HEATING before the dialog is created and shown, so it is already in
    ''' place for the whole time frmGeometry is open.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Geometria della batteria
        ActualCoilType = COIL_TYPE.HEATING

        Dim form As New frmGeometry
        Dim lang As Integer
        lang = LANGUAGE__FILE
        ' ListBox4 serves as a string table: a base index plus LANGUAGE__FILE gives the caption,
        ' so base 770 with language 1 reads item 771; the other dialogs below follow the same
        ' pattern with their own bases.
        form.Text = ListBox4.Items(770 + lang)
        ' ShowDialog blocks until the dialog closes, and a form shown modally is not disposed on
        ' close, hence the Dispose call. When the dialog closes, this window becomes active again,
        ' or is re-enabled under Mono, and Form1_activated rereads the inputs.
        form.ShowDialog()
        form.Dispose()

    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' header
        Dim lang As Integer
        Dim frm As New Form4

        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(780 + lang)
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' interasse tubi e pettine
        Dim lang As Integer
        Dim frm As New frmFinsSpacingHeating

        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(740 + lang)
        frm.ShowDialog()
        frm.Dispose()

    End Sub


    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' finned tubes
        Dim lang As Integer
        Dim frm As New frmFinsTypeHeating

        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(790 + lang)
        TranslateCtl(frm.INFO)
        frm.ShowDialog()
        frm.Dispose()

    End Sub
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' Fluido lato tubo
        Dim lang As Integer
        Dim frm As New frmFluidHeating

        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(730 + lang)
        ' The four radio buttons take the blocks 1550 to 1580 and the labels take 1500 to 1540,
        ' each shifted by LANGUAGE__FILE.
        frm.RadioButton1.Text = ListBox4.Items(1550 + lang)
        frm.RadioButton2.Text = ListBox4.Items(1560 + lang)
        frm.RadioButton3.Text = ListBox4.Items(1570 + lang)
        frm.RadioButton4.Text = ListBox4.Items(1580 + lang)
        frm.Label96.Text = ListBox4.Items(1500 + lang) '"Pressione lato tubo bar"
        frm.Label95.Text = ListBox4.Items(1510 + lang)
        frm.Label94.Text = ListBox4.Items(1520 + lang)
        frm.Label93.Text = ListBox4.Items(1530 + lang)
        frm.Label92.Text = ListBox4.Items(1540 + lang)
        frm.Label92.Text = ListBox4.Items(1540 + lang)
        TranslateCtl(frm.INFO)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Spessori tubi e alette
        Dim lang As Integer
        Dim frm As New Form8

        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(760 + lang)
        TranslateCtl(frm.GroupBox1)
        TranslateCtl(frm.GroupBox2)
        frm.ShowDialog()
        frm.Dispose()

    End Sub


    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Dim lang As Integer
        Dim frm As New Form9

        ' Hands this instance to the dialog through frmForm1 before it opens, so the dialog holds
        ' a reference to this window while it runs.
        frm.frmForm1 = Me 'elimina possibili conflitti tra parametri RE e RR
        TranslateCtl(frm.GroupBox1)
        TranslateCtl(frm.RadioButton1)
        TranslateCtl(frm.RadioButton2)
        TranslateCtl(frm.RadioButton3)
        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(750 + lang)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the dialog's captions from ListBox4 before showing it; Label5 and Label6 share item
    ''' 830, and Label13 shares item 800 with GroupBox1.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Fattori economici
        Dim lang As Integer
        Dim frm As New Form10

        lang = LANGUAGE__FILE
        frm.Text = ListBox4.Items(670 + lang)
        frm.GroupBox1.Text = ListBox4.Items(800 + lang)
        frm.GroupBox2.Text = ListBox4.Items(810 + lang)
        frm.GroupBox3.Text = ListBox4.Items(820 + lang)
        frm.Label5.Text = ListBox4.Items(830 + lang)
        frm.Label6.Text = ListBox4.Items(830 + lang)
        frm.Label3.Text = ListBox4.Items(840 + lang)
        frm.Label4.Text = ListBox4.Items(850 + lang)
        frm.Label1.Text = ListBox4.Items(860 + lang)
        frm.Label7.Text = ListBox4.Items(870 + lang)
        frm.Label2.Text = ListBox4.Items(880 + lang)
        frm.Label13.Text = ListBox4.Items(800 + lang)
        frm.RadioButton5.Text = ListBox4.Items(890 + lang)
        frm.RadioButton6.Text = ListBox4.Items(900 + lang)
        frm.RadioButton7.Text = ListBox4.Items(910 + lang)
        ' Item 3260 is read only when vAircoil is True; otherwise the label, the text box and the
        ' percent label of that row are all hidden.
        If vAircoil Then
            frm.lblDehumidification.Text = ListBox4.Items(3260 + lang)
        Else
            frm.lblDehumidification.Visible = False
            frm.txtDehumidification.Visible = False
            frm.lblDehumidificationPerc.Visible = False
        End If
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Mono raises no Activated when a modal dialog or message box closes: it enables this window
    ''' again. A shown window then runs Form1_activated, as Activated does on Windows.
    ''' </summary>
    Private Sub frmMain_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Requiring Visible as well as Enabled keeps a hidden window from running the reread, and
        ' the step where a dialog opens and disables this window is ignored because Enabled is
        ' False then.
        If Enabled And Visible Then Form1_activated(sender, e)
    End Sub

    ''' <summary>
    ''' Runs on each activation, and on re-enable under Mono. It rereads the current tab, saves or
    ''' loads according to SAVE__FILE and refreshes REcounter__FILE. Any error is reported at most
    ''' once until a pass completes without one.
    ''' </summary>
    Public Sub Form1_activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' entered from the form 1
        Try

            ' Only the tab named by currentTab is reread; the other tabs' fields stay as they
            ' were.
            If currentTab = TAB.Riscaldante Then
                REGetInputUNO()
            ElseIf currentTab = TAB.Raffreddante Then
                REGetInputDUE()
            ElseIf currentTab = TAB.Condensante Then
                REGetInputQUA()
            ElseIf currentTab = TAB.Evaporante Then
                REGetInputTRE()
            End If

            ' The reread comes first, so both the write in mode 1 and the load in mode 2 run after
            ' the tab's REGetInput routine.
            If SAVE__FILE = 1 Then
                Writer__FILE()
            ElseIf SAVE__FILE = 2 Then
                ' The counter kept from the previous activation is passed in, and only a True
                ' result triggers the tab's calculation handler, which is called with Nothing for
                ' sender and event args, as if clicked without a source.
                If ReadDataFileOld(REcounter__FILE, Me) Then
                    If currentTab = TAB.Riscaldante Then
                        btnCalcHeatingCoil_Click(Nothing, Nothing)
                    ElseIf currentTab = TAB.Raffreddante Then
                        btnCalcCoolingCoil_Click(Nothing, Nothing)
                    ElseIf currentTab = TAB.Evaporante Then
                        btnCalcEvaporatingCoil_Click(Nothing, Nothing)
                    ElseIf currentTab = TAB.Condensante Then
                        btnCalcCondensingCoil_Click(Nothing, Nothing)
                    End If
                End If

            End If
            ' REcounter__FILE is refreshed on every pass that reaches this line, whatever
            ' SAVE__FILE holds, and the next activation in mode 2 passes this value to
            ' ReadDataFileOld.
            REcounter__FILE = GetDataFileCounter()
            ' A completed pass clears the flag, so a later failure is reported again.
            activationErrorShown = False

        Catch ex As Exception
            If Not activationErrorShown Then
                activationErrorShown = True
                ' ex.ToString shows the exception type, message and stack trace in a plain message
                ' box.
                MessageBox.Show(ex.ToString)
            End If
        End Try
    End Sub

End Class

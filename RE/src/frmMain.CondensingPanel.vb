' Drives the condensing-coil panel of the main form: it validates inputs, clears the result labels
' and input boxes, loads default or sample inputs, and keeps related input boxes from being filled
' together. When the user leaves an input box, TextBox_ModQUA clears the boxes that conflict with
' the one just edited and rounds the digit length down to a step set by GEOMETRIA__Condenser__RE.
' Buttons open modal dialogs for geometry, tube, fins, fluid, output and correction factors, with
' titles taken from ListBox4 at a base index plus LANGUAGE__FILE. Form-wide variables such as
' GEOMETRIA__Condenser__RE, TUBI_SALTATI__Condenser__RE and FLUIDO__Condenser__RE carry state
' between these handlers and REGetInputQUA.
Imports System.Math
Imports itextsharp
Imports itextsharp.text
Imports itextsharp.text.pdf
Imports System.Web.UI.Page
Imports System.Web.HttpServerUtility
Imports Microsoft.Win32
Imports WINDOWS_REFRIGERANT
Imports FUNZIONI_UTILITY_REFRIGERANT


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region " CONTROLLO INPUT "
    ''' <summary>
    ''' Checks the fields in order and stops at the first problem, showing a message and returning
    ''' False. Missing humidity is the only case that does not stop the check: a default value is
    ''' filled in instead. True is returned only when every check passes.
    ''' </summary>
    Private Function RECheckMyInputTRE() As Boolean
        Dim Ok As Boolean
        REInputNumerico(TextBox249.Text, Ok, False)
        ' Air flow and velocity are alternatives, so this fails only when one box is not numeric
        ' and the other is empty. For example, flow "" with velocity "3" passes both checks, while
        ' flow "abc" with velocity "" stops here.
        If Ok = False And TextBox248.Text = "" Then
            ShowMessage("Specify Air Flow/Velocity", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(TextBox248.Text, Ok, False)
        If Ok = False And TextBox249.Text = "" Then
            ShowMessage("Specify Air Flow/Velocity", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(TextBox247.Text, Ok, False)
        If Ok = False Then 'Air IN
            ShowMessage("Specify Air Temp. In", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(TextBox246.Text, Ok, False)
        If Ok = False Then 'Air Humidity In 
            ' The default is umidità__RE of the air inlet temperature, which has already been
            ' checked as numeric. It is shown and written into the box, and validation goes on,
            ' because Ok is overwritten by the next REInputNumerico call.
            ShowMessage("Specify Air Humidity In" & vbNewLine & "Default value:" & umidità__RE(TextBox247.Text) & " %", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox246.Text = umidità__RE(TextBox247.Text)
        End If

        REInputNumerico(TextBox245.Text, Ok, False)
        ' Temp. out, capacity and row count are three alternatives. Each of the three checks fails
        ' only when its own box is invalid and the other two are empty, so one valid box among
        ' them is enough to get past this block.
        If Ok = False And TextBox240.Text = "" And txtNRows_Evaporating.Text = "" Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(TextBox240.Text, Ok, False)
        If Ok = False And TextBox245.Text = "" And txtNRows_Evaporating.Text = "" Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(txtNRows_Evaporating.Text, Ok, False)
        If Ok = False And TextBox245.Text = "" And TextBox240.Text = "" Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        REInputNumerico(TextBox243.Text, Ok, False)
        If Ok = False Then 'Fluid IN
            ShowMessage("Specify Fluid Temp. In", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(TextBox238.Text, Ok, False)
        If Ok = False Then 'Lunghezza
            ShowMessage("Specify Lenght", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        REInputNumerico(TextBox237.Text, Ok, False)
        If Ok = False Then 'Altezza
            ShowMessage("Specify Height", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        ' The circuit box also accepts the words "Same" and "Opp.", which skip the numeric check.
        ' Any other text must be numeric.
        If TextBox232.Text <> "Same" And TextBox232.Text <> "Opp." Then
            REInputNumerico(TextBox232.Text, Ok, False)
            If Ok = False Then 'Circuiti
                ShowMessage("Specify N.Circuits", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        End If

        ' A row count cannot be combined with "Same" or "Opp.", so the user has to choose a
        ' circuit number or clear the rows.
        If txtNRows_Evaporating.Text <> "" Then
            If TextBox232.Text = "Same" Or TextBox232.Text = "Opp." Then
                ShowMessage("Specify N.Circuits or Remove N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Ok = False
                Return False
            End If
        End If

        ' Temp. out is checked again here because the three-way checks above let a bad value
        ' through when capacity or rows are filled. After this check, CDbl cannot fail on
        ' TextBox245. With air in 27 and air out 30, the comparison 27 <= 30 stops the
        ' calculation.
        If TextBox245.Text <> "" Then
            REInputNumerico(TextBox245.Text, Ok, False)
            If Ok = False Then 'Air OUT
                ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            If CDbl(TextBox247.Text) <= CDbl(TextBox245.Text) Then
                ShowMessage("Attention! Air Temp. In < Air Temp. Out", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Ok = False
                Return False
            End If
        End If
        If TextBox245.Text <> "" Then
            ' The fluid inlet must be strictly colder than the air outlet. Fluid 7 with air out 12
            ' passes, while 12 with 12 stops. This runs only when an outlet temperature was given.
            If CDbl(TextBox243.Text) >= CDbl(TextBox245.Text) Then
                ShowMessage("Attention! Fluid Temp. In > Air Temp. Out", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Ok = False
                Return False
            End If
        End If

        ' TextBox242 (Fluid Temp. In plus the superheating) is checked like the condenser's
        ' subcooling box, so an empty or non-numeric value stops here instead of throwing in CDbl.
        REInputNumerico(TextBox242.Text, Ok, False)
        If Ok = False Then
            ShowMessage("Specify Superheating Temp.", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        ' The air inlet must be strictly warmer than TextBox242. Air in 27 with 30 stops here, and
        ' so does 27 with 27.
        If CDbl(TextBox247.Text) <= CDbl(TextBox242.Text) Then
            ShowMessage("Attention! Air Temp. In < Superheating Temp.", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Ok = False
            Return False
        End If
        Return True

    End Function

#End Region

#Region " BUTTON "

    ''' <summary>
    ''' Empties every result label of the panel so that no output from an earlier run stays on
    ''' screen after a reset or a new test.
    ''' </summary>
    Public Function REClearLabelQUA()
        Label532.Text = ""
        Label531.Text = ""
        Label530.Text = ""
        Label529.Text = ""
        Label528.Text = ""

        lblCondensanteAriaPerditaDiCarico.Text = ""
        lblCondensanteAriaPerditaDiCarico_Dry.Text = ""
        lblReynolsCondensator.Text = ""

        Label533.Text = ""
        Label511.Text = ""
        Label512.Text = ""
        Label514.Text = ""
        Label499.Text = ""
        Label500.Text = ""
        Label482.Text = ""
        Label481.Text = ""
        Label480.Text = ""
        Label498.Text = ""
        Label479.Text = ""
        Label478.Text = ""
        Label460.Text = ""
        Label461.Text = ""
        Label454.Text = ""
        Label456.Text = ""
        Label513.Text = ""
        Label509.Text = ""
        Label564.Text = ""
    End Function

    ''' <summary>
    ''' Empties the input and derived boxes of the panel, including the three percentage boxes.
    ''' Clear() and setting Text to "" both leave the box empty.
    ''' </summary>
    Public Function REClearTextBoxQUA()
        TextBox268.Clear() 'dehumidification (l/h)
        TextBox267.Clear() 'Superheating (°C)
        TextBox266.Clear() 'CFM (m3/h)
        TextBox265.Clear() 'Velocity (m/s)
        TextBox264.Clear() 'Air Temp. Out (°C)
        TextBox259.Clear() 'Fluid Temp. Out (°C)
        TextBox262.Clear() 'Dew Point (°C)
        txtNRows_Condensing.Clear()
        TextBox256.Clear() 'Digit Length (mm)
        TextBox257.Clear() 'Capacity/Power (kcal/h)
        TextBox251.Clear() 'Digits (mm)

        TextBox250.Text = "" ' Plus (+) (%)
        TextBox260.Text = "" 'Plus (+) (%)
        TextBox261.Text = "" 'Plus (+) (%)
    End Function
#End Region

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        RENewQUA()
    End Sub
    ''' <summary>
    ''' Starts a fresh input: results and boxes are cleared, the combo box and geometry are set back
    ''' to 0, and REGetInputQUA then reloads its inputs from that state.
    ''' </summary>
    Private Sub RENewQUA()
        REClearLabelQUA()
        REClearTextBoxQUA()
        ComboBox23.SelectedIndex = 0
        GEOMETRIA__Condenser__RE = 0
        REGetInputQUA()
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        RETestQUA()
    End Sub
    ''' <summary>
    ''' Fills the panel with fixed sample values after the same reset that RENewQUA does. The
    ''' numbered steps show the order in which the values are applied.
    ''' </summary>
    Private Sub RETestQUA()
        REClearLabelQUA()
        REClearTextBoxQUA()

        '1) 
        ComboBox23.SelectedIndex = 0
        GEOMETRIA__Condenser__RE = 0
        REGetInputQUA()

        '2) 
        PASSO__Condenser__RE = 6
        ' REGetInputQUA runs a second time because PASSO__Condenser__RE was changed after the
        ' first reload, so the inputs are loaded again with the new value.
        REGetInputQUA()

        '5)  
        TextBox267.Text = 2.5 'Superheating (°C)

        '6)  
        TextBox266.Text = 32 'CFM (m3/h)

        '8)  
        TextBox264.Text = 40 'Temp.Out (°C)

        '9)  
        TextBox262.Text = 45 'Dew Point (°C)
        ' The dew point update is called directly, right after its value is set and before the
        ' remaining sample values are written.
        TextBox262_TextChange()

        '12)  
        TextBox265.Text = 50 'Velocity (m/s)

        '13)  
        TextBox257.Text = 1000 'Capacity/Power (kcal/h)

        '15)  
        TextBox256.Text = 1000 'Digits lenght (mm)

        '17) 
        FLUID_PERC_DEHUMIDIFICATION = 100

    End Sub

    Private Sub TextBox_ModifiedQUA(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox264.Leave, TextBox268.Leave, TextBox267.Leave, TextBox259.Leave, txtNRows_Condensing.Leave, TextBox256.Leave
        TextBox_ModQUA()
    End Sub
    ''' <summary>
    ''' Runs each time the user leaves one of the listed boxes. Each Modified flag is set back to
    ''' False once it has been handled, so the same edit is not handled again on the next Leave.
    ''' </summary>
    Public Function TextBox_ModQUA()
        ' Dehumidification and superheating are alternatives. Typing into one clears the other.
        If TextBox268.Modified = True Then '   dehumidification (l/h)
            TextBox267.Clear()
            TextBox268.Modified = False
        End If
        If TextBox267.Modified = True Then '   Superheating (°C)
            TextBox268.Clear()
            TextBox267.Modified = False
        End If
        If TextBox256.Modified = True Then 'Digit Length (mm)
            Try
                Dim _DigitLenght As Object = TextBox256.Text
                Dim DigitLenght As Double
                DigitLenght = REConvertiNumero(_DigitLenght)

                ' Rounds the digit length down to a whole multiple of a step that depends on the
                ' geometry. For example, with geometry 1, 1010 mm gives Int(40.4) = 40 and then 40
                ' × 25 = 1000 mm. Geometries not listed keep the value that was typed.
                If GEOMETRIA__Condenser__RE = 1 Or GEOMETRIA__Condenser__RE = 2 Or GEOMETRIA__Condenser__RE = 4 Then
                    DigitLenght = (Int(DigitLenght / 25)) * 25
                ElseIf GEOMETRIA__Condenser__RE = 3 Or GEOMETRIA__Condenser__RE = 9 Or GEOMETRIA__Condenser__RE = 31 Then
                    DigitLenght = (Int(DigitLenght / 35)) * 35
                ElseIf GEOMETRIA__Condenser__RE = 11 Then
                    ' Fractional steps work the same way: 1000 mm gives Int(24.69) = 24 and then
                    ' 24 × 40.5 = 972 mm.
                    DigitLenght = (Int(DigitLenght / 40.5)) * 40.5
                ElseIf GEOMETRIA__Condenser__RE = 12 Then
                    DigitLenght = (Int(DigitLenght / 35)) * 35
                ElseIf GEOMETRIA__Condenser__RE = 16 Then
                    DigitLenght = (Int(DigitLenght / 42)) * 42
                ElseIf GEOMETRIA__Condenser__RE = 17 Then
                    DigitLenght = (Int(DigitLenght / 60)) * 60
                ElseIf GEOMETRIA__Condenser__RE = 18 Then
                    DigitLenght = (Int(DigitLenght / 50)) * 50
                ElseIf GEOMETRIA__Condenser__RE = 19 Then
                    DigitLenght = (Int(DigitLenght / 50)) * 50
                ElseIf GEOMETRIA__Condenser__RE = 20 Then
                    DigitLenght = (Int(DigitLenght / 40)) * 40
                ElseIf GEOMETRIA__Condenser__RE = 21 Then
                    DigitLenght = (Int(DigitLenght / 35)) * 35
                ElseIf GEOMETRIA__Condenser__RE = 23 Then
                    DigitLenght = (Int(DigitLenght / 19)) * 19
                ElseIf GEOMETRIA__Condenser__RE = 24 Then
                    DigitLenght = (Int(DigitLenght / 20)) * 20
                ElseIf GEOMETRIA__Condenser__RE = 25 Then
                    DigitLenght = (Int(DigitLenght / 19)) * 19
                ElseIf GEOMETRIA__Condenser__RE = 26 Then
                    DigitLenght = (Int(DigitLenght / 18)) * 18
                ElseIf GEOMETRIA__Condenser__RE = 27 Then
                    DigitLenght = (Int(DigitLenght / 25)) * 25
                ElseIf GEOMETRIA__Condenser__RE = 28 Then
                    DigitLenght = (Int(DigitLenght / 25)) * 25
                ElseIf GEOMETRIA__Condenser__RE = 29 Then
                    DigitLenght = (Int(DigitLenght / 25)) * 25
                ElseIf GEOMETRIA__Condenser__RE = 30 Then
                    ' Example: 100 mm gives Int(5.249) = 5 and then 5 × 19.05 = 95.25 mm.
                    DigitLenght = (Int(DigitLenght / 19.05)) * 19.05
                End If

                TextBox256.Text = DigitLenght
            Catch
                TextBox256.Clear()
            Finally
            End Try
        End If
        ' Air temp. out, fluid temp. out and row count are alternatives, so entering one clears
        ' the other two. With no row count, Button117 is hidden and TUBI_SALTATI__Condenser__RE is
        ' set back to 0, and its caption shows that value.
        If TextBox264.Modified = True Then '   Temp.Out (°C)
            TextBox259.Clear()
            txtNRows_Condensing.Clear()
            TextBox264.Modified = False

            Button117.Visible = False
            TUBI_SALTATI__Condenser__RE = 0.0
            Button117.Text = TUBI_SALTATI__Condenser__RE

        End If
        ' This follows the same rule as the air temp. out branch, with the roles of the two
        ' temperature boxes swapped.
        If TextBox259.Modified = True Then '   Fluid Temp. Out (°C) at q=0
            TextBox264.Clear()
            txtNRows_Condensing.Clear()
            TextBox259.Modified = False

            Button117.Visible = False
            TUBI_SALTATI__Condenser__RE = 0.0
            Button117.Text = TUBI_SALTATI__Condenser__RE

        End If
        If txtNRows_Condensing.Modified = True Then
            Dim Ok As Boolean
            Dim _NumeroRowsCondensing As Object = txtNRows_Condensing.Text
            REInputNumerico(_NumeroRowsCondensing, Ok, False)

            txtNRows_Condensing.Modified = False
            ' The box is emptied first and written back only when the value is numeric and greater
            ' than 0. Text, zero or negative values therefore leave it empty and clear nothing
            ' else.
            txtNRows_Condensing.Text = ""
            If Ok Then
                If _NumeroRowsCondensing > 0 Then '1 2 3 4 5 6 7 8 9 10 11 12 13 ...
                    TextBox264.Clear()
                    TextBox259.Clear()

                    ' Button117 is shown only while a valid row count is present.
                    Button117.Visible = True
                    txtNRows_Condensing.Text = _NumeroRowsCondensing

                    ' A single row sets ALETTE__Condenser__RE to 4 and reloads the inputs, so the
                    ' other input values are refreshed for that setting.
                    If _NumeroRowsCondensing = 1 Then
                        ALETTE__Condenser__RE = 4
                        REGetInputQUA()
                    End If
                End If
            End If
        End If
    End Function

#Region "Show Input (spot check)"
    ''' <summary>
    ''' Shows the current values of the condenser state variables in one message box, as a quick way
    ''' to check what the next calculation will use.
    ''' </summary>
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ShowMessage("GEOMETRIA__Condenser__RE    " & vbTab & vbTab & GEOMETRIA__Condenser__RE & vbTab & vbCr & _
        "TUBI__Condenser__RE   " & vbTab & vbTab & vbTab & TUBI__Condenser__RE & vbCr & _
        "PASSO__Condenser__RE   " & vbTab & vbTab & PASSO__Condenser__RE & vbCr & _
        "ALETTE__Condenser__RE   " & vbTab & vbTab & ALETTE__Condenser__RE & vbCr & _
        "TurboFin_evaporator   " & vbTab & TurboFin_Evaporator & vbCr & _
        "FLUIDO__Condenser__RE   " & vbTab & vbTab & FLUIDO__Condenser__RE & vbCr & _
        "COLLETTORE__Condenser__RE   " & vbTab & vbTab & COLLETTORE__Condenser__RE & vbCr & _
        "COLLETTORE_dd_evap__Condenser__RE   " & vbTab & COLLETTORE_dd_evap__Condenser__RE & vbCr & _
        "COLLETTORE_dd_cond__Condenser__RE   " & vbTab & COLLETTORE_dd_cond__Condenser__RE & vbCr & _
        "CIRCUITI__Condenser__RE   " & vbTab & vbTab & CIRCUITI__Condenser__RE & vbCr & _
        "PORTATA2_m3h__Condenser__RE   " & vbTab & PORTATA2_m3h__Condenser__RE & vbCr & _
        "PORTATA1_lh__Condenser__RE   " & vbTab & vbTab & PORTATA1_lh__Condenser__RE & vbCr & _
        "ALTEZZA_slm__Condenser__RE   " & vbTab & vbTab & ALTEZZA_slm__Condenser__RE & vbCr & _
        "F...E_SPORCAMENTO__Condenser__RE   " & vbTab & FATTORE_SPORCAMENTO__Condenser__RE & vbCr & _
        "FATTORE_SICUREZZA__Condenser__RE   " & vbTab & FATTORE_SICUREZZA__Condenser__RE & vbCr & _
        "T1_D_SURR__Condenser__RE   " & vbTab & vbTab & T1_D_SURR__Condenser__RE & vbCr & _
        "T1_D_SOTT__Condenser__RE   " & vbTab & vbTab & T1_D_SOTT__Condenser__RE & vbCr & _
        "TUBI_SALTATI__Condenser__RE   " & vbTab & vbTab & TUBI_SALTATI__Condenser__RE)
    End Sub
#End Region

    ''' <summary>
    ''' ActualCoilType is set to condensing before the geometry dialog opens. Each dialog title is
    ''' read from ListBox4 at a fixed base plus LANGUAGE__FILE, so with an offset of 2 this title
    ''' comes from item 772.
    ''' </summary>
    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        ActualCoilType = COIL_TYPE.CONDENSING
        Dim frm As New frmGeometry
        frm.Text = ListBox4.Items(770 + LANGUAGE__FILE)
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so each handler disposes it
        ' after it returns.
        frm.Dispose()
    End Sub
    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Dim frm As New frmTubeTypeCondensing '(Tube Type)
        frm.Text = ListBox4.Items(780 + LANGUAGE__FILE)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Dim frm As New frmFinsSpacingCondensing '(Fins Spacing)
        frm.Text = ListBox4.Items(740 + LANGUAGE__FILE)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        Dim frm As New frmFinsTypeCondensing '(Fins Type)
        frm.Text = ListBox4.Items(790 + LANGUAGE__FILE)
        TranslateCtl(frm.INFO)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The fluid dialog opens with the current fluid code and the text of Label426.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        Dim frm As New frmFreon '(Cond: Fluid)
        frm.LoadFluid(FLUIDO__Condenser__RE, Label426.Text)
        frm.ShowDialog()
        ' Only a confirmed choice changes the fluid. The superheating value is then reset to that
        ' fluid's default, and Form1_activated refreshes the form. If the dialog is cancelled, all
        ' values stay as they were.
        If frm.ok Then
            FLUIDO__Condenser__RE = frm._fluid
            T1_D_SURR__Condenser__RE = T1_D_SURR__Condenser__RE_default(FLUIDO__Condenser__RE)
            Form1_activated(Nothing, Nothing)
        End If
        frm.Dispose()
    End Sub
    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Dim Form38 As New Form38 '(Output Pdc)
        Form38.Text = ListBox4.Items(760 + LANGUAGE__FILE)
        TranslateCtl(Form38.GroupBox1)
        TranslateCtl(Form38.GroupBox2)
        Form38.ShowDialog()
        Form38.Dispose()
    End Sub
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Dim Form39 As New Form39
        Form39.frmForm1 = Me
        Form39.Text = ListBox4.Items(750 + LANGUAGE__FILE)
        TranslateCtl(Form39.GroupBox1)
        TranslateCtl(Form39.RadioButton1)
        TranslateCtl(Form39.RadioButton2)
        TranslateCtl(Form39.RadioButton3)
        Form39.ShowDialog()
        Form39.Dispose()
    End Sub
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click

        ' Every caption of the correction-factor dialog is taken from ListBox4. Some items are
        ' reused: item 800 labels both GroupBox1 and Label17, and item 830 labels both Label5 and
        ' Label6.
        Dim Form40 As New Form40() ' (Correction Factors)
        Form40.Text = ListBox4.Items(670 + LANGUAGE__FILE)
        Form40.GroupBox1.Text = ListBox4.Items(800 + LANGUAGE__FILE)
        Form40.GroupBox2.Text = ListBox4.Items(810 + LANGUAGE__FILE)
        Form40.GroupBox3.Text = ListBox4.Items(920 + LANGUAGE__FILE)
        Form40.GroupBox4.Text = ListBox4.Items(820 + LANGUAGE__FILE)
        Form40.Label5.Text = ListBox4.Items(830 + LANGUAGE__FILE)
        Form40.Label6.Text = ListBox4.Items(830 + LANGUAGE__FILE)
        Form40.Label1.Text = ListBox4.Items(860 + LANGUAGE__FILE)
        Form40.Label7.Text = ListBox4.Items(870 + LANGUAGE__FILE)
        Form40.Label2.Text = ListBox4.Items(880 + LANGUAGE__FILE)
        Form40.Label13.Text = ListBox4.Items(950 + LANGUAGE__FILE)
        Form40.Label12.Text = ListBox4.Items(960 + LANGUAGE__FILE)
        Form40.Label16.Text = ListBox4.Items(970 + LANGUAGE__FILE)
        Form40.Label14.Text = ListBox4.Items(980 + LANGUAGE__FILE)
        Form40.Label17.Text = ListBox4.Items(800 + LANGUAGE__FILE)
        Form40.RadioButton5.Text = ListBox4.Items(890 + LANGUAGE__FILE)
        Form40.RadioButton6.Text = ListBox4.Items(900 + LANGUAGE__FILE)
        Form40.RadioButton7.Text = ListBox4.Items(910 + LANGUAGE__FILE)

        ' The dehumidification row is labelled only when vAircoil is True. Otherwise its label,
        ' box and percentage label are hidden.
        If vAircoil = True Then
            Form40.lblDehumidification.Text = ListBox4.Items(3260 + LANGUAGE__FILE)
        Else
            Form40.lblDehumidification.Visible = False
            Form40.txtDehumidification.Visible = False
            Form40.lblDehumidificationPerc.Visible = False
        End If

        Form40.ShowDialog()
        Form40.Dispose()
    End Sub

    ''' <summary>
    ''' Returns 55 for fluid codes 4, 9, 10, 16, 17 and 18 and 40 for any other code. The result is
    ''' also written into T1_D_SURR__Condenser__RE itself, so the assignment in Button95_Click
    ''' stores the same value again. The parameter has the same name as that variable and hides it
    ''' only for reading the fluid code.
    ''' </summary>
    Public Function T1_D_SURR__Condenser__RE_default(ByVal FLUIDO__Condenser__RE As Integer)
        If FLUIDO__Condenser__RE = 4 Or FLUIDO__Condenser__RE = 9 Or FLUIDO__Condenser__RE = 10 Or FLUIDO__Condenser__RE = 16 Or FLUIDO__Condenser__RE = 17 Or FLUIDO__Condenser__RE = 18 Then
            T1_D_SURR__Condenser__RE = 55
        Else
            T1_D_SURR__Condenser__RE = 40
        End If
        Return T1_D_SURR__Condenser__RE
    End Function

End Class

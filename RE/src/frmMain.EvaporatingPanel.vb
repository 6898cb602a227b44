' Drives the evaporating-coil panel of the main form: it validates a set of evaporator inputs,
' resets the panel or fills it with a sample case, keeps mutually exclusive input boxes consistent
' when one loses focus, and opens the modal dialogs that pick geometry, tubes, fins and fluid.
' State is shared through form-level variables such as GEOMETRIA__Evaporator__RE,
' PASSO__Evaporator__RE, ALETTE__Evaporator__RE and TUBI_SALTATI__Evaporator__RE, which the code
' here sets before calling REGetInputTRE. Resetting always runs in the same order: clear labels,
' clear text boxes, reset combos and geometry, then REGetInputTRE.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Windows.Forms.PictureBox
Imports System.Drawing.Printing
Imports System.ComponentModel.ToolboxItemAttribute
Imports RegistrationControl.RegControl
Imports System.Web.HttpUtility


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure, showing a message and
    ''' returning False; only when every check passes does it reach the final assignment and return
    ''' True.
    ''' </summary>
    Private Function RECheckMyInputDUE() As Boolean   'Test Set of data DUE Evaporator:  Verify correct input
        ' Reading the function's own name here yields its not-yet-assigned return value, so
        ' NumericQty starts as False.
        Dim NumericQty As Boolean = RECheckMyInputDUE

        ' Air flow and velocity are alternatives: each line fails only when its own box is not
        ' numeric and the other box is empty. If both are empty, this first line is the one that
        ' fails.
        REInputNumerico(TextBox216.Text, NumericQty, False) : If Not (NumericQty) And TextBox215.Text = "" Then ShowMessage("Specify Air Flow/Velocity", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        REInputNumerico(TextBox215.Text, NumericQty, False) : If Not (NumericQty) And TextBox216.Text = "" Then ShowMessage("Specify Air Flow/Velocity", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        REInputNumerico(TextBox214.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Air Temp. In", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        ' Humidity is not fatal: a missing or non-numeric value is replaced by umidità__RE of the
        ' air inlet temperature, the user is told the default, and validation carries on.
        REInputNumerico(TextBox213.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Air Humidity In" & vbCrLf & "Default value:   " & umidità__RE(TextBox214.Text) & " %", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : TextBox213.Text = umidità__RE(TextBox214.Text)

        ' Temp. out, capacity and number of rows are alternatives, and one of them must be given.
        ' When vDorvoVex is True, none of them is required.
        REInputNumerico(TextBox212.Text, NumericQty, False) : If Not (NumericQty) And TextBox221.Text = "" And txtNRows_Cooling.Text = "" And vDorvoVex = False Then ShowMessage("Specify Temp.Out/Capacity/N.Rows", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        REInputNumerico(TextBox221.Text, NumericQty, False) : If Not (NumericQty) And TextBox212.Text = "" And txtNRows_Cooling.Text = "" And vDorvoVex = False Then ShowMessage("Specify Temp.Out/Capacity/N.Rows", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        REInputNumerico(txtNRows_Cooling.Text, NumericQty, False) : If Not (NumericQty) And TextBox212.Text = "" And TextBox221.Text = "" And vDorvoVex = False Then ShowMessage("Specify Temp.Out/Capacity/N.Rows", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function

        ' This check needs a numeric fluid inlet temperature, and the comparisons at the end read
        ' it with CDbl.
        REInputNumerico(TextBox219.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Fluid Temp. In", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        ' The return value has not been assigned on this path, so the function returns False even
        ' though NumericQty may be True from the previous check.
        If TextBox218.Text = "" And TextBox217.Text = "" Then ShowMessage("Specify Fluid Temp.Out/Flow", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Function
        REInputNumerico(TextBox218.Text, NumericQty, False) : If Not (NumericQty) And TextBox217.Text = "" Then ShowMessage("Specify Fluid Temp.Out/Flow", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        REInputNumerico(TextBox217.Text, NumericQty, False) : If Not (NumericQty) And TextBox218.Text = "" Then ShowMessage("Specify Fluid Temp.Out/Flow", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function

        ' Length and height are always required and must be numeric.
        REInputNumerico(TextBox228.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Lenght", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        REInputNumerico(TextBox227.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Height", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function

        ' The circuits box accepts the words "Same" or "Opp." as they stand; any other content
        ' must be numeric.
        If Not (TextBox222.Text = "Same" Or TextBox222.Text = "Opp.") Then REInputNumerico(TextBox222.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify N.Circuits", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        ' When a number of rows is given, the circuits box must hold a number, not "Same" or
        ' "Opp.".
        If Not (txtNRows_Cooling.Text = "") Then If TextBox222.Text = "Same" Or TextBox222.Text = "Opp." Then ShowMessage("Specify N.Circuits or Remove N.Rows", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : NumericQty = False : RECheckMyInputDUE = NumericQty : Exit Function

        ' The alternative checks above pass a non-numeric Temp.Out as long as capacity or rows is
        ' filled, so a non-empty Temp.Out is checked again on its own here; fluid Temp.Out on the
        ' next line is checked the same way.
        If Not (TextBox212.Text = "") Then REInputNumerico(TextBox212.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Temp.Out/Capacity/N.Rows", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function
        If Not (TextBox218.Text = "") Then REInputNumerico(TextBox218.Text, NumericQty, False) : If Not (NumericQty) Then ShowMessage("Specify Fluid Temp.Out/Flow", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : RECheckMyInputDUE = NumericQty : Exit Function

        ' Air must cool across the coil: with air in 27 and air out 27, the <= test fails. Both
        ' values are known to be numeric by this point.
        If Not (TextBox212.Text = "") Then If CDbl(TextBox214.Text) <= CDbl(TextBox212.Text) Then ShowMessage("Attention! Air Temp. In < Air Temp. Out", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : NumericQty = False : RECheckMyInputDUE = NumericQty : Exit Function
        ' The fluid must warm: fluid in 7 with fluid out 7 or lower fails. The next line also
        ' rejects a fluid inlet at or above the air outlet.
        If Not (TextBox218.Text = "") Then If CDbl(TextBox219.Text) >= CDbl(TextBox218.Text) Then ShowMessage("Attention! Fluid Temp. In > Fluid Temp. Out", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : NumericQty = False : RECheckMyInputDUE = NumericQty : Exit Function
        If Not (TextBox212.Text = "") Then If CDbl(TextBox219.Text) >= CDbl(TextBox212.Text) Then ShowMessage("Attention! Fluid Temp. In > Air Temp. Out", "ZenreVan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : NumericQty = False : RECheckMyInputDUE = NumericQty : Exit Function
        NumericQty = True
        RECheckMyInputDUE = NumericQty
    End Function

    ''' <summary>
    ''' Blanks every result label of the evaporating panel so that values from an earlier
    ''' calculation are not shown next to new input; RENewTRE and RETestTRE call it before
    ''' reloading.
    ''' </summary>
    Function REClearLabelTRE()
        Label432.Text = ""
        Label431.Text = ""
        Label430.Text = ""
        Label429.Text = ""
        Label428.Text = ""
        lblEvaporanteAriaPerditaDiCarico.Text = ""
        lblEvaporanteAriaPerditaDiCarico_Dry.Text = ""
        lblReynoldsEvaporating.Text = ""


        Label433.Text = ""
    
        Label411.Text = ""
        Label413.Text = ""
        Label415.Text = ""
        Label405.Text = ""
        Label406.Text = ""
        Label388.Text = ""
        Label387.Text = ""
        Label386.Text = ""
        Label404.Text = ""
        Label385.Text = ""
        Label384.Text = ""
        Label366.Text = ""
        Label367.Text = ""
        Label360.Text = ""
        Label362.Text = ""
        Label449.Text = ""
        Label448.Text = ""
        Label414.Text = ""
        Label412.Text = ""
        Label557.Text = ""
    End Function

    ''' <summary>
    ''' Empties the evaporating input boxes, including the rows box, before a new or sample case is
    ''' loaded.
    ''' </summary>
    Function REClearTextBoxTRE()

        TextBox249.Clear()
        TextBox248.Clear()
        TextBox247.Clear()
        TextBox246.Clear()
        TextBox245.Clear()
        TextBox240.Clear()
        TextBox243.Clear()
        txtNRows_Evaporating.Clear()

        TextBox237.Clear()
        TextBox238.Clear()
       
        TextBox232.Clear()

        TextBox231.Text = ""
        TextBox242.Text = ""
        TextBox241.Text = ""
    End Function
    Private Sub Button78_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button78.Click
        RENewTRE()
    End Sub
    ''' <summary>
    ''' Resets the panel to an empty case: combos go back to their first entry and geometry to 0
    ''' before REGetInputTRE runs, so that call sees the reset values.
    ''' </summary>
    Private Sub RENewTRE()

        cmbMivaDexEvaporating.SelectedIndex = 0
        REClearLabelTRE()
        REClearTextBoxTRE()
        ComboBox22.SelectedIndex = 0
        GEOMETRIA__Evaporator__RE = 0
        REGetInputTRE()
    End Sub
    Private Sub Button77_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button77.Click
        RETestTRE()
    End Sub
    ''' <summary>
    ''' Performs the same reset as RENewTRE, then sets PASSO__Evaporator__RE to 6, calls
    ''' REGetInputTRE again, and fills a fixed sample case.
    ''' </summary>
    Private Sub RETestTRE()
        cmbMivaDexEvaporating.SelectedIndex = 0
        REClearLabelTRE()
        REClearTextBoxTRE()
        ComboBox22.SelectedIndex = 0
        GEOMETRIA__Evaporator__RE = 0
        REGetInputTRE()

        PASSO__Evaporator__RE = 6
        REGetInputTRE()

        ' Numbers are written into Text through implicit conversion. Assigning Text from code
        ' leaves Modified False, so TextBox_ModTRE does not clear or round these values.
        TextBox248.Text = 2.5
        TextBox247.Text = 32
        TextBox245.Text = 20
        TextBox243.Text = 5
        ' Because the assignment does not come from typing, the handler for this box is called
        ' explicitly right after its value is set.
        TextBox243_TextChange()
        TextBox246.Text = 40
        TextBox238.Text = 1000
        TextBox237.Text = 1000
        ' The dehumidification percentage is set straight to 100 and is not taken from a text box.
        FLUID_PERC_DEHUMIDIFICATION = 100
    End Sub
    'TextBox_ModifiedTRE:  Controls changing of a TextBox Value after it has been Modified
    '                    (linked to Lost Focus Event, so that changes are controlled only when write is completed),
    '                     or clears it if the written value is not numeric
    '                     or converts it in what required .
    Private Sub TextBox_ModifiedTRE(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                    txtNRows_Evaporating.Leave, _
                                    TextBox237.Leave, _
                                    TextBox240.Leave, _
                                    TextBox245.Leave, _
                                    TextBox248.Leave, _
                                    TextBox249.Leave
        ' Called on Leave, so the rules run once typing in a box is finished rather than on every
        ' keystroke.
        TextBox_ModTRE()
    End Sub
    ''' <summary>
    ''' Each block acts only on a box whose Modified flag is set by user typing, so values written
    ''' from code are left alone.
    ''' </summary>
    Public Function TextBox_ModTRE()
        ' Boxes 249 and 248 exclude each other. Clear() on the other box also resets its Modified
        ' flag, so after this block runs the 248 block below is skipped in the same call.
        If TextBox249.Modified Then
            TextBox248.Clear()
            TextBox249.Modified = False
        End If

        If TextBox248.Modified Then
            TextBox249.Clear()
            TextBox248.Modified = False
        End If

        ' Rounds the value down to a whole multiple of a step that depends on the geometry.
        ' Example: geometry 3 and an input of 1000 give Int(1000/35) = 28, so 28 × 35 = 980.
        ' Geometries not listed, such as 0 after a reset, leave the value unchanged.
        If TextBox237.Modified Then
            Try
                Dim RE As Double = REConvertiNumero((TextBox237.Text))
                If GEOMETRIA__Evaporator__RE = 1 Or GEOMETRIA__Evaporator__RE = 2 Or GEOMETRIA__Evaporator__RE = 4 Then
                    RE = Int(RE / 25) * 25
                ElseIf GEOMETRIA__Evaporator__RE = 3 Or GEOMETRIA__Evaporator__RE = 9 Or GEOMETRIA__Evaporator__RE = 31 Then
                    RE = Int(RE / 35) * 35
                ElseIf GEOMETRIA__Evaporator__RE = 11 Then
                    RE = Int(RE / 40.5) * 40.5
                ElseIf GEOMETRIA__Evaporator__RE = 12 Then
                    RE = Int(RE / 35) * 35
                ElseIf GEOMETRIA__Evaporator__RE = 16 Then
                    RE = Int(RE / 42) * 42
                ElseIf GEOMETRIA__Evaporator__RE = 17 Then
                    RE = Int(RE / 60) * 60
                ElseIf GEOMETRIA__Evaporator__RE = 18 Then
                    RE = Int(RE / 50) * 50
                ElseIf GEOMETRIA__Evaporator__RE = 19 Then
                    RE = Int(RE / 50) * 50
                ElseIf GEOMETRIA__Evaporator__RE = 20 Then
                    RE = Int(RE / 40) * 40
                ElseIf GEOMETRIA__Evaporator__RE = 21 Then
                    RE = Int(RE / 35) * 35
                ElseIf GEOMETRIA__Evaporator__RE = 23 Then
                    RE = Int(RE / 19) * 19
                ElseIf GEOMETRIA__Evaporator__RE = 24 Then
                    RE = Int(RE / 20) * 20
                ElseIf GEOMETRIA__Evaporator__RE = 25 Then
                    RE = Int(RE / 19) * 19
                ElseIf GEOMETRIA__Evaporator__RE = 26 Then
                    RE = Int(RE / 18) * 18
                ElseIf GEOMETRIA__Evaporator__RE = 27 Then
                    RE = Int(RE / 25) * 25
                ElseIf GEOMETRIA__Evaporator__RE = 28 Then
                    RE = Int(RE / 25) * 25
                ElseIf GEOMETRIA__Evaporator__RE = 29 Then
                    RE = Int(RE / 25) * 25
                ElseIf GEOMETRIA__Evaporator__RE = 30 Then
                    RE = Int(RE / 19.05) * 19.05
                End If
                ' Writing Text from code also resets Modified, so the rounding is not applied
                ' twice.
                TextBox237.Text = RE
            Catch
                ' If the text cannot be converted, the box is emptied instead of keeping an
                ' invalid value.
                TextBox237.Clear()
            Finally
            End Try
        End If

        ' Boxes 245 and 240 and the rows box are three alternatives: editing one clears the other
        ' two, hides Button116 and sets TUBI_SALTATI__Evaporator__RE back to 0, which is shown on
        ' the button.
        If TextBox245.Modified Then
            TextBox240.Clear()
            txtNRows_Evaporating.Clear()
            TextBox245.Modified = False
            Button116.Visible = False
            TUBI_SALTATI__Evaporator__RE = 0
            Button116.Text = TUBI_SALTATI__Evaporator__RE
        End If

        If TextBox240.Modified Then
            TextBox245.Clear()
            txtNRows_Evaporating.Clear()
            TextBox240.Modified = False
            Button116.Visible = False
            TUBI_SALTATI__Evaporator__RE = 0
            Button116.Text = TUBI_SALTATI__Evaporator__RE
        End If

        ' The box is emptied first and refilled only when the value is numeric and greater than 0,
        ' so invalid or zero rows leave it blank. RE is an Object, and the comparisons on it are
        ' late-bound under Option Strict Off.
        If txtNRows_Evaporating.Modified Then
            Dim RE As Object = txtNRows_Evaporating.Text
            Dim num As Boolean
            REInputNumerico(RE, num, False)
            txtNRows_Evaporating.Modified = False
            txtNRows_Evaporating.Text = ""
            If num Then
                If RE > 0 Then
                    TextBox245.Clear()
                    TextBox240.Clear()
                    ' Button116 is visible only while a valid number of rows is set.
                    Button116.Visible = True
                    txtNRows_Evaporating.Text = RE
                    ' A single row forces ALETTE__Evaporator__RE to 4 and refreshes through
                    ' REGetInputTRE.
                    If RE = 1 Then
                        ALETTE__Evaporator__RE = 4
                        REGetInputTRE()
                    End If
                End If
            End If

        End If

    End Function
    Private Sub Button66_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button66.Click
        ' Shows the current evaporator variables in one tab-aligned message, one per line, to help
        ' check the state after dialogs or resets.
        ShowMessage("GEOMETRIA__Evaporator__RE    " & vbTab & vbTab & GEOMETRIA__Evaporator__RE & vbTab & vbCr & _
                    "TUBI__Evaporator__RE   " & vbTab & vbTab & vbTab & TUBI__Evaporator__RE & vbCr & _
                    "PASSO__Evaporator__RE   " & vbTab & vbTab & PASSO__Evaporator__RE & vbCr & _
                    "ALETTE__Evaporator__RE   " & vbTab & vbTab & ALETTE__Evaporator__RE & vbCr & _
                    "TurboFin_Evaporator   " & vbTab & vbTab & TurboFin_Evaporator & vbCr & _
                    "FLUIDO__Evaporator__RE   " & vbTab & vbTab & FLUIDO__Evaporator__RE & vbCr & _
                    "COLLETTORE__Evaporator__RE   " & vbTab & vbTab & COLLETTORE__Evaporator__RE & vbCr & _
                    "COLLETTORE_dd_evap__Evaporator__RE   " & vbTab & COLLETTORE_dd_evap__Evaporator__RE & vbCr & _
                    "COLLETTORE_dd_cond__Evaporator__RE   " & vbTab & COLLETTORE_dd_cond__Evaporator__RE & vbCr & _
                    "CIRCUITI__Evaporator__RE   " & vbTab & vbTab & CIRCUITI__Evaporator__RE & vbCr & _
                    "PORTATA2_m3h__Evaporator__RE   " & vbTab & PORTATA2_m3h__Evaporator__RE & vbCr & _
                    "PORTATA1_lh__Evaporator__RE   " & vbTab & vbTab & PORTATA1_lh__Evaporator__RE & vbCr & _
                    "ALTEZZA_slm__Evaporator__RE   " & vbTab & vbTab & ALTEZZA_slm__Evaporator__RE & vbCr & _
                    "F...E_SPORCAMENTO__Evaporator__RE   " & vbTab & FATTORE_SPORCAMENTO__Evaporator__RE & vbCr & _
                    "FATTORE_SICUREZZA__Evaporator__RE   " & vbTab & FATTORE_SICUREZZA__Evaporator__RE & vbCr & _
                    "T1_D_SURR__Evaporator__RE   " & vbTab & vbTab & T1_D_SURR__Evaporator__RE & vbCr & _
                    "T1_COND__Evaporator__RE   " & vbTab & vbTab & T1_COND__Evaporator__RE & vbCr & _
                    "T1_D_SOTT__Evaporator__RE   " & vbTab & vbTab & T1_D_SOTT__Evaporator__RE & vbCr & _
                    "TUBI_SALTATI__Evaporator__RE   " & vbTab & vbTab & TUBI_SALTATI__Evaporator__RE)
    End Sub
    'TUBES MODULE

    Private Sub Button73_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button73.Click
        ' ActualCoilType is set to the evaporating type before the geometry dialog is created and
        ' shown.
        ActualCoilType = COIL_TYPE.EVAPORATING
        Dim frm As New frmGeometry

        ' Dialog titles come from ListBox4 at a base index plus LANGUAGE__FILE (here 770 plus the
        ' offset). Each dialog is shown modally and disposed once it closes.
        frm.Text = ListBox4.Items(770 + LANGUAGE__FILE)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Button72_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button72.Click
        Dim frm As New frmTubeTypeEvaporating

        frm.Text = ListBox4.Items(780 + LANGUAGE__FILE)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
   
 
    Private Sub Button70_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button70.Click
        Dim frm As New frmFinsSpacingEvaporating

        frm.Text = ListBox4.Items(740 + LANGUAGE__FILE)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Button71_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button71.Click
        Dim frm As New frmFinsTypeEvaporating
        frm.Text = ListBox4.Items(790 + LANGUAGE__FILE)
        ' The dialog's INFO control is translated before the dialog is shown.
        TranslateCtl(frm.INFO)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Dim frm As New frmFreon
        ' The fluid dialog is loaded with the current fluid and the text of Label426.
        frm.LoadFluid(FLUIDO__Evaporator__RE, _
                      Label426.Text)
        frm.ShowDialog()
        ' The chosen fluid is copied back only when the dialog reports ok. Form1_activated then
        ' refreshes the form; if the dialog is cancelled, the fluid stays unchanged.
        If frm.ok Then
            FLUIDO__Evaporator__RE = frm._fluid
            Form1_activated(Nothing, Nothing) 'CALL TO REFRESH LAYERS FROM FREON WINDOWS
        End If
        frm.Dispose()
    End Sub

    Private Sub Button68_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button68.Click
        Dim frm As New Form28
        frm.Text = ListBox4.Items(760 + LANGUAGE__FILE)
        ' Both group boxes are translated before the dialog is shown.
        TranslateCtl(frm.GroupBox1)
        TranslateCtl(frm.GroupBox2)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Button69_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button69.Click
        Dim frm As New Form29
        ' Form29 gets a reference to this form before it is shown, and its group box and three
        ' radio buttons are translated first.
        frm.frmForm1 = Me
        frm.Text = ListBox4.Items(750 + LANGUAGE__FILE)
        TranslateCtl(frm.GroupBox1)
        TranslateCtl(frm.RadioButton1)
        TranslateCtl(frm.RadioButton2)
        TranslateCtl(frm.RadioButton3)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

End Class

' Handles confirming the close, a banded value lookup, saving and reloading calculation cases, and
' preset coil data for the TAB.Riscaldante fields of frmMain. A case is saved in two steps:
' Store__FILE lays the active tab's settings into ListBox2 at fixed slot positions, then
' Writer__FILE writes those slots, one per line, to a numbered data file and writes the printed
' report to a file with the same number in the print folder. The three preset routines set the
' same module fields and heating text boxes that Store__FILE reads for TAB.Riscaldante, so a
' preset applied before saving is what reaches the file. Loader__FILE refreshes the shared
' REcounter__FILE and then shows Form43 modally.
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.ComponentModel
Imports System.Environment

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Others"

    ''' <summary>
    ''' On Yes, Writer_Set__FILE runs and the close goes ahead. Any other answer sets e.Cancel, so
    ''' the form stays open and nothing is written.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        If ShowMessage("Exit application?", "REcalc", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Writer_Set__FILE()
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Maps t to a stepped value that falls from 95 to 20 as t rises, mostly by 5 per band. Cases
    ''' are tested top to bottom, so a value on a shared boundary takes the band listed first: t =
    ''' 43 matches "43 To 45" and gives 20, and t = 40 matches "40 To 43" and gives 25. The bands
    ''' leave no gap between 2 and 45. For example, t = 25 falls in 24 To 27 and returns 55, and t =
    ''' -3 falls under "Is &lt; 2" and returns 95.
    ''' </summary>
    Private Function umidità__RE(ByVal t As Double)
        Select Case t
            Case Is > 45
                umidità__RE = 20

            Case 43 To 45
                umidità__RE = 20

            Case 40 To 43
                umidità__RE = 25

            Case 38 To 40
                umidità__RE = 30

            Case 35 To 38
                umidità__RE = 35

            Case 32 To 35
                umidità__RE = 40

            Case 30 To 32
                umidità__RE = 45

            Case 27 To 30
                umidità__RE = 50

            Case 24 To 27
                umidità__RE = 55

            Case 22 To 24
                umidità__RE = 60

            Case 19 To 22
                umidità__RE = 65

            Case 16 To 19
                umidità__RE = 70

            Case 14 To 16
                umidità__RE = 75

            Case 11 To 14
                umidità__RE = 80

            Case 8 To 11
                umidità__RE = 85

            Case 6 To 8
                umidità__RE = 90

            Case 2 To 6
                umidità__RE = 95

            Case Is < 2
                umidità__RE = 95

        End Select

    End Function

#End Region

#Region "Salva Caso"

    ''' <summary>
    ''' Stages the active tab's case in ListBox2 as 51 fixed slots, numbered 0 to 50. Writer__FILE
    ''' later writes them line by line, so a slot's index is also its line position in the saved
    ''' data file.
    ''' </summary>
    Public Function Store__FILE()
        ' Clearing and refilling with "*" makes sure every slot exists before it is assigned by
        ' index. Slots that a tab does not use keep "*", so the file has the same layout whichever
        ' tab is saved.
        ListBox2.Items.Clear()
        For k = 0 To 50
            ListBox2.Items.Add("*")
        Next
        ' Slot 0 records the source tab as 1, 2, 3 or 4, in the order of these branches. If
        ' currentTab matches none of the four, ListBox2 holds only the "*" placeholders.
        If currentTab = TAB.Riscaldante Then
            ListBox2.Items.Item(0) = 1
            ListBox2.Items.Item(1) = GEOMETRIA__RE
            ListBox2.Items.Item(2) = TUBI__RE
            ListBox2.Items.Item(3) = PASSO__RE
            ListBox2.Items.Item(4) = PASSO_LIBERO__RE
            ListBox2.Items.Item(5) = ALETTE__RE
            ListBox2.Items.Item(6) = TurboFin_Heater
            ListBox2.Items.Item(7) = FLUIDO__RE
            ListBox2.Items.Item(8) = FLUIDO_bis__RE
            ListBox2.Items.Item(9) = COLLETTORE__RE
            ListBox2.Items.Item(10) = COLLETTORE_dd__RE
            ListBox2.Items.Item(12) = CIRCUITI__RE
            ListBox2.Items.Item(13) = TUBI_SALTATI__RE
            ListBox2.Items.Item(14) = PORTATA2_m3h__RE
            ListBox2.Items.Item(15) = PORTATA1_lh__RE
            ListBox2.Items.Item(16) = MAX_dp1_UNO__RE
            ListBox2.Items.Item(17) = ALTEZZA_slm__RE
            ListBox2.Items.Item(18) = FATTORE_SPORCAMENTO__RE
            ListBox2.Items.Item(19) = FATTORE_SICUREZZA__RE
            ListBox2.Items.Item(23) = DEFINIZIONE_ARIA__RE
            ' Slots 24 to 28 carry the custom fluid's name and four properties only when the fluid
            ' code is 10. For any other code they stay "*".
            If FLUIDO__RE = 10 Then
                ListBox2.Items.Item(24) = FLUIDO_NOME__RE
                ListBox2.Items.Item(25) = FLUIDO_CAL_SPEC__RE
                ListBox2.Items.Item(26) = FLUIDO_PES_SPEC__RE
                ListBox2.Items.Item(27) = FLUIDO_VISC__RE
                ListBox2.Items.Item(28) = FLUIDO_COND__RE
            End If

            ' Slots 31 to 43 store the raw text of the controls, not parsed numbers. Slot 44
            ' stores the combo's SelectedIndex rather than its text.
            ListBox2.Items.Item(31) = TextBox192.Text
            ListBox2.Items.Item(32) = TextBox193.Text
            ListBox2.Items.Item(33) = TextBox194.Text
            ListBox2.Items.Item(34) = TextBox195.Text
            ListBox2.Items.Item(35) = TextBox196.Text
            ListBox2.Items.Item(36) = TextBox200.Text
            ListBox2.Items.Item(37) = TextBox199.Text
            ListBox2.Items.Item(38) = TextBox198.Text
            ListBox2.Items.Item(39) = TextBox197.Text
            ListBox2.Items.Item(40) = TextBox205.Text
            ListBox2.Items.Item(41) = TextBox204.Text
            ListBox2.Items.Item(42) = txtNRows_Heating.Text
            ListBox2.Items.Item(43) = TextBox207.Text
            ListBox2.Items.Item(44) = ComboBox20.SelectedIndex

        ElseIf currentTab = TAB.Raffreddante Then

            ' Uses the same slot layout as the heating branch, filled from the second set of
            ' module fields, so each slot means the same thing in both kinds of case.
            ListBox2.Items.Item(0) = 2
            ListBox2.Items.Item(1) = GEOMETRIA__DUE__RE
            ListBox2.Items.Item(2) = TUBI__DUE__RE
            ListBox2.Items.Item(3) = PASSO__DUE__RE
            ListBox2.Items.Item(4) = PASSO_LIBERO__DUE__RE
            ListBox2.Items.Item(5) = ALETTE__DUE__RE
            ListBox2.Items.Item(6) = TurboFin_Cooler
            ListBox2.Items.Item(7) = FLUIDO__DUE__RE
            ListBox2.Items.Item(8) = FLUIDO_bis__DUE__RE
            ListBox2.Items.Item(9) = COLLETTORE__DUE__RE
            ListBox2.Items.Item(10) = COLLETTORE_dd__DUE__RE
            ListBox2.Items.Item(12) = CIRCUITI__DUE__RE
            ListBox2.Items.Item(13) = TUBI_SALTATI__DUE__RE
            ListBox2.Items.Item(14) = PORTATA2_m3h__DUE__RE
            ListBox2.Items.Item(15) = PORTATA1_lh__DUE__RE
            ListBox2.Items.Item(16) = MAX_dp1_DUE__RE
            ListBox2.Items.Item(17) = ALTEZZA_slm__DUE__RE
            ListBox2.Items.Item(18) = FATTORE_SPORCAMENTO__DUE__RE
            ListBox2.Items.Item(19) = FATTORE_SICUREZZA__DUE__RE
            ListBox2.Items.Item(23) = DEFINIZIONE_ARIA__DUE__RE
            If FLUIDO__DUE__RE = 10 Then
                ListBox2.Items.Item(24) = FLUIDO_NOME__DUE__RE
                ListBox2.Items.Item(25) = FLUIDO_CAL_SPEC__DUE__RE
                ListBox2.Items.Item(26) = FLUIDO_PES_SPEC__DUE__RE
                ListBox2.Items.Item(27) = FLUIDO_VISC__DUE__RE
                ListBox2.Items.Item(28) = FLUIDO_COND__DUE__RE
            End If
            ListBox2.Items.Item(31) = TextBox216.Text
            ListBox2.Items.Item(32) = TextBox215.Text
            ListBox2.Items.Item(33) = TextBox214.Text
            ListBox2.Items.Item(34) = TextBox213.Text
            ListBox2.Items.Item(35) = TextBox212.Text
            ListBox2.Items.Item(36) = TextBox219.Text
            ListBox2.Items.Item(37) = TextBox218.Text
            ListBox2.Items.Item(38) = TextBox217.Text
            ListBox2.Items.Item(39) = TextBox221.Text
            ListBox2.Items.Item(40) = TextBox228.Text
            ListBox2.Items.Item(41) = TextBox227.Text
            ListBox2.Items.Item(42) = txtNRows_Cooling.Text
            ListBox2.Items.Item(43) = TextBox222.Text
            ListBox2.Items.Item(44) = ComboBox21.SelectedIndex

        ElseIf currentTab = TAB.Evaporante Then

            ' The evaporating layout differs from the first two. Slot 8 and slots 24 to 28 are not
            ' written, slot 11 holds a second collector value, slots 20 to 22 hold the three T1
            ' values, and slots 37 and 38 keep "*".
            ListBox2.Items.Item(0) = 3
            ListBox2.Items.Item(1) = GEOMETRIA__Evaporator__RE
            ListBox2.Items.Item(2) = TUBI__Evaporator__RE
            ListBox2.Items.Item(3) = PASSO__Evaporator__RE
            ListBox2.Items.Item(4) = PASSO_LIBERO__Evaporator__RE
            ListBox2.Items.Item(5) = ALETTE__Evaporator__RE
            ListBox2.Items.Item(6) = TurboFin_Evaporator
            ListBox2.Items.Item(7) = FLUIDO__Evaporator__RE
            ListBox2.Items.Item(9) = COLLETTORE__Evaporator__RE
            ListBox2.Items.Item(10) = COLLETTORE_dd_evap__Evaporator__RE
            ListBox2.Items.Item(11) = COLLETTORE_dd_cond__Evaporator__RE
            ListBox2.Items.Item(12) = CIRCUITI__Evaporator__RE
            ListBox2.Items.Item(13) = TUBI_SALTATI__Evaporator__RE
            ListBox2.Items.Item(14) = PORTATA2_m3h__Evaporator__RE
            ListBox2.Items.Item(15) = PORTATA1_lh__Evaporator__RE
            ListBox2.Items.Item(16) = MAX_dp1__Evaporator__RE
            ListBox2.Items.Item(17) = ALTEZZA_slm__Evaporator__RE
            ListBox2.Items.Item(18) = FATTORE_SPORCAMENTO__Evaporator__RE
            ListBox2.Items.Item(19) = FATTORE_SICUREZZA__Evaporator__RE
            ListBox2.Items.Item(20) = T1_D_SURR__Evaporator__RE
            ListBox2.Items.Item(21) = T1_COND__Evaporator__RE
            ListBox2.Items.Item(22) = T1_D_SOTT__Evaporator__RE
            ListBox2.Items.Item(23) = DEFINIZIONE_ARIA__Evaporator__RE
            ListBox2.Items.Item(31) = TextBox249.Text
            ListBox2.Items.Item(32) = TextBox248.Text
            ListBox2.Items.Item(33) = TextBox247.Text
            ListBox2.Items.Item(34) = TextBox246.Text
            ListBox2.Items.Item(35) = TextBox245.Text
            ListBox2.Items.Item(36) = TextBox243.Text
            ListBox2.Items.Item(39) = TextBox240.Text
            ListBox2.Items.Item(40) = TextBox238.Text
            ListBox2.Items.Item(41) = TextBox237.Text
            ListBox2.Items.Item(42) = txtNRows_Evaporating.Text
            ListBox2.Items.Item(43) = TextBox232.Text
            ListBox2.Items.Item(44) = ComboBox22.SelectedIndex

        ElseIf currentTab = TAB.Condensante Then

            ' Mirrors the evaporating layout, except that slot 21 is not written and keeps "*".
            ListBox2.Items.Item(0) = 4
            ListBox2.Items.Item(1) = GEOMETRIA__Condenser__RE
            ListBox2.Items.Item(2) = TUBI__Condenser__RE
            ListBox2.Items.Item(3) = PASSO__Condenser__RE
            ListBox2.Items.Item(4) = PASSO_LIBERO__Condenser__RE
            ListBox2.Items.Item(5) = ALETTE__Condenser__RE
            ListBox2.Items.Item(6) = TurboFin_Condenser
            ListBox2.Items.Item(7) = FLUIDO__Condenser__RE
            ListBox2.Items.Item(9) = COLLETTORE__Condenser__RE
            ListBox2.Items.Item(10) = COLLETTORE_dd_evap__Condenser__RE
            ListBox2.Items.Item(11) = COLLETTORE_dd_cond__Condenser__RE
            ListBox2.Items.Item(12) = CIRCUITI__Condenser__RE
            ListBox2.Items.Item(13) = TUBI_SALTATI__Condenser__RE
            ListBox2.Items.Item(14) = PORTATA2_m3h__Condenser__RE
            ListBox2.Items.Item(15) = PORTATA1_lh__Condenser__RE
            ListBox2.Items.Item(16) = MAX_dp1__Condenser__RE
            ListBox2.Items.Item(17) = ALTEZZA_slm__Condenser__RE
            ListBox2.Items.Item(18) = FATTORE_SPORCAMENTO__Condenser__RE
            ListBox2.Items.Item(19) = FATTORE_SICUREZZA__Condenser__RE
            ListBox2.Items.Item(20) = T1_D_SURR__Condenser__RE
            ListBox2.Items.Item(22) = T1_D_SOTT__Condenser__RE
            ListBox2.Items.Item(23) = DEFINIZIONE_ARIA__Condenser__RE
            ListBox2.Items.Item(31) = TextBox268.Text
            ListBox2.Items.Item(32) = TextBox267.Text
            ListBox2.Items.Item(33) = TextBox266.Text
            ListBox2.Items.Item(34) = TextBox265.Text
            ListBox2.Items.Item(35) = TextBox264.Text
            ListBox2.Items.Item(36) = TextBox262.Text
            ListBox2.Items.Item(39) = TextBox259.Text
            ListBox2.Items.Item(40) = TextBox257.Text
            ListBox2.Items.Item(41) = TextBox256.Text
            ListBox2.Items.Item(42) = txtNRows_Condensing.Text
            ListBox2.Items.Item(43) = TextBox251.Text
            ListBox2.Items.Item(44) = ComboBox23.SelectedIndex

        End If

    End Function

#End Region

#Region "Salva file di output"

    ''' <summary>
    ''' Writes the staged case to disk under the next number, which is GetDataFileCounter plus one.
    ''' The "D6" format pads it to at least six digits: a counter of 41 gives RE000042.txt. The data
    ''' file and the report file share that name in their two folders.
    ''' </summary>
    Public Function Writer__FILE()
        Try
            REcounter__FILE = DataFileFunctions.GetDataFileCounter()
            REcounter__FILE += 1

            Dim oWrite As IO.StreamWriter
            oWrite = New System.IO.StreamWriter(GetREstoreFolder() + "\RE" + String.Format("{0:D6}", REcounter__FILE) + ".txt")

            ' Writes each ListBox2 item as one line, in slot order, so the first 51 lines match
            ' the slots set by Store__FILE.
            For Each item In ListBox2.Items ' riporto i dati in memoria sul file
                oWrite.WriteLine(item)
            Next

            ' After the slots, each printList entry is written with a fixed "*#*#*#*" prefix, then
            ' one line holds FLUID_PERC_DEHUMIDIFICATION. An exception here is swallowed, so the
            ' file still closes with the lines written before it.
            Try
                For Each item In printList
                    oWrite.WriteLine("*#*#*#*" + item)
                Next

                oWrite.WriteLine(FLUID_PERC_DEHUMIDIFICATION)
            Catch ex As Exception
            End Try
            ' The data file is closed before the report is written, so its contents are flushed
            ' even if the report step throws.
            oWrite.Close()
            '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
            ' PRINT RESULT IN THE PRINTING LOCATION
            '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

            RichTextBox1.Text = REprint__FILE

            ' The report text REprint__FILE is first shown in RichTextBox1, then its Lines are
            ' written one per line to the print folder under the same number as the data file.
            Dim PrintWriter As System.IO.StreamWriter
            PrintWriter = New System.IO.StreamWriter(GetREprintFolder() + "\RE" + String.Format("{0:D6}", REcounter__FILE) + ".txt")
            For Each Print As String In RichTextBox1.Lines
                PrintWriter.WriteLine(Print)

            Next
            PrintWriter.Close()

            ' This line runs only when both files were written.
            SAVE__FILE = 0

        Catch ex As Exception
            ' A case that could not be written is reported. SAVE__FILE is reset first, so the
            ' activation that follows the message does not try, and report, again.
            SAVE__FILE = 0
            ShowMessage(ex.Message, "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Function

#End Region

#Region "Cerca caso salvato"

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click, Button63.Click, _
            Button67.Click, Button83.Click
        ' One handler serves Button46, Button63, Button67 and Button83.
        Loader__FILE()
    End Sub

    ''' <summary>
    ''' Reads REcounter__FILE from GetDataFileCounter without adding one, unlike Writer__FILE, then
    ''' shows Form43. ShowDialog is modal, so this returns only after that dialog is closed.
    ''' </summary>
    Public Function Loader__FILE()

        REcounter__FILE = DataFileFunctions.GetDataFileCounter()

        Dim MySubForm As New Form43()
        Dim Ind = LANGUAGE__FILE
        ' ListBox4 serves as a string table indexed by language: the title is the item at 700 plus
        ' LANGUAGE__FILE, so language index 2 reads item 702.
        MySubForm.Text = ListBox4.Items(700 + Ind)
        TranslateCtl(MySubForm.Label1)
        MySubForm.ShowDialog()

    End Function

#End Region

#Region "Milazo"
    ''' <summary>
    ''' Fills heating fields from the selected model. The text boxes written here are the ones
    ''' Store__FILE saves for TAB.Riscaldante: TextBox205 to slot 40, TextBox204 to slot 41,
    ''' txtNRows_Heating to slot 42 and TextBox207 to slot 43.
    ''' </summary>
    Private Sub MilazoPreCalcHeating()
        ' Index 0 of the model list selects no preset, and subtracting 1 makes case 0 the first
        ' real model. Nothing changes unless the vMilazo flag is set.
        If vMilazo And cmbMilazoHeating.SelectedIndex > 0 Then
            ' Every Milazo model shares geometry 2 and tube type 1; only the values set inside
            ' each case differ.
            GEOMETRIA__RE = 2
            TUBI__RE = 1
            ' The offset maps combo index to case: SelectedIndex 3 runs Case 2. An index past the
            ' last case matches nothing, so only the geometry and tube values set above change.
            Select Case cmbMilazoHeating.SelectedIndex - 1
                ' Every case here sets TUBI_SALTATI__RE to 0 and COLLETTORE__RE to 1. The cases
                ' differ in fin, rows, pitch, the two size texts, TextBox207 and
                ' COLLETTORE_dd__RE.
                Case 0
                    'MAP250-F1/4
                    ALETTE__RE = 1
                    TextBox204.Text = "950"
                    txtNRows_Heating.Text = "4"
                    TextBox205.Text = "870"
                    PASSO__RE = 3
                    TextBox207.Text = "22"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 6

                Case 1
                    'MAP250-F3/8
                    ALETTE__RE = 3
                    TextBox204.Text = "950"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "870"
                    PASSO__RE = 8
                    TextBox207.Text = "13"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 6
                Case 2
                    'LEX25-F2
                    ALETTE__RE = 1
                    TextBox204.Text = "950"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "870"
                    PASSO__RE = 4
                    TextBox207.Text = "13"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 6
                Case 3
                    'LE3000G-F6/12
                    ALETTE__RE = 4
                    TextBox204.Text = "950"
                    txtNRows_Heating.Text = "6"
                    TextBox205.Text = "870"
                    PASSO__RE = 6
                    TextBox207.Text = "28"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 7
                ' Cases 0 to 3 put 950 and 870 in TextBox204 and TextBox205. Cases 4 to 6 use 800
                ' and 670 and share COLLETTORE_dd__RE = 5.
                Case 4
                    'BNT-2B-F8
                    ALETTE__RE = 3
                    TextBox204.Text = "800"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "670"
                    PASSO__RE = 10
                    TextBox207.Text = "8"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 5
                Case 5
                    'BNT-4B-F16
                    ALETTE__RE = 1
                    TextBox204.Text = "800"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "670"
                    PASSO__RE = 4
                    TextBox207.Text = "8"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 5
                Case 6
                    'BNT-2B-A-F8
                    ALETTE__RE = 1
                    TextBox204.Text = "800"
                    txtNRows_Heating.Text = "4"
                    TextBox205.Text = "670"
                    PASSO__RE = 4
                    TextBox207.Text = "14"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 5
            End Select
        End If

    End Sub
#End Region

#Region "DorvoVex"
    ''' <summary>
    ''' Fills the same heating fields as MilazoPreCalcHeating from cmbDorvoVexHeating, and also sets
    ''' ComboBox20, whose SelectedIndex Store__FILE saves in slot 44.
    ''' </summary>
    Private Sub DorvoVexPreCalcHeating()
        ' As with Milazo, index 0 applies no preset and nothing changes unless vDorvoVex is set.
        If vDorvoVex And cmbDorvoVexHeating.SelectedIndex > 0 Then
            GEOMETRIA__RE = 2
            TUBI__RE = 1
            ' "1/3" is set before the Select as the default. Only Case 3 replaces it with "T", so
            ' Cases 4 and 5 keep "1/3" even though they share fin 9 and three rows with Case 3.
            ComboBox20.Text = "1/3"
            Select Case cmbDorvoVexHeating.SelectedIndex - 1
                ' Cases 0 to 2 are two-row models with fin 1 and TUBI_SALTATI__RE = 2. Cases 3 to
                ' 5 are three-row models with fin 9 and TUBI_SALTATI__RE = 5. In both groups
                ' TextBox204 steps through 225, 325 and 475, paired with 195, 280 and 445 in
                ' TextBox205.
                Case 0
                    'BTX-EC225L/2/3HG-1
                    ALETTE__RE = 1
                    TextBox204.Text = "225"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "195"
                    PASSO__RE = 3
                    TextBox207.Text = "2"


                    TUBI_SALTATI__RE = 2
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 1
                Case 1
                    'BTX-EC325L/2/3HG-1
                    ALETTE__RE = 1
                    TextBox204.Text = "325"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "280"
                    PASSO__RE = 3
                    TextBox207.Text = "3"
                    TUBI_SALTATI__RE = 2
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 3
                Case 2
                    'BTX-EC475L/2/3HG-1
                    ALETTE__RE = 1
                    TextBox204.Text = "475"
                    txtNRows_Heating.Text = "2"
                    TextBox205.Text = "445"
                    PASSO__RE = 3
                    TextBox207.Text = "5"

                    TUBI_SALTATI__RE = 2
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 3

                Case 3
                    'BTX-EC225L/3/3HG-2
                    ComboBox20.Text = "T"
                    ALETTE__RE = 9
                    TextBox204.Text = "225"
                    txtNRows_Heating.Text = "3"
                    TextBox205.Text = "195"
                    PASSO__RE = 3
                    TextBox207.Text = "2"


                    TUBI_SALTATI__RE = 5
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 1
                Case 4
                    'BTX-EC325L/3/3HG-2
                    ALETTE__RE = 9
                    TextBox204.Text = "325"
                    txtNRows_Heating.Text = "3"
                    TextBox205.Text = "280"
                    PASSO__RE = 3
                    TextBox207.Text = "3"


                    TUBI_SALTATI__RE = 5
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 3
                Case 5
                    'BTX-EC475L/3/3HG-2
                    ALETTE__RE = 9
                    TextBox204.Text = "475"
                    txtNRows_Heating.Text = "3"
                    TextBox205.Text = "445"
                    PASSO__RE = 3
                    TextBox207.Text = "7"


                    TUBI_SALTATI__RE = 5
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 3
            End Select
        End If

    End Sub
#End Region

#Region "MivaDex"
    ''' <summary>
    ''' Fills the same heating fields from cmbMivaDexHeating. It leaves ComboBox20 unchanged, so
    ''' slot 44 saves whatever that combo already shows.
    ''' </summary>
    Private Sub MivaDexPreCalcHeating()
        ' As with the other presets, index 0 applies no preset and nothing changes unless
        ' vMivaDex is set.
        If vMivaDex And cmbMivaDexHeating.SelectedIndex > 0 Then
            GEOMETRIA__RE = 2
            ' Unlike the Milazo and DorvoVex presets, MivaDex models use tube type 2.
            TUBI__RE = 2
            Select Case cmbMivaDexHeating.SelectedIndex - 1
                ' Cases 0 and 1 differ only in TextBox205, 1740 against 740. Case 2 keeps 1740 but
                ' changes the fin, pitch, TextBox207 and COLLETTORE_dd__RE.
                Case 0
                    'SB41
                    ALETTE__RE = 4
                    TextBox204.Text = "250"
                    txtNRows_Heating.Text = "4"
                    TextBox205.Text = "1740"
                    PASSO__RE = 11
                    TextBox207.Text = "6"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 4
                Case 1
                    'SB41B
                    ALETTE__RE = 4
                    TextBox204.Text = "250"
                    txtNRows_Heating.Text = "4"
                    TextBox205.Text = "740"
                    PASSO__RE = 11
                    TextBox207.Text = "6"
                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 4
                Case 2
                    'SB51
                    ALETTE__RE = 1
                    TextBox204.Text = "250"
                    txtNRows_Heating.Text = "4"
                    TextBox205.Text = "1740"
                    PASSO__RE = 7
                    TextBox207.Text = "9"


                    TUBI_SALTATI__RE = 0
                    COLLETTORE__RE = 1
                    COLLETTORE_dd__RE = 3
            End Select
        End If

    End Sub
#End Region

End Class

' Handles the main form's startup, validation of the heating inputs (the panel with
' txtNRows_Heating), and the reset and input handling of the cooling panel. Form1_Load reads
' registration data and sets one personalization flag. It then sets the thread culture, opens the
' databases and reads the configuration and user permission. After that it shows optional combos,
' clears all four panels, loads file settings and language, and copies defaults through
' REGetInput. RECheckMyInputUNO checks the heating fields one rule at a time and stops at the
' first failure. The cooling panel's Leave handler keeps alternative inputs exclusive and snaps
' the coil length to a step set by GEOMETRIA__DUE__RE.
Imports System.Data.OleDb
Imports RegistrationControl
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports REcalc
Imports System.Threading
Imports System.Globalization

Partial Public Class frmMain
    Inherits Form

#Region "Function"

    'Function Controllo Campi RE
    Private Function RECheckMyInputUNO() As Boolean
        ' Shared by every check: each REInputNumerico call gets RE as its argument, and the code
        ' reads RE afterwards as that field's verdict. The function returns RE, so the first
        ' failing rule shows one message and returns False.
        Dim RE As Boolean

        ' Air flow and velocity are alternatives: a non-numeric value fails only when the other
        ' box is empty.
        REInputNumerico(TextBox192.Text, RE, False)
        If RE = False And TextBox193.Text = "" Then
            ShowMessage("Specify Air Flow/Velocity", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(TextBox193.Text, RE, False)
        If RE = False And TextBox192.Text = "" Then
            ShowMessage("Specify Air Flow/Velocity", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(TextBox194.Text, RE, False)
        If RE = False Then
            ShowMessage("Specify Air Temp. In", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        ' Humidity never stops validation. If it is invalid, a default computed from Air Temp. In
        ' is shown and written into the box, and the checks continue. Air Temp. In has already
        ' passed its numeric check above, so CDbl works on checked text.
        REInputNumerico(TextBox195.Text, RE, False)
        If RE = False Then
            ShowMessage("Specify Air Humidity In" & vbCrLf & "Default value:" & umidità__RE(CDbl(TextBox194.Text)) & " %", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox195.Text = umidità__RE(CDbl(TextBox194.Text))

        End If

        REInputNumerico(TextBox196.Text, RE, False)
        ' Temp. Out, Capacity and N.Rows are alternatives; when vDorvoVex is set, none of them is
        ' required.
        If RE = False And TextBox197.Text = "" And txtNRows_Heating.Text = "" And vDorvoVex = False Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        ' Same three-way rule as the check before: a bad value fails only when both other
        ' alternatives are blank and vDorvoVex is off.
        REInputNumerico(TextBox197.Text, RE, False)
        If RE = False And TextBox196.Text = "" And txtNRows_Heating.Text = "" And vDorvoVex = False Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(txtNRows_Heating.Text, RE, False)
        If RE = False And TextBox196.Text = "" And TextBox197.Text = "" And vDorvoVex = False Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows   ", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(TextBox200.Text, RE, False)
        If RE = False Then
            ShowMessage("Specify Fluid Temp. In", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        ' Fluid Temp. Out and Flow are alternatives. With both blank, the function exits here
        ' without assigning its result, so it returns the Boolean default False.
        If TextBox199.Text = "" And TextBox198.Text = "" Then
            ShowMessage("Specify Fluid Temp.Out/Flow", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Function
        End If

        REInputNumerico(TextBox199.Text, RE, False)
        If RE = False And TextBox198.Text = "" Then
            ShowMessage("Specify Fluid Temp.Out/Flow", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(TextBox198.Text, RE, False)
        If RE = False And TextBox199.Text = "" Then
            ShowMessage("Specify Fluid Temp.Out/Flow", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(TextBox205.Text, RE, False)
        If RE = False Then
            ShowMessage("Specify Lenght", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        REInputNumerico(TextBox204.Text, RE, False)
        If RE = False Then
            ShowMessage("Specify Height", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RECheckMyInputUNO = RE
            Exit Function
        End If

        ' N.Circuits may hold the word Same or Opp. instead of a number; only other text must be
        ' numeric.
        If TextBox207.Text <> "Same" And TextBox207.Text <> "Opp." Then
            REInputNumerico(TextBox207.Text, RE, False)
            If RE = False Then
                ShowMessage("Specify N.Circuits", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RECheckMyInputUNO = RE
                Exit Function
            End If
        End If

        ' Sizing by rows needs an explicit circuit count, so Same/Opp. is rejected whenever N.Rows
        ' is filled.
        If txtNRows_Heating.Text <> "" Then
            If TextBox207.Text = "Same" Or TextBox207.Text = "Opp." Then
                ShowMessage("Specify N.Circuits or Remove N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RE = False
                RECheckMyInputUNO = RE
                Exit Function
            End If
        End If

        ' Temperature rules apply only when the optional Temp. Out box is filled: the air must
        ' warm across the coil. Because the test is >=, Air In 20 with Air Out 20 is rejected.
        If TextBox196.Text <> "" Then
            REInputNumerico(TextBox196.Text, RE, False)
            If RE = False Then
                ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RECheckMyInputUNO = RE
                Exit Function
            End If
            If CDbl(TextBox194.Text) >= CDbl(TextBox196.Text) Then
                ShowMessage("Attention! Air Temp. In > Air Temp. Out", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RE = False
                RECheckMyInputUNO = RE
                Exit Function
            End If
        End If

        ' The fluid must cool: Fluid In 80 with Fluid Out 80 or higher is rejected.
        If TextBox199.Text <> "" Then
            REInputNumerico(TextBox199.Text, RE, False)
            If RE = False Then
                ShowMessage("Specify Fluid Temp.Out/Flow", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RECheckMyInputUNO = RE
                Exit Function
            End If
            If CDbl(TextBox200.Text) <= CDbl(TextBox199.Text) Then
                ShowMessage("Attention! Fluid Temp. In < Fluid Temp. Out", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RE = False
                RECheckMyInputUNO = RE
                Exit Function
            End If
        End If

        ' Fluid In must also exceed the leaving air temperature; for example, Fluid In 45 with Air
        ' Out 45 fails.
        If TextBox196.Text <> "" Then
            If CDbl(TextBox200.Text) <= CDbl(TextBox196.Text) Then
                ShowMessage("Attention! Fluid Temp. In < Air Temp. Out", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                RE = False
                RECheckMyInputUNO = RE
                Exit Function
            End If
        End If

        ' Reached only when every rule above has passed.
        RE = True
        RECheckMyInputUNO = RE
    End Function

    ''' <summary>
    ''' Shows extra combos only when the matching flag was set during load; nothing here hides them
    ''' again.
    ''' </summary>
    Private Sub MilazoWork()
        If vMilazo Then
            cmbMilazoHeating.Visible = True
            cmbMilazoCooling.Visible = True
        End If
    End Sub
    
    Private Sub DorvoVexWork()
        If vDorvoVex Then
            cmbDorvoVexHeating.Visible = True
            cmbDorvoVexCooling.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Like the two helpers above, but this flag also reveals the evaporating combo.
    ''' </summary>
    Private Sub MivaDexWork()
        If vMivaDex Then
            cmbMivaDexHeating.Visible = True
            cmbMivaDexCooling.Visible = True
            cmbMivaDexEvaporating.Visible = True
        End If
    End Sub

#End Region

#Region "Click and Load"

    Private loaded As Boolean = False
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' The startup order matters: the flags and culture are set before the databases and files are
    ''' read, and REGetInput runs last so it copies values the file readers have loaded.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            lblRequestCode.Text = "Request code: " & regCtl.lblRequestCode.Text
            ' Centres the label: a form 800 wide with a label 200 wide gives Left = 300.
            lblRequestCode.Left = (Me.Width - lblRequestCode.Width) / 2

            ' Reynolds results and their titles are visible only for the tech office registration.
            lblReynoldsCooler.Visible = regCtl.REcalcTechOffice
            lblReynoldsHeater.Visible = regCtl.REcalcTechOffice
            lblReynoldsEvaporating.Visible = regCtl.REcalcTechOffice
            lblReynolsCondensator.Visible = regCtl.REcalcTechOffice

            lblTitleReynoldsCooler.Visible = regCtl.REcalcTechOffice
            lblTitleReynoldsHeater.Visible = regCtl.REcalcTechOffice
            lblTitleReynoldsEvaporating.Visible = regCtl.REcalcTechOffice
            lblTitleReynolsCondensator.Visible = regCtl.REcalcTechOffice

            ' A failure while reading PDFFolder is ignored, so PDFFolder keeps its previous value.
            Try
                PDFFolder = GetZenreVanValue("PDFFolder")
            Catch
            End Try

            ' Each branch tests a prefix of the lower-cased personalization string. Only the first
            ' match sets its flag; with no match, no flag is set.
            If regCtl.REcalcPers.ToString.ToLower.StartsWith("brivetec") Then
                vBrivetec = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("fendavia") Then
                vFendavia = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("4d") Then
                v4D = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("daldenia") Then
                vDaldenia = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("belritia") Then
                vBelritia = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("milazo") Then
                vMilazo = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("mivaza") Then
                vDorvoVex = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("alravel") Then
                vMivaDex = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("zalvivio") Then
                vZalvivio = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("quavatec") Then
                vSyriZa = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("taltalio") Then
                vTALTALIO = True
            ElseIf regCtl.REcalcPers.ToString.ToLower.StartsWith("ixberia") Then
                vIxberia = True
            End If

            Me.Text = "REcalc - Ver. " & VersionInfo.Version
            ' The Italian culture is set before the numbers are read, so later CDbl calls and
            ' number-to-text assignments on this thread use a comma decimal; for example, 19.05 is
            ' shown as 19,05.
            Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT", False)
            InitDB()
            Home()

            ' Only the first configuration row, in Utente order, is read.
            Dim ComConfig As New OleDbCommand("SELECT * FROM [Configurazione] ORDER BY [Utente]", ConfDBConnection)
            Dim SQL_Config As OleDbDataReader = ComConfig.ExecuteReader
            Try
                SQL_Config.Read()
                ConfCountry = SQL_Config("Lingua")
                ConfPrint = SQL_Config("Stampa")
                ' The configured user's price right, from the Users database; no row gives False.
                Dim ComUser As New OleDbCommand("SELECT [PermCanSeePrice] FROM [Users] WHERE [Utente] = ?", UsersDBConnection)
                ComUser.Parameters.AddWithValue("@Utente", SQL_Config("Utente"))
                Dim SQL_User As OleDbDataReader = ComUser.ExecuteReader
                ' AndAlso means that when the user has no row, the result is False and the column
                ' is never read.
                PermCanSeePrice = SQL_User.Read() AndAlso SQL_User("PermCanSeePrice")
                SQL_User.Close()
            Catch ex As Exception
            Finally
                Try
                    SQL_Config.Close()
                    SQL_Config = Nothing
                Catch expr As Exception
                End Try
            End Try

            ' These visibility helpers depend on the personalization flags set above. REClear
            ' empties all four panels before the file values arrive.
            LogosWork()
            PriceDrawWork()
            MilazoWork()
            DorvoVexWork()
            MivaDexWork()
            REClear()

            ' The counter is fetched only while it is still zero, so a value that is already set
            ' is kept.
            If REcounter__FILE = 0 Then REcounter__FILE = GetDataFileCounter()

            Reader_Set__FILE()
            Reader_Language__FILE()

            ' Language codes come from the configuration values read earlier; Set_Language_FILE
            ' then shows them in the two combos.
            LANGUAGE__FILE = GetLanguageCode(ConfCountry)
            LANGUAGEb__FILE = GetLanguageCode(ConfPrint)
            Set_Language_FILE()
            Get_Language_FILE()
            REGetInput()
        Catch Err As Exception
            MessageBox.Show(Err.ToString)
        End Try

        ' These guards make the DPI scaling and handler wiring run only once, even if Load is
        ' raised again. Without them, the Click handlers would be attached again and txtCode_Click
        ' would run several times per click.
        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)

        If loaded Then Exit Sub
        loaded = True

        ' The code boxes become clickable for the tech office or for three of the personalization
        ' flags.
        If regCtl.REcalcTechOffice = True Or vSyriZa Or vTALTALIO Or vIxberia Then
            TextBox210.Cursor = Cursors.Hand
            TextBox230.Cursor = Cursors.Hand
            TextBox250.Cursor = Cursors.Hand
            TextBox231.Cursor = Cursors.Hand
            AddHandler TextBox210.Click, AddressOf txtCode_Click
            AddHandler TextBox230.Click, AddressOf txtCode_Click
            AddHandler TextBox250.Click, AddressOf txtCode_Click
            AddHandler TextBox231.Click, AddressOf txtCode_Click
        End If
    End Sub

#End Region

#Region "Form Reset"

    ''' <summary>
    ''' Copies the values loaded from the data file into each panel's working variables. Air flow
    ''' and air definition go to all four panels. The first two panels take the plain liquid flow,
    ''' while the evaporator and condenser take the b-suffixed liquid flow and fluid.
    ''' </summary>
    Public Sub REGetInput()
        PORTATA2_m3h__RE = PORTATA2_m3h__FILE
        PORTATA2_m3h__DUE__RE = PORTATA2_m3h__FILE
        PORTATA2_m3h__Evaporator__RE = PORTATA2_m3h__FILE
        PORTATA2_m3h__Condenser__RE = PORTATA2_m3h__FILE
        PORTATA1_lh__RE = PORTATA1_lh__FILE
        PORTATA1_lh__DUE__RE = PORTATA1_lh__FILE
        PORTATA1_lh__Evaporator__RE = PORTATA1b_lh__FILE
        PORTATA1_lh__Condenser__RE = PORTATA1b_lh__FILE
        DEFINIZIONE_ARIA__RE = DEFINIZIONE_ARIA__FILE
        DEFINIZIONE_ARIA__DUE__RE = DEFINIZIONE_ARIA__FILE
        DEFINIZIONE_ARIA__Evaporator__RE = DEFINIZIONE_ARIA__FILE
        DEFINIZIONE_ARIA__Condenser__RE = DEFINIZIONE_ARIA__FILE
        FLUIDO__Evaporator__RE = FLUIDOb__FILE
        FLUIDO__Condenser__RE = FLUIDOb__FILE
    End Sub

    ''' <summary>
    ''' Empties the labels and then the text boxes of all four panels; it runs at load before the
    ''' file values are read.
    ''' </summary>
    Private Sub REClear()
        REClearLabelUNO()
        REClearTextBoxUNO()
        REClearLabelDUE()
        REClearTextBoxDUE()
        REClearLabelTRE()
        REClearTextBoxTRE()
        REClearLabelQUA()
        REClearTextBoxQUA()
    End Sub

    Private Sub Set_Language_FILE()
        cmbPaese.Text = GetLanguageFromCode(LANGUAGE__FILE)
        cmbLinguaStampa.Text = GetLanguageFromCode(LANGUAGEb__FILE)
    End Sub

    Public Function REClearLabelDUE()
        'Clear Label Cooling Coil
        Label271.Text = ""
        Label270.Text = ""
        Label269.Text = ""
        Label268.Text = ""
        Label267.Text = ""

        lblRaffreddanteAriaPerditaDiCarico.Text = ""
        lblRaffreddanteAriaPerditaDiCarico_Dry.Text = ""
        lblReynoldsCooler.Text = ""
        Label272.Text = ""
        Label355.Text = ""
        Label354.Text = ""
        Label287.Text = ""
        Label288.Text = ""
        Label289.Text = ""
        Label290.Text = ""
        Label291.Text = ""
        Label303.Text = ""
        Label304.Text = ""
        Label313.Text = ""
        Label312.Text = ""
        Label311.Text = ""
        Label329.Text = ""
        Label310.Text = ""
        Label309.Text = ""
        Label336.Text = ""
        Label337.Text = ""
        Label330.Text = ""
        Label332.Text = ""
    End Function

    Public Function REClearTextBoxDUE()
        'Clear TextBox Cooling Coil
        TextBox216.Clear()
        TextBox215.Clear()
        TextBox214.Clear()
        TextBox213.Clear()
        TextBox212.Clear()
        TextBox221.Clear()
        TextBox217.Clear()
        TextBox218.Clear()
        TextBox219.Clear()
        txtNRows_Cooling.Clear()
        TextBox227.Clear()
        TextBox228.Clear()
        TextBox222.Clear()
        ' TextBox230 is one of the code boxes that can be made clickable at load.
        TextBox230.Text = ""
    End Function

#Region "New Cooling"

    Private Sub Button54_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button54.Click
        RENewDUE()
    End Sub

    ''' <summary>
    ''' Resets the cooling panel: the option combos go back to their first entry, outputs and inputs
    ''' are emptied, and the geometry is zeroed before REGetInputDUE reloads defaults, so the reload
    ''' sees geometry 0.
    ''' </summary>
    Private Sub RENewDUE()
        cmbMilazoCooling.SelectedIndex = 0
        cmbDorvoVexCooling.SelectedIndex = 0
        cmbMivaDexCooling.SelectedIndex = 0
        REClearLabelDUE()
        REClearTextBoxDUE()
        ComboBox21.SelectedIndex = 0
        GEOMETRIA__DUE__RE = 0
        REGetInputDUE()
    End Sub

#End Region

#Region "TEST"

    Private Sub Button53_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button53.Click
        RETestDUE()
    End Sub

    ''' <summary>
    ''' Performs the same reset as RENewDUE, then sets PASSO__DUE__RE to 6 and reloads the defaults
    ''' a second time before filling in a fixed set of sample inputs. The values are assigned from
    ''' code, so no Leave event fires and TextBox_ModDUE does not clear any partner boxes.
    ''' </summary>
    Private Sub RETestDUE()
        cmbMilazoCooling.SelectedIndex = 0
        cmbDorvoVexCooling.SelectedIndex = 0
        cmbMivaDexCooling.SelectedIndex = 0
        REClearLabelDUE()
        REClearTextBoxDUE()
        ComboBox21.SelectedIndex = 0
        GEOMETRIA__DUE__RE = 0
        REGetInputDUE()

        PASSO__DUE__RE = 6
        REGetInputDUE()
        TextBox215.Text = 2.5
        TextBox214.Text = 32
        TextBox212.Text = 18
        TextBox219.Text = 7
        TextBox213.Text = 40
        TextBox218.Text = 12
        TextBox228.Text = 1000
        TextBox227.Text = 1000
        FLUID_PERC_DEHUMIDIFICATION = 100.0
    End Sub

#End Region

#Region "Modified"

    ''' <summary>
    ''' Leaving any listed box runs the whole pair check, which uses each box's Modified flag to
    ''' find what the user edited.
    ''' </summary>
    Private Sub TextBox_ModifiedDUE(ByVal sender As Object, ByVal e As EventArgs) _
        Handles TextBox212.Leave, TextBox215.Leave, TextBox216.Leave, TextBox217.Leave, TextBox218.Leave, TextBox221.Leave,
        txtNRows_Cooling.Leave,
        TextBox227.Leave
        TextBox_ModDUE()
    End Sub

    ''' <summary>
    ''' Keeps alternative inputs exclusive. When the user has edited one box of a pair (216/215 or
    ''' 217/218, or the three-way set 212/221/N.Rows), the other boxes are cleared and Modified is
    ''' reset, so the same edit is not handled again on the next Leave. The checks run in a fixed
    ''' order, so if several boxes were edited before one Leave, later checks act on the state left
    ''' by earlier ones.
    ''' </summary>
    Public Function TextBox_ModDUE()
        If TextBox216.Modified = True Then
            TextBox215.Clear()
            TextBox216.Modified = False
        End If
        If TextBox215.Modified = True Then
            TextBox216.Clear()
            TextBox215.Modified = False
        End If
        If TextBox217.Modified = True Then
            TextBox218.Clear()
            TextBox217.Modified = False
        End If
        If TextBox218.Modified = True Then
            TextBox217.Clear()
            TextBox218.Modified = False
        End If
        If TextBox227.Modified = True Then
            Try
                Dim DIMENSIONE_LATO_BATTERIA_mm As Double
                ' Int rounds down to a multiple of the geometry's step. Geometry 1 with 1010 mm
                ' gives Int(40.4)*25 = 1000; geometry 30 with 1000 gives Int(52.49)*19.05 = 990.6.
                ' A geometry not listed, such as 0 after RENewDUE, leaves the number unchanged but
                ' still writes it back. Text that cannot be converted clears the box.
                DIMENSIONE_LATO_BATTERIA_mm = REConvertiNumero((TextBox227.Text))
                If GEOMETRIA__DUE__RE = 1 Or GEOMETRIA__DUE__RE = 2 Or GEOMETRIA__DUE__RE = 4 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
                ElseIf GEOMETRIA__DUE__RE = 3 Or GEOMETRIA__DUE__RE = 9 Or GEOMETRIA__DUE__RE = 31 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
                ElseIf GEOMETRIA__DUE__RE = 11 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40.5) * 40.5
                ElseIf GEOMETRIA__DUE__RE = 12 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
                ElseIf GEOMETRIA__DUE__RE = 16 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 42) * 42
                ElseIf GEOMETRIA__DUE__RE = 17 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 60) * 60
                ElseIf GEOMETRIA__DUE__RE = 18 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
                ElseIf GEOMETRIA__DUE__RE = 19 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 50) * 50
                ElseIf GEOMETRIA__DUE__RE = 20 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 40) * 40
                ElseIf GEOMETRIA__DUE__RE = 21 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 35) * 35
                ElseIf GEOMETRIA__DUE__RE = 23 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
                ElseIf GEOMETRIA__DUE__RE = 24 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 20) * 20
                ElseIf GEOMETRIA__DUE__RE = 25 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19) * 19
                ElseIf GEOMETRIA__DUE__RE = 26 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 18) * 18
                ElseIf GEOMETRIA__DUE__RE = 27 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
                ElseIf GEOMETRIA__DUE__RE = 28 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
                ElseIf GEOMETRIA__DUE__RE = 29 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 25) * 25
                ElseIf GEOMETRIA__DUE__RE = 30 Then
                    DIMENSIONE_LATO_BATTERIA_mm = Int(DIMENSIONE_LATO_BATTERIA_mm / 19.05) * 19.05
                End If
                TextBox227.Text = DIMENSIONE_LATO_BATTERIA_mm
            Catch
                TextBox227.Clear()
            Finally
            End Try
        End If
        ' Choosing this alternative resets the skipped-tube count to 0 and hides Button115, which
        ' displays that count.
        If TextBox212.Modified = True Then
            TextBox221.Clear()
            txtNRows_Cooling.Clear()
            TextBox212.Modified = False
            Button115.Visible = False
            TUBI_SALTATI__DUE__RE = 0
            Button115.Text = TUBI_SALTATI__DUE__RE
        End If
        If TextBox221.Modified = True Then
            TextBox212.Clear()
            txtNRows_Cooling.Clear()
            TextBox221.Modified = False
            Button115.Visible = False
            TUBI_SALTATI__DUE__RE = 0
            Button115.Text = TUBI_SALTATI__DUE__RE
        End If
        ' The text is kept in a local and the box is emptied. It is written back only when it is
        ' numeric and above zero, so 0, a negative number or other text leaves N.Rows blank. A
        ' valid count also clears TextBox221 and shows Button115.
        If txtNRows_Cooling.Modified = True And txtNRows_Cooling.Text <> "" Then
            Dim RE As Boolean
            Dim txtNRows_Cooling_ As Object
            txtNRows_Cooling_ = txtNRows_Cooling.Text
            REInputNumerico(txtNRows_Cooling_, RE, False)
            txtNRows_Cooling.Modified = False
            txtNRows_Cooling.Text = ""
            If RE = True Then
                If txtNRows_Cooling_ > 0 Then
                    TextBox221.Clear()
                    txtNRows_Cooling.Text = txtNRows_Cooling_
                    Button115.Visible = True
                    ' A single row forces ALETTE__DUE__RE to 4 and reloads the panel defaults
                    ' through REGetInputDUE.
                    If txtNRows_Cooling_ = 1 Then
                        ALETTE__DUE__RE = 4
                        REGetInputDUE()
                    End If
                End If
            End If
        End If
    End Function

#End Region

#End Region

End Class

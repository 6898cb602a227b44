' Handles the main form's navigation between the four coil panels, the home and configuration
' panels, and the local settings file. Showing a coil panel hides and resets every panel, sizes
' the chosen one, sets currentTab and calls ChangeTab, which reloads that tab's inputs and may
' save or recover a data file. The menu handlers for calculate, print, refresh and add rows
' dispatch on currentTab to the matching button of the visible panel. Settings are read into the
' __FILE fields and copied into the __PONTE fields, and Writer_Set__FILE writes them back from
' those copies, so reader and writer must keep the same line order. Drawing and dimension views
' are built on demand and torn down by RemoveDrawings and RemoveDimResult.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Becomes True once a prices window has been shown, and while it is True the prices handler
    ''' opens no further window; nothing in this file sets it back to False.
    ''' </summary>
    Public _PRICE_ACTIVATE As Boolean

    ''' <summary>
    ''' Appends the ten value columns of each Language row, in Lg_id order, to ListBox4, so each row
    ''' fills ten consecutive entries; with an empty list the k-th row read, counting from zero,
    ''' starts at index 10*k. Any exception is swallowed and leaves in place the entries added so
    ''' far.
    ''' </summary>
    Function Reader_Language__FILE()
        Dim rdrLanguage As OleDb.OleDbDataReader = Nothing
        Try
            Dim cmdLanguage As New OleDb.OleDbCommand("SELECT * FROM [Language] ORDER BY [Lg_id]", LangDBConnection)
            rdrLanguage = cmdLanguage.ExecuteReader()

            ' An empty table ends the function before anything is added, and the Finally block
            ' still closes the reader.
            If rdrLanguage Is Nothing Or rdrLanguage.Read() = False Then
                Exit Function
            End If
            ' LastLangID starts at -1, so ids 0,1,2 count as contiguous; any id that is not the
            ' previous one plus one goes to the console, e.g. ids 0,1,3 print 3.
            Dim LastLangID As Integer = -1, LangId As Integer = 0
            Do
                ' Integer.Parse throws on a non-numeric id, which jumps to the empty Catch and
                ' stops loading partway through the table.
                LangId = Integer.Parse(rdrLanguage("LG_ID").ToString())
                If LangId <> LastLangID + 1 Then Console.WriteLine(LangId.ToString())
                LastLangID = LangId
                ListBox4.Items.Add(rdrLanguage("LG_VAL_1").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_2").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_3").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_4").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_5").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_6").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_7").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_8").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_9").ToString())
                ListBox4.Items.Add(rdrLanguage("LG_VAL_10").ToString())
            Loop While rdrLanguage.Read()
            ' Setting the reader to Nothing after closing it keeps the Finally block from closing
            ' it a second time.
            rdrLanguage.Close()
            rdrLanguage = Nothing
        Catch ex As Exception

        Finally
            ' This covers the early exit and the exception path, where the reader is still open.
            If rdrLanguage IsNot Nothing Then rdrLanguage.Close()
        End Try
    End Function

    ''' <summary>
    ''' The settings file is read line by line in a fixed order: language, second language, then
    ''' three flow values (kept only when vAircoil is False), a zero placeholder, then fluid.
    ''' </summary>
    Function Reader_Set__FILE()
        ' FreeFile is taken before the Try so the same handle is available to the FileClose after
        ' the block.
        Dim filenum As Integer = FreeFile()
        Try
            FileOpen(filenum, GetLocalConfFile(), OpenMode.Input)
            ' CInt throws if a line is missing or not numeric, as does FileOpen if the file is
            ' absent; the Catch then overwrites every setting with defaults, including values
            ' already read.
            LANGUAGE__FILE = CInt(LineInput(filenum))
            LANGUAGEb__FILE = CInt(LineInput(filenum))
            ' The zeroing happens without parsing, so with vAircoil set the three flow lines only
            ' need to exist and their content is never converted.
            If vAircoil = True Then
                PORTATA2_m3h__FILE = 0
                PORTATA1_lh__FILE = 0
                PORTATA1b_lh__FILE = 0
                LineInput(filenum)
                LineInput(filenum)
                LineInput(filenum)
            Else
                ' These three lines are kept only when vAircoil is False. With vAircoil set, they
                ' are read and discarded.
                PORTATA2_m3h__FILE = CInt(LineInput(filenum))
                PORTATA1_lh__FILE = CInt(LineInput(filenum))
                PORTATA1b_lh__FILE = CInt(LineInput(filenum))
            End If
            ' DEFINIZIONE_ARIA__FILE is fixed at 2 whatever the file holds, and the following read
            ' consumes the 0 placeholder that the writer emits.
            DEFINIZIONE_ARIA__FILE = 2
            LineInput(filenum)
            FLUIDOb__FILE = CInt(LineInput(filenum))
            ' SCONTO__FILE is reset to 0 on every read, even though the writer stores it as a
            ' final line that this reader never consumes.
            SCONTO__FILE = 0

        Catch
            ' Defaults used for a missing or malformed file.
            LANGUAGE__FILE = 1
            LANGUAGEb__FILE = 1
            PORTATA2_m3h__FILE = 1
            PORTATA1_lh__FILE = 0
            PORTATA1b_lh__FILE = 1
            DEFINIZIONE_ARIA__FILE = 2
            FLUIDOb__FILE = 8
            SCONTO__FILE = 0
        Finally
            ' Runs on success and failure alike: a fluid value of 0 becomes 8, and the __PONTE
            ' copies are refreshed from the fields, because those copies are what Writer_Set__FILE
            ' saves.
            If FLUIDOb__FILE = 0 Then FLUIDOb__FILE = 8
            PORTATA2_m3h__FILE__PONTE = PORTATA2_m3h__FILE
            PORTATA1_lh__FILE__PONTE = PORTATA1_lh__FILE
            PORTATA1b_lh__FILE__PONTE = PORTATA1b_lh__FILE
            FLUIDOb__FILE__PONTE = FLUIDOb__FILE
        End Try
        ' Closes the handle on both paths, since neither the Catch nor the Finally closes it.
        FileClose(filenum)
    End Function


    ''' <summary>
    ''' Rewrites the settings file in the order Reader_Set__FILE expects: two language values, three
    ''' flow values, a 0 placeholder, the fluid value, then SCONTO__FILE; any failure is swallowed,
    ''' so a failed save shows nothing to the user.
    ''' </summary>
    Function Writer_Set__FILE()
        Try
            Dim filenum As Integer = FreeFile()

            FileOpen(filenum, GetLocalConfFile(), OpenMode.Output)
            PrintLine(filenum, LANGUAGE__FILE)
            PrintLine(filenum, LANGUAGEb__FILE)

            ' Flow and fluid come from the __PONTE copies, not the __FILE fields, so a change to a
            ' __FILE field is saved only after it is copied across.
            PrintLine(filenum, PORTATA2_m3h__FILE__PONTE)
            PrintLine(filenum, PORTATA1_lh__FILE__PONTE)
            PrintLine(filenum, PORTATA1b_lh__FILE__PONTE)
            ' Keeps line positions aligned with the reader, which skips this line.
            PrintLine(filenum, 0)
            PrintLine(filenum, FLUIDOb__FILE__PONTE)
            PrintLine(filenum, SCONTO__FILE)
            FileClose(filenum)

        Catch ex As Exception

        End Try
    End Function

    ' TXT2 - Language, lng file reader. 
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each of these handlers stores a second-language index and reloads through
        ' Get_Language_FILE; the indices do not follow menu order, since MenuItem26 sets 8,
        ' MenuItem29 sets 9 and MenuItem35 sets 7.
        LANGUAGEb__FILE = 0
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 1
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 2
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 3
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 4
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 5
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 6
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 8
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 9
        Get_Language_FILE()
    End Sub
    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LANGUAGEb__FILE = 7
        Get_Language_FILE()
    End Sub

    ' REFRESH ALL (AGGIORNA O RICALCOLA TUTTO)
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) '1) Calcolo
        ' When currentTab is Main (home or configuration), no branch matches and the menu item
        ' does nothing.
        If currentTab = TAB.Riscaldante Then
            Button29_Click(sender, e)
        ElseIf currentTab = TAB.Raffreddante Then
            Button54_Click(sender, e)
        ElseIf currentTab = TAB.Evaporante Then
            Button78_Click(sender, e)
        ElseIf currentTab = TAB.Condensante Then
            Button94_Click(sender, e)
        End If
    End Sub

    ' PRINT
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same currentTab dispatch, here to each coil panel's print button.
        If currentTab = TAB.Riscaldante Then
            Button34_Click(sender, e)
        ElseIf currentTab = TAB.Raffreddante Then
            Button53_Click(sender, e)
        ElseIf currentTab = TAB.Evaporante Then
            Button77_Click(sender, e)
        ElseIf currentTab = TAB.Condensante Then
            Button93_Click(sender, e)
        End If
    End Sub

    ' ADD ROWS... RESET AIRCOIL
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same dispatch, to each coil panel's add-rows or reset button.
        If currentTab = TAB.Riscaldante Then
            Button7_Click(sender, e)
        ElseIf currentTab = TAB.Raffreddante Then
            Button24_Click(sender, e)
        ElseIf currentTab = TAB.Evaporante Then
            Button64_Click(sender, e)
        ElseIf currentTab = TAB.Condensante Then
            Button80_Click(sender, e)
        End If
    End Sub

    ' Calculations - calcola
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same dispatch, to each coil panel's calculation handler.
        If currentTab = TAB.Riscaldante Then
            btnCalcHeatingCoil_Click(sender, e)
        ElseIf currentTab = TAB.Raffreddante Then
            btnCalcCoolingCoil_Click(sender, e)
        ElseIf currentTab = TAB.Evaporante Then
            btnCalcEvaporatingCoil_Click(sender, e)
        ElseIf currentTab = TAB.Condensante Then
            btnCalcCondensingCoil_Click(sender, e)
        End If
    End Sub

    ' PRICES
    Private Sub Button48_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button48.Click, Button61.Click, Button65.Click, Button81.Click
        ' RT_SV__FILE starts at 0 and stays 0 when no password is stored, and the window still
        ' opens. A non-empty password is compared, ignoring case, on its text from the fifteenth
        ' character onward: a match sets 1, 2 or 100, and any other text shows an error and
        ' returns before the window is built.
        RT_SV__FILE = 0
        Dim Price As frmPrices
        If regCtl.REcalcPricesPassword IsNot Nothing And regCtl.REcalcPricesPassword <> "" Then
            If regCtl.REcalcPricesPassword.Substring(14).ToLower() = "neoritec" Then
                RT_SV__FILE = 1
            ElseIf regCtl.REcalcPricesPassword.Substring(14).ToLower() = "svezia" Then
                RT_SV__FILE = 2
            ElseIf regCtl.REcalcPricesPassword.Substring(14).ToLower().StartsWith("quarta") Or regCtl.REcalcPricesPassword.Substring(14).ToLower().StartsWith("quartb") Then
                RT_SV__FILE = 100
            Else
                ShowMessage("Attention! Error [Price]", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return
            End If
        End If
        ' The current tab's result code box must be non-empty; its text becomes the code in the
        ' prices window.
        If _PRICE_ACTIVATE = False Then
            Price = New frmPrices
            If currentTab = TAB.Riscaldante Then
                If TextBox210.Text = "" Then
                    ShowMessage("No code present. Please do a calculation!")
                    Exit Sub
                Else
                    Price.TextBox17.Text = TextBox210.Text
                End If
            ElseIf currentTab = TAB.Raffreddante Then
                If TextBox230.Text = "" Then
                    ShowMessage("No code present. Please do a calculation!")
                    Exit Sub
                Else
                    Price.TextBox17.Text = TextBox230.Text
                End If
            ElseIf currentTab = TAB.Evaporante Then
                If TextBox231.Text = "" Then
                    ShowMessage("No code present. Please do a calculation!")
                    Exit Sub
                Else
                    Price.TextBox17.Text = TextBox231.Text
                End If
            ElseIf currentTab = TAB.Condensante Then
                If TextBox250.Text = "" Then
                    ShowMessage("No code present. Please do a calculation!")
                    Exit Sub
                Else
                    Price.TextBox17.Text = TextBox250.Text
                End If
            End If
            ' attiva1 gives the prices window a reference back to this form, and the controls are
            ' translated before Show so the window first appears in the current language.
            Price.attiva1 = Me
            TranslateCtl(Price)
            TranslateCtl(Price.Label17)
            TranslateCtl(Price.GroupBox1)
            TranslateCtl(Price.GroupBox2)
            TranslateCtl(Price.GroupBox3)
            TranslateCtl(Price.RadioButton1)
            TranslateCtl(Price.RadioButton2)
            TranslateCtl(Price.Label18)
            TranslateCtl(Price.Button1)
            Price.Show()
            ' Set only after Show; the early Exit Sub paths leave it False so the user can retry
            ' after calculating.
            _PRICE_ACTIVATE = True
        End If
    End Sub

    ' DRAWINGS
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        ' The result code box is passed both as the label text and as the emptiness check, with
        ' the panel's inlet box as T1IN.
        ShowDisegni(TextBox210.Text, TextBox200.Text, TextBox210.Text, Button104.Text, Label197.ForeColor)
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        ShowDisegni(TextBox230.Text, TextBox219.Text, TextBox230.Text, Button107.Text, Label272.ForeColor)
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ShowDisegni(TextBox231.Text, TextBox242.Text, TextBox231.Text, Button110.Text, Label433.ForeColor)
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        ShowDisegni(TextBox250.Text, TextBox261.Text, TextBox250.Text, Button113.Text, Label533.ForeColor)
    End Sub

    ''' <summary>
    ''' Replaces any existing drawing view with a new Drawings control in a new panel;
    ''' RemoveDrawings disposes the previous one first, so only one drawing view is on the form at a
    ''' time.
    ''' </summary>
    Private Sub ShowDisegni(ByVal str As String, ByVal T1IN As String, ByVal result As String, ByVal buttonTxt As String, ByVal labelColor As Color)
        If result = "" Then ' string di controllo per verificare che ci siano i dati
            ShowMessage("Press Calc to get data and then Print")
            Exit Sub
        End If

        RemoveDrawings()
        drawings = New Drawings
        drawings.foreColorLabel = labelColor
        drawings.mainForm = Me
        drawings.lblBattery.Text = str
        drawings.m_T1IN = T1IN
        ' Panel
        panelDrawings = New Panel
        AddControltoMainForm(panelDrawings, drawings)

        ' calc runs last, after the control is on the form and the header checkbox has been
        ' cleared, so the first render uses those settings and the passed inlet value.
        drawings.chkHeaders.Checked = False
        drawings.calc() 'iniziazione dati canvas
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Deletes a fixed log file when the form closes; a missing file or access error is
            ' ignored, so it does not stop the form from closing.
            IO.File.Delete("c:\htr.log")
        Catch ex As Exception

        End Try
    End Sub

    ' HIDE ALL FORMS...
    Private Sub HideAllPanels()
        ' Tears down the drawing view, then hides every panel, shrinks it to 10x10 and moves it to
        ' a parking position; each show routine must therefore set location and size again before
        ' making its panel visible.
        RemoveDrawings()
        panelMain.Visible = False
        panelBatteriaCondensante.Visible = False
        panelBatteriaEvaporante.Visible = False
        panelBatteriaRaffreddante.Visible = False
        panelBatteriaRiscaldante.Visible = False

        panConfiguration.Visible = False
        ' reset size
        panelMain.Size = New Size(10, 10)
        panelBatteriaCondensante.Size = New Size(10, 10)
        panelBatteriaEvaporante.Size = New Size(10, 10)
        panelBatteriaRaffreddante.Size = New Size(10, 10)
        panelBatteriaRiscaldante.Size = New Size(10, 10)
        panConfiguration.Size = New Size(10, 10)
        ' reset location
        panelMain.Location = New Point(145, 12)
        panelBatteriaCondensante.Location = New Point(131, 1)
        panelBatteriaEvaporante.Location = New Point(145, 1)
        panelBatteriaRaffreddante.Location = New Point(131, 12)
        panelBatteriaRiscaldante.Location = New Point(131, 23)
        panConfiguration.Location = New Point(175, 12)
        lblWhat.Text = ""
    End Sub

    ' button click SET SELECTED TYPE
    Private Sub picRiscaldante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRiscaldante.Click, picRiscaldanteMain.Click, lblBatteriaRiscaldante.Click
        ' The small picture, the main-screen picture and the label all lead here, and hiding
        ' everything first leaves only the chosen coil panel visible.
        HideAllPanels()
        BatteriaRiscaldante()
    End Sub

    Private Sub picRaffreddante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRaffreddante.Click, picRaffreddanteMain.Click, lblBatteriaRaffreddante.Click
        HideAllPanels()
        BatteriaRaffreddante()
    End Sub

    Private Sub picEvaporante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEvaporante.Click, picEvaporanteMain.Click, lblBatteriaEvaporante.Click
        HideAllPanels()
        BatteriaEvaporante()
    End Sub

    Private Sub picCondensante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCondensante.Click, picCondensanteMain.Click, lblBatteriaCondensante.Click
        HideAllPanels()
        BatteriaCondensante()
    End Sub

    ' TABS
    '#1
    Private Sub BatteriaRiscaldante()
        panelBatteriaRiscaldante.Location = New Point(3, 50)
        panelBatteriaRiscaldante.Size = New Size(615, 399)
        '------------------ Set current tab before future calculations
        currentTab = TAB.Riscaldante
        panelBatteriaRiscaldante.Visible = True
        ChangeVisibilityOfPics(True)
        ' ChangeTab reads currentTab, so it must come after the assignment above.
        Call ChangeTab()
        lblWhat.Text = lblBatteriaRiscaldante.Text
    End Sub
    '#2
    Private Sub BatteriaRaffreddante()
        panelBatteriaRaffreddante.Location = New Point(3, 50)
        panelBatteriaRaffreddante.Size = New Size(615, 399)
        currentTab = TAB.Raffreddante
        panelBatteriaRaffreddante.Visible = True
        ChangeVisibilityOfPics(True)
        Call ChangeTab()
        lblWhat.Text = lblBatteriaRaffreddante.Text
    End Sub
    '#3
    Private Sub BatteriaEvaporante()
        panelBatteriaEvaporante.Location = New Point(3, 50)
        panelBatteriaEvaporante.Size = New Size(615, 399)
        currentTab = TAB.Evaporante
        panelBatteriaEvaporante.Visible = True
        ChangeVisibilityOfPics(True)
        Call ChangeTab()
        lblWhat.Text = lblBatteriaEvaporante.Text
    End Sub
    '#4
    Private Sub BatteriaCondensante()
        panelBatteriaCondensante.Location = New Point(3, 50)
        panelBatteriaCondensante.Size = New Size(615, 399)
        currentTab = TAB.Condensante
        panelBatteriaCondensante.Visible = True
        ChangeVisibilityOfPics(True)
        Call ChangeTab()
        lblWhat.Text = lblBatteriaCondensante.Text
    End Sub

    ' change visibility of main buttons
    Private Sub ChangeVisibilityOfPics(ByVal visible As Boolean)
        ' The pictures and lblHome take the value of visible, while lblRequestCode and
        ' lblConfiguration take the opposite, so home shows the configuration links and a coil
        ' panel shows the navigation pictures.
        lblRequestCode.Visible = Not visible
        lblConfiguration.Visible = Not visible
        picCondensante.Visible = visible
        picCondensante.Visible = visible
        picEvaporante.Visible = visible
        picRaffreddante.Visible = visible
        picRiscaldante.Visible = visible
        picMonorec.Visible = visible
        lblHome.Visible = visible
    End Sub

    ' lblConfiguration
    Private Sub lblConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConfiguration.Click
        ' Configuration calls HideAllPanels itself as well, and lblWhat is cleared afterward
        ' because the shown panel is not a coil.
        HideAllPanels()
        Configuration()
        lblWhat.Text = ""
    End Sub

    ' lblHome
    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        HideAllPanels()
        Home()
        lblWhat.Text = ""
    End Sub

    ' lblWhat (the coil title, hand cursor): opens the second main window, the one instance its panels call back through
    Private Sub lblWhat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWhat.Click
        frmAllInstance.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the configuration fields from the current settings before the panel is shown;
    ''' currentTab becomes Main, so the per-tab menu dispatchers do nothing while this panel is up.
    ''' </summary>
    Private Sub Configuration()
        HideAllPanels()
        cmbPaese.Text = ConfCountry
        cmbLinguaStampa.Text = ConfPrint
        txtREcalcTimeOut.Text = REcalcTimeoutMS.ToString()
        txtMonorecTimeOut.Text = REcoveryTimeoutMS.ToString()
        panConfiguration.Location = New Point(LOGPIXELSX, 48)
        panConfiguration.Size = New Size(446, 398)
        currentTab = frmMain.TAB.Main
        panConfiguration.Visible = True
        ' get pdf folder
        If PDFFolder Is Nothing Then
            radioPDFUseTemp.Checked = True
            txtPDFFolder.Text = ""
        Else
            radioPDFFolder.Checked = True
            txtPDFFolder.Text = PDFFolder
        End If
        Call ChangeVisibilityOfPics(True)
    End Sub

    ''' <summary>
    ''' Home uses a taller panel at the top-left and hides the coil pictures, and BringToFront keeps
    ''' it above controls added to the form later.
    ''' </summary>
    Private Sub Home()
        HideAllPanels()
        panelMain.Location = New Point(3, 3)
        panelMain.Size = New Size(615, 449)
        currentTab = frmMain.TAB.Main
        panelMain.Visible = True
        ChangeVisibilityOfPics(False)
        panelMain.BringToFront()
    End Sub

    '================== ON SHOW PANEL TAB ============================================
    Private Sub ChangeTab()
        ' Discards any dimension result view, then loads the stored inputs for the new tab; the
        ' Condensante and Evaporante tabs load through REGetInputQUA and REGetInputTRE
        ' respectively. SAVE__FILE 1 writes the data file, and 2 recovers a stored record and, if
        ' the read succeeds, runs the current tab's calculation with Nothing as sender and
        ' arguments.
        RemoveDimResult()
        ' reload data. 
        If currentTab = TAB.Riscaldante Then
            Call REGetInputUNO()
        ElseIf currentTab = TAB.Raffreddante Then
            Call REGetInputDUE()
        ElseIf currentTab = TAB.Condensante Then
            Call REGetInputQUA()
        ElseIf currentTab = TAB.Evaporante Then
            Call REGetInputTRE()
        End If
        If SAVE__FILE = 1 Then
            Call Writer__FILE()
        ElseIf SAVE__FILE = 2 Then 'recupero
            ' Recovery uses the counter value from before this call, which is refreshed from
            ' DataFileFunctions only at the end of the method.
            If DataFileFunctions.ReadDataFileOld(CStr(REcounter__FILE), Me) Then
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
        ' refresh data file counter
        REcounter__FILE = DataFileFunctions.GetDataFileCounter()
    End Sub

    ' web
    Private Sub lblWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeb.Click
        Try
            ' Opens the label's text through the shell, and a launch failure is ignored.
            Process.Start(lblWeb.Text)
        Catch ex As Exception

        End Try
    End Sub

    ' MAIL
    Private Sub lblMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMail.Click
        Try
            ' Builds a mailto target from the label text, and a launch failure is ignored.
            Process.Start("MailTo: " & lblMail.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes each child control from its panel and disposes it before the panel is removed and
    ''' disposed, then clears the fields so a later call skips them. Form1_activated runs at the
    ''' end, unless an earlier step throws into the empty Catch.
    ''' </summary>
    Public Sub RemoveDimResult()
        'Panel must be removed after the control.

        Try
            If panelDimResult IsNot Nothing Then
                If dimResult IsNot Nothing Then
                    panelDimResult.Controls.Remove(dimResult)
                    dimResult.Dispose()
                    dimResult = Nothing
                End If
                Me.Controls.Remove(panelDimResult)
                panelDimResult.Dispose()
                panelDimResult = Nothing
            End If

            If panelDimPrint IsNot Nothing Then
                If dimPrint IsNot Nothing Then
                    panelDimPrint.Controls.Remove(dimPrint)
                    dimPrint.Dispose()
                    dimPrint = Nothing
                End If
                Me.Controls.Remove(dimPrint)
                panelDimPrint.Dispose()
                panelDimPrint = Nothing
            End If
            Form1_activated(Nothing, Nothing)
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Same teardown as RemoveDimResult for the drawing view. Form1_activated is called inside the
    ''' Try and again after it, so it runs twice when teardown succeeds and at least once when it
    ''' throws.
    ''' </summary>
    Public Sub RemoveDrawings()
        Try
            If panelDrawings IsNot Nothing Then
                If drawings IsNot Nothing Then
                    panelDrawings.Controls.Remove(drawings)
                    drawings.Dispose()
                    drawings = Nothing
                End If
                Me.Controls.Remove(panelDrawings)
                panelDrawings.Dispose()
                panelDrawings = Nothing
            End If
            Form1_activated(Nothing, Nothing)
        Catch ex As Exception
        End Try

        Form1_activated(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' These handlers copy each coil panel's circuit count box into its label whenever its text
    ''' changes.
    ''' </summary>
    Private Sub TextBox207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox207.TextChanged
        lblNCircuitiRiscaldante.Text = TextBox207.Text
    End Sub

    Private Sub TextBox222_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox222.TextChanged
        lblNCircuitiRaffreddante.Text = TextBox222.Text
    End Sub

    Private Sub TextBox232_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox232.TextChanged
        lblNCircuitiEvaporante.Text = TextBox232.Text
    End Sub

    Private Sub TextBox251_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox251.TextChanged
        lblNCircuitiCondensante.Text = TextBox251.Text
    End Sub

    Private Sub picMonorec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMonorec.Click, picMainMonorec.Click, lblMonorec.Click
        ' isRecoveryEnabled gates the window, and when it is False only a message is shown; each
        ' enabled click opens another frmMonorec window.
        If isRecoveryEnabled = False Then
            ShowMessage("Attention! Function not enabled" & vbCrLf & "Please, contact activation@coilmaker.example", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            Dim MRec As New frmMonorec()
            MRec.Show()
        End If

    End Sub

    ''' <summary>
    ''' Builds VersionInfo.Password by joining eight single characters taken from fixed positions of
    ''' a constant string.
    ''' </summary>
    Private Sub CalculatePassword()
        Dim tempLetters As String = "2Asdfrkbhkukhk6vjvgivxblboibbiobiobpilr"
        VersionInfo.Password = tempLetters.Substring(0, 1) + tempLetters.Substring(5, 1) + tempLetters.Substring(10, 1) +
           tempLetters.Substring(14, 1) + tempLetters.Substring(16, 1) + tempLetters.Substring(21, 1) + tempLetters.Substring(27, 1) + tempLetters.Substring(38, 1)
    End Sub
End Class

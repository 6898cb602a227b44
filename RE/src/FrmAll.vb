''' <summary>
''' Hosts the main menu and four interchangeable sets of input panels, one set each for heating,
''' cooling, evaporating and condensing coils, and runs a coil calculation from whichever set is
''' showing. Load builds every panel once, stacks all four sets hidden at the same positions and
''' cross-links each set's air and capacity panels; ShowChoise then reveals only the set matching
''' GlobalVars.ActualCoilType, while ShowMainPage hides them all behind the menu. GlobalVars is the
''' shared state: ActualCoilType picks the set for every handler, ActualCalcType follows the
''' Project/Verify combo, and a per-type Last...CalcType remembers that mode between visits.
''' Pressing Start validates the visible set, converts its fields through DllFunctions getters,
''' calls REcalcFunctions.DLL and writes the returned values, rescaled, into the panels' result
''' labels.
''' </summary>
Public Class FrmAll

    ''' <summary>
    ''' Guards FrmAll_Load so its one-time setup runs once per form instance; the handler exits at
    ''' once while this is True.
    ''' </summary>
    Dim loaded As Boolean = False

    ''' <summary>
    ''' Created with the form and added to Controls during load, centred over picMain; ShowChoise
    ''' hides it and ShowMainPage shows it again. Its coil labels supply the caption of
    ''' lblActualCoil, and its picture click handlers are reused by the fast-menu icons.
    ''' </summary>
    Public mainMenuInstance As New MainMenu()
    ''' <summary>
    ''' Four sets of four panels (coil, air, fluid, capacity), one set per coil type. The sets share
    ''' identical screen positions and are told apart only through GlobalVars.ActualCoilType, which
    ''' ShowChoise, cmbMode_SelectedValueChanged, lblTest_Click, btnStart_Click and GetActualCoil
    ''' each test in turn.
    ''' </summary>
    Public heating_coilDataInstance As New CoilData()
    Public heating_airDataInstance As New AirData()
    Public heating_fluidDataInstance As New FluidData()
    Public heating_capacityDataInstance As New CapacityData()
    Public cooling_coilDataInstance As New CoilData()
    Public cooling_airDataInstance As New AirData()
    Public cooling_fluidDataInstance As New FluidData()
    Public cooling_capacityDataInstance As New CapacityData()
    Public condensing_coilDataInstance As New CoilData()
    Public condensing_airDataInstance As New AirData()
    Public condensing_fluidDataInstance As New FluidData()
    Public condensing_capacityDataInstance As New CapacityData()
    Public evaporating_coilDataInstance As New CoilData()
    Public evaporating_airDataInstance As New AirData()
    Public evaporating_fluidDataInstance As New FluidData()
    Public evaporating_capacityDataInstance As New CapacityData()

    ''' <summary>
    ''' Builds the layout once: centres picMain and the menu, fills the mode combo, resets the
    ''' remembered per-type modes to Verify, creates the four panel sets, orders the z-stack and
    ''' finally shows the main page.
    ''' </summary>
    Private Sub FrmAll_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If loaded Then  ' A form get may get called after it's loaded. We don't want to perform our setup again, e.g. adding the various instances to the Controls array.
            Exit Sub
        End If
        ' Set first so a repeated call stops at the check above; without it the three mode
        ' controls below would also be shifted right by picMain.Left a second time.
        loaded = True

        ' Panel anchor points in pixels shared by all four coil types: air panel at (70,100),
        ' fluid panel below it at (70,380), coil panel at (390,100) and capacity panel at
        ' (680,100). Because every set reuses them, only one set may be visible at a time or they
        ' overlap.
        Dim AIR_LEFT As Integer = 70
        Dim AIR_TOP As Integer = 100
        Dim FLUID_LEFT As Integer = AIR_LEFT
        Dim FLUID_TOP As Integer = 380
        Dim COIL_LEFT As Integer = 390
        Dim COIL_TOP As Integer = AIR_TOP
        Dim CAPACITY_LEFT As Integer = 680
        Dim CAPACITY_TOP As Integer = AIR_TOP


        Me.Text = "REcalc - Ver. " & VersionInfo.Version

        'TopLeft object
        picMain.Left = (Me.Width - picMain.Width) / 2

        ' VB's / yields a Double, which is rounded to even when stored in the Integer Left
        ' property; for example, a form 1000 wide and a menu 601 wide give 199.5, stored as 200.
        ' Top is centred within picMain's height, not the form's.
        mainMenuInstance.Left = (Me.Width - mainMenuInstance.Width) / 2
        mainMenuInstance.Top = (picMain.Height - mainMenuInstance.Height) / 2
        ' Hidden here; ShowMainPage at the end of load makes it visible through AuxMainPage.
        mainMenuInstance.Visible = False
        Me.Controls.Add(mainMenuInstance)

        ' Item order is an invariant used elsewhere: index 0 means Project and index 1 means
        ' Verify in cmbMode_SelectedValueChanged and ShowChoise, and btnClear_Click selects 1 to
        ' get Verify.
        cmbMode.Items.Clear()
        cmbMode.Items.Add("Project")
        cmbMode.Items.Add("Verify")
        ' Selecting index 1 changes the selection, which raises SelectedValueChanged; that handler
        ' sets ActualCalcType to VERIFY and calls Prepare on whichever set matches the
        ' ActualCoilType value held at that moment.
        cmbMode.SelectedItem = cmbMode.Items(1)

        ' These run after the selection above, so all four remembered modes start as Verify
        ' whatever that handler stored; ShowChoise reads them to restore the combo for each coil
        ' type.
        GlobalVars.LastHeatingCalcType = GlobalVars.CALC_TYPE.VERIFY
        GlobalVars.LastCoolingCalcType = GlobalVars.CALC_TYPE.VERIFY
        GlobalVars.LastEvaporatingCalcType = GlobalVars.CALC_TYPE.VERIFY
        GlobalVars.LastCondensingCalcType = GlobalVars.CALC_TYPE.VERIFY

        ' The three mode controls keep their designer offsets but move with the centred picMain;
        ' for example, a designer Left of 20 with picMain.Left at 150 becomes 170. The loaded
        ' guard is what keeps this from being applied twice.
        lblMode.Left = lblMode.Left + picMain.Left
        cmbMode.Left = cmbMode.Left + picMain.Left
        picMode.Left = picMode.Left + picMain.Left


        ' Each Initialize call assigns GlobalVars.ActualCoilType for its own type, so after these
        ' four calls the global stays CONDENSING until another coil type is chosen.
        InitializeHeating(AIR_LEFT, AIR_TOP, FLUID_LEFT, FLUID_TOP, COIL_LEFT, COIL_TOP, CAPACITY_LEFT, CAPACITY_TOP)
        InitializeCooling(AIR_LEFT, AIR_TOP, FLUID_LEFT, FLUID_TOP, COIL_LEFT, COIL_TOP, CAPACITY_LEFT, CAPACITY_TOP)
        InitializeEvaporating(AIR_LEFT, AIR_TOP, FLUID_LEFT, FLUID_TOP, COIL_LEFT, COIL_TOP, CAPACITY_LEFT, CAPACITY_TOP)
        InitializeCondensing(AIR_LEFT, AIR_TOP, FLUID_LEFT, FLUID_TOP, COIL_LEFT, COIL_TOP, CAPACITY_LEFT, CAPACITY_TOP)

        ' Pushed behind every control added so far, so the menu and panels added above draw on top
        ' of the background picture.
        picMain.SendToBack()

        ' lblTest shares lblBack's row and is centred horizontally, with the same
        ' Double-to-Integer rounding as the menu.
        lblTest.Top = lblBack.Top
        lblTest.Left = (Me.Width / 2) - (lblTest.Width / 2)

        'Error message
        lblError.Width = Me.Width
        ' The error label spans the full form width on the same row as lblBack and is raised to
        ' the front; ShowError raises it again each time it is shown.
        lblError.Top = lblBack.Top
        lblError.BringToFront()

        ' Starts on the main page: the menu is visible, and every panel set plus the mode,
        ' navigation and action controls are hidden.
        ShowMainPage()

        DpiLabel(Me)


    End Sub
    ''' <summary>
    ''' Places the heating set at the shared anchors and adds it hidden to Controls. It then links
    ''' the set's air and capacity panels, runs Prepare on all four panels and fills the default
    ''' technical data. The cooling, evaporating and condensing versions follow the same order.
    ''' </summary>
    Private Sub InitializeHeating(AIR_LEFT As Integer,
                                  AIR_TOP As Integer,
                                  FLUID_LEFT As Integer,
                                  FLUID_TOP As Integer,
                                  COIL_LEFT As Integer,
                                  COIL_TOP As Integer,
                                  CAPACITY_LEFT As Integer,
                                  CAPACITY_TOP As Integer)
        ' Assigned before the panels are prepared, so ActualCoilType already names heating while
        ' this set's Prepare calls run.
        GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING
        ' Each panel is positioned, hidden and added to Controls before any linking or Prepare, so
        ' it already belongs to the form when it is prepared.
        heating_airDataInstance.Left = AIR_LEFT
        heating_airDataInstance.Top = AIR_TOP
        heating_airDataInstance.Visible = False
        Me.Controls.Add(heating_airDataInstance)

        heating_fluidDataInstance.Left = FLUID_LEFT
        heating_fluidDataInstance.Top = FLUID_TOP
        heating_fluidDataInstance.Visible = False
        Me.Controls.Add(heating_fluidDataInstance)

        heating_coilDataInstance.Left = COIL_LEFT
        heating_coilDataInstance.Top = COIL_TOP
        heating_coilDataInstance.Visible = False
        Me.Controls.Add(heating_coilDataInstance)

        heating_capacityDataInstance.Left = CAPACITY_LEFT
        heating_capacityDataInstance.Top = CAPACITY_TOP
        heating_capacityDataInstance.Visible = False
        Me.Controls.Add(heating_capacityDataInstance)
        ' The capacity panel is raised to the top of the z-order after being added, above the air,
        ' fluid and coil panels added before it.
        heating_capacityDataInstance.BringToFront()

        ' Heating hides the SHF and condensed-water labels of its air panel. btnStart_Click writes
        ' those results only for cooling and evaporating, whose panels keep these labels.
        heating_airDataInstance.lblSHF.Visible = False
        heating_airDataInstance.lblResultSHF.Visible = False
        heating_airDataInstance.lblCondensedWater.Visible = False
        heating_airDataInstance.lblgs1.Visible = False
        heating_airDataInstance.lblResultCondensedWater.Visible = False

        ' Two-way link between this set's air and capacity panels; it is made before Prepare, so
        ' both references are already in place when Prepare runs.
        heating_airDataInstance.capacityDataInstance = heating_capacityDataInstance
        heating_capacityDataInstance.airDataInstance = heating_airDataInstance

        heating_airDataInstance.Prepare()
        heating_fluidDataInstance.Prepare()
        heating_capacityDataInstance.Prepare()
        heating_coilDataInstance.Prepare()

        heating_airDataInstance.BackColor = Color.Transparent
        heating_capacityDataInstance.BackColor = Color.Transparent
        heating_coilDataInstance.BackColor = Color.Transparent
        heating_fluidDataInstance.BackColor = Color.Transparent

        ' Fills the capacity panel with heating defaults: a blank capacity and a maximum pressure
        ' drop of 29.
        DefaultTechDataForHeating(heating_capacityDataInstance)

    End Sub
    ''' <summary>
    ''' Same steps as InitializeHeating for the cooling set, except the air panel keeps its SHF and
    ''' condensed-water labels, because btnStart_Click fills them for cooling.
    ''' </summary>
    Private Sub InitializeCooling(AIR_LEFT As Integer,
                                  AIR_TOP As Integer,
                                  FLUID_LEFT As Integer,
                                  FLUID_TOP As Integer,
                                  COIL_LEFT As Integer,
                                  COIL_TOP As Integer,
                                  CAPACITY_LEFT As Integer,
                                  CAPACITY_TOP As Integer)
        GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING
        cooling_airDataInstance.Left = AIR_LEFT
        cooling_airDataInstance.Top = AIR_TOP
        cooling_airDataInstance.Visible = False
        Me.Controls.Add(cooling_airDataInstance)

        cooling_fluidDataInstance.Left = FLUID_LEFT
        cooling_fluidDataInstance.Top = FLUID_TOP
        cooling_fluidDataInstance.Visible = False
        Me.Controls.Add(cooling_fluidDataInstance)

        cooling_coilDataInstance.Left = COIL_LEFT
        cooling_coilDataInstance.Top = COIL_TOP
        cooling_coilDataInstance.Visible = False
        Me.Controls.Add(cooling_coilDataInstance)

        cooling_capacityDataInstance.Left = CAPACITY_LEFT
        cooling_capacityDataInstance.Top = CAPACITY_TOP
        cooling_capacityDataInstance.Visible = False
        Me.Controls.Add(cooling_capacityDataInstance)
        cooling_capacityDataInstance.BringToFront()

        cooling_airDataInstance.capacityDataInstance = cooling_capacityDataInstance
        cooling_capacityDataInstance.airDataInstance = cooling_airDataInstance

        cooling_airDataInstance.Prepare()
        cooling_fluidDataInstance.Prepare()
        cooling_capacityDataInstance.Prepare()
        cooling_coilDataInstance.Prepare()

        cooling_airDataInstance.BackColor = Color.Transparent
        cooling_capacityDataInstance.BackColor = Color.Transparent
        cooling_coilDataInstance.BackColor = Color.Transparent
        cooling_fluidDataInstance.BackColor = Color.Transparent

        DefaultTechDataForCooling(cooling_capacityDataInstance)

    End Sub

    ''' <summary>
    ''' Same steps as InitializeCooling for the evaporating set; its SHF and condensed-water labels
    ''' also stay visible.
    ''' </summary>
    Private Sub InitializeEvaporating(AIR_LEFT As Integer,
                                      AIR_TOP As Integer,
                                      FLUID_LEFT As Integer,
                                      FLUID_TOP As Integer,
                                      COIL_LEFT As Integer,
                                      COIL_TOP As Integer,
                                      CAPACITY_LEFT As Integer,
                                      CAPACITY_TOP As Integer)
        GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.EVAPORATING
        evaporating_airDataInstance.Left = AIR_LEFT
        evaporating_airDataInstance.Top = AIR_TOP
        evaporating_airDataInstance.Visible = False
        Me.Controls.Add(evaporating_airDataInstance)

        evaporating_fluidDataInstance.Left = FLUID_LEFT
        evaporating_fluidDataInstance.Top = FLUID_TOP
        evaporating_fluidDataInstance.Visible = False
        Me.Controls.Add(evaporating_fluidDataInstance)

        evaporating_coilDataInstance.Left = COIL_LEFT
        evaporating_coilDataInstance.Top = COIL_TOP
        evaporating_coilDataInstance.Visible = False
        Me.Controls.Add(evaporating_coilDataInstance)

        evaporating_capacityDataInstance.Left = CAPACITY_LEFT
        evaporating_capacityDataInstance.Top = CAPACITY_TOP
        evaporating_capacityDataInstance.Visible = False
        Me.Controls.Add(evaporating_capacityDataInstance)
        evaporating_capacityDataInstance.BringToFront()

        evaporating_airDataInstance.capacityDataInstance = evaporating_capacityDataInstance
        evaporating_capacityDataInstance.airDataInstance = evaporating_airDataInstance

        evaporating_airDataInstance.Prepare()
        evaporating_fluidDataInstance.Prepare()
        evaporating_capacityDataInstance.Prepare()
        evaporating_coilDataInstance.Prepare()

        evaporating_airDataInstance.BackColor = Color.Transparent
        evaporating_capacityDataInstance.BackColor = Color.Transparent
        evaporating_coilDataInstance.BackColor = Color.Transparent
        evaporating_fluidDataInstance.BackColor = Color.Transparent

        DefaultTechDataForEvaporating(evaporating_capacityDataInstance)

    End Sub

    ''' <summary>
    ''' Same steps as InitializeHeating for the condensing set, including hiding the SHF and
    ''' condensed-water labels. As the last Initialize call, it leaves ActualCoilType as CONDENSING.
    ''' </summary>
    Private Sub InitializeCondensing(AIR_LEFT As Integer,
                                     AIR_TOP As Integer,
                                     FLUID_LEFT As Integer,
                                     FLUID_TOP As Integer,
                                     COIL_LEFT As Integer,
                                     COIL_TOP As Integer,
                                     CAPACITY_LEFT As Integer,
                                     CAPACITY_TOP As Integer)
        GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.CONDENSING
        condensing_airDataInstance.Left = AIR_LEFT
        condensing_airDataInstance.Top = AIR_TOP
        condensing_airDataInstance.Visible = False
        Me.Controls.Add(condensing_airDataInstance)

        condensing_fluidDataInstance.Left = FLUID_LEFT
        condensing_fluidDataInstance.Top = FLUID_TOP
        condensing_fluidDataInstance.Visible = False
        Me.Controls.Add(condensing_fluidDataInstance)

        condensing_coilDataInstance.Left = COIL_LEFT
        condensing_coilDataInstance.Top = COIL_TOP
        condensing_coilDataInstance.Visible = False
        Me.Controls.Add(condensing_coilDataInstance)

        condensing_capacityDataInstance.Left = CAPACITY_LEFT
        condensing_capacityDataInstance.Top = CAPACITY_TOP
        condensing_capacityDataInstance.Visible = False
        Me.Controls.Add(condensing_capacityDataInstance)
        condensing_capacityDataInstance.BringToFront()

        condensing_airDataInstance.lblSHF.Visible = False
        condensing_airDataInstance.lblResultSHF.Visible = False
        condensing_airDataInstance.lblCondensedWater.Visible = False
        condensing_airDataInstance.lblgs1.Visible = False
        condensing_airDataInstance.lblResultCondensedWater.Visible = False

        condensing_airDataInstance.capacityDataInstance = condensing_capacityDataInstance
        condensing_capacityDataInstance.airDataInstance = condensing_airDataInstance

        condensing_airDataInstance.Prepare()
        condensing_fluidDataInstance.Prepare()
        condensing_capacityDataInstance.Prepare()
        condensing_coilDataInstance.Prepare()

        condensing_airDataInstance.BackColor = Color.Transparent
        condensing_capacityDataInstance.BackColor = Color.Transparent
        condensing_coilDataInstance.BackColor = Color.Transparent
        condensing_fluidDataInstance.BackColor = Color.Transparent

        DefaultTechDataForCondensing(condensing_capacityDataInstance)
    End Sub


    ''' <summary>
    ''' Mirrors btnStart's visibility onto Clear, Load, Print and Save, so callers must set
    ''' btnStart.Visible first, as ShowChoise and AuxMainPage do.
    ''' </summary>
    Public Sub ChangeButtonVisibility()
        btnClear.Visible = btnStart.Visible
        btnLoad.Visible = btnStart.Visible
        btnPrint.Visible = btnStart.Visible
        btnSave.Visible = btnStart.Visible
    End Sub

    ''' <summary>
    ''' Mirrors lblActualCoil's visibility onto the five fast-menu icons; lblActualCoil.Visible must
    ''' be set before the call.
    ''' </summary>
    Public Sub ChangeFastMenu()
        picMonorec.Visible = lblActualCoil.Visible
        picEvaporating.Visible = lblActualCoil.Visible
        picCondensing.Visible = lblActualCoil.Visible
        picCooling.Visible = lblActualCoil.Visible
        picHeating.Visible = lblActualCoil.Visible
    End Sub

    ''' <summary>
    ''' Switches from the main page to the set named by GlobalVars.ActualCoilType, which must be
    ''' assigned before the call. If it matches none of the four types, no set is shown, but
    ''' AuxMainPage(False) still hides the menu and shows the mode controls.
    ''' </summary>
    Public Sub ShowChoise()
        ' Hides all sixteen panels and the coil controls first, so when switching between coil
        ' types only the set shown below stays visible.
        ShowMainPage()

        If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING Then
            ' Prepare runs before the panels are made visible, so they appear already refreshed.
            heating_airDataInstance.Prepare()
            heating_fluidDataInstance.Prepare()
            heating_capacityDataInstance.Prepare()
            heating_coilDataInstance.Prepare()

            heating_airDataInstance.Visible = True
            heating_fluidDataInstance.Visible = True
            heating_capacityDataInstance.Visible = True
            heating_coilDataInstance.Visible = True

            ' Restores this type's last mode into the combo. A changed index raises
            ' SelectedValueChanged, which updates ActualCalcType, runs Prepare again and stores
            ' the same mode back. An unchanged index raises nothing and leaves ActualCalcType as
            ' it was.
            If GlobalVars.LastHeatingCalcType = GlobalVars.CALC_TYPE.PROJECT Then
                cmbMode.SelectedIndex = 0
            Else
                cmbMode.SelectedIndex = 1
            End If

            ' lblActualCoil is shown before ChangeFastMenu, which copies its visibility to the
            ' icons.
            lblActualCoil.Visible = True
            ChangeFastMenu()
            pnlLine.Visible = True

            ' The coil name shown is the main menu's own label text for that type.
            lblActualCoil.Text = mainMenuInstance.lblHeating.Text
            ' btnStart is set before ChangeButtonVisibility, which copies its visibility to the
            ' other four buttons.
            btnStart.Visible = True
            ChangeButtonVisibility()
        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Then
            cooling_airDataInstance.Prepare()
            cooling_fluidDataInstance.Prepare()
            cooling_capacityDataInstance.Prepare()
            cooling_coilDataInstance.Prepare()

            cooling_airDataInstance.Visible = True
            cooling_fluidDataInstance.Visible = True
            cooling_capacityDataInstance.Visible = True
            cooling_coilDataInstance.Visible = True

            If GlobalVars.LastCoolingCalcType = GlobalVars.CALC_TYPE.PROJECT Then
                cmbMode.SelectedIndex = 0
            Else
                cmbMode.SelectedIndex = 1
            End If

            lblActualCoil.Visible = True
            ChangeFastMenu()
            pnlLine.Visible = True

            lblActualCoil.Text = mainMenuInstance.lblCooling.Text
            btnStart.Visible = True
            ChangeButtonVisibility()
        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.EVAPORATING Then
            evaporating_airDataInstance.Prepare()
            evaporating_fluidDataInstance.Prepare()
            evaporating_capacityDataInstance.Prepare()
            evaporating_coilDataInstance.Prepare()

            evaporating_airDataInstance.Visible = True
            evaporating_fluidDataInstance.Visible = True
            evaporating_capacityDataInstance.Visible = True
            evaporating_coilDataInstance.Visible = True

            If GlobalVars.LastEvaporatingCalcType = GlobalVars.CALC_TYPE.PROJECT Then
                cmbMode.SelectedIndex = 0
            Else
                cmbMode.SelectedIndex = 1
            End If

            lblActualCoil.Visible = True
            ChangeFastMenu()
            pnlLine.Visible = True

            lblActualCoil.Text = mainMenuInstance.lblEvaporating.Text
            btnStart.Visible = True
            ChangeButtonVisibility()
        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.CONDENSING Then
            condensing_airDataInstance.Prepare()
            condensing_fluidDataInstance.Prepare()
            condensing_capacityDataInstance.Prepare()
            condensing_coilDataInstance.Prepare()

            condensing_airDataInstance.Visible = True
            condensing_fluidDataInstance.Visible = True
            condensing_capacityDataInstance.Visible = True
            condensing_coilDataInstance.Visible = True

            If GlobalVars.LastCondensingCalcType = GlobalVars.CALC_TYPE.PROJECT Then
                cmbMode.SelectedIndex = 0
            Else
                cmbMode.SelectedIndex = 1
            End If

            lblActualCoil.Visible = True
            ChangeFastMenu()
            pnlLine.Visible = True

            lblActualCoil.Text = mainMenuInstance.lblCondensing.Text
            btnStart.Visible = True
            ChangeButtonVisibility()
        End If


        ' With False, AuxMainPage only hides the menu and shows the mode, home, back and test
        ' controls; the panel set made visible above is left as it is.
        AuxMainPage(False)

    End Sub


    ''' <summary>
    ''' Returns to the main menu; the panels keep their contents and are only hidden.
    ''' </summary>
    Public Sub ShowMainPage()
        AuxMainPage(True)
    End Sub

    ''' <summary>
    ''' Toggles between the two screens. True shows the menu and hides everything else; False hides
    ''' the menu and shows the mode and navigation controls. Only the True branch touches panels and
    ''' buttons, so with False the caller decides which set is visible.
    ''' </summary>
    Private Sub AuxMainPage(ByVal isMainPage As Boolean)
        mainMenuInstance.Visible = isMainPage

        picMode.Visible = Not isMainPage
        lblMode.Visible = Not isMainPage
        cmbMode.Visible = Not isMainPage
        lblHome.Visible = Not isMainPage
        lblBack.Visible = Not isMainPage
        lblTest.Visible = Not isMainPage

        ' Hides all four sets whichever one was showing, then turns off the coil label, icons,
        ' separator and buttons in the order the two mirroring helpers need.
        If isMainPage Then
            heating_coilDataInstance.Visible = False
            heating_airDataInstance.Visible = False
            heating_fluidDataInstance.Visible = False
            heating_capacityDataInstance.Visible = False
            cooling_coilDataInstance.Visible = False
            cooling_airDataInstance.Visible = False
            cooling_fluidDataInstance.Visible = False
            cooling_capacityDataInstance.Visible = False
            evaporating_coilDataInstance.Visible = False
            evaporating_airDataInstance.Visible = False
            evaporating_fluidDataInstance.Visible = False
            evaporating_capacityDataInstance.Visible = False
            condensing_coilDataInstance.Visible = False
            condensing_airDataInstance.Visible = False
            condensing_fluidDataInstance.Visible = False
            condensing_capacityDataInstance.Visible = False
            lblActualCoil.Visible = False
            ChangeFastMenu()
            pnlLine.Visible = False
            btnStart.Visible = False
            ChangeButtonVisibility()
        End If
    End Sub


    ''' <summary>
    ''' Home goes straight back to the main page and leaves ActualCoilType unchanged, so ShowChoise
    ''' would reopen the same set.
    ''' </summary>
    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        ShowMainPage()
    End Sub

    Private Sub lblBack_Click(sender As System.Object, e As System.EventArgs) Handles lblBack.Click
    End Sub

    ''' <summary>
    ''' Shows msg in the full-width error label for three seconds, then hides it. The validators
    ''' call this first and only afterwards move focus, so the focus change happens once the message
    ''' is gone.
    ''' </summary>
    Public Sub ShowError(ByVal msg As String)
        lblError.Text = msg
        lblError.Visible = True
        lblError.BringToFront()
        ' Forces the label to paint now, because the Sleep below blocks the UI thread and no paint
        ' message would be processed until it returns.
        Me.Refresh()
        ' Blocks the calling thread for 3000 ms; the form does not respond to input during that
        ' time.
        System.Threading.Thread.Sleep(3000)
        lblError.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps GlobalVars.ActualCalcType in step with the combo, re-prepares the current set so it
    ''' reflects the new mode, then remembers that mode for the current coil type. btnClear_Click
    ''' also calls it directly with Nothing arguments.
    ''' </summary>
    Private Sub cmbMode_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbMode.SelectedValueChanged
        ' An empty combo yields NONE and no panel is touched.
        If cmbMode.Items.Count = 0 Then
            GlobalVars.ActualCalcType = GlobalVars.CALC_TYPE.NONE
            Exit Sub
        End If

        ' Index 0 is Project; any other index, including -1 for no selection, is treated as
        ' Verify.
        If cmbMode.SelectedIndex = 0 Then
            GlobalVars.ActualCalcType = GlobalVars.CALC_TYPE.PROJECT
        Else
            GlobalVars.ActualCalcType = GlobalVars.CALC_TYPE.VERIFY
        End If

        ' Only the set for the current ActualCoilType is prepared and remembered; the other types
        ' keep their stored mode.
        If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING Then
            heating_airDataInstance.Prepare()
            heating_fluidDataInstance.Prepare()
            heating_capacityDataInstance.Prepare()
            heating_coilDataInstance.Prepare()
            GlobalVars.LastHeatingCalcType = GlobalVars.ActualCalcType

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Then
            cooling_airDataInstance.Prepare()
            cooling_fluidDataInstance.Prepare()
            cooling_capacityDataInstance.Prepare()
            cooling_coilDataInstance.Prepare()
            GlobalVars.LastCoolingCalcType = GlobalVars.ActualCalcType

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.EVAPORATING Then
            evaporating_airDataInstance.Prepare()
            evaporating_fluidDataInstance.Prepare()
            evaporating_capacityDataInstance.Prepare()
            evaporating_coilDataInstance.Prepare()
            GlobalVars.LastEvaporatingCalcType = GlobalVars.ActualCalcType

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.CONDENSING Then
            condensing_airDataInstance.Prepare()
            condensing_fluidDataInstance.Prepare()
            condensing_capacityDataInstance.Prepare()
            condensing_coilDataInstance.Prepare()
            GlobalVars.LastCondensingCalcType = GlobalVars.ActualCalcType

        End If
    End Sub
    ''' <summary>
    ''' Fills the current set with sample inputs and switches it to Project mode. For ActualCoilType
    ''' EVAPORATING, or any value other than the three tested, the click changes nothing.
    ''' </summary>
    Private Sub lblTest_Click(sender As System.Object, e As System.EventArgs) Handles lblTest.Click


        If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING Then
            ' When the index actually changes, selecting Project raises SelectedValueChanged,
            ' which prepares the set for Project mode before the sample values are written and
            ' stores PROJECT as heating's last mode.
            cmbMode.SelectedIndex = 0

            ' Air flow rate is left blank, so the velocity is the air quantity the validators
            ' check; the flow-rate unit still decides how the result is displayed.
            heating_airDataInstance.txtFlowRate.Text = ""
            heating_airDataInstance.cmbFlowRateUnit.SelectedIndex = 1
            ' Numbers assigned to Text are converted with the current culture, so 2.5 may appear
            ' as 2,5. IsDecimal parses with the same culture, so the sample values still pass
            ' validation.
            heating_airDataInstance.txtVelocity.Text = 2.5
            heating_airDataInstance.txtTin.Text = 0
            heating_airDataInstance.txtHumidityIn.Text = 50
            ' An outlet temperature together with the blank capacity from
            ' DefaultTechDataForHeating satisfies the rule in CheckHeating that requires the air
            ' outlet temperature or the nominal capacity.
            heating_airDataInstance.txtTOut.Text = 35

            heating_fluidDataInstance.cmbType.SelectedIndex = 0
            heating_fluidDataInstance.txtTin.Text = 90
            ' With the fluid flow rate blank and outlet 70 given, CheckHeating validates the
            ' outlet temperature instead of the flow rate.
            heating_fluidDataInstance.txtFlowRate.Text = ""
            heating_fluidDataInstance.txtTOut.Text = 70
            heating_fluidDataInstance.cmbFlowRateUnit.SelectedIndex = 0

            ' SelectedItem is matched against the combo's items, so these strings must equal item
            ' entries exactly for the selection to take effect.
            heating_coilDataInstance.cmbGeometry.SelectedItem = "S22-10"
            heating_coilDataInstance.txtLength.Text = 1000
            heating_coilDataInstance.txtHeight.Text = 1000
            heating_coilDataInstance.cmbCircuits.SelectedIndex = 0
            heating_coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.30"
            heating_coilDataInstance.cmbFinsSpacing.SelectedItem = "2.1"
            heating_coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.10"
            heating_coilDataInstance.cmbHeaderConfiguration.SelectedIndex = 1
            heating_coilDataInstance.cmbHeaderMaterial.SelectedIndex = 1
            heating_coilDataInstance.cmbHeaderDiameter.SelectedIndex = 0
            heating_coilDataInstance.chkXOption.Checked = False

            ' Also resets the pressure-drop limit to the heating default of 29 and zeros altitude,
            ' safety and fouling factors, undoing any edits made since load.
            DefaultTechDataForHeating(heating_capacityDataInstance)

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Then
            ' Cooling sample: same pattern as heating, with air going from 32 to 18, fluid from 7
            ' to 12, and fin spacing item 2.5.
            cmbMode.SelectedIndex = 0

            cooling_airDataInstance.txtFlowRate.Text = ""
            cooling_airDataInstance.cmbFlowRateUnit.SelectedIndex = 1
            cooling_airDataInstance.txtVelocity.Text = 2.5
            cooling_airDataInstance.txtTin.Text = 32
            cooling_airDataInstance.txtHumidityIn.Text = 40
            cooling_airDataInstance.txtTOut.Text = 18

            cooling_fluidDataInstance.cmbType.SelectedIndex = 0
            cooling_fluidDataInstance.txtTin.Text = 7
            cooling_fluidDataInstance.txtFlowRate.Text = ""
            cooling_fluidDataInstance.txtTOut.Text = 12
            cooling_fluidDataInstance.cmbFlowRateUnit.SelectedIndex = 0

            cooling_coilDataInstance.cmbGeometry.SelectedItem = "S22-10"
            cooling_coilDataInstance.txtLength.Text = 1000
            cooling_coilDataInstance.txtHeight.Text = 1000
            cooling_coilDataInstance.cmbCircuits.SelectedIndex = 0
            cooling_coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.30"
            cooling_coilDataInstance.cmbFinsSpacing.SelectedItem = "2.5"
            cooling_coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.10"
            cooling_coilDataInstance.cmbHeaderConfiguration.SelectedIndex = 1
            cooling_coilDataInstance.cmbHeaderMaterial.SelectedIndex = 1
            cooling_coilDataInstance.cmbHeaderDiameter.SelectedIndex = 0
            cooling_coilDataInstance.chkXOption.Checked = False

            DefaultTechDataForCooling(cooling_capacityDataInstance)

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.CONDENSING Then
            ' Condensing sample: air in at 32 and out at 40. The fluid panel gets the refrigerant
            ' fields that CheckRefrigerantCoil validates instead of an outlet temperature and flow
            ' rate.
            cmbMode.SelectedIndex = 0

            condensing_airDataInstance.txtFlowRate.Text = ""
            condensing_airDataInstance.cmbFlowRateUnit.SelectedIndex = 1
            condensing_airDataInstance.txtVelocity.Text = 2.5
            condensing_airDataInstance.txtTin.Text = 32
            condensing_airDataInstance.txtHumidityIn.Text = 50
            condensing_airDataInstance.txtTOut.Text = 40

            ' Condensing uses condensing temperature, hot gas superheating and subcooling instead of
            ' fluid inlet and outlet temperatures and flow rate (frmMain's condenser test values).
            condensing_fluidDataInstance.cmbType.SelectedIndex = 5
            condensing_fluidDataInstance.txtTin.Text = 45
            condensing_fluidDataInstance.txtTHotGas.Text = 40
            condensing_fluidDataInstance.txtSubcooling.Text = 2

            condensing_coilDataInstance.cmbGeometry.SelectedItem = "S22-10"
            condensing_coilDataInstance.txtLength.Text = 1000
            condensing_coilDataInstance.txtHeight.Text = 1000
            condensing_coilDataInstance.cmbCircuits.SelectedIndex = 0
            condensing_coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.30"
            condensing_coilDataInstance.cmbFinsSpacing.SelectedItem = "2.5"
            condensing_coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.10"
            condensing_coilDataInstance.cmbHeaderConfiguration.SelectedIndex = 1
            condensing_coilDataInstance.cmbHeaderMaterial.SelectedIndex = 1
            condensing_coilDataInstance.cmbHeaderDiameter.SelectedIndex = 0
            condensing_coilDataInstance.chkXOption.Checked = False

            ' Capacity blank, so the air outlet temperature drives the sample.
            DefaultTechDataForCondensing(condensing_capacityDataInstance)
        End If




    End Sub


    ''' <summary>
    ''' Each DefaultTechData routine blanks the capacity and zeros altitude, safety and fouling
    ''' factors. It also sets a per-type maximum pressure drop: 29 for heating, 39 for cooling, 30
    ''' for evaporating and 60 for condensing. The ByRef parameter is only read through, never
    ''' reassigned.
    ''' </summary>
    Public Sub DefaultTechDataForHeating(ByRef capacityDataInstance As CapacityData)
        capacityDataInstance.txtCapacity.Text = ""
        capacityDataInstance.txtMaxPressureDrop.Text = 29
        capacityDataInstance.txtAMSL.Text = 0
        capacityDataInstance.txtSafetyFactor.Text = 0
        capacityDataInstance.txtFoulingFactor.Text = 0
    End Sub
    ''' <summary>
    ''' Cooling defaults; differs from heating only in the pressure-drop limit of 39.
    ''' </summary>
    Public Sub DefaultTechDataForCooling(ByRef capacityDataInstance As CapacityData)
        capacityDataInstance.txtCapacity.Text = ""
        capacityDataInstance.txtMaxPressureDrop.Text = 39
        capacityDataInstance.txtAMSL.Text = 0
        capacityDataInstance.txtSafetyFactor.Text = 0
        capacityDataInstance.txtFoulingFactor.Text = 0
    End Sub
    ''' <summary>
    ''' Evaporating defaults; the pressure-drop limit is 30.
    ''' </summary>
    Public Sub DefaultTechDataForEvaporating(ByRef capacityDataInstance As CapacityData)
        capacityDataInstance.txtCapacity.Text = ""
        capacityDataInstance.txtMaxPressureDrop.Text = 30
        capacityDataInstance.txtAMSL.Text = 0
        capacityDataInstance.txtSafetyFactor.Text = 0
        capacityDataInstance.txtFoulingFactor.Text = 0
    End Sub
    ''' <summary>
    ''' Condensing defaults; the pressure-drop limit is 60.
    ''' </summary>
    Public Sub DefaultTechDataForCondensing(ByRef capacityDataInstance As CapacityData)
        capacityDataInstance.txtCapacity.Text = ""
        capacityDataInstance.txtMaxPressureDrop.Text = 60
        capacityDataInstance.txtAMSL.Text = 0
        capacityDataInstance.txtSafetyFactor.Text = 0
        capacityDataInstance.txtFoulingFactor.Text = 0
    End Sub
    ''' <summary>
    ''' True when s parses as a Decimal under the current culture with default number styles.
    ''' Surrounding spaces, a sign, group separators and a decimal separator are accepted, but
    ''' exponents are not. An empty string, such as a cleared field, returns False, and the parsed
    ''' value is discarded.
    ''' </summary>
    Private Function IsDecimal(ByVal s As String) As Boolean
        Dim value As Decimal
        Dim canConvert As Boolean = Decimal.TryParse(s, value)
        Return canConvert
    End Function

    ''' <summary>
    ''' Validates the heating set field by field in a fixed order and stops at the first problem,
    ''' which is reported through ShowError before focus moves to the offending field. Returns True
    ''' only when every check and DllFunctions.CheckCoilData pass.
    ''' </summary>
    Private Function CheckHeating() As Boolean
        ' Assigned False up front, so every Exit Function below returns False. In the air block
        ' that follows, a filled flow rate takes precedence and the velocity is then not checked;
        ' the velocity is checked only when the flow rate is blank.
        CheckHeating = False

        'heating air
        If heating_airDataInstance.txtFlowRate.Text = "" And heating_airDataInstance.txtVelocity.Text = "" Then
            ShowError("Choose air flow rate or velocity")
            heating_airDataInstance.txtFlowRate.Focus()
            Exit Function
        ElseIf heating_airDataInstance.txtFlowRate.Text = "" Then
            ' With the flow rate blank and the velocity filled, a velocity of "abc" fails here
            ' while "2.5" passes.
            If Not IsDecimal(heating_airDataInstance.txtVelocity.Text) Then
                ShowError("Invalid air velocity")
                heating_airDataInstance.txtVelocity.Focus()
                Exit Function
            End If
        Else
            If Not IsDecimal(heating_airDataInstance.txtFlowRate.Text) Then
                ShowError("Invalid air flow rate")
                heating_airDataInstance.txtFlowRate.Focus()
                Exit Function
            End If
        End If
        ' Inlet temperature and humidity are required in every mode; the humidity is checked only
        ' once the temperature passes.
        If (heating_airDataInstance.txtTin.Text = "") Or Not (IsDecimal(heating_airDataInstance.txtTin.Text)) Then
            ShowError("Invalid air inlet temperature")
            heating_airDataInstance.txtTin.Focus()
            Exit Function
        ElseIf (heating_airDataInstance.txtHumidityIn.Text = "") Or Not (IsDecimal(heating_airDataInstance.txtHumidityIn.Text)) Then
            ShowError("Invalid air relative humidity in")
            heating_airDataInstance.txtHumidityIn.Focus()
            Exit Function
        ElseIf (heating_airDataInstance.txtTOut.TabStop = True And heating_capacityDataInstance.txtCapacity.TabStop = True) Then
            If (heating_airDataInstance.txtTOut.Text = "" And heating_capacityDataInstance.txtCapacity.Text = "") Then
                ShowError("Choose air outlet temperature or nominal capacity")
                heating_airDataInstance.txtTOut.Focus()
                Exit Function
            End If
        End If

        ' Whichever of outlet temperature and capacity is filled gets validated, with the outlet
        ' temperature taking precedence. TOut "35" with capacity "abc" passes; TOut blank with
        ' capacity "abc" fails if the capacity field is a tab stop.
        If heating_airDataInstance.txtTOut.Text = "" Then
            If (heating_capacityDataInstance.txtCapacity.TabStop = True And Not (IsDecimal(heating_capacityDataInstance.txtCapacity.Text))) Then
                ShowError("Invalid nominal capacity")
                heating_capacityDataInstance.txtCapacity.Focus()
                Exit Function
            End If
        Else
            If heating_airDataInstance.txtTOut.TabStop = True And Not (IsDecimal(heating_airDataInstance.txtTOut.Text)) Then
                ShowError("Invalid air outlet temperature")
                heating_airDataInstance.txtTOut.Focus()
                Exit Function
            End If
        End If

        'heating fluid
        If (heating_fluidDataInstance.txtTin.Text = "") Or Not (IsDecimal(heating_fluidDataInstance.txtTin.Text)) Then
            ShowError("Invalid fluid inlet temperature")
            heating_fluidDataInstance.txtTin.Focus()
            Exit Function
        ElseIf heating_fluidDataInstance.txtTOut.Enabled And heating_fluidDataInstance.txtFlowRate.Enabled Then
            If heating_fluidDataInstance.txtTOut.Text = "" And heating_fluidDataInstance.txtFlowRate.Text = "" Then
                ShowError("Choose fluid outlet temperature or fluid flow rate")
                heating_fluidDataInstance.txtTOut.Focus()
                Exit Function
            Else
                If (heating_fluidDataInstance.txtTOut.Text = "") Then
                    If Not (IsDecimal(heating_fluidDataInstance.txtFlowRate.Text)) Then
                        ShowError("Invalid fluid flow rate")
                        heating_fluidDataInstance.txtFlowRate.Focus()
                        Exit Function
                    End If
                Else
                    If Not (IsDecimal(heating_fluidDataInstance.txtTOut.Text)) Then
                        ShowError("Invalid fluid outlet temperature")
                        heating_fluidDataInstance.txtTOut.Focus()
                        Exit Function
                    End If
                End If
            End If
        End If

        ' Coil checks are delegated to DllFunctions.CheckCoilData; a False result ends validation
        ' with False.
        If Not (DllFunctions.CheckCoilData(heating_coilDataInstance)) Then
            Exit Function
        End If

        CheckHeating = True
    End Function

    ''' <summary>
    ''' Identical rules, order and messages to CheckHeating, applied to the cooling set.
    ''' </summary>
    Private Function CheckCooling() As Boolean

        CheckCooling = False

        'Cooling air
        If cooling_airDataInstance.txtFlowRate.Text = "" And cooling_airDataInstance.txtVelocity.Text = "" Then
            ShowError("Choose air flow rate or velocity")
            cooling_airDataInstance.txtFlowRate.Focus()
            Exit Function
        ElseIf cooling_airDataInstance.txtFlowRate.Text = "" Then
            If Not IsDecimal(cooling_airDataInstance.txtVelocity.Text) Then
                ShowError("Invalid air velocity")
                cooling_airDataInstance.txtVelocity.Focus()
                Exit Function
            End If
        Else
            If Not IsDecimal(cooling_airDataInstance.txtFlowRate.Text) Then
                ShowError("Invalid air flow rate")
                cooling_airDataInstance.txtFlowRate.Focus()
                Exit Function
            End If
        End If
        If (cooling_airDataInstance.txtTin.Text = "") Or Not (IsDecimal(cooling_airDataInstance.txtTin.Text)) Then
            ShowError("Invalid air inlet temperature")
            cooling_airDataInstance.txtTin.Focus()
            Exit Function
        ElseIf (cooling_airDataInstance.txtHumidityIn.Text = "") Or Not (IsDecimal(cooling_airDataInstance.txtHumidityIn.Text)) Then
            ShowError("Invalid air relative humidity in")
            cooling_airDataInstance.txtHumidityIn.Focus()
            Exit Function
        ElseIf (cooling_airDataInstance.txtTOut.TabStop = True And cooling_capacityDataInstance.txtCapacity.TabStop = True) Then
            If (cooling_airDataInstance.txtTOut.Text = "" And cooling_capacityDataInstance.txtCapacity.Text = "") Then
                ShowError("Choose air outlet temperature or nominal capacity")
                cooling_airDataInstance.txtTOut.Focus()
                Exit Function
            End If
        End If
        If cooling_airDataInstance.txtTOut.Text = "" Then
            If (cooling_capacityDataInstance.txtCapacity.TabStop = True And Not (IsDecimal(cooling_capacityDataInstance.txtCapacity.Text))) Then
                ShowError("Invalid nominal capacity")
                cooling_capacityDataInstance.txtCapacity.Focus()
                Exit Function
            End If
        Else
            If cooling_airDataInstance.txtTOut.TabStop = True And Not (IsDecimal(cooling_airDataInstance.txtTOut.Text)) Then
                ShowError("Invalid air outlet temperature")
                cooling_airDataInstance.txtTOut.Focus()
                Exit Function
            End If
        End If

        'cooling fluid
        If (cooling_fluidDataInstance.txtTin.Text = "") Or Not (IsDecimal(cooling_fluidDataInstance.txtTin.Text)) Then
            ShowError("Invalid fluid inlet temperature")
            cooling_fluidDataInstance.txtTin.Focus()
            Exit Function
        ElseIf cooling_fluidDataInstance.txtTOut.Enabled And cooling_fluidDataInstance.txtFlowRate.Enabled Then
            If cooling_fluidDataInstance.txtTOut.Text = "" And cooling_fluidDataInstance.txtFlowRate.Text = "" Then
                ShowError("Choose fluid outlet temperature or fluid flow rate")
                cooling_fluidDataInstance.txtTOut.Focus()
                Exit Function
            Else
                If cooling_fluidDataInstance.txtTOut.Text = "" Then
                    If Not IsDecimal(cooling_fluidDataInstance.txtFlowRate.Text) Then
                        ShowError("Invalid fluid flow rate")
                        cooling_fluidDataInstance.txtFlowRate.Focus()
                        Exit Function
                    End If
                Else
                    If Not IsDecimal(cooling_fluidDataInstance.txtTOut.Text) Then
                        ShowError("Invalid fluid outlet temperature")
                        cooling_fluidDataInstance.txtTOut.Focus()
                        Exit Function
                    End If
                End If
            End If
        End If

        If Not (DllFunctions.CheckCoilData(cooling_coilDataInstance)) Then
            Exit Function
        End If

        CheckCooling = True
    End Function
    ''' <summary>
    ''' The evaporating and condensing sets share CheckRefrigerantCoil, each passing its own four
    ''' panels.
    ''' </summary>
    Private Function CheckEvaporating() As Boolean
        CheckEvaporating = CheckRefrigerantCoil(evaporating_airDataInstance, evaporating_fluidDataInstance, evaporating_capacityDataInstance, evaporating_coilDataInstance)
    End Function
    Private Function CheckCondensing() As Boolean
        CheckCondensing = CheckRefrigerantCoil(condensing_airDataInstance, condensing_fluidDataInstance, condensing_capacityDataInstance, condensing_coilDataInstance)
    End Function

    ''' <summary>
    ''' Same rules and order as CheckHeating, for a refrigerant coil's panels. Their fluid outlet
    ''' temperature and flow rate are results, so the evaporating or condensing temperature,
    ''' superheating and subcooling are checked instead.
    ''' </summary>
    Private Function CheckRefrigerantCoil(air As AirData, fluid As FluidData, capacity As CapacityData, coil As CoilData) As Boolean
        CheckRefrigerantCoil = False

        'air
        If air.txtFlowRate.Text = "" And air.txtVelocity.Text = "" Then
            ShowError("Choose air flow rate or velocity")
            air.txtFlowRate.Focus()
            Exit Function
        ElseIf air.txtFlowRate.Text = "" Then
            If Not IsDecimal(air.txtVelocity.Text) Then
                ShowError("Invalid air velocity")
                air.txtVelocity.Focus()
                Exit Function
            End If
        Else
            If Not IsDecimal(air.txtFlowRate.Text) Then
                ShowError("Invalid air flow rate")
                air.txtFlowRate.Focus()
                Exit Function
            End If
        End If
        If (air.txtTin.Text = "") Or Not (IsDecimal(air.txtTin.Text)) Then
            ShowError("Invalid air inlet temperature")
            air.txtTin.Focus()
            Exit Function
        ElseIf (air.txtHumidityIn.Text = "") Or Not (IsDecimal(air.txtHumidityIn.Text)) Then
            ShowError("Invalid air relative humidity in")
            air.txtHumidityIn.Focus()
            Exit Function
        ElseIf (air.txtTOut.TabStop = True And capacity.txtCapacity.TabStop = True) Then
            If (air.txtTOut.Text = "" And capacity.txtCapacity.Text = "") Then
                ShowError("Choose air outlet temperature or nominal capacity")
                air.txtTOut.Focus()
                Exit Function
            End If
        End If
        If air.txtTOut.Text = "" Then
            If (capacity.txtCapacity.TabStop = True And Not (IsDecimal(capacity.txtCapacity.Text))) Then
                ShowError("Invalid nominal capacity")
                capacity.txtCapacity.Focus()
                Exit Function
            End If
        Else
            If air.txtTOut.TabStop = True And Not (IsDecimal(air.txtTOut.Text)) Then
                ShowError("Invalid air outlet temperature")
                air.txtTOut.Focus()
                Exit Function
            End If
        End If

        'fluid
        If (fluid.txtTin.Text = "") Or Not (IsDecimal(fluid.txtTin.Text)) Then
            ' The message is built from the fluid panel's own label, lowercased, so it names
            ' whatever that label currently says; a label "Some Temperature" would give "Invalid
            ' some temperature".
            ShowError("Invalid " & LCase(fluid.lblTIn.Text))
            fluid.txtTin.Focus()
            Exit Function
        ElseIf (fluid.txtTHotGas.Text = "") Or Not (IsDecimal(fluid.txtTHotGas.Text)) Then
            ShowError("Invalid superheating")
            fluid.txtTHotGas.Focus()
            Exit Function
        ElseIf (fluid.txtSubcooling.Text = "") Or Not (IsDecimal(fluid.txtSubcooling.Text)) Then
            ShowError("Invalid subcooling")
            fluid.txtSubcooling.Focus()
            Exit Function
        End If

        ' As in CheckHeating, the coil panel is validated last.
        If Not (DllFunctions.CheckCoilData(coil)) Then
            Exit Function
        End If

        CheckRefrigerantCoil = True
    End Function
    ''' <summary>
    ''' Runs one calculation for the visible set. It validates the set, reads every input through
    ''' DllFunctions getters and calls REcalcFunctions.DLL. Only when the return value is accepted
    ''' does it write the outputs to the result labels. Any failure leaves the previous result
    ''' labels untouched.
    ''' </summary>
    Private Sub btnStart_Click(sender As System.Object, e As System.EventArgs) Handles btnStart.Click

        ' Stays False when ActualCoilType matches none of the four types, so nothing is
        ' calculated.
        Dim enableCalc As Boolean = False

        If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING Then
            enableCalc = CheckHeating()
        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Then
            enableCalc = CheckCooling()
        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.EVAPORATING Then
            enableCalc = CheckEvaporating()
        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.CONDENSING Then
            enableCalc = CheckCondensing()
        End If

        If enableCalc = True Then
            Dim coilDataInstance As CoilData = Nothing
            Dim fluidDataInstance As FluidData = Nothing
            Dim capacityDataInstance As CapacityData = Nothing
            Dim airDataInstance As AirData = Nothing

            ' Fills the four locals with the current set's panels; reaching this point means
            ' ActualCoilType matched one of the four types above.
            GetActualCoil(coilDataInstance, fluidDataInstance, capacityDataInstance, airDataInstance)

            Dim oEvapCondPressure As Double = 0
            ' The password is read from GlobalVars.regCtl and passed to the DLL call along with
            ' the other inputs.
            Dim iPassword As String = GlobalVars.regCtl.REcalcPassword

            '''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Start calculation DLL
            Dim iMode As Integer
            ' The i-prefixed variables are inputs to the DLL call and the o-prefixed ones are
            ' results read back after it; the o variables start at 0 or Nothing.
            Dim iGeometry As Integer
            Dim iTubesType As Integer
            Dim iFinSpacing As Integer
            Dim iFinType As Integer
            Dim iFinOption As Integer
            Dim iFluid As Integer
            Dim iHeaderValue1 As Integer
            Dim iHeaderValue2 As Integer
            Dim iCircuitsType As Integer
            Dim iMaxAllowFluidPressureDrop As Double
            Dim iAMSL As Double
            Dim iFoulingFactor As Double
            Dim iSafetyFactor As Double

            Dim iTotFlowRate As Double
            Dim iTotVelocity As Double
            Dim iTin As Double
            Dim iHumidityIn As Double
            Dim iTOut As Double

            Dim iTIn_F_Fluid As Double
            Dim iTOut_F_Fluid As Double
            Dim iSuperheating_F_Fluid As Double
            Dim iSubcooling_F_Fluid As Double
            Dim iTEvapCond_F_Fluid As Double
            Dim iFlowRate_F_Fluid As Double
            Dim iTCondensation_F_Fluid As Double

            Dim iCapacity As Double
            Dim iLength As Double
            Dim iHeight As Double
            Dim iNRows As Double
            Dim iNCircuits As Double
            Dim iHeaderConfiguration As Integer

            Dim iTimeoutMS As Double

            Dim iAirProp As Double

            Dim iConvergencySide As Integer

            Dim iDllwarnings As Integer
            Dim oFluidSpecificHeat As Double
            Dim oFluidSpecificWeight As Double
            Dim oFluidViscosity As Double
            Dim oFluidConductivity As Double

            Dim returnValue As Long
            Dim oReynolds As Double

            Dim oDryAirPressureDrop As Double

            'Outputs
            Dim oAirFlowRate As Double
            Dim oAirVelocity As Double
            Dim oAirTin As Double
            Dim oAirHumidityIn As Double
            Dim oAirTOut As Double
            Dim oAirHumidityOut As Double
            Dim oAirPressureDrop As Double
            Dim oSHF As Double
            Dim oCondensedWater As Double
            Dim oFluidTin As Double
            Dim oFluidTOut As Double
            Dim oFluidAux1 As Double
            Dim oFluidAux2 As Double
            Dim oFluidAux3 As Double
            Dim oFluidFlowRate As Double
            Dim oFluidVelocity As Double
            Dim oFluidPressureDrop As Double
            Dim oCapacity As Double
            Dim oMaxCapacity As Double
            Dim oLength As Double
            Dim oHeight As Double
            Dim oNRows As Double
            Dim oNCircuits As Double
            Dim oPrimarySurface As Double
            Dim oSecondarySurface As Double
            Dim oInsideVolume As Double
            Dim oWeight As Double
            Dim oCapacityAirPressureDrop As Double
            Dim oHeader As Double
            Dim oAux1 As Double
            Dim oAux2 As Double
            Dim oAux3 As Double
            Dim oAux4 As Double
            Dim oAux5 As Double
            Dim oCoilCode As String = Nothing
            Dim oMessage As String = Nothing

            'Inputs
            iMode = DllFunctions.GetMode(GlobalVars.ActualCoilType)
            ' Each getter turns a panel's UI state into a value for the call. The mode, fluid,
            ' header values, superheating, subcooling, evaporating or condensing temperature and
            ' maximum pressure drop also depend on ActualCoilType.
            iGeometry = DllFunctions.GetGeometry(coilDataInstance)
            iTubesType = DllFunctions.GetTubesType(coilDataInstance)
            iFinSpacing = DllFunctions.GetFinSpacing(coilDataInstance)
            ' Free fin spacing and the turbo-fin flag are declared only for this call and are
            ' derived from the coil panel like the other geometry inputs.
            Dim iFreeFinSpacing As Double = DllFunctions.GetFreeFinSpacing(coilDataInstance)
            iFinType = DllFunctions.GetFinType(coilDataInstance)
            Dim iTurboFin As Integer = DllFunctions.GetTurboFins(coilDataInstance)
            iFluid = DllFunctions.GetFluid(GlobalVars.ActualCoilType, fluidDataInstance)
            ' Fluid concentration, unused tubes and condensation temperature are passed as fixed
            ' zeros rather than read from the panels.
            Dim iFluidConcentration As Double = 0
            iHeaderValue1 = DllFunctions.GetHeaderValue1(GlobalVars.ActualCoilType, coilDataInstance)
            iHeaderValue2 = DllFunctions.GetHeaderValue2(GlobalVars.ActualCoilType, coilDataInstance)
            iCircuitsType = DllFunctions.GetCircuitsType(coilDataInstance)
            Dim iNotUsedTubes As Double = 0
            iMaxAllowFluidPressureDrop = DllFunctions.GetMaxAllowFluidPressureDrop(GlobalVars.ActualCoilType, capacityDataInstance)
            iAMSL = DllFunctions.GetAMSL(capacityDataInstance)
            iFoulingFactor = DllFunctions.GetFoulingFactor(capacityDataInstance)
            iSafetyFactor = DllFunctions.GetSafetyFactor(capacityDataInstance)

            iTotFlowRate = DllFunctions.GetAirFlowRate(airDataInstance)
            iTotVelocity = DllFunctions.GetAirVelocity(airDataInstance)
            iTin = DllFunctions.GetAirInletTemperature(airDataInstance)
            iHumidityIn = DllFunctions.GetAirInletHumidity(airDataInstance)
            iTOut = DllFunctions.GetAirOutletTemperature(airDataInstance)

            iTIn_F_Fluid = DllFunctions.GetFluidInletTemperature(fluidDataInstance)
            iTOut_F_Fluid = DllFunctions.GetFluidOutletTemperature(fluidDataInstance)
            iSuperheating_F_Fluid = DllFunctions.GetFluidSuperheating(GlobalVars.ActualCoilType, fluidDataInstance)
            iSubcooling_F_Fluid = DllFunctions.GetFluidSubcooling(GlobalVars.ActualCoilType, fluidDataInstance)
            iTEvapCond_F_Fluid = DllFunctions.GetEvaporatingOrCondensingTemperature(GlobalVars.ActualCoilType, fluidDataInstance)

            iFlowRate_F_Fluid = DllFunctions.GetFluidFlowRate(fluidDataInstance)
            iTCondensation_F_Fluid = 0

            iCapacity = DllFunctions.GetCapacity(capacityDataInstance)
            iLength = DllFunctions.GetLength(coilDataInstance)
            iHeight = DllFunctions.GetHeight(coilDataInstance)
            iNRows = DllFunctions.GetNRows(coilDataInstance)
            iNCircuits = DllFunctions.GetNCircuits(coilDataInstance)
            iHeaderConfiguration = DllFunctions.GetHeaderConfiguration(coilDataInstance)

            ' Air properties are taken from the capacity panel.
            iAirProp = DllFunctions.GetAirProperties(capacityDataInstance)

            Dim iOutput As String = ""
            Dim iAux1 As Double = 0
            Dim iAux2 As Double = 0
            Dim iAux3 As Double = 0
            Dim iAux4 As Double = 0
            ' Fixed call settings: convergency side 1 and dehumidification 1 for every coil type,
            ' with Reynolds, warnings and dry-air pressure drop set to 0 before the call.
            iConvergencySide = 1
            oReynolds = 0
            Dim iDehumidification As Double = 1
            iDllwarnings = 0
            ' The timeout in milliseconds comes from REcalcTimeoutMS.
            iTimeoutMS = REcalcTimeoutMS
            oDryAirPressureDrop = 0

            ' Arguments are positional, so their order must match the DLL declaration exactly; two
            ' swapped Doubles would still compile and silently pass wrong values. The final
            ' arguments pass RecalcCheckInput from regCtl and literal zeros.
            returnValue = REcalcFunctions.DLL(iMode, iGeometry, iTubesType, iFinSpacing, iFreeFinSpacing, iFinType, iFinOption, iTurboFin, iFluid, iFluidConcentration, iHeaderValue1, iHeaderValue2, iCircuitsType, iNotUsedTubes, iMaxAllowFluidPressureDrop, iAMSL, iFoulingFactor, iSafetyFactor, iTotFlowRate, iTotVelocity,
                iTin, iHumidityIn, iTOut, iTIn_F_Fluid, iTOut_F_Fluid, iSuperheating_F_Fluid, iSubcooling_F_Fluid, iTEvapCond_F_Fluid, iFlowRate_F_Fluid, iTCondensation_F_Fluid, iCapacity, iLength, iHeight, iNRows, iNCircuits, iHeaderConfiguration, iDehumidification,
                oAirFlowRate, oAirVelocity, oAirTin, oAirHumidityIn, oAirTOut, oAirHumidityOut, oAirPressureDrop, oSHF, oCondensedWater,
                oFluidTin, oFluidTOut, oFluidAux1, oFluidAux2, oFluidAux3, oFluidFlowRate, oFluidVelocity, oFluidPressureDrop,
                oCapacity, oMaxCapacity, oLength, oHeight, oNRows, oNCircuits, oPrimarySurface, oSecondarySurface, oInsideVolume, oWeight, oCapacityAirPressureDrop, oHeader,
                oAux1, oAux2, oAux3, oAux4, oAux5, oCoilCode, oMessage, oEvapCondPressure,
                iPassword, iAirProp, iOutput, iAux1, iAux2, iAux3, iAux4, iConvergencySide, iTimeoutMS, oReynolds, iDllwarnings, oFluidSpecificHeat, oFluidSpecificWeight, oFluidViscosity, oFluidConductivity,
                GlobalVars.regCtl.RecalcCheckInput, 0, oDryAirPressureDrop, 0, 0)

            ' A rejected return value ends the handler before any result label is written.
            If Not REcalcFunctions.CheckReturnValue(CInt(returnValue), False, False) Then
                Exit Sub
            End If

            ' Warnings are passed to CheckWarningsValue, but its result is not used and the
            ' results are still displayed.
            REcalcFunctions.CheckWarningsValue(iDllwarnings, False)
            'End calculation DLL
            '''''''''''''''''''''''''''''''''''''''''''''''''''''
            oFluidFlowRate = oFluidFlowRate * 1000


            'Start printing results

            If (airDataInstance.cmbFlowRateUnit.SelectedIndex = 1) Then
                ' The air flow rate is shown in the unit chosen by the panel's combo. Index 1
                ' multiplies by 3600 and shows no decimals, so 1.5 becomes 5400; any other index
                ' shows the returned value with two decimals.
                airDataInstance.lblResultFlowRate.Text = ToZeroDigits(oAirFlowRate * 3600)
            Else
                airDataInstance.lblResultFlowRate.Text = ToTwoDigits(oAirFlowRate)
            End If

            airDataInstance.lblResultVelocity.Text = ToTwoDigits(oAirVelocity)
            airDataInstance.lblResultTin.Text = ToTwoDigits(oAirTin)
            ' Humidities are multiplied by 100 for display, so 0.45 becomes 45.
            airDataInstance.lblResultHumidityIn.Text = ToTwoDigits(oAirHumidityIn * 100)
            ' Slot 42 is the outlet temperature and slot 43 the outlet humidity.
            airDataInstance.lblResultTOut.Text = ToTwoDigits(oAirTOut)
            airDataInstance.lblResultHumidityOut.Text = ToTwoDigits(oAirHumidityOut * 100)
            airDataInstance.lblResultPressureDrop.Text = ToTwoDigits(oAirPressureDrop)

            ' SHF and condensed water are written only for cooling and evaporating; for heating
            ' and condensing the labels were hidden at initialisation and keep their text.
            ' Condensed water is multiplied by 1000, so 0.002 shows as 2.
            If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Or GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.EVAPORATING Then
                airDataInstance.lblResultSHF.Text = ToTwoDigits(oSHF)
                airDataInstance.lblResultCondensedWater.Text = ToTwoDigits(oCondensedWater * 1000)
            End If

            fluidDataInstance.lblResultTin.Text = ToTwoDigits(oFluidTin)
            fluidDataInstance.lblResultTOut.Text = ToTwoDigits(oFluidTOut)
            ' oFluidFlowRate was already multiplied by 1000 after the DLL call, and index 1
            ' multiplies by 3600 on top. A returned 0.0005 becomes 0.5, then 1800 with no decimals
            ' for index 1, or 0.5 with two-digit formatting otherwise.
            If (fluidDataInstance.cmbFlowRateUnit.SelectedIndex = 1) Then
                fluidDataInstance.lblResultFlowRate.Text = ToZeroDigits(oFluidFlowRate * 3600)
            Else
                fluidDataInstance.lblResultFlowRate.Text = ToTwoDigits(oFluidFlowRate)
            End If
            fluidDataInstance.lblResultVelocity.Text = ToTwoDigits(oFluidVelocity)
            ' The fluid pressure drop is divided by 1000 for display, so 25000 becomes 25.
            fluidDataInstance.lblResultPressureDrop.Text = ToTwoDigits(oFluidPressureDrop / 1000)

            ' Rows and circuits are shown without decimals, and the header value is divided by
            ' 1000 first.
            coilDataInstance.lblResultNumberOfRows.Text = ToZeroDigits(oNRows)
            coilDataInstance.lblResultCircuits.Text = ToZeroDigits(oNCircuits)
            coilDataInstance.lblResultHeader.Text = ToTwoDigits(oHeader / 1000)
            coilDataInstance.lblResultPrimarySurface.Text = ToTwoDigits(oPrimarySurface)
            coilDataInstance.lblResultSecondarySurface.Text = ToTwoDigits(oSecondarySurface)
            coilDataInstance.lblResultInsideVolume.Text = ToTwoDigits(oInsideVolume)
            coilDataInstance.lblResultExtimatedWeight.Text = ToTwoDigits(oWeight)

            ' Capacity, maximum capacity and capacity-side air pressure drop are divided by 1000,
            ' so 12345 becomes 12.345 before two-digit formatting.
            capacityDataInstance.lblResultCapacity.Text = ToTwoDigits(oCapacity / 1000)
            capacityDataInstance.lblResultMaxCapacity.Text = ToTwoDigits(oMaxCapacity / 1000)
            ' The safety factor shown is the input value echoed back, not a DLL output.
            capacityDataInstance.lblResultSafetyFactor.Text = ToTwoDigits(iSafetyFactor)
            capacityDataInstance.lblResultAirPressureDrop.Text = ToTwoDigits(oCapacityAirPressureDrop / 1000)
            ' The coil code string is shown without any formatting.
            capacityDataInstance.lblResultCoilCode.Text = oCoilCode
            'End printing results

        End If


    End Sub

    ''' <summary>
    ''' Returns the current set to Verify mode and empties its four panels through their Clean
    ''' methods.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click

        cmbMode.SelectedIndex = 1
        ' Called explicitly because setting SelectedIndex to the index already selected raises no
        ' event; this way Prepare and the remembered Verify mode always run. When the index did
        ' change, the handler runs twice.
        cmbMode_SelectedValueChanged(Nothing, Nothing)

        'Fill default data
        Dim coilDataInstance As CoilData = Nothing
        Dim fluidDataInstance As FluidData = Nothing
        Dim capacityDataInstance As CapacityData = Nothing
        Dim airDataInstance As AirData = Nothing
        ' ActualCoilType must be one of the four types here; otherwise GetActualCoil leaves all
        ' four locals Nothing and the Clean calls below would throw a NullReferenceException.
        GetActualCoil(coilDataInstance, fluidDataInstance, capacityDataInstance, airDataInstance)

        airDataInstance.Clean()
        fluidDataInstance.Clean()
        coilDataInstance.Clean()
        capacityDataInstance.Clean()
    End Sub

    ''' <summary>
    ''' Returns the current set's panels through the four ByRef arguments, chosen by
    ''' GlobalVars.ActualCoilType. When it matches none of the four types, the arguments keep
    ''' whatever they held, which is Nothing for both callers in this class.
    ''' </summary>
    Private Sub GetActualCoil(ByRef actualCoilData As CoilData,
                              ByRef actualFluidData As FluidData,
                              ByRef actualCapacityData As CapacityData,
                              ByRef actualAirData As AirData)

        If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING Then
            actualCoilData = heating_coilDataInstance
            actualFluidData = heating_fluidDataInstance
            actualAirData = heating_airDataInstance
            actualCapacityData = heating_capacityDataInstance

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Then
            actualCoilData = cooling_coilDataInstance
            actualFluidData = cooling_fluidDataInstance
            actualAirData = cooling_airDataInstance
            actualCapacityData = cooling_capacityDataInstance

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.EVAPORATING Then
            actualCoilData = evaporating_coilDataInstance
            actualFluidData = evaporating_fluidDataInstance
            actualAirData = evaporating_airDataInstance
            actualCapacityData = evaporating_capacityDataInstance

        ElseIf GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.CONDENSING Then
            actualCoilData = condensing_coilDataInstance
            actualFluidData = condensing_fluidDataInstance
            actualAirData = condensing_airDataInstance
            actualCapacityData = condensing_capacityDataInstance

        End If
    End Sub
    ''' <summary>
    ''' The fast-menu icons call the main menu's own click handlers with Nothing sender and
    ''' arguments, so the icon strip and the menu share one selection path, and those handlers must
    ''' not depend on sender or e.
    ''' </summary>
    Private Sub picMonorec_Click(sender As Object, e As System.EventArgs) Handles picMonorec.Click
        mainMenuInstance.picMonorec_Click(Nothing, Nothing)
    End Sub

    Private Sub picEvaporating_Click(sender As Object, e As System.EventArgs) Handles picEvaporating.Click
        mainMenuInstance.picEvaporating_Click(Nothing, Nothing)
    End Sub

    Private Sub picCondensing_Click(sender As Object, e As System.EventArgs) Handles picCondensing.Click
        mainMenuInstance.picCondensing_Click(Nothing, Nothing)
    End Sub
    Private Sub picCooling_Click(sender As Object, e As System.EventArgs) Handles picCooling.Click
        mainMenuInstance.picCooling_Click(Nothing, Nothing)
    End Sub


    Private Sub picHeating_Click(sender As Object, e As System.EventArgs) Handles picHeating.Click
        mainMenuInstance.picHeating_Click(Nothing, Nothing)
    End Sub
End Class

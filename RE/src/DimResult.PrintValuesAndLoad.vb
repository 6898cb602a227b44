' Builds and shows the result sheet for the coil calculation, and turns its on-screen labels into
' rows that the print code can use. GetValues reads the label pairs on the panel that matches
' currentTab and emits an ordered array of PrintFunctions.AuxPrint rows, using AddValueToList and
' AddSpaceToList. On load, ChangeTab sizes and shows that same panel unless PermCanModify is set;
' in that case a full-width editable text box replaces the label view. RemovePrint tears down the
' print panel and its child, and the cancel picture hands control back to mainForm. GetValues and
' ChangeTab both branch on the shared currentTab value, so they always describe the same panel.
Partial Class DimResult
    Inherits System.Windows.Forms.UserControl

#Region "Metodi Generali"

    ''' <summary>
    ''' Builds the print rows from label text. Each row pairs a caption label with its value label,
    ''' and a PrintFunctions.AuxPrintType tells the printer how to lay the row out. The common
    ''' header comes first: a battery row, a spacer, two material rows, and another spacer. Then
    ''' come the titled sections for the active tab. For CONDENSANTE, with every caption non-empty,
    ''' that gives 5 header rows plus 6, 1, 6, 1 and 4 rows, so 23 entries in all.
    ''' </summary>
    Private Function GetValues() As PrintFunctions.AuxPrint()
        Dim arrTmp As List(Of PrintFunctions.AuxPrint) = New List(Of PrintFunctions.AuxPrint)
        ' Single-value rows put their value in Val1 and leave Val0 and Val2–Val4 empty. The
        ' printer seems to read Val1 as the main value column.
        AddValueToList(arrTmp, lblBatteria.Text, "", lblBatteriaVal.Text, "", "", "", PrintFunctions.AuxPrintType.BATTERY)
        AddSpaceToList(arrTmp)
        ' Material rows are the only ones that fill all five value slots, one per tube or fin
        ' value label.
        AddValueToList(arrTmp, lblMaterialeTubi.Text, lblTubiVal0.Text, lblTubiVal1.Text, lblTubiVal2.Text, lblTubiVal3.Text, lblTubiVal4.Text, PrintFunctions.AuxPrintType.MATERIAL)
        AddValueToList(arrTmp, lblMaterialeAlette.Text, lblAletteVal0.Text, lblAletteVal1.Text, lblAletteVal2.Text, lblAletteVal3.Text, lblAletteVal4.Text, PrintFunctions.AuxPrintType.MATERIAL)
        AddSpaceToList(arrTmp)
        ' The sections must match the panel that ChangeTab made visible, because both branch on
        ' currentTab.
        Select Case currentTab
            Case frmMain.TAB.CONDENSANTE
                ' A TITLE row opens each group. The NORMALTAB rows that follow it are printed as
                ' indented entries under that heading.
                AddValueToList(arrTmp, lblCondGasEsterno.Text, "", lblCondGasEsternoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblCondGasEsternoPortata.Text, "", lblCondGasEsternoPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondGasEsternoVelocità.Text, "", lblCondGasEsternoVelocitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondGasEsternoTemperatura.Text, "", lblCondGasEsternoTemperaturaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondGasEsternoUmidità.Text, "", lblCondGasEsternoUmiditàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondGasEsternoCadutaPressione.Text, "", lblCondGasEsternoCadutaPRessioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddSpaceToList(arrTmp)
                AddValueToList(arrTmp, lblCondFluidoInterno.Text, "", lblCondFluidoInternoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblCondFluidoInternoPortata.Text, "", lblCondFluidoInternoPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondFluidoInternoTempCondensazione.Text, "", lblCondfluidoInternoTempCondensazioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondTempSottoRaffreddamento.Text, "", lblCondTempSottoRaffreddamentoVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondFluidoInternoTempGasCaldo.Text, "", lblCondFluidoInternoTempGasCaldoVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondFluidoInternoCadutaPressione.Text, "", lblCondFluidoInternoCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddSpaceToList(arrTmp)
                AddValueToList(arrTmp, lblCondResa.Text, "", lblCondResaVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblCondFattureSicurezza.Text, "", lblCondFattoreSicurezzaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondFattoreFouling.Text, "", lblCondFattoreFoulingVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblCondAltezzaSlm.Text, "", lblCondAltezzaSlmVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
            Case frmMain.TAB.RISCALDANTE
                AddValueToList(arrTmp, lblRisGas.Text, "", lblRisGasVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRisGasPortata.Text, "", lblRisGasPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisGasVelocità.Text, "", lblRisgasVelocitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisGasTemp.Text, "", lblRisGasTempVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisGasUmidità.Text, "", lblRisGasUmiditàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisGasCadutaPressione.Text, "", lblRisGasCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblRisFluidoInterno.Text, "", lblRisFluidoInternoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRisFluidoInternoPortata.Text, "", lblRisFluidoInternoPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFluidoInternoVelocità.Text, "", lblRisFluidoInternoVelocitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFluidoInternoTemp.Text, "", lblRisFluidoInternoTempVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFluidoInternoCadutaPressione.Text, "", lblRisFluidoInternoCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblRisResa.Text, "", lblRisResaVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRisFattoreSicurezza.Text, "", lblRisFattoreSicurezzaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFattoreFouling.Text, "", lblRisFattoreFoulingVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisAltezzaSlm.Text, "", lblRisAltezzaSlmVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                ' Fluid-property block (name, specific heat, specific weight, viscosity,
                ' conductivity). It appears only for RISCALDANTE and RAFFREDDANTE; the condensing
                ' and evaporating sections have no such group.
                AddValueToList(arrTmp, lblRisNomeFluido.Text, "", lblRisNomeFluidoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRisFluidoCaloreSpec.Text, "", lblRisFluidoCaloreSpecVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFluidoPesoSpec.Text, "", lblRisFluidoPesoSpecVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFluidoViscosità.Text, "", lblRisFluidoViscositàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRisFluidoConduttività.Text, "", lblRisFluidoConduttivitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
            Case frmMain.TAB.EVAPORANTE
                AddValueToList(arrTmp, lblEvGas.Text, "", lblEvGasVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblEvGasPortata.Text, "", lblEvGasPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvGasVelocità.Text, "", lblEvGasVelocitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvGasTemp.Text, "", lblEvGasTempVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvGasUmidità.Text, "", lblEvGasUmiditàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvGasCadutaPressione.Text, "", lblEvGasCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                ' The evaporating and cooling sections add rows for water, condensed water and
                ' SHF. The other two tabs have no such rows.
                AddValueToList(arrTmp, lblEvGasAcqua.Text, "", lblEvGasAcquaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvGasAcquaCondensata.Text, "", lblEvGasAcquaCondensataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvGasSHF.Text, "", lblEvGasSHFVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblEvFluidoInterno.Text, "", lblEvFluidoInternoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblEvFluidoInternoPortata.Text, "", lblEvFluidoInternoPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvFluidoIntenroTempCond.Text, "", lblEvFluidoInternotempCondVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvTempSottoraffreddamento.Text, "", lblEvTempSottoraffreddamentoVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvTitoloValpore.Text, "", lblEvTitoloVaporeVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblFluidoTempEvaporazione.Text, "", lblFluidoTempEvaporazioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvTempSurriscaldamento.Text, "", lblEvTempSurriscaldamentoVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvFluidoInternoCadutaPressione.Text, "", lblEvFluidoInternoCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblEvResa.Text, "", lblEvResaVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblEvFattoreSicurezza.Text, "", lblEvFattoreSicurezzaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvFattoreFouling.Text, "", lblEvFattoreFoulingVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblEvAltezzaSlm.Text, "", lblEvAltezzaSlmVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
            Case frmMain.TAB.RAFFREDDANTE
                AddValueToList(arrTmp, lblRafGas.Text, "", lblRafGasVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRafGasPortata.Text, "", lblRafGasPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasVelocità.Text, "", lblRafGasVelocitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasTemp.Text, "", lblRafGasTempVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasUmidità.Text, "", lblRafGasUmiditàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasAcqua.Text, "", lblRafGasAcquaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasAcquaCondensata.Text, "", lblRafGasAcquaCondensataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasSHF.Text, "", lblRafGasSHFVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafGasCadutaPressione.Text, "", lblRafGasCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblRafFluidoInterno.Text, "", lblRafFluidoInternoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRafFluidoInternoPortata.Text, "", lblRafFluidoInternoPortataVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafFluidoInternoVelocità.Text, "", lblRafFluidoInternoVelocitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafFluidoInternoTemp.Text, "", lblRafFluidoInternoTempVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafFluidoInternoCadutaPRessione.Text, "", lblRafFluidoInternoCadutaPressioneVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblRafResa.Text, "", lblRafResaVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRafFattoreSicurezza.Text, "", lblRafFattoreSicurezzaVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafFattoreFouling.Text, "", lblRafFattoreFoulingVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafAltezzaSlm.Text, "", lblRafAltezzaSlmVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)

                AddSpaceToList(arrTmp)

                AddValueToList(arrTmp, lblRafNomeFluido.Text, "", lblRafNomeFluidoVal.Text, "", "", "", PrintFunctions.AuxPrintType.TITLE)
                AddValueToList(arrTmp, lblRafCaloreSpecifico.Text, "", lblRafCaloreSpecificoVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafPesoSpecifico.Text, "", lblRafPesospecificoVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafViscosità.Text, "", lblRafViscositàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
                AddValueToList(arrTmp, lblRafConduttività.Text, "", lblRafConduttivitàVal.Text, "", "", "", PrintFunctions.AuxPrintType.NORMALTAB)
            Case Else
                ' For any other tab value the function leaves before anything is assigned to
                ' GetValues, so callers receive Nothing rather than an empty array and must check
                ' for it.
                Exit Function
        End Select

        ' ToArray copies the rows into a new array, so clearing the list afterwards does not empty
        ' the returned result.
        GetValues = arrTmp.ToArray
        arrTmp.Clear()
        arrTmp = Nothing
    End Function

#End Region

#Region "PRINT LIST"

    ''' <summary>
    ''' Appends a SPACE entry with every text field blank. The printer uses it as a vertical gap
    ''' between groups, and it is added even when the group around it ended up with no rows.
    ''' </summary>
    Public Sub AddSpaceToList(ByRef list As List(Of PrintFunctions.AuxPrint))
        Dim q As New PrintFunctions.AuxPrint()

        q.Title = ""
        q.Type = PrintFunctions.AuxPrintType.SPACE
        q.Val0 = ""
        q.Val1 = ""
        q.Val2 = ""
        q.Val3 = ""
        q.Val4 = ""

        ' The new entry goes at the end, so the order of calls in GetValues is the printed order.
        list.Add(q)

        q = New PrintFunctions.AuxPrint()
    End Sub

    ''' <summary>
    ''' Appends one row built from its arguments. The caller supplies the type that picks the row's
    ''' layout.
    ''' </summary>
    Public Sub AddValueToList(ByRef list As List(Of PrintFunctions.AuxPrint), ByVal title As String, _
                           ByVal val0 As String, ByVal val1 As String, ByVal val2 As String, ByVal val3 As String, ByVal val4 As String, ByVal type As PrintFunctions.AuxPrintType)


        ' An empty caption drops the row without a trace. This lets GetValues list every possible
        ' label, while captions that are blank on screen add nothing to the printout; the caption
        ' alone decides this, even if the value label has text.
        If title = "" Then Exit Sub


        Dim q As New PrintFunctions.AuxPrint
        q.Title = title
        q.Type = type

        ' The value strings are stored as given, empty strings included, so the printer can tell
        ' which columns to draw.
        q.Val0 = val0
        q.Val1 = val1
        q.Val2 = val2
        q.Val3 = val3
        q.Val4 = val4

        list.Add(q)

        q = New PrintFunctions.AuxPrint()
    End Sub

    ''' <summary>
    ''' Releases the print preview. The child control dimPrint is removed and disposed first, then
    ''' its host panelPrint is removed from this control and disposed. Both fields are set to
    ''' Nothing so a later call finds nothing and does nothing.
    ''' </summary>
    Public Sub RemovePrint()
        Try
            If panelPrint Is Nothing = False Then


                ' dimPrint is only dealt with inside the panelPrint check. If panelPrint is
                ' already Nothing, a leftover dimPrint is not touched.
                If dimPrint Is Nothing = False Then
                    panelPrint.Controls.Remove(dimPrint)
                    dimPrint.Dispose()
                    dimPrint = Nothing

                End If

                ' Removing the panel from Me.Controls before Dispose detaches it from the control
                ' tree, and setting the field to Nothing lets a new print panel be created later.
                Me.Controls.Remove(panelPrint)
                panelPrint.Dispose()
                panelPrint = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Load"


    ''' <summary>
    ''' Configures the view once the control first loads. The path depends on PermCanModify; after
    ''' that, tooltips are set and a one-time DPI adjustment is applied.
    ''' </summary>
    Private Sub DimResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without modify permission, the user gets the read-only label panels. The editable text
        ' box is hidden, and ChangeTab shows the panel for the current tab.
        If Not PermCanModify Then
            txtText.Visible = False
            ' ChangeTab runs here only, so with modify permission no result panel is sized or
            ' shown.
            ChangeTab()

            ' When the registered value starts with any of the listed prefixes, a fixed phrase is
            ' removed from the battery caption. Because GetValues reads lblBatteria.Text, the
            ' printout loses the phrase too.
            If GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("brivetec") Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") _
           Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("belritia") Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("zalvivio") _
               Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("4d") Then
                lblBatteria.Text = lblBatteria.Text.Replace("Gardetro Est", "")
            End If

        Else
            ' With modify permission, the text box is stretched to the full width MAXW at a fixed
            ' height and placed in the top-left corner. It is brought in front of the other
            ' controls and made editable, and the static text label is hidden so only the editable
            ' copy shows.
            txtText.Size = New Size(MAXW, 372)
            txtText.Location = New Point(3, 3)
            txtText.BringToFront()
            txtText.ReadOnly = False
            lblText.Visible = False
            txtText.Visible = True
            ' The same prefix check as in the read-only branch, but the phrase is removed from the
            ' editable text box instead of the battery caption.
            If GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("brivetec") Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") _
           Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("belritia") Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("zalvivio") _
               Or GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("4d") Then
                txtText.Text = txtText.Text.Replace("Gardetro Est", "")
            End If

        End If

        ' Tooltip text comes from mainForm.ListBox4, at an index offset by the language number
        ' frmMain.LANGUAGE__FILE. If the index is out of range, the exception is swallowed and
        ' both tooltips are left unset.
        Try
            Dim lang As Integer = frmMain.LANGUAGE__FILE
            ' The print and cancel texts sit at base indices 10 apart, so the language offset must
            ' stay below 10 to keep the two from overlapping.
            ToolTip1.SetToolTip(picPrint, CStr(mainForm.ListBox4.Items(1680 + lang)))
            ToolTip1.SetToolTip(picCancel, CStr(mainForm.ListBox4.Items(1690 + lang)))
        Catch ex As Exception

        End Try

        ' loadedFormDpi makes the DPI scaling run only once. Running Globals.DpiLabel a second
        ' time on the same controls would likely scale the labels again.
        If Not loadedFormDpi Then
            loadedFormDpi = True

            Globals.DpiLabel(Me)

        End If

    End Sub

#End Region

#Region "change tab"



    ''' <summary>
    ''' Sizes the panel that matches currentTab to MAXW by MAXH, places it at x = 4 and y = MAXY,
    ''' and shows it. Any other tab value leaves every panel untouched. The method never hides
    ''' panels, so showing a different tab depends on the other panels already being hidden.
    ''' </summary>
    Public Sub ChangeTab()
        Select Case currentTab
            Case frmMain.TAB.CONDENSANTE
                panCondensante.Size = New Size(MAXW, MAXH)
                panCondensante.Location = New Point(4, MAXY)
                panCondensante.Visible = True
                ' Only the condensing panel is also brought to the front. The other three rely on
                ' their existing z-order to appear above overlapping controls.
                panCondensante.BringToFront()
            Case frmMain.TAB.RISCALDANTE
                panRiscaldante.Size = New Size(MAXW, MAXH)
                panRiscaldante.Location = New Point(4, MAXY)
                panRiscaldante.Visible = True
            Case frmMain.TAB.EVAPORANTE
                panEvaporante.Size = New Size(MAXW, MAXH)
                panEvaporante.Location = New Point(4, MAXY)
                panEvaporante.Visible = True
            Case frmMain.TAB.RAFFREDDANTE
                panRaffreddante.Size = New Size(MAXW, MAXH)
                panRaffreddante.Location = New Point(4, MAXY)
                panRaffreddante.Visible = True

        End Select
    End Sub

#End Region

#Region "Click Events"

    ''' <summary>
    ''' The close button calls mainForm, which is responsible for removing this control; nothing
    ''' here disposes the control itself.
    ''' </summary>
    Private Sub picCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCancel.Click
        mainForm.RemoveDimResult()
    End Sub

#End Region


End Class

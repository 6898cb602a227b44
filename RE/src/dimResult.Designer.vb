Partial Class DimResult
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DimResult))
        Me.picPrint = New System.Windows.Forms.PictureBox()
        Me.picCancel = New System.Windows.Forms.PictureBox()
        Me.txtText = New System.Windows.Forms.RichTextBox()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblBatteria = New System.Windows.Forms.Label()
        Me.panCondensante = New System.Windows.Forms.Panel()
        Me.lblCondTempSottoRaffreddamento = New System.Windows.Forms.Label()
        Me.lblCondTempSottoRaffreddamentoVal = New System.Windows.Forms.Label()
        Me.lblCondAltezzaSlmVal = New System.Windows.Forms.Label()
        Me.lblCondFattoreFoulingVal = New System.Windows.Forms.Label()
        Me.lblCondFattoreSicurezzaVal = New System.Windows.Forms.Label()
        Me.lblCondResaVal = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoTempGasCaldoVal = New System.Windows.Forms.Label()
        Me.lblCondfluidoInternoTempCondensazioneVal = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoPortataVal = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoVal = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoCadutaPRessioneVal = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoUmiditàVal = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoTemperaturaVal = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoVelocitàVal = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoPortataVal = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoVal = New System.Windows.Forms.Label()
        Me.lblCondAltezzaSlm = New System.Windows.Forms.Label()
        Me.lblCondFattoreFouling = New System.Windows.Forms.Label()
        Me.lblCondFattureSicurezza = New System.Windows.Forms.Label()
        Me.lblCondResa = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoCadutaPressione = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoTempGasCaldo = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoTempCondensazione = New System.Windows.Forms.Label()
        Me.lblCondFluidoInternoPortata = New System.Windows.Forms.Label()
        Me.lblCondFluidoInterno = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoCadutaPressione = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoVelocità = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoUmidità = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoTemperatura = New System.Windows.Forms.Label()
        Me.lblCondGasEsternoPortata = New System.Windows.Forms.Label()
        Me.lblCondGasEsterno = New System.Windows.Forms.Label()
        Me.lblMaterialeTubi = New System.Windows.Forms.Label()
        Me.lblMaterialeAlette = New System.Windows.Forms.Label()
        Me.lblBatteriaVal = New System.Windows.Forms.Label()
        Me.lblTubiVal0 = New System.Windows.Forms.Label()
        Me.lblAletteVal0 = New System.Windows.Forms.Label()
        Me.lblTubiVal1 = New System.Windows.Forms.Label()
        Me.lblAletteVal1 = New System.Windows.Forms.Label()
        Me.lblAletteVal2 = New System.Windows.Forms.Label()
        Me.lblTubiVal2 = New System.Windows.Forms.Label()
        Me.lblAletteVal3 = New System.Windows.Forms.Label()
        Me.lblTubiVal3 = New System.Windows.Forms.Label()
        Me.lblAletteVal4 = New System.Windows.Forms.Label()
        Me.lblTubiVal4 = New System.Windows.Forms.Label()
        Me.panRiscaldante = New System.Windows.Forms.Panel()
        Me.lblRisFluidoConduttivitàVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoViscositàVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoConduttività = New System.Windows.Forms.Label()
        Me.lblRisFluidoViscosità = New System.Windows.Forms.Label()
        Me.lblRisFluidoPesoSpecVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoCaloreSpecVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoPesoSpec = New System.Windows.Forms.Label()
        Me.lblRisFluidoCaloreSpec = New System.Windows.Forms.Label()
        Me.lblRisNomeFluidoVal = New System.Windows.Forms.Label()
        Me.lblRisNomeFluido = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoTemp = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoTempVal = New System.Windows.Forms.Label()
        Me.lblRisAltezzaSlmVal = New System.Windows.Forms.Label()
        Me.lblRisFattoreFoulingVal = New System.Windows.Forms.Label()
        Me.lblRisFattoreSicurezzaVal = New System.Windows.Forms.Label()
        Me.lblRisResaVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoVelocitàVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoPortataVal = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoVal = New System.Windows.Forms.Label()
        Me.lblRisGasCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblRisGasUmiditàVal = New System.Windows.Forms.Label()
        Me.lblRisGasTempVal = New System.Windows.Forms.Label()
        Me.lblRisgasVelocitàVal = New System.Windows.Forms.Label()
        Me.lblRisGasPortataVal = New System.Windows.Forms.Label()
        Me.lblRisGasVal = New System.Windows.Forms.Label()
        Me.lblRisAltezzaSlm = New System.Windows.Forms.Label()
        Me.lblRisFattoreFouling = New System.Windows.Forms.Label()
        Me.lblRisFattoreSicurezza = New System.Windows.Forms.Label()
        Me.lblRisResa = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoCadutaPressione = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoVelocità = New System.Windows.Forms.Label()
        Me.lblRisFluidoInternoPortata = New System.Windows.Forms.Label()
        Me.lblRisFluidoInterno = New System.Windows.Forms.Label()
        Me.lblRisGasCadutaPressione = New System.Windows.Forms.Label()
        Me.lblRisGasVelocità = New System.Windows.Forms.Label()
        Me.lblRisGasUmidità = New System.Windows.Forms.Label()
        Me.lblRisGasTemp = New System.Windows.Forms.Label()
        Me.lblRisGasPortata = New System.Windows.Forms.Label()
        Me.lblRisGas = New System.Windows.Forms.Label()
        Me.panRaffreddante = New System.Windows.Forms.Panel()
        Me.lblRafGasCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblRafGasCadutaPressione = New System.Windows.Forms.Label()
        Me.lblRafGasSHFVal = New System.Windows.Forms.Label()
        Me.lblRafGasAcquaCondensataVal = New System.Windows.Forms.Label()
        Me.lblRafGasSHF = New System.Windows.Forms.Label()
        Me.lblRafGasAcquaCondensata = New System.Windows.Forms.Label()
        Me.lblRafConduttivitàVal = New System.Windows.Forms.Label()
        Me.lblRafViscositàVal = New System.Windows.Forms.Label()
        Me.lblRafConduttività = New System.Windows.Forms.Label()
        Me.lblRafViscosità = New System.Windows.Forms.Label()
        Me.lblRafPesospecificoVal = New System.Windows.Forms.Label()
        Me.lblRafCaloreSpecificoVal = New System.Windows.Forms.Label()
        Me.lblRafPesoSpecifico = New System.Windows.Forms.Label()
        Me.lblRafCaloreSpecifico = New System.Windows.Forms.Label()
        Me.lblRafNomeFluidoVal = New System.Windows.Forms.Label()
        Me.lblRafNomeFluido = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoTemp = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoTempVal = New System.Windows.Forms.Label()
        Me.lblRafAltezzaSlmVal = New System.Windows.Forms.Label()
        Me.lblRafFattoreFoulingVal = New System.Windows.Forms.Label()
        Me.lblRafFattoreSicurezzaVal = New System.Windows.Forms.Label()
        Me.lblRafResaVal = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoVelocitàVal = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoPortataVal = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoVal = New System.Windows.Forms.Label()
        Me.lblRafGasAcquaVal = New System.Windows.Forms.Label()
        Me.lblRafGasUmiditàVal = New System.Windows.Forms.Label()
        Me.lblRafGasTempVal = New System.Windows.Forms.Label()
        Me.lblRafGasVelocitàVal = New System.Windows.Forms.Label()
        Me.lblRafGasPortataVal = New System.Windows.Forms.Label()
        Me.lblRafGasVal = New System.Windows.Forms.Label()
        Me.lblRafAltezzaSlm = New System.Windows.Forms.Label()
        Me.lblRafFattoreFouling = New System.Windows.Forms.Label()
        Me.lblRafFattoreSicurezza = New System.Windows.Forms.Label()
        Me.lblRafResa = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoCadutaPRessione = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoVelocità = New System.Windows.Forms.Label()
        Me.lblRafFluidoInternoPortata = New System.Windows.Forms.Label()
        Me.lblRafFluidoInterno = New System.Windows.Forms.Label()
        Me.lblRafGasAcqua = New System.Windows.Forms.Label()
        Me.lblRafGasVelocità = New System.Windows.Forms.Label()
        Me.lblRafGasUmidità = New System.Windows.Forms.Label()
        Me.lblRafGasTemp = New System.Windows.Forms.Label()
        Me.lblRafGasPortata = New System.Windows.Forms.Label()
        Me.lblRafGas = New System.Windows.Forms.Label()
        Me.panEvaporante = New System.Windows.Forms.Panel()
        Me.lblFluidoTempEvaporazione = New System.Windows.Forms.Label()
        Me.lblFluidoTempEvaporazioneVal = New System.Windows.Forms.Label()
        Me.lblEvFluidoInternoCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblEvFluidoInternoCadutaPressione = New System.Windows.Forms.Label()
        Me.lblEvTempSottoraffreddamentoVal = New System.Windows.Forms.Label()
        Me.lblEvTempSottoraffreddamento = New System.Windows.Forms.Label()
        Me.lblEvGasCadutaPressioneVal = New System.Windows.Forms.Label()
        Me.lblEvGasCadutaPressione = New System.Windows.Forms.Label()
        Me.lblEvGasSHFVal = New System.Windows.Forms.Label()
        Me.lblEvGasAcquaCondensataVal = New System.Windows.Forms.Label()
        Me.lblEvGasSHF = New System.Windows.Forms.Label()
        Me.lblEvGasAcquaCondensata = New System.Windows.Forms.Label()
        Me.lblEvTitoloValpore = New System.Windows.Forms.Label()
        Me.lblEvTitoloVaporeVal = New System.Windows.Forms.Label()
        Me.lblEvAltezzaSlmVal = New System.Windows.Forms.Label()
        Me.lblEvFattoreFoulingVal = New System.Windows.Forms.Label()
        Me.lblEvFattoreSicurezzaVal = New System.Windows.Forms.Label()
        Me.lblEvResaVal = New System.Windows.Forms.Label()
        Me.lblEvTempSurriscaldamentoVal = New System.Windows.Forms.Label()
        Me.lblEvFluidoInternotempCondVal = New System.Windows.Forms.Label()
        Me.lblEvFluidoInternoPortataVal = New System.Windows.Forms.Label()
        Me.lblEvFluidoInternoVal = New System.Windows.Forms.Label()
        Me.lblEvGasAcquaVal = New System.Windows.Forms.Label()
        Me.lblEvGasUmiditàVal = New System.Windows.Forms.Label()
        Me.lblEvGasTempVal = New System.Windows.Forms.Label()
        Me.lblEvGasVelocitàVal = New System.Windows.Forms.Label()
        Me.lblEvGasPortataVal = New System.Windows.Forms.Label()
        Me.lblEvGasVal = New System.Windows.Forms.Label()
        Me.lblEvAltezzaSlm = New System.Windows.Forms.Label()
        Me.lblEvFattoreFouling = New System.Windows.Forms.Label()
        Me.lblEvFattoreSicurezza = New System.Windows.Forms.Label()
        Me.lblEvResa = New System.Windows.Forms.Label()
        Me.lblEvTempSurriscaldamento = New System.Windows.Forms.Label()
        Me.lblEvFluidoIntenroTempCond = New System.Windows.Forms.Label()
        Me.lblEvFluidoInternoPortata = New System.Windows.Forms.Label()
        Me.lblEvFluidoInterno = New System.Windows.Forms.Label()
        Me.lblEvGasAcqua = New System.Windows.Forms.Label()
        Me.lblEvGasVelocità = New System.Windows.Forms.Label()
        Me.lblEvGasUmidità = New System.Windows.Forms.Label()
        Me.lblEvGasTemp = New System.Windows.Forms.Label()
        Me.lblEvGasPortata = New System.Windows.Forms.Label()
        Me.lblEvGas = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panCondensante.SuspendLayout()
        Me.panRiscaldante.SuspendLayout()
        Me.panRaffreddante.SuspendLayout()
        Me.panEvaporante.SuspendLayout()
        Me.SuspendLayout()
        '
        'picPrint
        '
        Me.picPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPrint.Image = CType(resources.GetObject("picPrint.Image"), System.Drawing.Image)
        Me.picPrint.Location = New System.Drawing.Point(209, 377)
        Me.picPrint.Name = "picPrint"
        Me.picPrint.Size = New System.Drawing.Size(63, 53)
        Me.picPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picPrint.TabIndex = 245
        Me.picPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picPrint, "Print")
        '
        'picCancel
        '
        Me.picCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCancel.Image = CType(resources.GetObject("picCancel.Image"), System.Drawing.Image)
        Me.picCancel.Location = New System.Drawing.Point(354, 377)
        Me.picCancel.Name = "picCancel"
        Me.picCancel.Size = New System.Drawing.Size(63, 53)
        Me.picCancel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCancel.TabIndex = 247
        Me.picCancel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCancel, "Back")
        '
        'txtText
        '
        Me.txtText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtText.Location = New System.Drawing.Point(462, 390)
        Me.txtText.Name = "txtText"
        Me.txtText.ReadOnly = True
        Me.txtText.Size = New System.Drawing.Size(16, 18)
        Me.txtText.TabIndex = 248
        Me.txtText.Text = ""
        Me.txtText.Visible = False
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblText.Location = New System.Drawing.Point(5, 412)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(0, 16)
        Me.lblText.TabIndex = 249
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBatteria
        '
        Me.lblBatteria.AutoSize = True
        Me.lblBatteria.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatteria.Location = New System.Drawing.Point(5, 2)
        Me.lblBatteria.Name = "lblBatteria"
        Me.lblBatteria.Size = New System.Drawing.Size(210, 13)
        Me.lblBatteria.TabIndex = 250
        Me.lblBatteria.Text = "Batteria condensante: Gardetro Est"
        '
        'panCondensante
        '
        Me.panCondensante.Controls.Add(Me.lblCondTempSottoRaffreddamento)
        Me.panCondensante.Controls.Add(Me.lblCondTempSottoRaffreddamentoVal)
        Me.panCondensante.Controls.Add(Me.lblCondAltezzaSlmVal)
        Me.panCondensante.Controls.Add(Me.lblCondFattoreFoulingVal)
        Me.panCondensante.Controls.Add(Me.lblCondFattoreSicurezzaVal)
        Me.panCondensante.Controls.Add(Me.lblCondResaVal)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoCadutaPressioneVal)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoTempGasCaldoVal)
        Me.panCondensante.Controls.Add(Me.lblCondfluidoInternoTempCondensazioneVal)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoPortataVal)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoVal)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoCadutaPRessioneVal)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoUmiditàVal)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoTemperaturaVal)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoVelocitàVal)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoPortataVal)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoVal)
        Me.panCondensante.Controls.Add(Me.lblCondAltezzaSlm)
        Me.panCondensante.Controls.Add(Me.lblCondFattoreFouling)
        Me.panCondensante.Controls.Add(Me.lblCondFattureSicurezza)
        Me.panCondensante.Controls.Add(Me.lblCondResa)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoCadutaPressione)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoTempGasCaldo)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoTempCondensazione)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInternoPortata)
        Me.panCondensante.Controls.Add(Me.lblCondFluidoInterno)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoCadutaPressione)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoVelocità)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoUmidità)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoTemperatura)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsternoPortata)
        Me.panCondensante.Controls.Add(Me.lblCondGasEsterno)
        Me.panCondensante.Location = New System.Drawing.Point(484, 394)
        Me.panCondensante.Name = "panCondensante"
        Me.panCondensante.Size = New System.Drawing.Size(19, 18)
        Me.panCondensante.TabIndex = 251
        Me.panCondensante.Visible = False
        '
        'lblCondTempSottoRaffreddamento
        '
        Me.lblCondTempSottoRaffreddamento.AutoSize = True
        Me.lblCondTempSottoRaffreddamento.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondTempSottoRaffreddamento.Location = New System.Drawing.Point(16, 156)
        Me.lblCondTempSottoRaffreddamento.Name = "lblCondTempSottoRaffreddamento"
        Me.lblCondTempSottoRaffreddamento.Size = New System.Drawing.Size(166, 13)
        Me.lblCondTempSottoRaffreddamento.TabIndex = 295
        Me.lblCondTempSottoRaffreddamento.Text = "Temp. Sottoraffreddamento"
        '
        'lblCondTempSottoRaffreddamentoVal
        '
        Me.lblCondTempSottoRaffreddamentoVal.AutoSize = True
        Me.lblCondTempSottoRaffreddamentoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondTempSottoRaffreddamentoVal.Location = New System.Drawing.Point(187, 156)
        Me.lblCondTempSottoRaffreddamentoVal.Name = "lblCondTempSottoRaffreddamentoVal"
        Me.lblCondTempSottoRaffreddamentoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondTempSottoRaffreddamentoVal.TabIndex = 294
        Me.lblCondTempSottoRaffreddamentoVal.Text = "L"
        '
        'lblCondAltezzaSlmVal
        '
        Me.lblCondAltezzaSlmVal.AutoSize = True
        Me.lblCondAltezzaSlmVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondAltezzaSlmVal.Location = New System.Drawing.Point(187, 256)
        Me.lblCondAltezzaSlmVal.Name = "lblCondAltezzaSlmVal"
        Me.lblCondAltezzaSlmVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondAltezzaSlmVal.TabIndex = 293
        Me.lblCondAltezzaSlmVal.Text = "L"
        '
        'lblCondFattoreFoulingVal
        '
        Me.lblCondFattoreFoulingVal.AutoSize = True
        Me.lblCondFattoreFoulingVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFattoreFoulingVal.Location = New System.Drawing.Point(187, 240)
        Me.lblCondFattoreFoulingVal.Name = "lblCondFattoreFoulingVal"
        Me.lblCondFattoreFoulingVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondFattoreFoulingVal.TabIndex = 292
        Me.lblCondFattoreFoulingVal.Text = "L"
        '
        'lblCondFattoreSicurezzaVal
        '
        Me.lblCondFattoreSicurezzaVal.AutoSize = True
        Me.lblCondFattoreSicurezzaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFattoreSicurezzaVal.Location = New System.Drawing.Point(187, 224)
        Me.lblCondFattoreSicurezzaVal.Name = "lblCondFattoreSicurezzaVal"
        Me.lblCondFattoreSicurezzaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondFattoreSicurezzaVal.TabIndex = 291
        Me.lblCondFattoreSicurezzaVal.Text = "L"
        '
        'lblCondResaVal
        '
        Me.lblCondResaVal.AutoSize = True
        Me.lblCondResaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondResaVal.Location = New System.Drawing.Point(187, 208)
        Me.lblCondResaVal.Name = "lblCondResaVal"
        Me.lblCondResaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondResaVal.TabIndex = 290
        Me.lblCondResaVal.Text = "L"
        '
        'lblCondFluidoInternoCadutaPressioneVal
        '
        Me.lblCondFluidoInternoCadutaPressioneVal.AutoSize = True
        Me.lblCondFluidoInternoCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoCadutaPressioneVal.Location = New System.Drawing.Point(187, 187)
        Me.lblCondFluidoInternoCadutaPressioneVal.Name = "lblCondFluidoInternoCadutaPressioneVal"
        Me.lblCondFluidoInternoCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondFluidoInternoCadutaPressioneVal.TabIndex = 289
        Me.lblCondFluidoInternoCadutaPressioneVal.Text = "L"
        '
        'lblCondFluidoInternoTempGasCaldoVal
        '
        Me.lblCondFluidoInternoTempGasCaldoVal.AutoSize = True
        Me.lblCondFluidoInternoTempGasCaldoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoTempGasCaldoVal.Location = New System.Drawing.Point(187, 172)
        Me.lblCondFluidoInternoTempGasCaldoVal.Name = "lblCondFluidoInternoTempGasCaldoVal"
        Me.lblCondFluidoInternoTempGasCaldoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondFluidoInternoTempGasCaldoVal.TabIndex = 288
        Me.lblCondFluidoInternoTempGasCaldoVal.Text = "L"
        '
        'lblCondfluidoInternoTempCondensazioneVal
        '
        Me.lblCondfluidoInternoTempCondensazioneVal.AutoSize = True
        Me.lblCondfluidoInternoTempCondensazioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondfluidoInternoTempCondensazioneVal.Location = New System.Drawing.Point(187, 140)
        Me.lblCondfluidoInternoTempCondensazioneVal.Name = "lblCondfluidoInternoTempCondensazioneVal"
        Me.lblCondfluidoInternoTempCondensazioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondfluidoInternoTempCondensazioneVal.TabIndex = 287
        Me.lblCondfluidoInternoTempCondensazioneVal.Text = "L"
        '
        'lblCondFluidoInternoPortataVal
        '
        Me.lblCondFluidoInternoPortataVal.AutoSize = True
        Me.lblCondFluidoInternoPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoPortataVal.Location = New System.Drawing.Point(187, 124)
        Me.lblCondFluidoInternoPortataVal.Name = "lblCondFluidoInternoPortataVal"
        Me.lblCondFluidoInternoPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondFluidoInternoPortataVal.TabIndex = 286
        Me.lblCondFluidoInternoPortataVal.Text = "L"
        '
        'lblCondFluidoInternoVal
        '
        Me.lblCondFluidoInternoVal.AutoSize = True
        Me.lblCondFluidoInternoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoVal.Location = New System.Drawing.Point(187, 108)
        Me.lblCondFluidoInternoVal.Name = "lblCondFluidoInternoVal"
        Me.lblCondFluidoInternoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondFluidoInternoVal.TabIndex = 285
        Me.lblCondFluidoInternoVal.Text = "L"
        '
        'lblCondGasEsternoCadutaPRessioneVal
        '
        Me.lblCondGasEsternoCadutaPRessioneVal.AutoSize = True
        Me.lblCondGasEsternoCadutaPRessioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoCadutaPRessioneVal.Location = New System.Drawing.Point(187, 83)
        Me.lblCondGasEsternoCadutaPRessioneVal.Name = "lblCondGasEsternoCadutaPRessioneVal"
        Me.lblCondGasEsternoCadutaPRessioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondGasEsternoCadutaPRessioneVal.TabIndex = 284
        Me.lblCondGasEsternoCadutaPRessioneVal.Text = "L"
        '
        'lblCondGasEsternoUmiditàVal
        '
        Me.lblCondGasEsternoUmiditàVal.AutoSize = True
        Me.lblCondGasEsternoUmiditàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoUmiditàVal.Location = New System.Drawing.Point(187, 66)
        Me.lblCondGasEsternoUmiditàVal.Name = "lblCondGasEsternoUmiditàVal"
        Me.lblCondGasEsternoUmiditàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondGasEsternoUmiditàVal.TabIndex = 283
        Me.lblCondGasEsternoUmiditàVal.Text = "L"
        '
        'lblCondGasEsternoTemperaturaVal
        '
        Me.lblCondGasEsternoTemperaturaVal.AutoSize = True
        Me.lblCondGasEsternoTemperaturaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoTemperaturaVal.Location = New System.Drawing.Point(187, MAXY)
        Me.lblCondGasEsternoTemperaturaVal.Name = "lblCondGasEsternoTemperaturaVal"
        Me.lblCondGasEsternoTemperaturaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondGasEsternoTemperaturaVal.TabIndex = 282
        Me.lblCondGasEsternoTemperaturaVal.Text = "L"
        '
        'lblCondGasEsternoVelocitàVal
        '
        Me.lblCondGasEsternoVelocitàVal.AutoSize = True
        Me.lblCondGasEsternoVelocitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoVelocitàVal.Location = New System.Drawing.Point(187, 34)
        Me.lblCondGasEsternoVelocitàVal.Name = "lblCondGasEsternoVelocitàVal"
        Me.lblCondGasEsternoVelocitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondGasEsternoVelocitàVal.TabIndex = 281
        Me.lblCondGasEsternoVelocitàVal.Text = "L"
        '
        'lblCondGasEsternoPortataVal
        '
        Me.lblCondGasEsternoPortataVal.AutoSize = True
        Me.lblCondGasEsternoPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoPortataVal.Location = New System.Drawing.Point(187, 19)
        Me.lblCondGasEsternoPortataVal.Name = "lblCondGasEsternoPortataVal"
        Me.lblCondGasEsternoPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondGasEsternoPortataVal.TabIndex = 280
        Me.lblCondGasEsternoPortataVal.Text = "L"
        '
        'lblCondGasEsternoVal
        '
        Me.lblCondGasEsternoVal.AutoSize = True
        Me.lblCondGasEsternoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoVal.Location = New System.Drawing.Point(187, 3)
        Me.lblCondGasEsternoVal.Name = "lblCondGasEsternoVal"
        Me.lblCondGasEsternoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblCondGasEsternoVal.TabIndex = 279
        Me.lblCondGasEsternoVal.Text = "L"
        '
        'lblCondAltezzaSlm
        '
        Me.lblCondAltezzaSlm.AutoSize = True
        Me.lblCondAltezzaSlm.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondAltezzaSlm.Location = New System.Drawing.Point(16, 256)
        Me.lblCondAltezzaSlm.Name = "lblCondAltezzaSlm"
        Me.lblCondAltezzaSlm.Size = New System.Drawing.Size(84, 13)
        Me.lblCondAltezzaSlm.TabIndex = 268
        Me.lblCondAltezzaSlm.Text = "Altezza s.l.m."
        '
        'lblCondFattoreFouling
        '
        Me.lblCondFattoreFouling.AutoSize = True
        Me.lblCondFattoreFouling.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFattoreFouling.Location = New System.Drawing.Point(16, 240)
        Me.lblCondFattoreFouling.Name = "lblCondFattoreFouling"
        Me.lblCondFattoreFouling.Size = New System.Drawing.Size(89, 13)
        Me.lblCondFattoreFouling.TabIndex = 267
        Me.lblCondFattoreFouling.Text = "Fattore fouling"
        '
        'lblCondFattureSicurezza
        '
        Me.lblCondFattureSicurezza.AutoSize = True
        Me.lblCondFattureSicurezza.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFattureSicurezza.Location = New System.Drawing.Point(16, 224)
        Me.lblCondFattureSicurezza.Name = "lblCondFattureSicurezza"
        Me.lblCondFattureSicurezza.Size = New System.Drawing.Size(104, 13)
        Me.lblCondFattureSicurezza.TabIndex = 266
        Me.lblCondFattureSicurezza.Text = "Fatture sicurezza"
        '
        'lblCondResa
        '
        Me.lblCondResa.AutoSize = True
        Me.lblCondResa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondResa.Location = New System.Drawing.Point(1, 208)
        Me.lblCondResa.Name = "lblCondResa"
        Me.lblCondResa.Size = New System.Drawing.Size(42, 13)
        Me.lblCondResa.TabIndex = 264
        Me.lblCondResa.Text = "Resa:"
        '
        'lblCondFluidoInternoCadutaPressione
        '
        Me.lblCondFluidoInternoCadutaPressione.AutoSize = True
        Me.lblCondFluidoInternoCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoCadutaPressione.Location = New System.Drawing.Point(17, 187)
        Me.lblCondFluidoInternoCadutaPressione.Name = "lblCondFluidoInternoCadutaPressione"
        Me.lblCondFluidoInternoCadutaPressione.Size = New System.Drawing.Size(107, 13)
        Me.lblCondFluidoInternoCadutaPressione.TabIndex = 263
        Me.lblCondFluidoInternoCadutaPressione.Text = "Caduta Pressione"
        '
        'lblCondFluidoInternoTempGasCaldo
        '
        Me.lblCondFluidoInternoTempGasCaldo.AutoSize = True
        Me.lblCondFluidoInternoTempGasCaldo.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoTempGasCaldo.Location = New System.Drawing.Point(17, 172)
        Me.lblCondFluidoInternoTempGasCaldo.Name = "lblCondFluidoInternoTempGasCaldo"
        Me.lblCondFluidoInternoTempGasCaldo.Size = New System.Drawing.Size(106, 13)
        Me.lblCondFluidoInternoTempGasCaldo.TabIndex = 262
        Me.lblCondFluidoInternoTempGasCaldo.Text = "Temp. Gas Caldo"
        '
        'lblCondFluidoInternoTempCondensazione
        '
        Me.lblCondFluidoInternoTempCondensazione.AutoSize = True
        Me.lblCondFluidoInternoTempCondensazione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoTempCondensazione.Location = New System.Drawing.Point(16, 140)
        Me.lblCondFluidoInternoTempCondensazione.Name = "lblCondFluidoInternoTempCondensazione"
        Me.lblCondFluidoInternoTempCondensazione.Size = New System.Drawing.Size(134, 13)
        Me.lblCondFluidoInternoTempCondensazione.TabIndex = 261
        Me.lblCondFluidoInternoTempCondensazione.Text = "Temp. Condensazione"
        '
        'lblCondFluidoInternoPortata
        '
        Me.lblCondFluidoInternoPortata.AutoSize = True
        Me.lblCondFluidoInternoPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondFluidoInternoPortata.Location = New System.Drawing.Point(16, 124)
        Me.lblCondFluidoInternoPortata.Name = "lblCondFluidoInternoPortata"
        Me.lblCondFluidoInternoPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblCondFluidoInternoPortata.TabIndex = 260
        Me.lblCondFluidoInternoPortata.Text = "Portata"
        '
        'lblCondFluidoInterno
        '
        Me.lblCondFluidoInterno.AutoSize = True
        Me.lblCondFluidoInterno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondFluidoInterno.Location = New System.Drawing.Point(1, 108)
        Me.lblCondFluidoInterno.Name = "lblCondFluidoInterno"
        Me.lblCondFluidoInterno.Size = New System.Drawing.Size(102, 13)
        Me.lblCondFluidoInterno.TabIndex = 259
        Me.lblCondFluidoInterno.Text = "Fluido interno:"
        '
        'lblCondGasEsternoCadutaPressione
        '
        Me.lblCondGasEsternoCadutaPressione.AutoSize = True
        Me.lblCondGasEsternoCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoCadutaPressione.Location = New System.Drawing.Point(16, 83)
        Me.lblCondGasEsternoCadutaPressione.Name = "lblCondGasEsternoCadutaPressione"
        Me.lblCondGasEsternoCadutaPressione.Size = New System.Drawing.Size(107, 13)
        Me.lblCondGasEsternoCadutaPressione.TabIndex = 258
        Me.lblCondGasEsternoCadutaPressione.Text = "Caduta Pressione"
        '
        'lblCondGasEsternoVelocità
        '
        Me.lblCondGasEsternoVelocità.AutoSize = True
        Me.lblCondGasEsternoVelocità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoVelocità.Location = New System.Drawing.Point(16, 34)
        Me.lblCondGasEsternoVelocità.Name = "lblCondGasEsternoVelocità"
        Me.lblCondGasEsternoVelocità.Size = New System.Drawing.Size(52, 13)
        Me.lblCondGasEsternoVelocità.TabIndex = 257
        Me.lblCondGasEsternoVelocità.Text = "Velocità"
        '
        'lblCondGasEsternoUmidità
        '
        Me.lblCondGasEsternoUmidità.AutoSize = True
        Me.lblCondGasEsternoUmidità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoUmidità.Location = New System.Drawing.Point(16, 66)
        Me.lblCondGasEsternoUmidità.Name = "lblCondGasEsternoUmidità"
        Me.lblCondGasEsternoUmidità.Size = New System.Drawing.Size(151, 13)
        Me.lblCondGasEsternoUmidità.TabIndex = 256
        Me.lblCondGasEsternoUmidità.Text = "Umidità Relativa In e Out"
        '
        'lblCondGasEsternoTemperatura
        '
        Me.lblCondGasEsternoTemperatura.AutoSize = True
        Me.lblCondGasEsternoTemperatura.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoTemperatura.Location = New System.Drawing.Point(16, MAXY)
        Me.lblCondGasEsternoTemperatura.Name = "lblCondGasEsternoTemperatura"
        Me.lblCondGasEsternoTemperatura.Size = New System.Drawing.Size(132, 13)
        Me.lblCondGasEsternoTemperatura.TabIndex = 255
        Me.lblCondGasEsternoTemperatura.Text = "Temperatura In e Out"
        '
        'lblCondGasEsternoPortata
        '
        Me.lblCondGasEsternoPortata.AutoSize = True
        Me.lblCondGasEsternoPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCondGasEsternoPortata.Location = New System.Drawing.Point(16, 19)
        Me.lblCondGasEsternoPortata.Name = "lblCondGasEsternoPortata"
        Me.lblCondGasEsternoPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblCondGasEsternoPortata.TabIndex = 254
        Me.lblCondGasEsternoPortata.Text = "Portata"
        '
        'lblCondGasEsterno
        '
        Me.lblCondGasEsterno.AutoSize = True
        Me.lblCondGasEsterno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondGasEsterno.Location = New System.Drawing.Point(1, 3)
        Me.lblCondGasEsterno.Name = "lblCondGasEsterno"
        Me.lblCondGasEsterno.Size = New System.Drawing.Size(89, 13)
        Me.lblCondGasEsterno.TabIndex = 253
        Me.lblCondGasEsterno.Text = "Gas Esterno:"
        '
        'lblMaterialeTubi
        '
        Me.lblMaterialeTubi.AutoSize = True
        Me.lblMaterialeTubi.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblMaterialeTubi.Location = New System.Drawing.Point(5, 19)
        Me.lblMaterialeTubi.Name = "lblMaterialeTubi"
        Me.lblMaterialeTubi.Size = New System.Drawing.Size(92, 13)
        Me.lblMaterialeTubi.TabIndex = 251
        Me.lblMaterialeTubi.Text = "Materiale Tubi:"
        '
        'lblMaterialeAlette
        '
        Me.lblMaterialeAlette.AutoSize = True
        Me.lblMaterialeAlette.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblMaterialeAlette.Location = New System.Drawing.Point(5, 35)
        Me.lblMaterialeAlette.Name = "lblMaterialeAlette"
        Me.lblMaterialeAlette.Size = New System.Drawing.Size(101, 13)
        Me.lblMaterialeAlette.TabIndex = 252
        Me.lblMaterialeAlette.Text = "Materiale Alette:"
        '
        'lblBatteriaVal
        '
        Me.lblBatteriaVal.AutoSize = True
        Me.lblBatteriaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblBatteriaVal.Location = New System.Drawing.Point(239, 2)
        Me.lblBatteriaVal.Name = "lblBatteriaVal"
        Me.lblBatteriaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblBatteriaVal.TabIndex = 265
        Me.lblBatteriaVal.Text = "L"
        '
        'lblTubiVal0
        '
        Me.lblTubiVal0.AutoSize = True
        Me.lblTubiVal0.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblTubiVal0.Location = New System.Drawing.Point(121, 19)
        Me.lblTubiVal0.Name = "lblTubiVal0"
        Me.lblTubiVal0.Size = New System.Drawing.Size(13, 13)
        Me.lblTubiVal0.TabIndex = 269
        Me.lblTubiVal0.Text = "L"
        '
        'lblAletteVal0
        '
        Me.lblAletteVal0.AutoSize = True
        Me.lblAletteVal0.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblAletteVal0.Location = New System.Drawing.Point(121, 35)
        Me.lblAletteVal0.Name = "lblAletteVal0"
        Me.lblAletteVal0.Size = New System.Drawing.Size(13, 13)
        Me.lblAletteVal0.TabIndex = 270
        Me.lblAletteVal0.Text = "L"
        '
        'lblTubiVal1
        '
        Me.lblTubiVal1.AutoSize = True
        Me.lblTubiVal1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblTubiVal1.Location = New System.Drawing.Point(191, 19)
        Me.lblTubiVal1.Name = "lblTubiVal1"
        Me.lblTubiVal1.Size = New System.Drawing.Size(13, 13)
        Me.lblTubiVal1.TabIndex = 271
        Me.lblTubiVal1.Text = "L"
        '
        'lblAletteVal1
        '
        Me.lblAletteVal1.AutoSize = True
        Me.lblAletteVal1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblAletteVal1.Location = New System.Drawing.Point(191, 35)
        Me.lblAletteVal1.Name = "lblAletteVal1"
        Me.lblAletteVal1.Size = New System.Drawing.Size(13, 13)
        Me.lblAletteVal1.TabIndex = 272
        Me.lblAletteVal1.Text = "L"
        '
        'lblAletteVal2
        '
        Me.lblAletteVal2.AutoSize = True
        Me.lblAletteVal2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblAletteVal2.Location = New System.Drawing.Point(295, 35)
        Me.lblAletteVal2.Name = "lblAletteVal2"
        Me.lblAletteVal2.Size = New System.Drawing.Size(13, 13)
        Me.lblAletteVal2.TabIndex = 274
        Me.lblAletteVal2.Text = "L"
        '
        'lblTubiVal2
        '
        Me.lblTubiVal2.AutoSize = True
        Me.lblTubiVal2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblTubiVal2.Location = New System.Drawing.Point(295, 19)
        Me.lblTubiVal2.Name = "lblTubiVal2"
        Me.lblTubiVal2.Size = New System.Drawing.Size(13, 13)
        Me.lblTubiVal2.TabIndex = 273
        Me.lblTubiVal2.Text = "L"
        '
        'lblAletteVal3
        '
        Me.lblAletteVal3.AutoSize = True
        Me.lblAletteVal3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblAletteVal3.Location = New System.Drawing.Point(401, 35)
        Me.lblAletteVal3.Name = "lblAletteVal3"
        Me.lblAletteVal3.Size = New System.Drawing.Size(13, 13)
        Me.lblAletteVal3.TabIndex = 276
        Me.lblAletteVal3.Text = "L"
        '
        'lblTubiVal3
        '
        Me.lblTubiVal3.AutoSize = True
        Me.lblTubiVal3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblTubiVal3.Location = New System.Drawing.Point(401, 19)
        Me.lblTubiVal3.Name = "lblTubiVal3"
        Me.lblTubiVal3.Size = New System.Drawing.Size(13, 13)
        Me.lblTubiVal3.TabIndex = 275
        Me.lblTubiVal3.Text = "L"
        '
        'lblAletteVal4
        '
        Me.lblAletteVal4.AutoSize = True
        Me.lblAletteVal4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblAletteVal4.Location = New System.Drawing.Point(481, 35)
        Me.lblAletteVal4.Name = "lblAletteVal4"
        Me.lblAletteVal4.Size = New System.Drawing.Size(13, 13)
        Me.lblAletteVal4.TabIndex = 278
        Me.lblAletteVal4.Text = "L"
        '
        'lblTubiVal4
        '
        Me.lblTubiVal4.AutoSize = True
        Me.lblTubiVal4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblTubiVal4.Location = New System.Drawing.Point(481, 19)
        Me.lblTubiVal4.Name = "lblTubiVal4"
        Me.lblTubiVal4.Size = New System.Drawing.Size(13, 13)
        Me.lblTubiVal4.TabIndex = 277
        Me.lblTubiVal4.Text = "L"
        '
        'panRiscaldante
        '
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoConduttivitàVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoViscositàVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoConduttività)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoViscosità)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoPesoSpecVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoCaloreSpecVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoPesoSpec)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoCaloreSpec)
        Me.panRiscaldante.Controls.Add(Me.lblRisNomeFluidoVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisNomeFluido)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoTemp)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoTempVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisAltezzaSlmVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFattoreFoulingVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFattoreSicurezzaVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisResaVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoCadutaPressioneVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoVelocitàVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoPortataVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasCadutaPressioneVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasUmiditàVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasTempVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisgasVelocitàVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasPortataVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasVal)
        Me.panRiscaldante.Controls.Add(Me.lblRisAltezzaSlm)
        Me.panRiscaldante.Controls.Add(Me.lblRisFattoreFouling)
        Me.panRiscaldante.Controls.Add(Me.lblRisFattoreSicurezza)
        Me.panRiscaldante.Controls.Add(Me.lblRisResa)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoCadutaPressione)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoVelocità)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInternoPortata)
        Me.panRiscaldante.Controls.Add(Me.lblRisFluidoInterno)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasCadutaPressione)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasVelocità)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasUmidità)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasTemp)
        Me.panRiscaldante.Controls.Add(Me.lblRisGasPortata)
        Me.panRiscaldante.Controls.Add(Me.lblRisGas)
        Me.panRiscaldante.Location = New System.Drawing.Point(512, 392)
        Me.panRiscaldante.Name = "panRiscaldante"
        Me.panRiscaldante.Size = New System.Drawing.Size(15, 20)
        Me.panRiscaldante.TabIndex = 252
        Me.panRiscaldante.Visible = False
        '
        'lblRisFluidoConduttivitàVal
        '
        Me.lblRisFluidoConduttivitàVal.AutoSize = True
        Me.lblRisFluidoConduttivitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoConduttivitàVal.Location = New System.Drawing.Point(520, 278)
        Me.lblRisFluidoConduttivitàVal.Name = "lblRisFluidoConduttivitàVal"
        Me.lblRisFluidoConduttivitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoConduttivitàVal.TabIndex = 305
        Me.lblRisFluidoConduttivitàVal.Text = "L"
        '
        'lblRisFluidoViscositàVal
        '
        Me.lblRisFluidoViscositàVal.AutoSize = True
        Me.lblRisFluidoViscositàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoViscositàVal.Location = New System.Drawing.Point(520, 262)
        Me.lblRisFluidoViscositàVal.Name = "lblRisFluidoViscositàVal"
        Me.lblRisFluidoViscositàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoViscositàVal.TabIndex = 304
        Me.lblRisFluidoViscositàVal.Text = "L"
        '
        'lblRisFluidoConduttività
        '
        Me.lblRisFluidoConduttività.AutoSize = True
        Me.lblRisFluidoConduttività.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoConduttività.Location = New System.Drawing.Point(349, 278)
        Me.lblRisFluidoConduttività.Name = "lblRisFluidoConduttività"
        Me.lblRisFluidoConduttività.Size = New System.Drawing.Size(76, 13)
        Me.lblRisFluidoConduttività.TabIndex = 303
        Me.lblRisFluidoConduttività.Text = "Conduttività"
        '
        'lblRisFluidoViscosità
        '
        Me.lblRisFluidoViscosità.AutoSize = True
        Me.lblRisFluidoViscosità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoViscosità.Location = New System.Drawing.Point(349, 262)
        Me.lblRisFluidoViscosità.Name = "lblRisFluidoViscosità"
        Me.lblRisFluidoViscosità.Size = New System.Drawing.Size(57, 13)
        Me.lblRisFluidoViscosità.TabIndex = 302
        Me.lblRisFluidoViscosità.Text = "Viscosità"
        '
        'lblRisFluidoPesoSpecVal
        '
        Me.lblRisFluidoPesoSpecVal.AutoSize = True
        Me.lblRisFluidoPesoSpecVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoPesoSpecVal.Location = New System.Drawing.Point(188, 278)
        Me.lblRisFluidoPesoSpecVal.Name = "lblRisFluidoPesoSpecVal"
        Me.lblRisFluidoPesoSpecVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoPesoSpecVal.TabIndex = 301
        Me.lblRisFluidoPesoSpecVal.Text = "L"
        '
        'lblRisFluidoCaloreSpecVal
        '
        Me.lblRisFluidoCaloreSpecVal.AutoSize = True
        Me.lblRisFluidoCaloreSpecVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoCaloreSpecVal.Location = New System.Drawing.Point(188, 262)
        Me.lblRisFluidoCaloreSpecVal.Name = "lblRisFluidoCaloreSpecVal"
        Me.lblRisFluidoCaloreSpecVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoCaloreSpecVal.TabIndex = 300
        Me.lblRisFluidoCaloreSpecVal.Text = "L"
        '
        'lblRisFluidoPesoSpec
        '
        Me.lblRisFluidoPesoSpec.AutoSize = True
        Me.lblRisFluidoPesoSpec.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoPesoSpec.Location = New System.Drawing.Point(17, 278)
        Me.lblRisFluidoPesoSpec.Name = "lblRisFluidoPesoSpec"
        Me.lblRisFluidoPesoSpec.Size = New System.Drawing.Size(87, 13)
        Me.lblRisFluidoPesoSpec.TabIndex = 299
        Me.lblRisFluidoPesoSpec.Text = "Peso specifico"
        '
        'lblRisFluidoCaloreSpec
        '
        Me.lblRisFluidoCaloreSpec.AutoSize = True
        Me.lblRisFluidoCaloreSpec.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoCaloreSpec.Location = New System.Drawing.Point(17, 262)
        Me.lblRisFluidoCaloreSpec.Name = "lblRisFluidoCaloreSpec"
        Me.lblRisFluidoCaloreSpec.Size = New System.Drawing.Size(98, 13)
        Me.lblRisFluidoCaloreSpec.TabIndex = 298
        Me.lblRisFluidoCaloreSpec.Text = "Calore specifico"
        '
        'lblRisNomeFluidoVal
        '
        Me.lblRisNomeFluidoVal.AutoSize = True
        Me.lblRisNomeFluidoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisNomeFluidoVal.Location = New System.Drawing.Point(187, 244)
        Me.lblRisNomeFluidoVal.Name = "lblRisNomeFluidoVal"
        Me.lblRisNomeFluidoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisNomeFluidoVal.TabIndex = 297
        Me.lblRisNomeFluidoVal.Text = "L"
        '
        'lblRisNomeFluido
        '
        Me.lblRisNomeFluido.AutoSize = True
        Me.lblRisNomeFluido.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisNomeFluido.Location = New System.Drawing.Point(3, 244)
        Me.lblRisNomeFluido.Name = "lblRisNomeFluido"
        Me.lblRisNomeFluido.Size = New System.Drawing.Size(85, 13)
        Me.lblRisNomeFluido.TabIndex = 296
        Me.lblRisNomeFluido.Text = "Nome fluido"
        '
        'lblRisFluidoInternoTemp
        '
        Me.lblRisFluidoInternoTemp.AutoSize = True
        Me.lblRisFluidoInternoTemp.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoTemp.Location = New System.Drawing.Point(16, 146)
        Me.lblRisFluidoInternoTemp.Name = "lblRisFluidoInternoTemp"
        Me.lblRisFluidoInternoTemp.Size = New System.Drawing.Size(132, 13)
        Me.lblRisFluidoInternoTemp.TabIndex = 295
        Me.lblRisFluidoInternoTemp.Text = "Temperatura In e Out"
        '
        'lblRisFluidoInternoTempVal
        '
        Me.lblRisFluidoInternoTempVal.AutoSize = True
        Me.lblRisFluidoInternoTempVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoTempVal.Location = New System.Drawing.Point(187, 146)
        Me.lblRisFluidoInternoTempVal.Name = "lblRisFluidoInternoTempVal"
        Me.lblRisFluidoInternoTempVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoInternoTempVal.TabIndex = 294
        Me.lblRisFluidoInternoTempVal.Text = "L"
        '
        'lblRisAltezzaSlmVal
        '
        Me.lblRisAltezzaSlmVal.AutoSize = True
        Me.lblRisAltezzaSlmVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisAltezzaSlmVal.Location = New System.Drawing.Point(187, 229)
        Me.lblRisAltezzaSlmVal.Name = "lblRisAltezzaSlmVal"
        Me.lblRisAltezzaSlmVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisAltezzaSlmVal.TabIndex = 293
        Me.lblRisAltezzaSlmVal.Text = "L"
        '
        'lblRisFattoreFoulingVal
        '
        Me.lblRisFattoreFoulingVal.AutoSize = True
        Me.lblRisFattoreFoulingVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFattoreFoulingVal.Location = New System.Drawing.Point(187, 213)
        Me.lblRisFattoreFoulingVal.Name = "lblRisFattoreFoulingVal"
        Me.lblRisFattoreFoulingVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFattoreFoulingVal.TabIndex = 292
        Me.lblRisFattoreFoulingVal.Text = "L"
        '
        'lblRisFattoreSicurezzaVal
        '
        Me.lblRisFattoreSicurezzaVal.AutoSize = True
        Me.lblRisFattoreSicurezzaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFattoreSicurezzaVal.Location = New System.Drawing.Point(187, 197)
        Me.lblRisFattoreSicurezzaVal.Name = "lblRisFattoreSicurezzaVal"
        Me.lblRisFattoreSicurezzaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFattoreSicurezzaVal.TabIndex = 291
        Me.lblRisFattoreSicurezzaVal.Text = "L"
        '
        'lblRisResaVal
        '
        Me.lblRisResaVal.AutoSize = True
        Me.lblRisResaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisResaVal.Location = New System.Drawing.Point(187, 181)
        Me.lblRisResaVal.Name = "lblRisResaVal"
        Me.lblRisResaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisResaVal.TabIndex = 290
        Me.lblRisResaVal.Text = "L"
        '
        'lblRisFluidoInternoCadutaPressioneVal
        '
        Me.lblRisFluidoInternoCadutaPressioneVal.AutoSize = True
        Me.lblRisFluidoInternoCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoCadutaPressioneVal.Location = New System.Drawing.Point(187, 163)
        Me.lblRisFluidoInternoCadutaPressioneVal.Name = "lblRisFluidoInternoCadutaPressioneVal"
        Me.lblRisFluidoInternoCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoInternoCadutaPressioneVal.TabIndex = 289
        Me.lblRisFluidoInternoCadutaPressioneVal.Text = "L"
        '
        'lblRisFluidoInternoVelocitàVal
        '
        Me.lblRisFluidoInternoVelocitàVal.AutoSize = True
        Me.lblRisFluidoInternoVelocitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoVelocitàVal.Location = New System.Drawing.Point(187, 130)
        Me.lblRisFluidoInternoVelocitàVal.Name = "lblRisFluidoInternoVelocitàVal"
        Me.lblRisFluidoInternoVelocitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoInternoVelocitàVal.TabIndex = 287
        Me.lblRisFluidoInternoVelocitàVal.Text = "L"
        '
        'lblRisFluidoInternoPortataVal
        '
        Me.lblRisFluidoInternoPortataVal.AutoSize = True
        Me.lblRisFluidoInternoPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoPortataVal.Location = New System.Drawing.Point(187, 114)
        Me.lblRisFluidoInternoPortataVal.Name = "lblRisFluidoInternoPortataVal"
        Me.lblRisFluidoInternoPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoInternoPortataVal.TabIndex = 286
        Me.lblRisFluidoInternoPortataVal.Text = "L"
        '
        'lblRisFluidoInternoVal
        '
        Me.lblRisFluidoInternoVal.AutoSize = True
        Me.lblRisFluidoInternoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoVal.Location = New System.Drawing.Point(187, 98)
        Me.lblRisFluidoInternoVal.Name = "lblRisFluidoInternoVal"
        Me.lblRisFluidoInternoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisFluidoInternoVal.TabIndex = 285
        Me.lblRisFluidoInternoVal.Text = "L"
        '
        'lblRisGasCadutaPressioneVal
        '
        Me.lblRisGasCadutaPressioneVal.AutoSize = True
        Me.lblRisGasCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasCadutaPressioneVal.Location = New System.Drawing.Point(187, 83)
        Me.lblRisGasCadutaPressioneVal.Name = "lblRisGasCadutaPressioneVal"
        Me.lblRisGasCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisGasCadutaPressioneVal.TabIndex = 284
        Me.lblRisGasCadutaPressioneVal.Text = "L"
        '
        'lblRisGasUmiditàVal
        '
        Me.lblRisGasUmiditàVal.AutoSize = True
        Me.lblRisGasUmiditàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasUmiditàVal.Location = New System.Drawing.Point(187, 66)
        Me.lblRisGasUmiditàVal.Name = "lblRisGasUmiditàVal"
        Me.lblRisGasUmiditàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisGasUmiditàVal.TabIndex = 283
        Me.lblRisGasUmiditàVal.Text = "L"
        '
        'lblRisGasTempVal
        '
        Me.lblRisGasTempVal.AutoSize = True
        Me.lblRisGasTempVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasTempVal.Location = New System.Drawing.Point(187, MAXY)
        Me.lblRisGasTempVal.Name = "lblRisGasTempVal"
        Me.lblRisGasTempVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisGasTempVal.TabIndex = 282
        Me.lblRisGasTempVal.Text = "L"
        '
        'lblRisgasVelocitàVal
        '
        Me.lblRisgasVelocitàVal.AutoSize = True
        Me.lblRisgasVelocitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisgasVelocitàVal.Location = New System.Drawing.Point(187, 34)
        Me.lblRisgasVelocitàVal.Name = "lblRisgasVelocitàVal"
        Me.lblRisgasVelocitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisgasVelocitàVal.TabIndex = 281
        Me.lblRisgasVelocitàVal.Text = "L"
        '
        'lblRisGasPortataVal
        '
        Me.lblRisGasPortataVal.AutoSize = True
        Me.lblRisGasPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasPortataVal.Location = New System.Drawing.Point(187, 19)
        Me.lblRisGasPortataVal.Name = "lblRisGasPortataVal"
        Me.lblRisGasPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisGasPortataVal.TabIndex = 280
        Me.lblRisGasPortataVal.Text = "L"
        '
        'lblRisGasVal
        '
        Me.lblRisGasVal.AutoSize = True
        Me.lblRisGasVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasVal.Location = New System.Drawing.Point(187, 3)
        Me.lblRisGasVal.Name = "lblRisGasVal"
        Me.lblRisGasVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRisGasVal.TabIndex = 279
        Me.lblRisGasVal.Text = "L"
        '
        'lblRisAltezzaSlm
        '
        Me.lblRisAltezzaSlm.AutoSize = True
        Me.lblRisAltezzaSlm.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisAltezzaSlm.Location = New System.Drawing.Point(16, 229)
        Me.lblRisAltezzaSlm.Name = "lblRisAltezzaSlm"
        Me.lblRisAltezzaSlm.Size = New System.Drawing.Size(84, 13)
        Me.lblRisAltezzaSlm.TabIndex = 268
        Me.lblRisAltezzaSlm.Text = "Altezza s.l.m."
        '
        'lblRisFattoreFouling
        '
        Me.lblRisFattoreFouling.AutoSize = True
        Me.lblRisFattoreFouling.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFattoreFouling.Location = New System.Drawing.Point(16, 213)
        Me.lblRisFattoreFouling.Name = "lblRisFattoreFouling"
        Me.lblRisFattoreFouling.Size = New System.Drawing.Size(89, 13)
        Me.lblRisFattoreFouling.TabIndex = 267
        Me.lblRisFattoreFouling.Text = "Fattore fouling"
        '
        'lblRisFattoreSicurezza
        '
        Me.lblRisFattoreSicurezza.AutoSize = True
        Me.lblRisFattoreSicurezza.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFattoreSicurezza.Location = New System.Drawing.Point(16, 197)
        Me.lblRisFattoreSicurezza.Name = "lblRisFattoreSicurezza"
        Me.lblRisFattoreSicurezza.Size = New System.Drawing.Size(104, 13)
        Me.lblRisFattoreSicurezza.TabIndex = 266
        Me.lblRisFattoreSicurezza.Text = "Fatture sicurezza"
        '
        'lblRisResa
        '
        Me.lblRisResa.AutoSize = True
        Me.lblRisResa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisResa.Location = New System.Drawing.Point(1, 181)
        Me.lblRisResa.Name = "lblRisResa"
        Me.lblRisResa.Size = New System.Drawing.Size(42, 13)
        Me.lblRisResa.TabIndex = 264
        Me.lblRisResa.Text = "Resa:"
        '
        'lblRisFluidoInternoCadutaPressione
        '
        Me.lblRisFluidoInternoCadutaPressione.AutoSize = True
        Me.lblRisFluidoInternoCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoCadutaPressione.Location = New System.Drawing.Point(17, 163)
        Me.lblRisFluidoInternoCadutaPressione.Name = "lblRisFluidoInternoCadutaPressione"
        Me.lblRisFluidoInternoCadutaPressione.Size = New System.Drawing.Size(107, 13)
        Me.lblRisFluidoInternoCadutaPressione.TabIndex = 263
        Me.lblRisFluidoInternoCadutaPressione.Text = "Caduta Pressione"
        '
        'lblRisFluidoInternoVelocità
        '
        Me.lblRisFluidoInternoVelocità.AutoSize = True
        Me.lblRisFluidoInternoVelocità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoVelocità.Location = New System.Drawing.Point(16, 130)
        Me.lblRisFluidoInternoVelocità.Name = "lblRisFluidoInternoVelocità"
        Me.lblRisFluidoInternoVelocità.Size = New System.Drawing.Size(52, 13)
        Me.lblRisFluidoInternoVelocità.TabIndex = 261
        Me.lblRisFluidoInternoVelocità.Text = "Velocità"
        '
        'lblRisFluidoInternoPortata
        '
        Me.lblRisFluidoInternoPortata.AutoSize = True
        Me.lblRisFluidoInternoPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisFluidoInternoPortata.Location = New System.Drawing.Point(16, 114)
        Me.lblRisFluidoInternoPortata.Name = "lblRisFluidoInternoPortata"
        Me.lblRisFluidoInternoPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblRisFluidoInternoPortata.TabIndex = 260
        Me.lblRisFluidoInternoPortata.Text = "Portata"
        '
        'lblRisFluidoInterno
        '
        Me.lblRisFluidoInterno.AutoSize = True
        Me.lblRisFluidoInterno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisFluidoInterno.Location = New System.Drawing.Point(1, 98)
        Me.lblRisFluidoInterno.Name = "lblRisFluidoInterno"
        Me.lblRisFluidoInterno.Size = New System.Drawing.Size(102, 13)
        Me.lblRisFluidoInterno.TabIndex = 259
        Me.lblRisFluidoInterno.Text = "Fluido interno:"
        '
        'lblRisGasCadutaPressione
        '
        Me.lblRisGasCadutaPressione.AutoSize = True
        Me.lblRisGasCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasCadutaPressione.Location = New System.Drawing.Point(16, 83)
        Me.lblRisGasCadutaPressione.Name = "lblRisGasCadutaPressione"
        Me.lblRisGasCadutaPressione.Size = New System.Drawing.Size(107, 13)
        Me.lblRisGasCadutaPressione.TabIndex = 258
        Me.lblRisGasCadutaPressione.Text = "Caduta Pressione"
        '
        'lblRisGasVelocità
        '
        Me.lblRisGasVelocità.AutoSize = True
        Me.lblRisGasVelocità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasVelocità.Location = New System.Drawing.Point(16, 34)
        Me.lblRisGasVelocità.Name = "lblRisGasVelocità"
        Me.lblRisGasVelocità.Size = New System.Drawing.Size(52, 13)
        Me.lblRisGasVelocità.TabIndex = 257
        Me.lblRisGasVelocità.Text = "Velocità"
        '
        'lblRisGasUmidità
        '
        Me.lblRisGasUmidità.AutoSize = True
        Me.lblRisGasUmidità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasUmidità.Location = New System.Drawing.Point(16, 66)
        Me.lblRisGasUmidità.Name = "lblRisGasUmidità"
        Me.lblRisGasUmidità.Size = New System.Drawing.Size(151, 13)
        Me.lblRisGasUmidità.TabIndex = 256
        Me.lblRisGasUmidità.Text = "Umidità Relativa In e Out"
        '
        'lblRisGasTemp
        '
        Me.lblRisGasTemp.AutoSize = True
        Me.lblRisGasTemp.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasTemp.Location = New System.Drawing.Point(16, MAXY)
        Me.lblRisGasTemp.Name = "lblRisGasTemp"
        Me.lblRisGasTemp.Size = New System.Drawing.Size(132, 13)
        Me.lblRisGasTemp.TabIndex = 255
        Me.lblRisGasTemp.Text = "Temperatura In e Out"
        '
        'lblRisGasPortata
        '
        Me.lblRisGasPortata.AutoSize = True
        Me.lblRisGasPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRisGasPortata.Location = New System.Drawing.Point(16, 19)
        Me.lblRisGasPortata.Name = "lblRisGasPortata"
        Me.lblRisGasPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblRisGasPortata.TabIndex = 254
        Me.lblRisGasPortata.Text = "Portata"
        '
        'lblRisGas
        '
        Me.lblRisGas.AutoSize = True
        Me.lblRisGas.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisGas.Location = New System.Drawing.Point(1, 3)
        Me.lblRisGas.Name = "lblRisGas"
        Me.lblRisGas.Size = New System.Drawing.Size(89, 13)
        Me.lblRisGas.TabIndex = 253
        Me.lblRisGas.Text = "Gas Esterno:"
        '
        'panRaffreddante
        '
        Me.panRaffreddante.Controls.Add(Me.lblRafGasCadutaPressioneVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasCadutaPressione)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasSHFVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasAcquaCondensataVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasSHF)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasAcquaCondensata)
        Me.panRaffreddante.Controls.Add(Me.lblRafConduttivitàVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafViscositàVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafConduttività)
        Me.panRaffreddante.Controls.Add(Me.lblRafViscosità)
        Me.panRaffreddante.Controls.Add(Me.lblRafPesospecificoVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafCaloreSpecificoVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafPesoSpecifico)
        Me.panRaffreddante.Controls.Add(Me.lblRafCaloreSpecifico)
        Me.panRaffreddante.Controls.Add(Me.lblRafNomeFluidoVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafNomeFluido)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoTemp)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoTempVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafAltezzaSlmVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafFattoreFoulingVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafFattoreSicurezzaVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafResaVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoCadutaPressioneVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoVelocitàVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoPortataVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasAcquaVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasUmiditàVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasTempVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasVelocitàVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasPortataVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasVal)
        Me.panRaffreddante.Controls.Add(Me.lblRafAltezzaSlm)
        Me.panRaffreddante.Controls.Add(Me.lblRafFattoreFouling)
        Me.panRaffreddante.Controls.Add(Me.lblRafFattoreSicurezza)
        Me.panRaffreddante.Controls.Add(Me.lblRafResa)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoCadutaPRessione)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoVelocità)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInternoPortata)
        Me.panRaffreddante.Controls.Add(Me.lblRafFluidoInterno)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasAcqua)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasVelocità)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasUmidità)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasTemp)
        Me.panRaffreddante.Controls.Add(Me.lblRafGasPortata)
        Me.panRaffreddante.Controls.Add(Me.lblRafGas)
        Me.panRaffreddante.Location = New System.Drawing.Point(538, 399)
        Me.panRaffreddante.Name = "panRaffreddante"
        Me.panRaffreddante.Size = New System.Drawing.Size(10, 13)
        Me.panRaffreddante.TabIndex = 279
        Me.panRaffreddante.Visible = False
        '
        'lblRafGasCadutaPressioneVal
        '
        Me.lblRafGasCadutaPressioneVal.AutoSize = True
        Me.lblRafGasCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasCadutaPressioneVal.Location = New System.Drawing.Point(188, 122)
        Me.lblRafGasCadutaPressioneVal.Name = "lblRafGasCadutaPressioneVal"
        Me.lblRafGasCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasCadutaPressioneVal.TabIndex = 311
        Me.lblRafGasCadutaPressioneVal.Text = "L"
        '
        'lblRafGasCadutaPressione
        '
        Me.lblRafGasCadutaPressione.AutoSize = True
        Me.lblRafGasCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasCadutaPressione.Location = New System.Drawing.Point(17, 122)
        Me.lblRafGasCadutaPressione.Name = "lblRafGasCadutaPressione"
        Me.lblRafGasCadutaPressione.Size = New System.Drawing.Size(107, 13)
        Me.lblRafGasCadutaPressione.TabIndex = 310
        Me.lblRafGasCadutaPressione.Text = "Caduta Pressione"
        '
        'lblRafGasSHFVal
        '
        Me.lblRafGasSHFVal.AutoSize = True
        Me.lblRafGasSHFVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasSHFVal.Location = New System.Drawing.Point(188, 107)
        Me.lblRafGasSHFVal.Name = "lblRafGasSHFVal"
        Me.lblRafGasSHFVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasSHFVal.TabIndex = 309
        Me.lblRafGasSHFVal.Text = "L"
        '
        'lblRafGasAcquaCondensataVal
        '
        Me.lblRafGasAcquaCondensataVal.AutoSize = True
        Me.lblRafGasAcquaCondensataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasAcquaCondensataVal.Location = New System.Drawing.Point(188, 92)
        Me.lblRafGasAcquaCondensataVal.Name = "lblRafGasAcquaCondensataVal"
        Me.lblRafGasAcquaCondensataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasAcquaCondensataVal.TabIndex = 308
        Me.lblRafGasAcquaCondensataVal.Text = "L"
        '
        'lblRafGasSHF
        '
        Me.lblRafGasSHF.AutoSize = True
        Me.lblRafGasSHF.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasSHF.Location = New System.Drawing.Point(16, 107)
        Me.lblRafGasSHF.Name = "lblRafGasSHF"
        Me.lblRafGasSHF.Size = New System.Drawing.Size(29, 13)
        Me.lblRafGasSHF.TabIndex = 307
        Me.lblRafGasSHF.Text = "SHF"
        '
        'lblRafGasAcquaCondensata
        '
        Me.lblRafGasAcquaCondensata.AutoSize = True
        Me.lblRafGasAcquaCondensata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasAcquaCondensata.Location = New System.Drawing.Point(16, 92)
        Me.lblRafGasAcquaCondensata.Name = "lblRafGasAcquaCondensata"
        Me.lblRafGasAcquaCondensata.Size = New System.Drawing.Size(111, 13)
        Me.lblRafGasAcquaCondensata.TabIndex = 306
        Me.lblRafGasAcquaCondensata.Text = "Acqua condensata"
        '
        'lblRafConduttivitàVal
        '
        Me.lblRafConduttivitàVal.AutoSize = True
        Me.lblRafConduttivitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafConduttivitàVal.Location = New System.Drawing.Point(520, 314)
        Me.lblRafConduttivitàVal.Name = "lblRafConduttivitàVal"
        Me.lblRafConduttivitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafConduttivitàVal.TabIndex = 305
        Me.lblRafConduttivitàVal.Text = "L"
        '
        'lblRafViscositàVal
        '
        Me.lblRafViscositàVal.AutoSize = True
        Me.lblRafViscositàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafViscositàVal.Location = New System.Drawing.Point(520, 298)
        Me.lblRafViscositàVal.Name = "lblRafViscositàVal"
        Me.lblRafViscositàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafViscositàVal.TabIndex = 304
        Me.lblRafViscositàVal.Text = "L"
        '
        'lblRafConduttività
        '
        Me.lblRafConduttività.AutoSize = True
        Me.lblRafConduttività.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafConduttività.Location = New System.Drawing.Point(349, 314)
        Me.lblRafConduttività.Name = "lblRafConduttività"
        Me.lblRafConduttività.Size = New System.Drawing.Size(76, 13)
        Me.lblRafConduttività.TabIndex = 303
        Me.lblRafConduttività.Text = "Conduttività"
        '
        'lblRafViscosità
        '
        Me.lblRafViscosità.AutoSize = True
        Me.lblRafViscosità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafViscosità.Location = New System.Drawing.Point(349, 298)
        Me.lblRafViscosità.Name = "lblRafViscosità"
        Me.lblRafViscosità.Size = New System.Drawing.Size(57, 13)
        Me.lblRafViscosità.TabIndex = 302
        Me.lblRafViscosità.Text = "Viscosità"
        '
        'lblRafPesospecificoVal
        '
        Me.lblRafPesospecificoVal.AutoSize = True
        Me.lblRafPesospecificoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafPesospecificoVal.Location = New System.Drawing.Point(188, 314)
        Me.lblRafPesospecificoVal.Name = "lblRafPesospecificoVal"
        Me.lblRafPesospecificoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafPesospecificoVal.TabIndex = 301
        Me.lblRafPesospecificoVal.Text = "L"
        '
        'lblRafCaloreSpecificoVal
        '
        Me.lblRafCaloreSpecificoVal.AutoSize = True
        Me.lblRafCaloreSpecificoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafCaloreSpecificoVal.Location = New System.Drawing.Point(188, 298)
        Me.lblRafCaloreSpecificoVal.Name = "lblRafCaloreSpecificoVal"
        Me.lblRafCaloreSpecificoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafCaloreSpecificoVal.TabIndex = 300
        Me.lblRafCaloreSpecificoVal.Text = "L"
        '
        'lblRafPesoSpecifico
        '
        Me.lblRafPesoSpecifico.AutoSize = True
        Me.lblRafPesoSpecifico.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafPesoSpecifico.Location = New System.Drawing.Point(17, 314)
        Me.lblRafPesoSpecifico.Name = "lblRafPesoSpecifico"
        Me.lblRafPesoSpecifico.Size = New System.Drawing.Size(87, 13)
        Me.lblRafPesoSpecifico.TabIndex = 299
        Me.lblRafPesoSpecifico.Text = "Peso specifico"
        '
        'lblRafCaloreSpecifico
        '
        Me.lblRafCaloreSpecifico.AutoSize = True
        Me.lblRafCaloreSpecifico.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafCaloreSpecifico.Location = New System.Drawing.Point(17, 298)
        Me.lblRafCaloreSpecifico.Name = "lblRafCaloreSpecifico"
        Me.lblRafCaloreSpecifico.Size = New System.Drawing.Size(98, 13)
        Me.lblRafCaloreSpecifico.TabIndex = 298
        Me.lblRafCaloreSpecifico.Text = "Calore specifico"
        '
        'lblRafNomeFluidoVal
        '
        Me.lblRafNomeFluidoVal.AutoSize = True
        Me.lblRafNomeFluidoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafNomeFluidoVal.Location = New System.Drawing.Point(188, 280)
        Me.lblRafNomeFluidoVal.Name = "lblRafNomeFluidoVal"
        Me.lblRafNomeFluidoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafNomeFluidoVal.TabIndex = 297
        Me.lblRafNomeFluidoVal.Text = "L"
        '
        'lblRafNomeFluido
        '
        Me.lblRafNomeFluido.AutoSize = True
        Me.lblRafNomeFluido.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRafNomeFluido.Location = New System.Drawing.Point(3, 280)
        Me.lblRafNomeFluido.Name = "lblRafNomeFluido"
        Me.lblRafNomeFluido.Size = New System.Drawing.Size(85, 13)
        Me.lblRafNomeFluido.TabIndex = 296
        Me.lblRafNomeFluido.Text = "Nome fluido"
        '
        'lblRafFluidoInternoTemp
        '
        Me.lblRafFluidoInternoTemp.AutoSize = True
        Me.lblRafFluidoInternoTemp.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoTemp.Location = New System.Drawing.Point(16, 185)
        Me.lblRafFluidoInternoTemp.Name = "lblRafFluidoInternoTemp"
        Me.lblRafFluidoInternoTemp.Size = New System.Drawing.Size(132, 13)
        Me.lblRafFluidoInternoTemp.TabIndex = 295
        Me.lblRafFluidoInternoTemp.Text = "Temperatura In e Out"
        '
        'lblRafFluidoInternoTempVal
        '
        Me.lblRafFluidoInternoTempVal.AutoSize = True
        Me.lblRafFluidoInternoTempVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoTempVal.Location = New System.Drawing.Point(188, 185)
        Me.lblRafFluidoInternoTempVal.Name = "lblRafFluidoInternoTempVal"
        Me.lblRafFluidoInternoTempVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFluidoInternoTempVal.TabIndex = 294
        Me.lblRafFluidoInternoTempVal.Text = "L"
        '
        'lblRafAltezzaSlmVal
        '
        Me.lblRafAltezzaSlmVal.AutoSize = True
        Me.lblRafAltezzaSlmVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafAltezzaSlmVal.Location = New System.Drawing.Point(188, 265)
        Me.lblRafAltezzaSlmVal.Name = "lblRafAltezzaSlmVal"
        Me.lblRafAltezzaSlmVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafAltezzaSlmVal.TabIndex = 293
        Me.lblRafAltezzaSlmVal.Text = "L"
        '
        'lblRafFattoreFoulingVal
        '
        Me.lblRafFattoreFoulingVal.AutoSize = True
        Me.lblRafFattoreFoulingVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFattoreFoulingVal.Location = New System.Drawing.Point(188, 249)
        Me.lblRafFattoreFoulingVal.Name = "lblRafFattoreFoulingVal"
        Me.lblRafFattoreFoulingVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFattoreFoulingVal.TabIndex = 292
        Me.lblRafFattoreFoulingVal.Text = "L"
        '
        'lblRafFattoreSicurezzaVal
        '
        Me.lblRafFattoreSicurezzaVal.AutoSize = True
        Me.lblRafFattoreSicurezzaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFattoreSicurezzaVal.Location = New System.Drawing.Point(188, 233)
        Me.lblRafFattoreSicurezzaVal.Name = "lblRafFattoreSicurezzaVal"
        Me.lblRafFattoreSicurezzaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFattoreSicurezzaVal.TabIndex = 291
        Me.lblRafFattoreSicurezzaVal.Text = "L"
        '
        'lblRafResaVal
        '
        Me.lblRafResaVal.AutoSize = True
        Me.lblRafResaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafResaVal.Location = New System.Drawing.Point(188, 217)
        Me.lblRafResaVal.Name = "lblRafResaVal"
        Me.lblRafResaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafResaVal.TabIndex = 290
        Me.lblRafResaVal.Text = "L"
        '
        'lblRafFluidoInternoCadutaPressioneVal
        '
        Me.lblRafFluidoInternoCadutaPressioneVal.AutoSize = True
        Me.lblRafFluidoInternoCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoCadutaPressioneVal.Location = New System.Drawing.Point(188, 202)
        Me.lblRafFluidoInternoCadutaPressioneVal.Name = "lblRafFluidoInternoCadutaPressioneVal"
        Me.lblRafFluidoInternoCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFluidoInternoCadutaPressioneVal.TabIndex = 289
        Me.lblRafFluidoInternoCadutaPressioneVal.Text = "L"
        '
        'lblRafFluidoInternoVelocitàVal
        '
        Me.lblRafFluidoInternoVelocitàVal.AutoSize = True
        Me.lblRafFluidoInternoVelocitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoVelocitàVal.Location = New System.Drawing.Point(188, 169)
        Me.lblRafFluidoInternoVelocitàVal.Name = "lblRafFluidoInternoVelocitàVal"
        Me.lblRafFluidoInternoVelocitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFluidoInternoVelocitàVal.TabIndex = 287
        Me.lblRafFluidoInternoVelocitàVal.Text = "L"
        '
        'lblRafFluidoInternoPortataVal
        '
        Me.lblRafFluidoInternoPortataVal.AutoSize = True
        Me.lblRafFluidoInternoPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoPortataVal.Location = New System.Drawing.Point(188, 153)
        Me.lblRafFluidoInternoPortataVal.Name = "lblRafFluidoInternoPortataVal"
        Me.lblRafFluidoInternoPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFluidoInternoPortataVal.TabIndex = 286
        Me.lblRafFluidoInternoPortataVal.Text = "L"
        '
        'lblRafFluidoInternoVal
        '
        Me.lblRafFluidoInternoVal.AutoSize = True
        Me.lblRafFluidoInternoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoVal.Location = New System.Drawing.Point(188, 137)
        Me.lblRafFluidoInternoVal.Name = "lblRafFluidoInternoVal"
        Me.lblRafFluidoInternoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafFluidoInternoVal.TabIndex = 285
        Me.lblRafFluidoInternoVal.Text = "L"
        '
        'lblRafGasAcquaVal
        '
        Me.lblRafGasAcquaVal.AutoSize = True
        Me.lblRafGasAcquaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasAcquaVal.Location = New System.Drawing.Point(188, 77)
        Me.lblRafGasAcquaVal.Name = "lblRafGasAcquaVal"
        Me.lblRafGasAcquaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasAcquaVal.TabIndex = 284
        Me.lblRafGasAcquaVal.Text = "L"
        '
        'lblRafGasUmiditàVal
        '
        Me.lblRafGasUmiditàVal.AutoSize = True
        Me.lblRafGasUmiditàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasUmiditàVal.Location = New System.Drawing.Point(188, 62)
        Me.lblRafGasUmiditàVal.Name = "lblRafGasUmiditàVal"
        Me.lblRafGasUmiditàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasUmiditàVal.TabIndex = 283
        Me.lblRafGasUmiditàVal.Text = "L"
        '
        'lblRafGasTempVal
        '
        Me.lblRafGasTempVal.AutoSize = True
        Me.lblRafGasTempVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasTempVal.Location = New System.Drawing.Point(188, 47)
        Me.lblRafGasTempVal.Name = "lblRafGasTempVal"
        Me.lblRafGasTempVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasTempVal.TabIndex = 282
        Me.lblRafGasTempVal.Text = "L"
        '
        'lblRafGasVelocitàVal
        '
        Me.lblRafGasVelocitàVal.AutoSize = True
        Me.lblRafGasVelocitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasVelocitàVal.Location = New System.Drawing.Point(188, 32)
        Me.lblRafGasVelocitàVal.Name = "lblRafGasVelocitàVal"
        Me.lblRafGasVelocitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasVelocitàVal.TabIndex = 281
        Me.lblRafGasVelocitàVal.Text = "L"
        '
        'lblRafGasPortataVal
        '
        Me.lblRafGasPortataVal.AutoSize = True
        Me.lblRafGasPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasPortataVal.Location = New System.Drawing.Point(188, 17)
        Me.lblRafGasPortataVal.Name = "lblRafGasPortataVal"
        Me.lblRafGasPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasPortataVal.TabIndex = 280
        Me.lblRafGasPortataVal.Text = "L"
        '
        'lblRafGasVal
        '
        Me.lblRafGasVal.AutoSize = True
        Me.lblRafGasVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasVal.Location = New System.Drawing.Point(188, 3)
        Me.lblRafGasVal.Name = "lblRafGasVal"
        Me.lblRafGasVal.Size = New System.Drawing.Size(13, 13)
        Me.lblRafGasVal.TabIndex = 279
        Me.lblRafGasVal.Text = "L"
        '
        'lblRafAltezzaSlm
        '
        Me.lblRafAltezzaSlm.AutoSize = True
        Me.lblRafAltezzaSlm.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafAltezzaSlm.Location = New System.Drawing.Point(16, 265)
        Me.lblRafAltezzaSlm.Name = "lblRafAltezzaSlm"
        Me.lblRafAltezzaSlm.Size = New System.Drawing.Size(84, 13)
        Me.lblRafAltezzaSlm.TabIndex = 268
        Me.lblRafAltezzaSlm.Text = "Altezza s.l.m."
        '
        'lblRafFattoreFouling
        '
        Me.lblRafFattoreFouling.AutoSize = True
        Me.lblRafFattoreFouling.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFattoreFouling.Location = New System.Drawing.Point(16, 249)
        Me.lblRafFattoreFouling.Name = "lblRafFattoreFouling"
        Me.lblRafFattoreFouling.Size = New System.Drawing.Size(89, 13)
        Me.lblRafFattoreFouling.TabIndex = 267
        Me.lblRafFattoreFouling.Text = "Fattore fouling"
        '
        'lblRafFattoreSicurezza
        '
        Me.lblRafFattoreSicurezza.AutoSize = True
        Me.lblRafFattoreSicurezza.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFattoreSicurezza.Location = New System.Drawing.Point(16, 233)
        Me.lblRafFattoreSicurezza.Name = "lblRafFattoreSicurezza"
        Me.lblRafFattoreSicurezza.Size = New System.Drawing.Size(104, 13)
        Me.lblRafFattoreSicurezza.TabIndex = 266
        Me.lblRafFattoreSicurezza.Text = "Fatture sicurezza"
        '
        'lblRafResa
        '
        Me.lblRafResa.AutoSize = True
        Me.lblRafResa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRafResa.Location = New System.Drawing.Point(1, 217)
        Me.lblRafResa.Name = "lblRafResa"
        Me.lblRafResa.Size = New System.Drawing.Size(42, 13)
        Me.lblRafResa.TabIndex = 264
        Me.lblRafResa.Text = "Resa:"
        '
        'lblRafFluidoInternoCadutaPRessione
        '
        Me.lblRafFluidoInternoCadutaPRessione.AutoSize = True
        Me.lblRafFluidoInternoCadutaPRessione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoCadutaPRessione.Location = New System.Drawing.Point(17, 202)
        Me.lblRafFluidoInternoCadutaPRessione.Name = "lblRafFluidoInternoCadutaPRessione"
        Me.lblRafFluidoInternoCadutaPRessione.Size = New System.Drawing.Size(107, 13)
        Me.lblRafFluidoInternoCadutaPRessione.TabIndex = 263
        Me.lblRafFluidoInternoCadutaPRessione.Text = "Caduta Pressione"
        '
        'lblRafFluidoInternoVelocità
        '
        Me.lblRafFluidoInternoVelocità.AutoSize = True
        Me.lblRafFluidoInternoVelocità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoVelocità.Location = New System.Drawing.Point(16, 169)
        Me.lblRafFluidoInternoVelocità.Name = "lblRafFluidoInternoVelocità"
        Me.lblRafFluidoInternoVelocità.Size = New System.Drawing.Size(52, 13)
        Me.lblRafFluidoInternoVelocità.TabIndex = 261
        Me.lblRafFluidoInternoVelocità.Text = "Velocità"
        '
        'lblRafFluidoInternoPortata
        '
        Me.lblRafFluidoInternoPortata.AutoSize = True
        Me.lblRafFluidoInternoPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafFluidoInternoPortata.Location = New System.Drawing.Point(16, 153)
        Me.lblRafFluidoInternoPortata.Name = "lblRafFluidoInternoPortata"
        Me.lblRafFluidoInternoPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblRafFluidoInternoPortata.TabIndex = 260
        Me.lblRafFluidoInternoPortata.Text = "Portata"
        '
        'lblRafFluidoInterno
        '
        Me.lblRafFluidoInterno.AutoSize = True
        Me.lblRafFluidoInterno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRafFluidoInterno.Location = New System.Drawing.Point(1, 137)
        Me.lblRafFluidoInterno.Name = "lblRafFluidoInterno"
        Me.lblRafFluidoInterno.Size = New System.Drawing.Size(102, 13)
        Me.lblRafFluidoInterno.TabIndex = 259
        Me.lblRafFluidoInterno.Text = "Fluido interno:"
        '
        'lblRafGasAcqua
        '
        Me.lblRafGasAcqua.AutoSize = True
        Me.lblRafGasAcqua.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasAcqua.Location = New System.Drawing.Point(16, 77)
        Me.lblRafGasAcqua.Name = "lblRafGasAcqua"
        Me.lblRafGasAcqua.Size = New System.Drawing.Size(166, 13)
        Me.lblRafGasAcqua.TabIndex = 258
        Me.lblRafGasAcqua.Text = "Contenuto d'Acqua In e Out"
        '
        'lblRafGasVelocità
        '
        Me.lblRafGasVelocità.AutoSize = True
        Me.lblRafGasVelocità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasVelocità.Location = New System.Drawing.Point(16, 32)
        Me.lblRafGasVelocità.Name = "lblRafGasVelocità"
        Me.lblRafGasVelocità.Size = New System.Drawing.Size(52, 13)
        Me.lblRafGasVelocità.TabIndex = 257
        Me.lblRafGasVelocità.Text = "Velocità"
        '
        'lblRafGasUmidità
        '
        Me.lblRafGasUmidità.AutoSize = True
        Me.lblRafGasUmidità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasUmidità.Location = New System.Drawing.Point(16, 62)
        Me.lblRafGasUmidità.Name = "lblRafGasUmidità"
        Me.lblRafGasUmidità.Size = New System.Drawing.Size(151, 13)
        Me.lblRafGasUmidità.TabIndex = 256
        Me.lblRafGasUmidità.Text = "Umidità Relativa In e Out"
        '
        'lblRafGasTemp
        '
        Me.lblRafGasTemp.AutoSize = True
        Me.lblRafGasTemp.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasTemp.Location = New System.Drawing.Point(16, 47)
        Me.lblRafGasTemp.Name = "lblRafGasTemp"
        Me.lblRafGasTemp.Size = New System.Drawing.Size(132, 13)
        Me.lblRafGasTemp.TabIndex = 255
        Me.lblRafGasTemp.Text = "Temperatura In e Out"
        '
        'lblRafGasPortata
        '
        Me.lblRafGasPortata.AutoSize = True
        Me.lblRafGasPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblRafGasPortata.Location = New System.Drawing.Point(16, 17)
        Me.lblRafGasPortata.Name = "lblRafGasPortata"
        Me.lblRafGasPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblRafGasPortata.TabIndex = 254
        Me.lblRafGasPortata.Text = "Portata"
        '
        'lblRafGas
        '
        Me.lblRafGas.AutoSize = True
        Me.lblRafGas.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRafGas.Location = New System.Drawing.Point(1, 3)
        Me.lblRafGas.Name = "lblRafGas"
        Me.lblRafGas.Size = New System.Drawing.Size(89, 13)
        Me.lblRafGas.TabIndex = 253
        Me.lblRafGas.Text = "Gas Esterno:"
        '
        'panEvaporante
        '
        Me.panEvaporante.Controls.Add(Me.lblFluidoTempEvaporazione)
        Me.panEvaporante.Controls.Add(Me.lblFluidoTempEvaporazioneVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInternoCadutaPressioneVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInternoCadutaPressione)
        Me.panEvaporante.Controls.Add(Me.lblEvTempSottoraffreddamentoVal)
        Me.panEvaporante.Controls.Add(Me.lblEvTempSottoraffreddamento)
        Me.panEvaporante.Controls.Add(Me.lblEvGasCadutaPressioneVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasCadutaPressione)
        Me.panEvaporante.Controls.Add(Me.lblEvGasSHFVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasAcquaCondensataVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasSHF)
        Me.panEvaporante.Controls.Add(Me.lblEvGasAcquaCondensata)
        Me.panEvaporante.Controls.Add(Me.lblEvTitoloValpore)
        Me.panEvaporante.Controls.Add(Me.lblEvTitoloVaporeVal)
        Me.panEvaporante.Controls.Add(Me.lblEvAltezzaSlmVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFattoreFoulingVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFattoreSicurezzaVal)
        Me.panEvaporante.Controls.Add(Me.lblEvResaVal)
        Me.panEvaporante.Controls.Add(Me.lblEvTempSurriscaldamentoVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInternotempCondVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInternoPortataVal)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInternoVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasAcquaVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasUmiditàVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasTempVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasVelocitàVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasPortataVal)
        Me.panEvaporante.Controls.Add(Me.lblEvGasVal)
        Me.panEvaporante.Controls.Add(Me.lblEvAltezzaSlm)
        Me.panEvaporante.Controls.Add(Me.lblEvFattoreFouling)
        Me.panEvaporante.Controls.Add(Me.lblEvFattoreSicurezza)
        Me.panEvaporante.Controls.Add(Me.lblEvResa)
        Me.panEvaporante.Controls.Add(Me.lblEvTempSurriscaldamento)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoIntenroTempCond)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInternoPortata)
        Me.panEvaporante.Controls.Add(Me.lblEvFluidoInterno)
        Me.panEvaporante.Controls.Add(Me.lblEvGasAcqua)
        Me.panEvaporante.Controls.Add(Me.lblEvGasVelocità)
        Me.panEvaporante.Controls.Add(Me.lblEvGasUmidità)
        Me.panEvaporante.Controls.Add(Me.lblEvGasTemp)
        Me.panEvaporante.Controls.Add(Me.lblEvGasPortata)
        Me.panEvaporante.Controls.Add(Me.lblEvGas)
        Me.panEvaporante.Location = New System.Drawing.Point(3, 51)
        Me.panEvaporante.Name = "panEvaporante"
        Me.panEvaporante.Size = New System.Drawing.Size(MAXW, MAXH)
        Me.panEvaporante.TabIndex = 280
        Me.panEvaporante.Visible = False
        '
        'lblFluidoTempEvaporazione
        '
        Me.lblFluidoTempEvaporazione.AutoSize = True
        Me.lblFluidoTempEvaporazione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblFluidoTempEvaporazione.Location = New System.Drawing.Point(17, 217)
        Me.lblFluidoTempEvaporazione.Name = "lblFluidoTempEvaporazione"
        Me.lblFluidoTempEvaporazione.Size = New System.Drawing.Size(120, 13)
        Me.lblFluidoTempEvaporazione.TabIndex = 317
        Me.lblFluidoTempEvaporazione.Text = "Temp evaporazione"
        '
        'lblFluidoTempEvaporazioneVal
        '
        Me.lblFluidoTempEvaporazioneVal.AutoSize = True
        Me.lblFluidoTempEvaporazioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblFluidoTempEvaporazioneVal.Location = New System.Drawing.Point(189, 217)
        Me.lblFluidoTempEvaporazioneVal.Name = "lblFluidoTempEvaporazioneVal"
        Me.lblFluidoTempEvaporazioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblFluidoTempEvaporazioneVal.TabIndex = 316
        Me.lblFluidoTempEvaporazioneVal.Text = "L"
        '
        'lblEvFluidoInternoCadutaPressioneVal
        '
        Me.lblEvFluidoInternoCadutaPressioneVal.AutoSize = True
        Me.lblEvFluidoInternoCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoInternoCadutaPressioneVal.Location = New System.Drawing.Point(188, 248)
        Me.lblEvFluidoInternoCadutaPressioneVal.Name = "lblEvFluidoInternoCadutaPressioneVal"
        Me.lblEvFluidoInternoCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvFluidoInternoCadutaPressioneVal.TabIndex = 315
        Me.lblEvFluidoInternoCadutaPressioneVal.Text = "L"
        '
        'lblEvFluidoInternoCadutaPressione
        '
        Me.lblEvFluidoInternoCadutaPressione.AutoSize = True
        Me.lblEvFluidoInternoCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoInternoCadutaPressione.Location = New System.Drawing.Point(17, 248)
        Me.lblEvFluidoInternoCadutaPressione.Name = "lblEvFluidoInternoCadutaPressione"
        Me.lblEvFluidoInternoCadutaPressione.Size = New System.Drawing.Size(103, 13)
        Me.lblEvFluidoInternoCadutaPressione.TabIndex = 314
        Me.lblEvFluidoInternoCadutaPressione.Text = "CadutaPressione"
        '
        'lblEvTempSottoraffreddamentoVal
        '
        Me.lblEvTempSottoraffreddamentoVal.AutoSize = True
        Me.lblEvTempSottoraffreddamentoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvTempSottoraffreddamentoVal.Location = New System.Drawing.Point(188, 184)
        Me.lblEvTempSottoraffreddamentoVal.Name = "lblEvTempSottoraffreddamentoVal"
        Me.lblEvTempSottoraffreddamentoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvTempSottoraffreddamentoVal.TabIndex = 313
        Me.lblEvTempSottoraffreddamentoVal.Text = "L"
        '
        'lblEvTempSottoraffreddamento
        '
        Me.lblEvTempSottoraffreddamento.AutoSize = True
        Me.lblEvTempSottoraffreddamento.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvTempSottoraffreddamento.Location = New System.Drawing.Point(16, 184)
        Me.lblEvTempSottoraffreddamento.Name = "lblEvTempSottoraffreddamento"
        Me.lblEvTempSottoraffreddamento.Size = New System.Drawing.Size(166, 13)
        Me.lblEvTempSottoraffreddamento.TabIndex = 312
        Me.lblEvTempSottoraffreddamento.Text = "Temp. Sottoraffreddamento"
        '
        'lblEvGasCadutaPressioneVal
        '
        Me.lblEvGasCadutaPressioneVal.AutoSize = True
        Me.lblEvGasCadutaPressioneVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasCadutaPressioneVal.Location = New System.Drawing.Point(188, 122)
        Me.lblEvGasCadutaPressioneVal.Name = "lblEvGasCadutaPressioneVal"
        Me.lblEvGasCadutaPressioneVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasCadutaPressioneVal.TabIndex = 311
        Me.lblEvGasCadutaPressioneVal.Text = "L"
        '
        'lblEvGasCadutaPressione
        '
        Me.lblEvGasCadutaPressione.AutoSize = True
        Me.lblEvGasCadutaPressione.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasCadutaPressione.Location = New System.Drawing.Point(17, 122)
        Me.lblEvGasCadutaPressione.Name = "lblEvGasCadutaPressione"
        Me.lblEvGasCadutaPressione.Size = New System.Drawing.Size(107, 13)
        Me.lblEvGasCadutaPressione.TabIndex = 310
        Me.lblEvGasCadutaPressione.Text = "Caduta Pressione"
        '
        'lblEvGasSHFVal
        '
        Me.lblEvGasSHFVal.AutoSize = True
        Me.lblEvGasSHFVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasSHFVal.Location = New System.Drawing.Point(188, 107)
        Me.lblEvGasSHFVal.Name = "lblEvGasSHFVal"
        Me.lblEvGasSHFVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasSHFVal.TabIndex = 309
        Me.lblEvGasSHFVal.Text = "L"
        '
        'lblEvGasAcquaCondensataVal
        '
        Me.lblEvGasAcquaCondensataVal.AutoSize = True
        Me.lblEvGasAcquaCondensataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasAcquaCondensataVal.Location = New System.Drawing.Point(188, 92)
        Me.lblEvGasAcquaCondensataVal.Name = "lblEvGasAcquaCondensataVal"
        Me.lblEvGasAcquaCondensataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasAcquaCondensataVal.TabIndex = 308
        Me.lblEvGasAcquaCondensataVal.Text = "L"
        '
        'lblEvGasSHF
        '
        Me.lblEvGasSHF.AutoSize = True
        Me.lblEvGasSHF.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasSHF.Location = New System.Drawing.Point(16, 107)
        Me.lblEvGasSHF.Name = "lblEvGasSHF"
        Me.lblEvGasSHF.Size = New System.Drawing.Size(29, 13)
        Me.lblEvGasSHF.TabIndex = 307
        Me.lblEvGasSHF.Text = "SHF"
        '
        'lblEvGasAcquaCondensata
        '
        Me.lblEvGasAcquaCondensata.AutoSize = True
        Me.lblEvGasAcquaCondensata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasAcquaCondensata.Location = New System.Drawing.Point(16, 92)
        Me.lblEvGasAcquaCondensata.Name = "lblEvGasAcquaCondensata"
        Me.lblEvGasAcquaCondensata.Size = New System.Drawing.Size(111, 13)
        Me.lblEvGasAcquaCondensata.TabIndex = 306
        Me.lblEvGasAcquaCondensata.Text = "Acqua condensata"
        '
        'lblEvTitoloValpore
        '
        Me.lblEvTitoloValpore.AutoSize = True
        Me.lblEvTitoloValpore.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvTitoloValpore.Location = New System.Drawing.Point(16, 202)
        Me.lblEvTitoloValpore.Name = "lblEvTitoloValpore"
        Me.lblEvTitoloValpore.Size = New System.Drawing.Size(104, 13)
        Me.lblEvTitoloValpore.TabIndex = 295
        Me.lblEvTitoloValpore.Text = "Titolo del Vapore"
        '
        'lblEvTitoloVaporeVal
        '
        Me.lblEvTitoloVaporeVal.AutoSize = True
        Me.lblEvTitoloVaporeVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvTitoloVaporeVal.Location = New System.Drawing.Point(188, 202)
        Me.lblEvTitoloVaporeVal.Name = "lblEvTitoloVaporeVal"
        Me.lblEvTitoloVaporeVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvTitoloVaporeVal.TabIndex = 294
        Me.lblEvTitoloVaporeVal.Text = "L"
        '
        'lblEvAltezzaSlmVal
        '
        Me.lblEvAltezzaSlmVal.AutoSize = True
        Me.lblEvAltezzaSlmVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvAltezzaSlmVal.Location = New System.Drawing.Point(188, 313)
        Me.lblEvAltezzaSlmVal.Name = "lblEvAltezzaSlmVal"
        Me.lblEvAltezzaSlmVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvAltezzaSlmVal.TabIndex = 293
        Me.lblEvAltezzaSlmVal.Text = "L"
        '
        'lblEvFattoreFoulingVal
        '
        Me.lblEvFattoreFoulingVal.AutoSize = True
        Me.lblEvFattoreFoulingVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFattoreFoulingVal.Location = New System.Drawing.Point(188, 297)
        Me.lblEvFattoreFoulingVal.Name = "lblEvFattoreFoulingVal"
        Me.lblEvFattoreFoulingVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvFattoreFoulingVal.TabIndex = 292
        Me.lblEvFattoreFoulingVal.Text = "L"
        '
        'lblEvFattoreSicurezzaVal
        '
        Me.lblEvFattoreSicurezzaVal.AutoSize = True
        Me.lblEvFattoreSicurezzaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFattoreSicurezzaVal.Location = New System.Drawing.Point(188, 281)
        Me.lblEvFattoreSicurezzaVal.Name = "lblEvFattoreSicurezzaVal"
        Me.lblEvFattoreSicurezzaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvFattoreSicurezzaVal.TabIndex = 291
        Me.lblEvFattoreSicurezzaVal.Text = "L"
        '
        'lblEvResaVal
        '
        Me.lblEvResaVal.AutoSize = True
        Me.lblEvResaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvResaVal.Location = New System.Drawing.Point(188, 265)
        Me.lblEvResaVal.Name = "lblEvResaVal"
        Me.lblEvResaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvResaVal.TabIndex = 290
        Me.lblEvResaVal.Text = "L"
        '
        'lblEvTempSurriscaldamentoVal
        '
        Me.lblEvTempSurriscaldamentoVal.AutoSize = True
        Me.lblEvTempSurriscaldamentoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvTempSurriscaldamentoVal.Location = New System.Drawing.Point(188, 232)
        Me.lblEvTempSurriscaldamentoVal.Name = "lblEvTempSurriscaldamentoVal"
        Me.lblEvTempSurriscaldamentoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvTempSurriscaldamentoVal.TabIndex = 289
        Me.lblEvTempSurriscaldamentoVal.Text = "L"
        '
        'lblEvFluidoInternotempCondVal
        '
        Me.lblEvFluidoInternotempCondVal.AutoSize = True
        Me.lblEvFluidoInternotempCondVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoInternotempCondVal.Location = New System.Drawing.Point(188, 167)
        Me.lblEvFluidoInternotempCondVal.Name = "lblEvFluidoInternotempCondVal"
        Me.lblEvFluidoInternotempCondVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvFluidoInternotempCondVal.TabIndex = 287
        Me.lblEvFluidoInternotempCondVal.Text = "L"
        '
        'lblEvFluidoInternoPortataVal
        '
        Me.lblEvFluidoInternoPortataVal.AutoSize = True
        Me.lblEvFluidoInternoPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoInternoPortataVal.Location = New System.Drawing.Point(188, 151)
        Me.lblEvFluidoInternoPortataVal.Name = "lblEvFluidoInternoPortataVal"
        Me.lblEvFluidoInternoPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvFluidoInternoPortataVal.TabIndex = 286
        Me.lblEvFluidoInternoPortataVal.Text = "L"
        '
        'lblEvFluidoInternoVal
        '
        Me.lblEvFluidoInternoVal.AutoSize = True
        Me.lblEvFluidoInternoVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoInternoVal.Location = New System.Drawing.Point(188, 137)
        Me.lblEvFluidoInternoVal.Name = "lblEvFluidoInternoVal"
        Me.lblEvFluidoInternoVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvFluidoInternoVal.TabIndex = 285
        Me.lblEvFluidoInternoVal.Text = "L"
        '
        'lblEvGasAcquaVal
        '
        Me.lblEvGasAcquaVal.AutoSize = True
        Me.lblEvGasAcquaVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasAcquaVal.Location = New System.Drawing.Point(188, 77)
        Me.lblEvGasAcquaVal.Name = "lblEvGasAcquaVal"
        Me.lblEvGasAcquaVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasAcquaVal.TabIndex = 284
        Me.lblEvGasAcquaVal.Text = "L"
        '
        'lblEvGasUmiditàVal
        '
        Me.lblEvGasUmiditàVal.AutoSize = True
        Me.lblEvGasUmiditàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasUmiditàVal.Location = New System.Drawing.Point(188, 62)
        Me.lblEvGasUmiditàVal.Name = "lblEvGasUmiditàVal"
        Me.lblEvGasUmiditàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasUmiditàVal.TabIndex = 283
        Me.lblEvGasUmiditàVal.Text = "L"
        '
        'lblEvGasTempVal
        '
        Me.lblEvGasTempVal.AutoSize = True
        Me.lblEvGasTempVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasTempVal.Location = New System.Drawing.Point(188, 47)
        Me.lblEvGasTempVal.Name = "lblEvGasTempVal"
        Me.lblEvGasTempVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasTempVal.TabIndex = 282
        Me.lblEvGasTempVal.Text = "L"
        '
        'lblEvGasVelocitàVal
        '
        Me.lblEvGasVelocitàVal.AutoSize = True
        Me.lblEvGasVelocitàVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasVelocitàVal.Location = New System.Drawing.Point(188, 32)
        Me.lblEvGasVelocitàVal.Name = "lblEvGasVelocitàVal"
        Me.lblEvGasVelocitàVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasVelocitàVal.TabIndex = 281
        Me.lblEvGasVelocitàVal.Text = "L"
        '
        'lblEvGasPortataVal
        '
        Me.lblEvGasPortataVal.AutoSize = True
        Me.lblEvGasPortataVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasPortataVal.Location = New System.Drawing.Point(188, 17)
        Me.lblEvGasPortataVal.Name = "lblEvGasPortataVal"
        Me.lblEvGasPortataVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasPortataVal.TabIndex = 280
        Me.lblEvGasPortataVal.Text = "L"
        '
        'lblEvGasVal
        '
        Me.lblEvGasVal.AutoSize = True
        Me.lblEvGasVal.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasVal.Location = New System.Drawing.Point(188, 3)
        Me.lblEvGasVal.Name = "lblEvGasVal"
        Me.lblEvGasVal.Size = New System.Drawing.Size(13, 13)
        Me.lblEvGasVal.TabIndex = 279
        Me.lblEvGasVal.Text = "L"
        '
        'lblEvAltezzaSlm
        '
        Me.lblEvAltezzaSlm.AutoSize = True
        Me.lblEvAltezzaSlm.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvAltezzaSlm.Location = New System.Drawing.Point(16, 313)
        Me.lblEvAltezzaSlm.Name = "lblEvAltezzaSlm"
        Me.lblEvAltezzaSlm.Size = New System.Drawing.Size(84, 13)
        Me.lblEvAltezzaSlm.TabIndex = 268
        Me.lblEvAltezzaSlm.Text = "Altezza s.l.m."
        '
        'lblEvFattoreFouling
        '
        Me.lblEvFattoreFouling.AutoSize = True
        Me.lblEvFattoreFouling.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFattoreFouling.Location = New System.Drawing.Point(16, 297)
        Me.lblEvFattoreFouling.Name = "lblEvFattoreFouling"
        Me.lblEvFattoreFouling.Size = New System.Drawing.Size(89, 13)
        Me.lblEvFattoreFouling.TabIndex = 267
        Me.lblEvFattoreFouling.Text = "Fattore fouling"
        '
        'lblEvFattoreSicurezza
        '
        Me.lblEvFattoreSicurezza.AutoSize = True
        Me.lblEvFattoreSicurezza.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFattoreSicurezza.Location = New System.Drawing.Point(16, 281)
        Me.lblEvFattoreSicurezza.Name = "lblEvFattoreSicurezza"
        Me.lblEvFattoreSicurezza.Size = New System.Drawing.Size(104, 13)
        Me.lblEvFattoreSicurezza.TabIndex = 266
        Me.lblEvFattoreSicurezza.Text = "Fatture sicurezza"
        '
        'lblEvResa
        '
        Me.lblEvResa.AutoSize = True
        Me.lblEvResa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvResa.Location = New System.Drawing.Point(1, 265)
        Me.lblEvResa.Name = "lblEvResa"
        Me.lblEvResa.Size = New System.Drawing.Size(42, 13)
        Me.lblEvResa.TabIndex = 264
        Me.lblEvResa.Text = "Resa:"
        '
        'lblEvTempSurriscaldamento
        '
        Me.lblEvTempSurriscaldamento.AutoSize = True
        Me.lblEvTempSurriscaldamento.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvTempSurriscaldamento.Location = New System.Drawing.Point(17, 232)
        Me.lblEvTempSurriscaldamento.Name = "lblEvTempSurriscaldamento"
        Me.lblEvTempSurriscaldamento.Size = New System.Drawing.Size(147, 13)
        Me.lblEvTempSurriscaldamento.TabIndex = 263
        Me.lblEvTempSurriscaldamento.Text = "Temp. Surriscaldamento"
        '
        'lblEvFluidoIntenroTempCond
        '
        Me.lblEvFluidoIntenroTempCond.AutoSize = True
        Me.lblEvFluidoIntenroTempCond.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoIntenroTempCond.Location = New System.Drawing.Point(16, 167)
        Me.lblEvFluidoIntenroTempCond.Name = "lblEvFluidoIntenroTempCond"
        Me.lblEvFluidoIntenroTempCond.Size = New System.Drawing.Size(134, 13)
        Me.lblEvFluidoIntenroTempCond.TabIndex = 261
        Me.lblEvFluidoIntenroTempCond.Text = "Temp. Condensazione"
        '
        'lblEvFluidoInternoPortata
        '
        Me.lblEvFluidoInternoPortata.AutoSize = True
        Me.lblEvFluidoInternoPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvFluidoInternoPortata.Location = New System.Drawing.Point(16, 151)
        Me.lblEvFluidoInternoPortata.Name = "lblEvFluidoInternoPortata"
        Me.lblEvFluidoInternoPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblEvFluidoInternoPortata.TabIndex = 260
        Me.lblEvFluidoInternoPortata.Text = "Portata"
        '
        'lblEvFluidoInterno
        '
        Me.lblEvFluidoInterno.AutoSize = True
        Me.lblEvFluidoInterno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvFluidoInterno.Location = New System.Drawing.Point(1, 137)
        Me.lblEvFluidoInterno.Name = "lblEvFluidoInterno"
        Me.lblEvFluidoInterno.Size = New System.Drawing.Size(102, 13)
        Me.lblEvFluidoInterno.TabIndex = 259
        Me.lblEvFluidoInterno.Text = "Fluido interno:"
        '
        'lblEvGasAcqua
        '
        Me.lblEvGasAcqua.AutoSize = True
        Me.lblEvGasAcqua.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasAcqua.Location = New System.Drawing.Point(16, 77)
        Me.lblEvGasAcqua.Name = "lblEvGasAcqua"
        Me.lblEvGasAcqua.Size = New System.Drawing.Size(166, 13)
        Me.lblEvGasAcqua.TabIndex = 258
        Me.lblEvGasAcqua.Text = "Contenuto d'Acqua In e Out"
        '
        'lblEvGasVelocità
        '
        Me.lblEvGasVelocità.AutoSize = True
        Me.lblEvGasVelocità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasVelocità.Location = New System.Drawing.Point(16, 32)
        Me.lblEvGasVelocità.Name = "lblEvGasVelocità"
        Me.lblEvGasVelocità.Size = New System.Drawing.Size(52, 13)
        Me.lblEvGasVelocità.TabIndex = 257
        Me.lblEvGasVelocità.Text = "Velocità"
        '
        'lblEvGasUmidità
        '
        Me.lblEvGasUmidità.AutoSize = True
        Me.lblEvGasUmidità.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasUmidità.Location = New System.Drawing.Point(16, 62)
        Me.lblEvGasUmidità.Name = "lblEvGasUmidità"
        Me.lblEvGasUmidità.Size = New System.Drawing.Size(151, 13)
        Me.lblEvGasUmidità.TabIndex = 256
        Me.lblEvGasUmidità.Text = "Umidità Relativa In e Out"
        '
        'lblEvGasTemp
        '
        Me.lblEvGasTemp.AutoSize = True
        Me.lblEvGasTemp.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasTemp.Location = New System.Drawing.Point(16, 47)
        Me.lblEvGasTemp.Name = "lblEvGasTemp"
        Me.lblEvGasTemp.Size = New System.Drawing.Size(132, 13)
        Me.lblEvGasTemp.TabIndex = 255
        Me.lblEvGasTemp.Text = "Temperatura In e Out"
        '
        'lblEvGasPortata
        '
        Me.lblEvGasPortata.AutoSize = True
        Me.lblEvGasPortata.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblEvGasPortata.Location = New System.Drawing.Point(16, 17)
        Me.lblEvGasPortata.Name = "lblEvGasPortata"
        Me.lblEvGasPortata.Size = New System.Drawing.Size(48, 13)
        Me.lblEvGasPortata.TabIndex = 254
        Me.lblEvGasPortata.Text = "Portata"
        '
        'lblEvGas
        '
        Me.lblEvGas.AutoSize = True
        Me.lblEvGas.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvGas.Location = New System.Drawing.Point(1, 3)
        Me.lblEvGas.Name = "lblEvGas"
        Me.lblEvGas.Size = New System.Drawing.Size(89, 13)
        Me.lblEvGas.TabIndex = 253
        Me.lblEvGas.Text = "Gas Esterno:"
        '
        'DimResult
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.Controls.Add(Me.lblMaterialeAlette)
        Me.Controls.Add(Me.lblAletteVal0)
        Me.Controls.Add(Me.lblAletteVal1)
        Me.Controls.Add(Me.lblAletteVal2)
        Me.Controls.Add(Me.lblAletteVal4)
        Me.Controls.Add(Me.lblAletteVal3)
        Me.Controls.Add(Me.lblMaterialeTubi)
        Me.Controls.Add(Me.lblTubiVal0)
        Me.Controls.Add(Me.lblTubiVal1)
        Me.Controls.Add(Me.lblTubiVal2)
        Me.Controls.Add(Me.lblTubiVal3)
        Me.Controls.Add(Me.lblTubiVal4)
        Me.Controls.Add(Me.picCancel)
        Me.Controls.Add(Me.picPrint)
        Me.Controls.Add(Me.panEvaporante)
        Me.Controls.Add(Me.panRaffreddante)
        Me.Controls.Add(Me.panCondensante)
        Me.Controls.Add(Me.panRiscaldante)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.lblBatteria)
        Me.Controls.Add(Me.lblBatteriaVal)
        Me.Name = "DimResult"
        Me.Size = New System.Drawing.Size(628, 434)
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panCondensante.ResumeLayout(False)
        Me.panCondensante.PerformLayout()
        Me.panRiscaldante.ResumeLayout(False)
        Me.panRiscaldante.PerformLayout()
        Me.panRaffreddante.ResumeLayout(False)
        Me.panRaffreddante.PerformLayout()
        Me.panEvaporante.ResumeLayout(False)
        Me.panEvaporante.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Button104 = New System.Windows.Forms.Button
        Me.btnCalcHeatingCoil = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.picCopyCodeHeating = New System.Windows.Forms.PictureBox
        Me.TextBox210 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.cmbDorvoVexHeating = New System.Windows.Forms.ComboBox
        Me.cmbMivaDexHeating = New System.Windows.Forms.ComboBox
        Me.cmbMilazoHeating = New System.Windows.Forms.ComboBox
        Me.lblNCircuitiRiscaldante = New System.Windows.Forms.Label
        Me.TextBox208 = New System.Windows.Forms.Label
        Me.TextBox209 = New System.Windows.Forms.Label
        Me.TextBox202 = New System.Windows.Forms.Label
        Me.TextBox206 = New System.Windows.Forms.Label
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.txtNRows_Heating = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label235 = New System.Windows.Forms.Label
        Me.Button114 = New System.Windows.Forms.Button
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.cmbDorvoVexCooling = New System.Windows.Forms.ComboBox
        Me.cmbMivaDexCooling = New System.Windows.Forms.ComboBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.lblReynoldsHeater = New System.Windows.Forms.Label
        Me.lblTitleReynoldsHeater = New System.Windows.Forms.Label
        Me.TextBox201 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Button49 = New System.Windows.Forms.Button
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry = New System.Windows.Forms.Label
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.lblRiscaldanteAriaPerditaDiCarico = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label525 = New System.Windows.Forms.Label
        Me.Label526 = New System.Windows.Forms.Label
        Me.Label521 = New System.Windows.Forms.Label
        Me.Label522 = New System.Windows.Forms.Label
        Me.Label523 = New System.Windows.Forms.Label
        Me.Label524 = New System.Windows.Forms.Label
        Me.Button107 = New System.Windows.Forms.Button
        Me.btnCalcCoolingCoil = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.picCopyCodeCooling = New System.Windows.Forms.PictureBox
        Me.TextBox230 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.cmbMilazoCooling = New System.Windows.Forms.ComboBox
        Me.lblNCircuitiRaffreddante = New System.Windows.Forms.Label
        Me.TextBox223 = New System.Windows.Forms.Label
        Me.TextBox224 = New System.Windows.Forms.Label
        Me.TextBox225 = New System.Windows.Forms.Label
        Me.TextBox229 = New System.Windows.Forms.Label
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.txtNRows_Cooling = New System.Windows.Forms.TextBox
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.Label329 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.lblReynoldsCooler = New System.Windows.Forms.Label
        Me.lblTitleReynoldsCooler = New System.Windows.Forms.Label
        Me.TextBox220 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.lblRaffreddanteAriaPerditaDiCarico = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox215 = New System.Windows.Forms.TextBox
        Me.TextBox216 = New System.Windows.Forms.TextBox
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label555 = New System.Windows.Forms.Label
        Me.Label554 = New System.Windows.Forms.Label
        Me.Label552 = New System.Windows.Forms.Label
        Me.Label553 = New System.Windows.Forms.Label
        Me.Label548 = New System.Windows.Forms.Label
        Me.Label549 = New System.Windows.Forms.Label
        Me.Label550 = New System.Windows.Forms.Label
        Me.Label551 = New System.Windows.Forms.Label
        Me.Button110 = New System.Windows.Forms.Button
        Me.btnCalcEvaporatingCoil = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label383 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.picCopyCodeEvaporating = New System.Windows.Forms.PictureBox
        Me.TextBox231 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.cmbMivaDexEvaporating = New System.Windows.Forms.ComboBox
        Me.lblNCircuitiEvaporante = New System.Windows.Forms.Label
        Me.TextBox233 = New System.Windows.Forms.Label
        Me.TextBox234 = New System.Windows.Forms.Label
        Me.TextBox235 = New System.Windows.Forms.Label
        Me.TextBox239 = New System.Windows.Forms.Label
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.Label389 = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.Label391 = New System.Windows.Forms.Label
        Me.Label392 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.Label394 = New System.Windows.Forms.Label
        Me.Label395 = New System.Windows.Forms.Label
        Me.Label396 = New System.Windows.Forms.Label
        Me.Label397 = New System.Windows.Forms.Label
        Me.Label398 = New System.Windows.Forms.Label
        Me.Label399 = New System.Windows.Forms.Label
        Me.Label400 = New System.Windows.Forms.Label
        Me.Label401 = New System.Windows.Forms.Label
        Me.Label402 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.TextBox232 = New System.Windows.Forms.TextBox
        Me.txtNRows_Evaporating = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.Button73 = New System.Windows.Forms.Button
        Me.Label404 = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.Label405 = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label409 = New System.Windows.Forms.Label
        Me.Label410 = New System.Windows.Forms.Label
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.grpFluidEvaporator = New System.Windows.Forms.GroupBox
        Me.lblReynoldsEvaporating = New System.Windows.Forms.Label
        Me.lblTitleReynoldsEvaporating = New System.Windows.Forms.Label
        Me.lblEvaporatorDew = New System.Windows.Forms.Label
        Me.TextBox241 = New System.Windows.Forms.Label
        Me.TextBox242 = New System.Windows.Forms.Label
        Me.TextBox244 = New System.Windows.Forms.Label
        Me.Label562 = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label418 = New System.Windows.Forms.Label
        Me.Label419 = New System.Windows.Forms.Label
        Me.Label420 = New System.Windows.Forms.Label
        Me.Label556 = New System.Windows.Forms.Label
        Me.Label557 = New System.Windows.Forms.Label
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label423 = New System.Windows.Forms.Label
        Me.Label424 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.Label412 = New System.Windows.Forms.Label
        Me.Button79 = New System.Windows.Forms.Button
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label413 = New System.Windows.Forms.Label
        Me.Label414 = New System.Windows.Forms.Label
        Me.Label415 = New System.Windows.Forms.Label
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.Label425 = New System.Windows.Forms.Label
        Me.Label426 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.lblEvaporanteAriaPerditaDiCarico_Dry = New System.Windows.Forms.Label
        Me.Label450 = New System.Windows.Forms.Label
        Me.Label451 = New System.Windows.Forms.Label
        Me.Label434 = New System.Windows.Forms.Label
        Me.Label435 = New System.Windows.Forms.Label
        Me.Label436 = New System.Windows.Forms.Label
        Me.Label437 = New System.Windows.Forms.Label
        Me.Label438 = New System.Windows.Forms.Label
        Me.Label439 = New System.Windows.Forms.Label
        Me.Label440 = New System.Windows.Forms.Label
        Me.Label448 = New System.Windows.Forms.Label
        Me.Label449 = New System.Windows.Forms.Label
        Me.Label452 = New System.Windows.Forms.Label
        Me.Label453 = New System.Windows.Forms.Label
        Me.lblEvaporanteAriaPerditaDiCarico = New System.Windows.Forms.Label
        Me.Label428 = New System.Windows.Forms.Label
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label430 = New System.Windows.Forms.Label
        Me.Label431 = New System.Windows.Forms.Label
        Me.Label432 = New System.Windows.Forms.Label
        Me.Label433 = New System.Windows.Forms.Label
        Me.Label441 = New System.Windows.Forms.Label
        Me.Label442 = New System.Windows.Forms.Label
        Me.Label443 = New System.Windows.Forms.Label
        Me.Label444 = New System.Windows.Forms.Label
        Me.TextBox245 = New System.Windows.Forms.TextBox
        Me.TextBox246 = New System.Windows.Forms.TextBox
        Me.TextBox247 = New System.Windows.Forms.TextBox
        Me.TextBox248 = New System.Windows.Forms.TextBox
        Me.TextBox249 = New System.Windows.Forms.TextBox
        Me.Label445 = New System.Windows.Forms.Label
        Me.Label446 = New System.Windows.Forms.Label
        Me.Label447 = New System.Windows.Forms.Label
        Me.Label558 = New System.Windows.Forms.Label
        Me.Label559 = New System.Windows.Forms.Label
        Me.Label560 = New System.Windows.Forms.Label
        Me.Label561 = New System.Windows.Forms.Label
        Me.Button113 = New System.Windows.Forms.Button
        Me.btnCalcCondensingCoil = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label459 = New System.Windows.Forms.Label
        Me.Label456 = New System.Windows.Forms.Label
        Me.Label454 = New System.Windows.Forms.Label
        Me.Label455 = New System.Windows.Forms.Label
        Me.Label457 = New System.Windows.Forms.Label
        Me.Label458 = New System.Windows.Forms.Label
        Me.Label460 = New System.Windows.Forms.Label
        Me.Label461 = New System.Windows.Forms.Label
        Me.Label462 = New System.Windows.Forms.Label
        Me.Label463 = New System.Windows.Forms.Label
        Me.Label464 = New System.Windows.Forms.Label
        Me.Label465 = New System.Windows.Forms.Label
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label466 = New System.Windows.Forms.Label
        Me.Label467 = New System.Windows.Forms.Label
        Me.Label468 = New System.Windows.Forms.Label
        Me.Label469 = New System.Windows.Forms.Label
        Me.Label470 = New System.Windows.Forms.Label
        Me.Label471 = New System.Windows.Forms.Label
        Me.Label472 = New System.Windows.Forms.Label
        Me.Label473 = New System.Windows.Forms.Label
        Me.Label474 = New System.Windows.Forms.Label
        Me.Label475 = New System.Windows.Forms.Label
        Me.Label476 = New System.Windows.Forms.Label
        Me.Label477 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.picCopyCodeCondensing = New System.Windows.Forms.PictureBox
        Me.TextBox250 = New System.Windows.Forms.Label
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.lblNCircuitiCondensante = New System.Windows.Forms.Label
        Me.TextBox252 = New System.Windows.Forms.Label
        Me.TextBox253 = New System.Windows.Forms.Label
        Me.TextBox254 = New System.Windows.Forms.Label
        Me.TextBox258 = New System.Windows.Forms.Label
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.TextBox251 = New System.Windows.Forms.TextBox
        Me.txtNRows_Condensing = New System.Windows.Forms.TextBox
        Me.TextBox256 = New System.Windows.Forms.TextBox
        Me.TextBox257 = New System.Windows.Forms.TextBox
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Label478 = New System.Windows.Forms.Label
        Me.Label479 = New System.Windows.Forms.Label
        Me.Label480 = New System.Windows.Forms.Label
        Me.Label481 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Label483 = New System.Windows.Forms.Label
        Me.Label484 = New System.Windows.Forms.Label
        Me.Label485 = New System.Windows.Forms.Label
        Me.Label486 = New System.Windows.Forms.Label
        Me.Label487 = New System.Windows.Forms.Label
        Me.Label488 = New System.Windows.Forms.Label
        Me.Label489 = New System.Windows.Forms.Label
        Me.Label490 = New System.Windows.Forms.Label
        Me.Label491 = New System.Windows.Forms.Label
        Me.Label492 = New System.Windows.Forms.Label
        Me.Label493 = New System.Windows.Forms.Label
        Me.Label494 = New System.Windows.Forms.Label
        Me.Label495 = New System.Windows.Forms.Label
        Me.Label496 = New System.Windows.Forms.Label
        Me.Label497 = New System.Windows.Forms.Label
        Me.Label498 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.TextBox259 = New System.Windows.Forms.TextBox
        Me.Label503 = New System.Windows.Forms.Label
        Me.Label499 = New System.Windows.Forms.Label
        Me.Label500 = New System.Windows.Forms.Label
        Me.Label501 = New System.Windows.Forms.Label
        Me.Label502 = New System.Windows.Forms.Label
        Me.Label504 = New System.Windows.Forms.Label
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.lblReynolsCondensator = New System.Windows.Forms.Label
        Me.lblTitleReynolsCondensator = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox261 = New System.Windows.Forms.Label
        Me.TextBox260 = New System.Windows.Forms.Label
        Me.TextBox263 = New System.Windows.Forms.Label
        Me.Label565 = New System.Windows.Forms.Label
        Me.Label510 = New System.Windows.Forms.Label
        Me.Label515 = New System.Windows.Forms.Label
        Me.Label516 = New System.Windows.Forms.Label
        Me.Label517 = New System.Windows.Forms.Label
        Me.Label518 = New System.Windows.Forms.Label
        Me.Label563 = New System.Windows.Forms.Label
        Me.Label564 = New System.Windows.Forms.Label
        Me.Label505 = New System.Windows.Forms.Label
        Me.Label506 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.Label509 = New System.Windows.Forms.Label
        Me.Button95 = New System.Windows.Forms.Button
        Me.Label511 = New System.Windows.Forms.Label
        Me.Label512 = New System.Windows.Forms.Label
        Me.Label513 = New System.Windows.Forms.Label
        Me.Label514 = New System.Windows.Forms.Label
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.Label519 = New System.Windows.Forms.Label
        Me.Label520 = New System.Windows.Forms.Label
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.lblCondensanteAriaPerditaDiCarico_Dry = New System.Windows.Forms.Label
        Me.Label534 = New System.Windows.Forms.Label
        Me.Label535 = New System.Windows.Forms.Label
        Me.Label536 = New System.Windows.Forms.Label
        Me.Label537 = New System.Windows.Forms.Label
        Me.Label538 = New System.Windows.Forms.Label
        Me.Label539 = New System.Windows.Forms.Label
        Me.Label540 = New System.Windows.Forms.Label
        Me.lblCondensanteAriaPerditaDiCarico = New System.Windows.Forms.Label
        Me.Label528 = New System.Windows.Forms.Label
        Me.Label529 = New System.Windows.Forms.Label
        Me.Label530 = New System.Windows.Forms.Label
        Me.Label531 = New System.Windows.Forms.Label
        Me.Label532 = New System.Windows.Forms.Label
        Me.Label533 = New System.Windows.Forms.Label
        Me.Label541 = New System.Windows.Forms.Label
        Me.Label542 = New System.Windows.Forms.Label
        Me.Label543 = New System.Windows.Forms.Label
        Me.Label544 = New System.Windows.Forms.Label
        Me.TextBox264 = New System.Windows.Forms.TextBox
        Me.TextBox265 = New System.Windows.Forms.TextBox
        Me.TextBox266 = New System.Windows.Forms.TextBox
        Me.TextBox267 = New System.Windows.Forms.TextBox
        Me.TextBox268 = New System.Windows.Forms.TextBox
        Me.Label545 = New System.Windows.Forms.Label
        Me.Label546 = New System.Windows.Forms.Label
        Me.Label547 = New System.Windows.Forms.Label
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.panelBatteriaRiscaldante = New System.Windows.Forms.Panel
        Me.panelBatteriaRaffreddante = New System.Windows.Forms.Panel
        Me.panelBatteriaEvaporante = New System.Windows.Forms.Panel
        Me.panelBatteriaCondensante = New System.Windows.Forms.Panel
        Me.lblHome = New System.Windows.Forms.Label
        Me.lblWhat = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picMainMonorec = New System.Windows.Forms.PictureBox
        Me.picMonorec = New System.Windows.Forms.PictureBox
        Me.picConfSave = New System.Windows.Forms.PictureBox
        Me.picRaffreddante = New System.Windows.Forms.PictureBox
        Me.picRiscaldante = New System.Windows.Forms.PictureBox
        Me.picEvaporante = New System.Windows.Forms.PictureBox
        Me.picCondensante = New System.Windows.Forms.PictureBox
        Me.pnlHeaderGardetro = New System.Windows.Forms.Panel
        Me.panZalvivio = New System.Windows.Forms.Panel
        Me.picZalvivio = New System.Windows.Forms.PictureBox
        Me.panCalmelix = New System.Windows.Forms.Panel
        Me.picCalmelix = New System.Windows.Forms.PictureBox
        Me.panBelritia = New System.Windows.Forms.Panel
        Me.picBelritia = New System.Windows.Forms.PictureBox
        Me.panFendavia = New System.Windows.Forms.Panel
        Me.picFendavia = New System.Windows.Forms.PictureBox
        Me.pan4D = New System.Windows.Forms.Panel
        Me.lbl4D = New System.Windows.Forms.Label
        Me.pic4D = New System.Windows.Forms.PictureBox
        Me.lblMail = New System.Windows.Forms.Label
        Me.lblWeb = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.picGardetro = New System.Windows.Forms.PictureBox
        Me.panDaldenia = New System.Windows.Forms.Panel
        Me.picDaldenia = New System.Windows.Forms.PictureBox
        Me.picMain4D = New System.Windows.Forms.PictureBox
        Me.picMainFendavia = New System.Windows.Forms.PictureBox
        Me.lblConfiguration = New System.Windows.Forms.Label
        Me.panConfiguration = New System.Windows.Forms.Panel
        Me.grpPDF = New System.Windows.Forms.GroupBox
        Me.txtPDFFolder = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.radioPDFFolder = New System.Windows.Forms.RadioButton
        Me.radioPDFUseTemp = New System.Windows.Forms.RadioButton
        Me.lblTimeOutMonorec = New System.Windows.Forms.Label
        Me.lblTimeOutRecalc = New System.Windows.Forms.Label
        Me.txtMonorecTimeOut = New System.Windows.Forms.TextBox
        Me.picConfUser = New System.Windows.Forms.PictureBox
        Me.cmbLinguaStampa = New System.Windows.Forms.ComboBox
        Me.cmbPaese = New System.Windows.Forms.ComboBox
        Me.lblLinguaStampa = New System.Windows.Forms.Label
        Me.lblPaese = New System.Windows.Forms.Label
        Me.txtREcalcTimeOut = New System.Windows.Forms.TextBox
        Me.lblTempoAttesa = New System.Windows.Forms.Label
        Me.lblBatteriaEvaporante = New System.Windows.Forms.Label
        Me.lblBatteriaCondensante = New System.Windows.Forms.Label
        Me.lblMonorec = New System.Windows.Forms.Label
        Me.lblBatteriaRiscaldante = New System.Windows.Forms.Label
        Me.lblBatteriaRaffreddante = New System.Windows.Forms.Label
        Me.panelMain = New System.Windows.Forms.Panel
        Me.picRaffreddanteMain = New System.Windows.Forms.PictureBox
        Me.picRiscaldanteMain = New System.Windows.Forms.PictureBox
        Me.picCondensanteMain = New System.Windows.Forms.PictureBox
        Me.picEvaporanteMain = New System.Windows.Forms.PictureBox
        Me.picMain = New System.Windows.Forms.PictureBox
        Me.picMainBelritia = New System.Windows.Forms.PictureBox
        Me.picMainCalmelix = New System.Windows.Forms.PictureBox
        Me.picMainDaldenia = New System.Windows.Forms.PictureBox
        Me.picMainZalvivio = New System.Windows.Forms.PictureBox
        Me.lblHelpdesk = New System.Windows.Forms.Label
        Me.lblRequestCode = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.picCopyCodeHeating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.picCopyCodeCooling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.picCopyCodeEvaporating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.grpFluidEvaporator.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        CType(Me.picCopyCodeCondensing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.panelBatteriaRiscaldante.SuspendLayout()
        Me.panelBatteriaRaffreddante.SuspendLayout()
        Me.panelBatteriaEvaporante.SuspendLayout()
        Me.panelBatteriaCondensante.SuspendLayout()
        CType(Me.picMainMonorec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMonorec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picConfSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRaffreddante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRiscaldante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEvaporante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCondensante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeaderGardetro.SuspendLayout()
        Me.panZalvivio.SuspendLayout()
        CType(Me.picZalvivio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panCalmelix.SuspendLayout()
        CType(Me.picCalmelix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panBelritia.SuspendLayout()
        CType(Me.picBelritia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFendavia.SuspendLayout()
        CType(Me.picFendavia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan4D.SuspendLayout()
        CType(Me.pic4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGardetro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panDaldenia.SuspendLayout()
        CType(Me.picDaldenia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMain4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMainFendavia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panConfiguration.SuspendLayout()
        Me.grpPDF.SuspendLayout()
        CType(Me.picConfUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelMain.SuspendLayout()
        CType(Me.picRaffreddanteMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRiscaldanteMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCondensanteMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEvaporanteMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMainBelritia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMainCalmelix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMainDaldenia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMainZalvivio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(1624, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(408, 580)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        Me.TabControl1.Visible = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.ListBox4)
        Me.TabPage10.Controls.Add(Me.ListBox3)
        Me.TabPage10.Controls.Add(Me.ListBox2)
        Me.TabPage10.Controls.Add(Me.ListBox1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(400, 554)
        Me.TabPage10.TabIndex = 13
        Me.TabPage10.Text = "Save"
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(16, 176)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(LOGPIXELSX, 43)
        Me.ListBox4.TabIndex = 9
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(264, 176)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(120, 264)
        Me.ListBox3.TabIndex = 2
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(136, 176)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 264)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(16, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(368, 82)
        Me.ListBox1.TabIndex = 0
        '
        'Label251
        '
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label251.Location = New System.Drawing.Point(70, 438)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(48, 12)
        Me.Label251.TabIndex = 30
        Me.Label251.Text = "123456"
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label150.Location = New System.Drawing.Point(70, 426)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(48, 12)
        Me.Label150.TabIndex = 29
        Me.Label150.Text = "123456"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label85.Location = New System.Drawing.Point(14, 438)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(48, 12)
        Me.Label85.TabIndex = 28
        Me.Label85.Text = "123456"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label84.Location = New System.Drawing.Point(14, 426)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(48, 12)
        Me.Label84.TabIndex = 27
        Me.Label84.Text = "123456"
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Transparent
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button104.Location = New System.Drawing.Point(97, 349)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(72, 44)
        Me.Button104.TabIndex = 26
        Me.Button104.TabStop = False
        Me.Button104.Text = "Disegni"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'btnCalcHeatingCoil
        '
        Me.btnCalcHeatingCoil.BackColor = System.Drawing.Color.Transparent
        Me.btnCalcHeatingCoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCalcHeatingCoil.Location = New System.Drawing.Point(269, 198)
        Me.btnCalcHeatingCoil.Name = "btnCalcHeatingCoil"
        Me.btnCalcHeatingCoil.Size = New System.Drawing.Size(72, 44)
        Me.btnCalcHeatingCoil.TabIndex = 25
        Me.btnCalcHeatingCoil.TabStop = False
        Me.btnCalcHeatingCoil.Text = "Calcola"
        Me.btnCalcHeatingCoil.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Transparent
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button102.Location = New System.Drawing.Point(269, 151)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(72, 44)
        Me.Button102.TabIndex = 24
        Me.Button102.TabStop = False
        Me.Button102.Text = "Stampa"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button7.Location = New System.Drawing.Point(269, 104)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 44)
        Me.Button7.TabIndex = 23
        Me.Button7.TabStop = False
        Me.Button7.Text = "Dati Tecnici"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label247)
        Me.GroupBox16.Controls.Add(Me.Label243)
        Me.GroupBox16.Controls.Add(Me.Label244)
        Me.GroupBox16.Controls.Add(Me.Label242)
        Me.GroupBox16.Controls.Add(Me.Label245)
        Me.GroupBox16.Controls.Add(Me.Label246)
        Me.GroupBox16.Controls.Add(Me.Label236)
        Me.GroupBox16.Controls.Add(Me.Label237)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Controls.Add(Me.Label10)
        Me.GroupBox16.Controls.Add(Me.Label238)
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.Label239)
        Me.GroupBox16.Controls.Add(Me.Label8)
        Me.GroupBox16.Controls.Add(Me.Label240)
        Me.GroupBox16.Controls.Add(Me.Label7)
        Me.GroupBox16.Controls.Add(Me.Label241)
        Me.GroupBox16.Controls.Add(Me.Label6)
        Me.GroupBox16.Controls.Add(Me.Label5)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox16.Location = New System.Drawing.Point(269, 292)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(341, 54)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Parametri Geometrici"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(184, 15)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(78, 14)
        Me.Label247.TabIndex = 61
        Me.Label247.Text = "Volume Interno"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.Location = New System.Drawing.Point(297, 33)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(0, 14)
        Me.Label243.TabIndex = 65
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(273, 33)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(18, 14)
        Me.Label244.TabIndex = 64
        Me.Label244.Text = "kg"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Black
        Me.Label242.Location = New System.Drawing.Point(297, 15)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(0, 14)
        Me.Label242.TabIndex = 66
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(273, 15)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(25, 14)
        Me.Label245.TabIndex = 63
        Me.Label245.Text = "dm³"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(184, 33)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(69, 14)
        Me.Label246.TabIndex = 62
        Me.Label246.Text = "Peso Stimato"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Location = New System.Drawing.Point(144, 33)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(0, 14)
        Me.Label236.TabIndex = 60
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.Location = New System.Drawing.Point(144, 15)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(0, 14)
        Me.Label237.TabIndex = 59
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Location = New System.Drawing.Point(-90, -161)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 15)
        Me.Label11.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Location = New System.Drawing.Point(-90, -179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 15)
        Me.Label10.TabIndex = 30
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(120, 33)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(19, 14)
        Me.Label238.TabIndex = 58
        Me.Label238.Text = "m²"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Location = New System.Drawing.Point(-90, -197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 15)
        Me.Label9.TabIndex = 29
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(120, 15)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(19, 14)
        Me.Label239.TabIndex = 57
        Me.Label239.Text = "m²"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Location = New System.Drawing.Point(-90, -215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 15)
        Me.Label8.TabIndex = 28
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(5, 33)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(114, 14)
        Me.Label240.TabIndex = 56
        Me.Label240.Text = "Superficie Secondaria"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Location = New System.Drawing.Point(-90, -233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 15)
        Me.Label7.TabIndex = 27
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(5, 15)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(97, 14)
        Me.Label241.TabIndex = 55
        Me.Label241.Text = "Superficie Primaria"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(-90, -251)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 15)
        Me.Label6.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(-90, -269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 15)
        Me.Label5.TabIndex = 25
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Transparent
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button48.Location = New System.Drawing.Point(181, 349)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(72, 44)
        Me.Button48.TabIndex = 21
        Me.Button48.TabStop = False
        Me.Button48.Text = "Prezzo"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(182, 432)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(LOGPIXELSX, 18)
        Me.Button47.TabIndex = 20
        Me.Button47.TabStop = False
        Me.Button47.Text = "Button47 vedi"
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Transparent
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button46.Location = New System.Drawing.Point(13, 349)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(72, 44)
        Me.Button46.TabIndex = 19
        Me.Button46.TabStop = False
        Me.Button46.Text = "Archivio"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label258)
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
    End Sub

End Class

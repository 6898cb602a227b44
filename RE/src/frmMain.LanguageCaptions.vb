Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Imports UpdateProject
Imports System.Security.Permissions
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Text.Encoding
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Shared frmOptions_lblWait_Text As String

    ''' <summary>
    ''' Fills the main screen's fixed texts from the strings held in ListBox4 for the language in
    ''' LANGUAGE__FILE. Each item index is a base plus the language number, and the bases step by
    ''' 10. So the language number must stay in 0-9, or it reads another string's entries. For
    ''' example, language 2 reads item 12 for the first block and item 22 for the second. Language
    ''' 10 would read item 20, which is the second string in language 0.
    ''' </summary>
    Function Get_Language_FILE()
        ' The language is read once here, so changing LANGUAGE__FILE later has no effect until
        ' this method runs again.
        Dim nlingua As Integer = LANGUAGE__FILE
        ' Items must already be loaded before this runs. A ListBox throws
        ' ArgumentOutOfRangeException for any index past its last item, and that stops the method
        ' partway with some texts already switched.
        Dim lingua As ListBox = ListBox4


        ' The same text goes to four controls that share one base index. Any new control showing
        ' this text needs its own line with the same base.
        Label177.Text = CStr(lingua.Items(10 + nlingua)) 'SEDE
        Label286.Text = CStr(lingua.Items(10 + nlingua))
        Label447.Text = CStr(lingua.Items(10 + nlingua))
        Label547.Text = CStr(lingua.Items(10 + nlingua))

        Label178.Text = CStr(lingua.Items(20 + nlingua)) 'DESCRIZIONE
        Label285.Text = CStr(lingua.Items(20 + nlingua))
        Label446.Text = CStr(lingua.Items(20 + nlingua))
        Label546.Text = CStr(lingua.Items(20 + nlingua))

        Label179.Text = CStr(lingua.Items(30 + nlingua)) 'DATA
        Label284.Text = CStr(lingua.Items(30 + nlingua)) 'DATA
        Label445.Text = CStr(lingua.Items(30 + nlingua)) 'DATA
        Label545.Text = CStr(lingua.Items(30 + nlingua)) 'DATA

        Label180.Text = CStr(lingua.Items(40 + nlingua)) 'Analisi Condensante
        Label283.Text = CStr(lingua.Items(40 + nlingua)) 'Analisi Condensante
        Label444.Text = CStr(lingua.Items(40 + nlingua)) 'Analisi Condensante
        Label544.Text = CStr(lingua.Items(40 + nlingua)) 'Analisi Condensante

        Label181.Text = CStr(lingua.Items(50 + nlingua)) 'Parametri di calcolo
        Label282.Text = CStr(lingua.Items(50 + nlingua)) 'Parametri di calcolo
        Label443.Text = CStr(lingua.Items(50 + nlingua)) 'Parametri di calcolo
        Label543.Text = CStr(lingua.Items(50 + nlingua)) 'Parametri di calcolo

        Label182.Text = CStr(lingua.Items(60 + nlingua)) 'batteria
        Label281.Text = CStr(lingua.Items(60 + nlingua)) 'batteria
        Label442.Text = CStr(lingua.Items(60 + nlingua)) 'batteria
        Label542.Text = CStr(lingua.Items(60 + nlingua)) 'batteria

        Label183.Text = CStr(lingua.Items(70 + nlingua)) 'DefinizioneBatteria
        Label280.Text = CStr(lingua.Items(70 + nlingua)) 'DefinizioneBatteria
        Label441.Text = CStr(lingua.Items(70 + nlingua)) 'DefinizioneBatteria
        Label541.Text = CStr(lingua.Items(70 + nlingua)) 'DefinizioneBatteria

        Label359.Text = CStr(lingua.Items(80 + nlingua)) 'RISULTATI Condensante
        Label453.Text = CStr(lingua.Items(80 + nlingua)) 'RISULTATI Condensante
        ' This base comes from the constant LOGPIXELSY rather than a literal. Changing that
        ' constant changes which text these two labels read.
        Label358.Text = CStr(lingua.Items(LOGPIXELSY + nlingua)) 'R
        Label452.Text = CStr(lingua.Items(LOGPIXELSY + nlingua)) 'R

        Label209.Text = CStr(lingua.Items(100 + nlingua)) ' Progetto considerato 
        Label302.Text = CStr(lingua.Items(100 + nlingua)) 'disegno batteria
        Label426.Text = CStr(lingua.Items(100 + nlingua)) 'protocollo
        Label520.Text = CStr(lingua.Items(100 + nlingua)) 'protocollo

        Label208.Text = CStr(lingua.Items(110 + nlingua)) 'posizione: 
        Label301.Text = CStr(lingua.Items(110 + nlingua))

        Label207.Text = CStr(lingua.Items(120 + nlingua)) 'TENERE OPERAZIONI PRECEDENTI
        Label300.Text = CStr(lingua.Items(120 + nlingua))

        Label206.Text = CStr(lingua.Items(130 + nlingua)) 'REAZIONALE 
        Label299.Text = CStr(lingua.Items(130 + nlingua))
        Label423.Text = CStr(lingua.Items(130 + nlingua))
        Label506.Text = CStr(lingua.Items(130 + nlingua))

        Label205.Text = CStr(lingua.Items(140 + nlingua)) 'SEMPLIFICATO 
        Label298.Text = CStr(lingua.Items(140 + nlingua))

        Label204.Text = CStr(lingua.Items(150 + nlingua)) '...per i 3 campi sottostanti...
        Label297.Text = CStr(lingua.Items(150 + nlingua))
        Label421.Text = CStr(lingua.Items(150 + nlingua))
        Label505.Text = CStr(lingua.Items(150 + nlingua))

        Label208.Text = CStr(lingua.Items(110 + nlingua)) 'posizione: 
        Label301.Text = CStr(lingua.Items(110 + nlingua))

        Label207.Text = CStr(lingua.Items(120 + nlingua)) 'TENERE OPERAZIONI PRECEDENTI
        Label300.Text = CStr(lingua.Items(120 + nlingua))

        Label206.Text = CStr(lingua.Items(130 + nlingua)) 'REAZIONALE 
        Label299.Text = CStr(lingua.Items(130 + nlingua))

        Label205.Text = CStr(lingua.Items(140 + nlingua)) 'SEMPLIFICATO 
        Label298.Text = CStr(lingua.Items(140 + nlingua))

        Label204.Text = CStr(lingua.Items(150 + nlingua)) '...per i 3 campi sottostanti...
        Label297.Text = CStr(lingua.Items(150 + nlingua))

        Label519.Text = CStr(lingua.Items(160 + nlingua)) 'Geometria batteria condensante
        ' From here on, most texts go to a single control, not four.
        Label563.Text = CStr(lingua.Items(170 + nlingua)) 'quantità circuiti      
        Label425.Text = CStr(lingua.Items(180 + nlingua)) 'velocità frontale
        Label556.Text = CStr(lingua.Items(200 + nlingua)) 'peso specifico refrigerante
        Label508.Text = CStr(lingua.Items(210 + nlingua)) 'Efficienza 
        Label424.Text = CStr(lingua.Items(210 + nlingua)) 'Efficienza 
        Label422.Text = CStr(lingua.Items(220 + nlingua)) 'Bypassfactor
        Label507.Text = CStr(lingua.Items(230 + nlingua)) 'diametro esterno tubi

        Label217.Text = CStr(lingua.Items(250 + nlingua)) 'Curva approssimante
        Label308.Text = CStr(lingua.Items(250 + nlingua)) 'Curva approssimante
        Label410.Text = CStr(lingua.Items(250 + nlingua)) 'Curva approssimante
        Label504.Text = CStr(lingua.Items(250 + nlingua)) 'Curva approssimante

        Label216.Text = CStr(lingua.Items(260 + nlingua)) 'grafico eventuali curve aggiuntive
        Label307.Text = CStr(lingua.Items(260 + nlingua)) 'grafico eventuali curve aggiuntive
        Label409.Text = CStr(lingua.Items(260 + nlingua)) 'grafico eventuali curve aggiuntive
        Label503.Text = CStr(lingua.Items(260 + nlingua)) 'grafico eventuali curve aggiuntive

        Label233.Text = CStr(lingua.Items(300 + nlingua)) 'PERDITE CARICO
        Label328.Text = CStr(lingua.Items(300 + nlingua)) 'PERDITE CARICO
        Label403.Text = CStr(lingua.Items(300 + nlingua)) 'PERDITE CARICO
        Label497.Text = CStr(lingua.Items(300 + nlingua)) 'PERDITE CARICO

        Label232.Text = CStr(lingua.Items(310 + nlingua)) 'ARIA
        Label327.Text = CStr(lingua.Items(310 + nlingua)) 'ARIA
        Label402.Text = CStr(lingua.Items(310 + nlingua)) 'ARIA
        Label496.Text = CStr(lingua.Items(310 + nlingua)) 'ARIA

        Label231.Text = CStr(lingua.Items(320 + nlingua)) 'ACQUA
        Label326.Text = CStr(lingua.Items(320 + nlingua)) 'ACQUA
        Label401.Text = CStr(lingua.Items(320 + nlingua)) 'ACQUA
        Label495.Text = CStr(lingua.Items(320 + nlingua)) 'ACQUA

        Label230.Text = CStr(lingua.Items(330 + nlingua)) 'REFRIGERANTE
        Label325.Text = CStr(lingua.Items(330 + nlingua)) 'REFRIGERANTE
        Label400.Text = CStr(lingua.Items(330 + nlingua)) 'REFRIGERANTE
        Label494.Text = CStr(lingua.Items(330 + nlingua)) 'REFRIGERANTE

        Label229.Text = CStr(lingua.Items(340 + nlingua)) 'CONDENSA
        Label324.Text = CStr(lingua.Items(340 + nlingua)) 'CONDENSA
        Label399.Text = CStr(lingua.Items(340 + nlingua)) 'CONDENSA
        Label493.Text = CStr(lingua.Items(340 + nlingua)) 'CONDENSA

        Label228.Text = CStr(lingua.Items(350 + nlingua)) 'VUOTO SPINTO
        Label323.Text = CStr(lingua.Items(350 + nlingua)) 'VUOTO SPINTO
        Label398.Text = CStr(lingua.Items(350 + nlingua)) 'VUOTO SPINTO
        Label492.Text = CStr(lingua.Items(350 + nlingua)) 'VUOTO SPINTO

        Label227.Text = CStr(lingua.Items(360 + nlingua)) 'TOTALE
        Label322.Text = CStr(lingua.Items(360 + nlingua)) 'TOTALE
        Label397.Text = CStr(lingua.Items(360 + nlingua)) 'TOTALE
        Label491.Text = CStr(lingua.Items(360 + nlingua)) 'TOTALE

        Label235.Text = CStr(lingua.Items(370 + nlingua)) 'AL CORPO SCALDANTE
        Label315.Text = CStr(lingua.Items(370 + nlingua)) 'AL CORPO SCALDANTE
        Label390.Text = CStr(lingua.Items(370 + nlingua)) 'AL CORPO SCALDANTE
        Label484.Text = CStr(lingua.Items(370 + nlingua)) 'AL CORPO SCALDANTE

        Label241.Text = CStr(lingua.Items(400 + nlingua)) 'Portata totale
        Label341.Text = CStr(lingua.Items(400 + nlingua)) 'Portata totale
        Label371.Text = CStr(lingua.Items(400 + nlingua)) 'Portata totale
        Label465.Text = CStr(lingua.Items(400 + nlingua)) 'Portata totale

        Label240.Text = CStr(lingua.Items(410 + nlingua)) 'Calcola L gas
        Label340.Text = CStr(lingua.Items(410 + nlingua)) 'Calcola L gas
        Label370.Text = CStr(lingua.Items(410 + nlingua)) 'Calcola L gas
        Label464.Text = CStr(lingua.Items(410 + nlingua)) 'Calcola L gas

        Label247.Text = CStr(lingua.Items(420 + nlingua)) 'portatawaneggiata
        Label335.Text = CStr(lingua.Items(420 + nlingua)) 'portatawaneggiata
        Label365.Text = CStr(lingua.Items(420 + nlingua)) 'portatawaneggiata
        Label459.Text = CStr(lingua.Items(420 + nlingua)) 'portatawaneggiata

        Label246.Text = CStr(lingua.Items(430 + nlingua)) 'minrequilibrio
        Label334.Text = CStr(lingua.Items(430 + nlingua)) 'minrequilibrio
        Label364.Text = CStr(lingua.Items(430 + nlingua)) 'minrequilibrio
        Label458.Text = CStr(lingua.Items(430 + nlingua)) 'minrequilibrio

        Label259.Text = CStr(lingua.Items(440 + nlingua)) 'Potenza dissipata(rende)
        Label353.Text = CStr(lingua.Items(440 + nlingua)) 'Potenza dissipata
        Label383.Text = CStr(lingua.Items(440 + nlingua)) 'Potenza dissipata
        Label477.Text = CStr(lingua.Items(440 + nlingua)) 'Potenza dissipata

        Label258.Text = CStr(lingua.Items(450 + nlingua)) 'Condizioni termodinamiche(entalpia)
        Label352.Text = CStr(lingua.Items(450 + nlingua)) 'Condizioni termodinamiche(entalpia)
        Label382.Text = CStr(lingua.Items(450 + nlingua)) 'Condizioni termodinamiche(entalpia)
        Label476.Text = CStr(lingua.Items(450 + nlingua)) 'Condizioni termodinamiche(entalpia)

        Label253.Text = CStr(lingua.Items(460 + nlingua)) 'FTemperatura
        Label346.Text = CStr(lingua.Items(460 + nlingua)) 'FTemperatura
        Label376.Text = CStr(lingua.Items(460 + nlingua)) 'FTemperatura
        Label470.Text = CStr(lingua.Items(460 + nlingua)) 'FTemperatura

        Label252.Text = CStr(lingua.Items(470 + nlingua)) 'FPressioneaspirazione fluido
        Label345.Text = CStr(lingua.Items(470 + nlingua)) 'FPressioneaspirazione fluido
        Label375.Text = CStr(lingua.Items(470 + nlingua)) 'FPressioneaspirazione fluido
        Label469.Text = CStr(lingua.Items(470 + nlingua)) 'FPressioneaspirazione fluido

        ' Group box titles follow the same base-plus-language rule as the labels.
        GroupBox11.Text = CStr(lingua.Items(500 + nlingua)) 'GROUPBOX DATI OPERAZIONI DA ESEGUIRE
        GroupBox18.Text = CStr(lingua.Items(500 + nlingua))
        GroupBox31.Text = CStr(lingua.Items(500 + nlingua))
        GroupBox38.Text = CStr(lingua.Items(500 + nlingua))

        GroupBox12.Text = CStr(lingua.Items(510 + nlingua)) 'GROUPBOX DATI PER CALCOLO CON DISEGNO
        GroupBox19.Text = CStr(lingua.Items(510 + nlingua))
        grpFluidEvaporator.Text = CStr(lingua.Items(510 + nlingua))
        GroupBox37.Text = CStr(lingua.Items(510 + nlingua))

        GroupBox13.Text = CStr(lingua.Items(520 + nlingua)) 'GROUPBOX DEFINIZIONE BATTERIA CONDENSANTE
        GroupBox20.Text = CStr(lingua.Items(520 + nlingua))
        GroupBox29.Text = CStr(lingua.Items(520 + nlingua))
        GroupBox36.Text = CStr(lingua.Items(520 + nlingua))

        GroupBox14.Text = CStr(lingua.Items(530 + nlingua)) 'GROUPBOX CALCOLO PERDITE DI CARICO ARIA DA DISEGNO
        GroupBox21.Text = CStr(lingua.Items(530 + nlingua)) 'GROUPBOX CALCOLO PERDITE DI CARICO ARIA DA DISEGNO
        GroupBox28.Text = CStr(lingua.Items(530 + nlingua)) 'GROUPBOX CALCOLO PERDITE DI CARICO ARIA DA DISEGNO
        GroupBox35.Text = CStr(lingua.Items(530 + nlingua)) 'GROUPBOX CALCOLO PERDITE DI CARICO ARIA DA DISEGNO

        GroupBox15.Text = CStr(lingua.Items(540 + nlingua)) 'GROUPBOX CALCOLO PERDITE DI CARICO ACQUA DA DISEGNO
        GroupBox22.Text = CStr(lingua.Items(540 + nlingua))
        GroupBox27.Text = CStr(lingua.Items(540 + nlingua))
        GroupBox34.Text = CStr(lingua.Items(540 + nlingua))

        GroupBox16.Text = CStr(lingua.Items(550 + nlingua)) 'GROUPBOX CALCOLO PERDITE DI CARICO REFRIGERANTEDA DISEGNO
        GroupBox23.Text = CStr(lingua.Items(550 + nlingua))
        GroupBox25.Text = CStr(lingua.Items(550 + nlingua))
        GroupBox32.Text = CStr(lingua.Items(550 + nlingua))

        lblLinguaStampa.Text = CStr(lingua.Items(680 + nlingua)) 'LINGUA STAMPA
        lblPaese.Text = CStr(lingua.Items(570 + nlingua))

        ' These four texts must be set before the tab caption and tooltips below, because those
        ' copy them from the labels instead of reading the list again.
        lblBatteriaRiscaldante.Text = CStr(lingua.Items(600 + nlingua)) 'Batteria scalda
        lblBatteriaRaffreddante.Text = CStr(lingua.Items(610 + nlingua)) 'Batteria raffredda
        lblBatteriaEvaporante.Text = CStr(lingua.Items(620 + nlingua)) 'Batteria evaporante
        lblBatteriaCondensante.Text = CStr(lingua.Items(630 + nlingua)) 'Batteria condensante
        ' Shows the name of the coil type for the open tab. The main tab shows no name. A
        ' currentTab value not listed here leaves lblWhat with the text it had before, possibly in
        ' the previous language.
        If currentTab = TAB.Main Then
            lblWhat.Text = ""
        ElseIf currentTab = TAB.Condensante Then
            lblWhat.Text = lblBatteriaCondensante.Text
        ElseIf currentTab = TAB.Evaporante Then
            lblWhat.Text = lblBatteriaEvaporante.Text
        ElseIf currentTab = TAB.Raffreddante Then
            lblWhat.Text = lblBatteriaRaffreddante.Text
        ElseIf currentTab = TAB.Riscaldante Then
            lblWhat.Text = lblBatteriaRiscaldante.Text
        End If

        ' Each coil type has two pictures, and both get the same tooltip as that type's label. A
        ' picture added for a coil type needs its own SetToolTip call here.
        ToolTip1.SetToolTip(Me.picCondensante, lblBatteriaCondensante.Text)
        ToolTip1.SetToolTip(Me.picRiscaldante, lblBatteriaRiscaldante.Text)
        ToolTip1.SetToolTip(Me.picRaffreddante, lblBatteriaRaffreddante.Text)
        ToolTip1.SetToolTip(Me.picEvaporante, lblBatteriaEvaporante.Text)
        ToolTip1.SetToolTip(Me.picCondensanteMain, lblBatteriaCondensante.Text)
        ToolTip1.SetToolTip(Me.picRiscaldanteMain, lblBatteriaRiscaldante.Text)
        ToolTip1.SetToolTip(Me.picRaffreddanteMain, lblBatteriaRaffreddante.Text)
        ToolTip1.SetToolTip(Me.picEvaporanteMain, lblBatteriaEvaporante.Text)


        ' Button texts use the same four-copy pattern as the labels.
        Button29.Text = CStr(lingua.Items(650 + nlingua)) 'GRAFICI
        Button54.Text = CStr(lingua.Items(650 + nlingua)) 'GRAFICI
        Button78.Text = CStr(lingua.Items(650 + nlingua)) 'GRAFICI
        Button94.Text = CStr(lingua.Items(650 + nlingua)) 'GRAFICI

        Button34.Text = CStr(lingua.Items(660 + nlingua)) 'DIFETTOSITA
        Button53.Text = CStr(lingua.Items(660 + nlingua)) 'DIFETTOSITA
        Button77.Text = CStr(lingua.Items(660 + nlingua)) 'DIFETTOSITA
        Button93.Text = CStr(lingua.Items(660 + nlingua)) 'DIFETTOSITA

        Button7.Text = CStr(lingua.Items(670 + nlingua)) 'GEOMETRIA
        Button24.Text = CStr(lingua.Items(670 + nlingua))
        Button64.Text = CStr(lingua.Items(670 + nlingua))
        Button80.Text = CStr(lingua.Items(670 + nlingua))


        Button102.Text = CStr(lingua.Items(680 + nlingua)) 'Muovi
        Button105.Text = CStr(lingua.Items(680 + nlingua)) 'Muovi
        Button108.Text = CStr(lingua.Items(680 + nlingua)) 'Muovi
        Button111.Text = CStr(lingua.Items(680 + nlingua)) 'Muovi

        btnCalcHeatingCoil.Text = CStr(lingua.Items(690 + nlingua)) 'DISEGNA
        btnCalcCoolingCoil.Text = CStr(lingua.Items(690 + nlingua)) 'DISEGNA
        btnCalcEvaporatingCoil.Text = CStr(lingua.Items(690 + nlingua)) 'DISEGNA
        btnCalcCondensingCoil.Text = CStr(lingua.Items(690 + nlingua)) 'DISEGNA

        Button46.Text = CStr(lingua.Items(700 + nlingua)) 'ZOOM +
        Button63.Text = CStr(lingua.Items(700 + nlingua)) 'ZOOM +
        Button67.Text = CStr(lingua.Items(700 + nlingua)) 'ZOOM +
        Button83.Text = CStr(lingua.Items(700 + nlingua)) 'ZOOM +

        Button104.Text = CStr(lingua.Items(710 + nlingua)) 'ZOOM -
        Button107.Text = CStr(lingua.Items(710 + nlingua)) 'ZOOM -
        Button110.Text = CStr(lingua.Items(710 + nlingua)) 'ZOOM -
        Button113.Text = CStr(lingua.Items(710 + nlingua)) 'ZOOM -

        Button48.Text = CStr(lingua.Items(720 + nlingua)) 'MOVIMENTO ZOOM +
        Button61.Text = CStr(lingua.Items(720 + nlingua)) 'MOVIMENTO ZOOM +
        Button65.Text = CStr(lingua.Items(720 + nlingua)) 'MOVIMENTO ZOOM +
        Button81.Text = CStr(lingua.Items(720 + nlingua)) 'MOVIMENTO ZOOM +

        Button49.Text = CStr(lingua.Items(730 + nlingua)) 'MOVIMENTO ZOOM -
        Button9.Text = CStr(lingua.Items(730 + nlingua)) 'MOVIMENTO ZOOM -
        Button79.Text = CStr(lingua.Items(730 + nlingua)) 'MOVIMENTO ZOOM - 
        Button95.Text = CStr(lingua.Items(730 + nlingua)) 'MOVIMENTO ZOOM -

        Button44.Text = CStr(lingua.Items(740 + nlingua)) 'POSIZIONE ZOOM +
        Button57.Text = CStr(lingua.Items(740 + nlingua)) 'POSIZIONE ZOOM +
        Button70.Text = CStr(lingua.Items(740 + nlingua)) 'POSIZIONE ZOOM +
        Button86.Text = CStr(lingua.Items(740 + nlingua)) 'POSIZIONE ZOOM +

        Button45.Text = CStr(lingua.Items(750 + nlingua)) 'POSIZIONE ZOOM -
        Button56.Text = CStr(lingua.Items(750 + nlingua)) 'POSIZIONE ZOOM -
        Button69.Text = CStr(lingua.Items(750 + nlingua)) 'POSIZIONE ZOOM -
        Button85.Text = CStr(lingua.Items(750 + nlingua)) 'POSIZIONE ZOOM -

        Button6.Text = CStr(lingua.Items(760 + nlingua)) 'DIFETTOSITA +
        Button55.Text = CStr(lingua.Items(760 + nlingua)) 'DIFETTOSITA +
        Button68.Text = CStr(lingua.Items(760 + nlingua)) 'DIFETTOSITA +
        Button84.Text = CStr(lingua.Items(760 + nlingua)) 'DIFETTOSITA +

        Button38.Text = CStr(lingua.Items(770 + nlingua)) 'DIFETTOSITA -
        Button60.Text = CStr(lingua.Items(770 + nlingua)) 'DIFETTOSITA -
        Button73.Text = CStr(lingua.Items(770 + nlingua)) 'DIFETTOSITA -
        Button89.Text = CStr(lingua.Items(770 + nlingua)) 'DIFETTOSITA -

        Button39.Text = CStr(lingua.Items(780 + nlingua)) 'PASSI +-
        Button59.Text = CStr(lingua.Items(780 + nlingua)) 'PASSI +-
        Button72.Text = CStr(lingua.Items(780 + nlingua)) 'PASSI +-
        Button88.Text = CStr(lingua.Items(780 + nlingua)) 'PASSI +-

        Button43.Text = CStr(lingua.Items(790 + nlingua)) 'PASSO OB +-
        Button58.Text = CStr(lingua.Items(790 + nlingua)) 'PASSO OB +-
        Button71.Text = CStr(lingua.Items(790 + nlingua)) 'PASSO OB +-
        Button87.Text = CStr(lingua.Items(790 + nlingua)) 'PASSO OB +-


        ' This text is kept in a variable rather than written to a control. It holds the same text
        ' as lblTempoAttesa.
        frmOptions_lblWait_Text = CStr(lingua.Items(1660 + nlingua))   'Attendere, stiamo generando il pdf...
        lblTempoAttesa.Text = CStr(lingua.Items(1660 + nlingua))   'Attendere, stiamo generando il pdf...
        ' These bases are the highest used here. ListBox4 must hold at least 3251 plus the
        ' language number items: for language 3, that is 3254 items. Otherwise this line or the
        ' next two throw.
        radioPDFUseTemp.Text = CStr(lingua.Items(3230 + nlingua))
        radioPDFFolder.Text = CStr(lingua.Items(3240 + nlingua))
        Button1.Text = CStr(lingua.Items(3250 + nlingua))
        lblConfiguration.Text = CStr(lingua.Items(1720 + nlingua))   'Configurazione 


        ' The tooltips on both pictures and the label share one text, so they always change
        ' together.
        ToolTip1.SetToolTip(Me.picMonorec, CStr(lingua.Items(1730 + nlingua)))
        ToolTip1.SetToolTip(Me.picMainMonorec, CStr(lingua.Items(1730 + nlingua)))
        lblMonorec.Text = CStr(lingua.Items(1730 + nlingua))

    End Function

End Class

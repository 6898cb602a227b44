Imports System.Resources

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox253 As System.Windows.Forms.Label
    Friend WithEvents TextBox252 As System.Windows.Forms.Label
    Friend WithEvents lblNCircuitiCondensante As System.Windows.Forms.Label
    Friend WithEvents TextBox250 As System.Windows.Forms.Label
    Friend WithEvents picMonorec As System.Windows.Forms.PictureBox
    Friend WithEvents picConfUser As System.Windows.Forms.PictureBox
    Friend WithEvents picConfSave As System.Windows.Forms.PictureBox
    Friend WithEvents picMain As System.Windows.Forms.PictureBox
    Friend WithEvents picEvaporanteMain As System.Windows.Forms.PictureBox
    Friend WithEvents lblBatteriaEvaporante As System.Windows.Forms.Label
    Friend WithEvents picCondensanteMain As System.Windows.Forms.PictureBox
    Friend WithEvents lblBatteriaCondensante As System.Windows.Forms.Label
    Friend WithEvents picMainMonorec As System.Windows.Forms.PictureBox
    Friend WithEvents lblMonorec As System.Windows.Forms.Label
    Friend WithEvents picRiscaldanteMain As System.Windows.Forms.PictureBox
    Friend WithEvents picRaffreddanteMain As System.Windows.Forms.PictureBox
    Friend WithEvents lblBatteriaRiscaldante As System.Windows.Forms.Label
    Friend WithEvents lblBatteriaRaffreddante As System.Windows.Forms.Label
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblHelpdesk As System.Windows.Forms.Label
    Friend WithEvents picCopyCodeCooling As System.Windows.Forms.PictureBox
    Friend WithEvents picCopyCodeEvaporating As System.Windows.Forms.PictureBox
    Friend WithEvents picCopyCodeCondensing As System.Windows.Forms.PictureBox
    Friend WithEvents picCopyCodeHeating As System.Windows.Forms.PictureBox
    Friend WithEvents picMainCalmelix As System.Windows.Forms.PictureBox
    Friend WithEvents panCalmelix As System.Windows.Forms.Panel
    Public WithEvents picCalmelix As System.Windows.Forms.PictureBox
    Friend WithEvents lblTimeOutMonorec As System.Windows.Forms.Label
    Friend WithEvents lblTimeOutRecalc As System.Windows.Forms.Label
    Friend WithEvents txtMonorecTimeOut As System.Windows.Forms.TextBox
    Public WithEvents picDaldenia As System.Windows.Forms.PictureBox
    Friend WithEvents panDaldenia As System.Windows.Forms.Panel
    Friend WithEvents picMainDaldenia As System.Windows.Forms.PictureBox
    Friend WithEvents grpPDF As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents radioPDFFolder As System.Windows.Forms.RadioButton
    Friend WithEvents radioPDFUseTemp As System.Windows.Forms.RadioButton
    Friend WithEvents txtPDFFolder As System.Windows.Forms.TextBox
    Friend WithEvents picMainBelritia As System.Windows.Forms.PictureBox
    Friend WithEvents panBelritia As System.Windows.Forms.Panel
    Public WithEvents picBelritia As System.Windows.Forms.PictureBox
    Friend WithEvents cmbMilazoHeating As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMilazoCooling As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMivaDexCooling As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMivaDexHeating As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMivaDexEvaporating As System.Windows.Forms.ComboBox
    Friend WithEvents lblRiscaldanteAriaPerditaDiCarico_Dry As System.Windows.Forms.Label
    Friend WithEvents lblRaffreddanteAriaPerditaDiCarico_Dry As System.Windows.Forms.Label
    Friend WithEvents lblCondensanteAriaPerditaDiCarico_Dry As System.Windows.Forms.Label
    Friend WithEvents lblEvaporanteAriaPerditaDiCarico_Dry As System.Windows.Forms.Label
    Friend WithEvents picMainZalvivio As System.Windows.Forms.PictureBox
    Friend WithEvents panZalvivio As System.Windows.Forms.Panel
    Public WithEvents picZalvivio As System.Windows.Forms.PictureBox
    Friend WithEvents pan4D As System.Windows.Forms.Panel
    Public WithEvents picMain4D As System.Windows.Forms.PictureBox
    Friend WithEvents panFendavia As System.Windows.Forms.Panel
    Public WithEvents picFendavia As System.Windows.Forms.PictureBox
    Public WithEvents picMainFendavia As System.Windows.Forms.PictureBox
    Friend WithEvents lbl4D As System.Windows.Forms.Label
    Public WithEvents pic4D As System.Windows.Forms.PictureBox

End Class

Imports iTextSharp.text

Imports iTextSharp.text.pdf

Imports RC
Imports REConstants
Imports System.Windows.Forms

Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DimResult
    Inherits System.Windows.Forms.UserControl

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblEvAltezzaSlmVal As System.Windows.Forms.Label
    Friend WithEvents lblEvFattoreFoulingVal As System.Windows.Forms.Label
    Friend WithEvents lblEvFattoreSicurezzaVal As System.Windows.Forms.Label
    Friend WithEvents lblEvResaVal As System.Windows.Forms.Label
    Friend WithEvents lblEvTempSurriscaldamentoVal As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInternotempCondVal As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInternoPortataVal As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInternoVal As System.Windows.Forms.Label
    Friend WithEvents lblEvGasAcquaVal As System.Windows.Forms.Label
    Friend WithEvents lblEvGasUmiditàVal As System.Windows.Forms.Label
    Friend WithEvents lblEvGasTempVal As System.Windows.Forms.Label
    Friend WithEvents lblEvGasVelocitàVal As System.Windows.Forms.Label
    Friend WithEvents lblEvGasPortataVal As System.Windows.Forms.Label
    Friend WithEvents lblEvGasVal As System.Windows.Forms.Label
    Friend WithEvents lblEvAltezzaSlm As System.Windows.Forms.Label
    Friend WithEvents lblEvFattoreFouling As System.Windows.Forms.Label
    Friend WithEvents lblEvFattoreSicurezza As System.Windows.Forms.Label
    Friend WithEvents lblEvResa As System.Windows.Forms.Label
    Friend WithEvents lblEvTempSurriscaldamento As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoIntenroTempCond As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInternoPortata As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInterno As System.Windows.Forms.Label
    Friend WithEvents lblEvGasAcqua As System.Windows.Forms.Label
    Friend WithEvents lblEvGasVelocità As System.Windows.Forms.Label
    Friend WithEvents lblEvGasUmidità As System.Windows.Forms.Label
    Friend WithEvents lblEvGasTemp As System.Windows.Forms.Label
    Friend WithEvents lblEvGasPortata As System.Windows.Forms.Label
    Friend WithEvents lblEvGas As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInternoCadutaPressioneVal As System.Windows.Forms.Label
    Friend WithEvents lblEvFluidoInternoCadutaPressione As System.Windows.Forms.Label
    Friend WithEvents lblEvTempSottoraffreddamentoVal As System.Windows.Forms.Label
    Friend WithEvents lblEvTempSottoraffreddamento As System.Windows.Forms.Label
    Friend WithEvents lblFluidoTempEvaporazione As System.Windows.Forms.Label
    Friend WithEvents lblFluidoTempEvaporazioneVal As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'Inizio codice

    'Costanti
    Private Const MAXW As Integer = 622  'Larghezza del controllo
    ''' <summary>
    ''' MAXW and MAXH together describe a single fixed size of 622 by 330.
    ''' </summary>
    Private Const MAXH As Integer = 330  'Altezza del controllo
    Private Const MAXX As Integer = 4
    Private Const MAXY As Integer = 50


    'Variabili esternamente configurabili
    ''' <summary>
    ''' This field is public and never assigned in this class, so it stays Nothing until the caller
    ''' sets it. Any use before that throws NullReferenceException.
    ''' </summary>
    Public mainForm As frmMain              'Form chiamante (frmMain)

    'Variabili pubbliche
    ''' <summary>
    ''' DRAWING and EASY are Integer fields with no initializer, so they read as 0 until the caller
    ''' sets them.
    ''' </summary>
    Public DRAWING As Integer
    Public EASY As Integer

    'Variabili private
    Private dimPrint As DimPrint

    ''' <summary>
    ''' This field is private and declared without New, so it holds Nothing until this class creates
    ''' or assigns a panel.
    ''' </summary>
    Private panelPrint As Panel

End Class

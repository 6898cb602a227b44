' Holds the class-level state of the main Windows Forms window: Decimal constants that fix panel
' positions and sizes, Shared fields for coil fin flags and print text, and control references
' that Handles clauses can bind to. Shared fields belong to the type, not to an instance, so every
' frmMain instance and any outside code read and write the same values through the class name.
' Option Strict On rules out implicit narrowing, so the Decimal constants need an explicit
' conversion before they can set Integer properties such as Left or Width.
#Region " Option Statements "

Option Strict On
Option Explicit On


#End Region

#Region " Imports "

Imports Microsoft.VisualBasic
Imports System.Security.Permissions
Imports CooLib
Imports System.Net.Mail
Imports System.Collections.Generic
Imports iTextSharp.text
Imports iTextSharp.text.pdf


Imports UpdateProject

Imports System.Web.UI.WebControls


#End Region

'===============================================================================

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " General definitions "

    '=========================================================================================
    ' Class title
    '=========================================================================================
    '   ZenreVan Air Handling Units Selection and Costing

#End Region

#Region " Class level definitions "

#Region " Module level constants "

    '-------------------------------------------------------------------------------
    ' Objects dimensions
    '-------------------------------------------------------------------------------
    Private Const MAXPANELWIDTH As Decimal = 615
    ''' <summary>
    ''' With the width constant above and the two minimums below, these span widths from 10 to 615
    ''' and heights from 10 to 399.
    ''' </summary>
    Private Const MAXPANELHEIGHT As Decimal = 399
    Private Const MINPANELWIDTH As Decimal = 10
    Private Const MINPANELHEIGHT As Decimal = 10
    ''' <summary>
    ''' As Decimal values these need CInt before building a Point: New Point(CInt(PANELX),
    ''' CInt(PANELY)) gives (3, 50).
    ''' </summary>
    Private Const PANELX As Decimal = 3
    Private Const PANELY As Decimal = 50

#End Region

#Region " Global level variables  "

    ''' <summary>
    ''' Shared, so one list serves every instance for the life of the process; it is created with
    ''' the type and stays non-Nothing unless code assigns Nothing, since the field is not ReadOnly.
    ''' </summary>
    Public Shared printList As New List(Of String)

    ''' <summary>
    ''' The box that starts at 88, 48 and measures 446 by 398 reaches 534 on the right and 446 at
    ''' the bottom.
    ''' </summary>
    Private Const MAXCONFX As Decimal = 88
    Private Const MAXCONFY As Decimal = 48
    Private Const MAXCONFWIDTH As Decimal = 446
    Private Const MAXCONFHEIGHT As Decimal = 398


    'Solo pannello centrale
    Private Const PANELRISCALDANTEX As Decimal = 131
    ''' <summary>
    ''' RISCALDANTE, RAFFREDDANTE and CONDENSANTE share X 131 and differ only in Y (23, 12, 1),
    ''' while EVAPORANTE and MAIN sit at X 145 with Y 1 and 12.
    ''' </summary>
    Private Const PANELRISCALDANTEY As Decimal = 23
    Private Const PANELRAFFREDDANTEX As Decimal = 131
    Private Const PANELRAFFREDDANTEY As Decimal = 12
    Private Const PANELEVAPORANTEX As Decimal = 145
    Private Const PANELEVAPORANTEY As Decimal = 1
    Private Const PANELCONDENSANTEX As Decimal = 131
    Private Const PANELCONDENSANTEY As Decimal = 1
    Private Const PANELMAINX As Decimal = 145
    Private Const PANELMAINY As Decimal = 12

    'Pannello della configurazione
    Private Const PANELCONFX As Decimal = 175
    ''' <summary>
    ''' PANELCONFX 175 lies 30 to the right of PANELMAINX 145, at the same Y of 12.
    ''' </summary>
    Private Const PANELCONFY As Decimal = 12


    'Coil's enlarged objects
    Public Shared RippleEdgeFin_Heater As Boolean = False
    ''' <summary>
    ''' These Shared flags start False, and setting one changes it for every instance of the form at
    ''' once.
    ''' </summary>
    Public Shared RippleEdgeFin_Cooler As Boolean = False
    Public Shared RippleEdgeFin_Condenser As Boolean = False
    Public Shared RippleEdgeFin_Evaporator As Boolean = False

    Public Shared TurboFin_Heater As Boolean = False
    Public Shared TurboFin_Cooler As Boolean = False
    Public Shared TurboFin_Condenser As Boolean = False
    Public Shared TurboFin_Evaporator As Boolean = False

    'Read_Stampa Variables
    Public Shared txt_Operator As String = ""
    ''' <summary>
    ''' These start as empty strings, while the __STAMPA__RE strings below have no initializer and
    ''' start as Nothing; VB's = "" comparison and Len treat Nothing as empty, but calling a String
    ''' method such as Trim on Nothing throws NullReferenceException.
    ''' </summary>
    Public Shared txt_Client As String = ""
    Public Shared txt_AttentionOf As String = ""

    ''' <summary>
    ''' Created with the type, like printList, so callers can Add to it without first checking for
    ''' Nothing.
    ''' </summary>
    Public Shared text__STAMPA__RE As List(Of String) = New List(Of String)
    Public Shared operator__STAMPA__RE As String
    Public Shared client__STAMPA__RE As String
    Public Shared attention_of__STAMPA__RE As String
    Public Shared your_rif__STAMPA__RE As String
    Public Shared our_rif__STAMPA__RE As String
    Public Shared header__STAMPA__RE As String
    Public Shared trailer__STAMPA__RE As String

    'Print variables
    Public Shared FLUID_PERC_DEHUMIDIFICATION As Double = 100.0

#End Region

#Region " Form controls "

    ''' <summary>
    ''' Friend WithEvents fields can be named in Handles clauses and are visible across the
    ''' assembly; each of the four Batteria names has one Panel and one PictureBox.
    ''' </summary>
    Friend WithEvents panelBatteriaRiscaldante As System.Windows.Forms.Panel
    Friend WithEvents panelBatteriaRaffreddante As System.Windows.Forms.Panel
    Friend WithEvents panelBatteriaEvaporante As System.Windows.Forms.Panel
    Friend WithEvents panelBatteriaCondensante As System.Windows.Forms.Panel
    Friend WithEvents picCondensante As System.Windows.Forms.PictureBox
    Friend WithEvents picEvaporante As System.Windows.Forms.PictureBox
    Friend WithEvents picRaffreddante As System.Windows.Forms.PictureBox
    Friend WithEvents picRiscaldante As System.Windows.Forms.PictureBox
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblWhat As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlHeaderGardetro As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declared Public rather than Friend, so these header controls can also be reached from
    ''' outside the assembly.
    ''' </summary>
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents picGardetro As System.Windows.Forms.PictureBox
    Public WithEvents lblMail As System.Windows.Forms.Label
    Public WithEvents lblWeb As System.Windows.Forms.Label
    Friend WithEvents lblConfiguration As System.Windows.Forms.Label
    Friend WithEvents panConfiguration As System.Windows.Forms.Panel
    Friend WithEvents lblTempoAttesa As System.Windows.Forms.Label
    Friend WithEvents txtREcalcTimeOut As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These ComboBoxes report SelectedIndex -1 while nothing is chosen, so that case needs
    ''' handling before an index is used.
    ''' </summary>
    Friend WithEvents cmbLinguaStampa As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPaese As System.Windows.Forms.ComboBox
    Friend WithEvents lblLinguaStampa As System.Windows.Forms.Label
    Friend WithEvents lblPaese As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite their TextBox names, this field and the TextBox-named fields after it are Labels, so
    ''' they show text but take no keyboard input.
    ''' </summary>
    Friend WithEvents TextBox201 As System.Windows.Forms.Label
    Friend WithEvents TextBox210 As System.Windows.Forms.Label
    Friend WithEvents TextBox206 As System.Windows.Forms.Label
    Friend WithEvents TextBox202 As System.Windows.Forms.Label
    Friend WithEvents TextBox209 As System.Windows.Forms.Label
    Friend WithEvents TextBox208 As System.Windows.Forms.Label
    Friend WithEvents lblNCircuitiRiscaldante As System.Windows.Forms.Label
    Friend WithEvents TextBox220 As System.Windows.Forms.Label
    Friend WithEvents TextBox229 As System.Windows.Forms.Label
    Friend WithEvents TextBox225 As System.Windows.Forms.Label
    Friend WithEvents TextBox224 As System.Windows.Forms.Label
    Friend WithEvents TextBox223 As System.Windows.Forms.Label
    Friend WithEvents lblNCircuitiRaffreddante As System.Windows.Forms.Label
    Friend WithEvents TextBox230 As System.Windows.Forms.Label
    Friend WithEvents TextBox244 As System.Windows.Forms.Label
    Friend WithEvents TextBox242 As System.Windows.Forms.Label
    Friend WithEvents TextBox241 As System.Windows.Forms.Label
    Friend WithEvents TextBox239 As System.Windows.Forms.Label
    Friend WithEvents TextBox235 As System.Windows.Forms.Label
    Friend WithEvents TextBox234 As System.Windows.Forms.Label
    Friend WithEvents TextBox233 As System.Windows.Forms.Label
    Friend WithEvents lblNCircuitiEvaporante As System.Windows.Forms.Label
    Friend WithEvents TextBox231 As System.Windows.Forms.Label
    Friend WithEvents TextBox263 As System.Windows.Forms.Label
    Friend WithEvents TextBox260 As System.Windows.Forms.Label
    Friend WithEvents TextBox261 As System.Windows.Forms.Label
    Friend WithEvents TextBox258 As System.Windows.Forms.Label
    Friend WithEvents TextBox254 As System.Windows.Forms.Label

#End Region

#Region " Class properties "

#End Region

#End Region


#Region " New form open procedures "
    
#End Region

#Region " User input validation "


#End Region

#Region " Class reading routines "

#End Region

#Region " Class writing routines "

#End Region

#Region " Module logOut () "

#End Region

End Class

'===============================================================================

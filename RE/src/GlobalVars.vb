' Holds application-wide shared state: the database connections, the single main and FrmAll form
' instances, language choices, the price permission flag and the registration object. It also
' tracks the coil and calculation type currently in use, the last calculation type for each coil
' kind, and adjustable pressure-drop limits for each coil kind.
Imports System.Data.OleDb

Friend Module GlobalVars
    Public ConfDBConnection As OleDbConnection
    Public LangDBConnection As OleDbConnection
    Public UsersDBConnection As OleDbConnection
    Public mainForm As New frmMain
    Public frmAllInstance As New FrmAll
    Public ConfCountry As String = "English"
    Public ConfPrint As String = "English"
    Public PermCanSeePrice As Boolean = False

    Public regCtl As New RegistrationControl.RegistrationControl
    Public isRecoveryEnabled As Boolean = False

    Public PDFFolder As String = Nothing

    Public ActualCoilType As COIL_TYPE = COIL_TYPE.NONE
    Public ActualCalcType As CALC_TYPE = CALC_TYPE.NONE
    ''' <summary>
    ''' Module fields initialise in textual order, so ActualCalcType is still NONE here and each
    ''' Last…CalcType starts as NONE.
    ''' </summary>
    Public LastHeatingCalcType As CALC_TYPE = ActualCalcType
    Public LastCoolingCalcType As CALC_TYPE = ActualCalcType
    Public LastEvaporatingCalcType As CALC_TYPE = ActualCalcType
    Public LastCondensingCalcType As CALC_TYPE = ActualCalcType
    Public HEATER_MAX_PRESSURE_DROP As Double = 29
    Public COOLER_MAX_PRESSURE_DROP As Double = 39
    Public EVAPORATOR_MAX_PRESSURE_DROP As Double = 30
    Public CONDENSER_MAX_PRESSURE_DROP As Double = 60

    ''' <summary>
    ''' Zero is each enum's default value, so an unassigned variable of either type reads as NONE.
    ''' </summary>
    Public Enum CALC_TYPE
        NONE = 0
        PROJECT = 1
        VERIFY = 2
    End Enum

    Public Enum COIL_TYPE
        NONE = 0
        HEATING = 1
        COOLING = 2
        EVAPORATING = 3
        CONDENSING = 4
        MONOREC = 5
    End Enum
End Module

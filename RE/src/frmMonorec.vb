' Declares the state of a Windows Forms form: input and output controls laid out as two column
' sets whose names end in 1 or 2, shared fluid and site values, and a large group of private
' working fields. The shared fields exist once per application, so every instance of the form and
' any other code read and write the same values, while the private fields belong to each instance.
' Every field here starts at its type default (0, False or Nothing) until code of the class
' assigns it.
Imports System.Drawing.Printing
Imports System.ComponentModel

Partial Public Class frmMonorec
    Inherits System.Windows.Forms.Form

#Region "declaration"

    ''' <summary>
    ''' Holds components that are not controls; disposing an IContainer disposes every component
    ''' added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to this control's events through Handles clauses, and Friend
    ''' exposes the control to any code in the same assembly.
    ''' </summary>
    Friend WithEvents txtInFlowRate1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtInTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInHumidity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOutVelocity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInPressureDrop1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutCapacity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutPressureDrop1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidInVelocity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutFlowRate1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInLength1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInHeight1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox13, TextBox14, TextBox26 and TextBox27 keep generic names, so their role can only be
    ''' read from the code that uses them.
    ''' </summary>
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents txtOutFlowRate1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOutTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOutHumidity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInVelocity1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbGeometry1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInFinSpacing1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtOutPressureDrop1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidInCapacity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidInPressureDrop1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutVelocity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidInTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidInFlowRate1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Controls ending in 2 form the second column, but only some first-column boxes have a 2
    ''' counterpart, so code that pairs the columns must not assume every name ending in 1 has a
    ''' twin.
    ''' </summary>
    Friend WithEvents cmbGeometry2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtOutCodeFirstPart1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtInFlowRate2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInTemp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInHumidity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOutVelocity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutCapacity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidOutTemp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInLength2 As System.Windows.Forms.TextBox
    Friend WithEvents txtInHeight2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shared fluid fields have one copy for the whole application, so setting them from one form
    ''' instance changes what every other instance and outside caller sees. FLUIDO__RE is an Integer
    ''' while FLUIDO_bis__RE is a Double.
    ''' </summary>
    Public Shared FLUIDO__RE As Integer
    Public Shared FLUIDO_bis__RE As Double
    Public Shared FLUIDO_NOME__RE As String
    Public Shared FLUIDO_CAL_SPEC__RE As Double
    Public Shared FLUIDO_PES_SPEC__RE As Double
    Public Shared FLUIDO_VISC__RE As Double
    Public Shared FLUIDO_COND__RE As Double

    ''' <summary>
    ''' The Range lists are declared but not created, so each stays Nothing until a New List is
    ''' assigned, and calling Add or Count on one before that throws NullReferenceException.
    ''' </summary>
    Private Range_AST As List(Of Double)
    ''' <summary>
    ''' Range_Result holds Integer items and Range_ICE holds String items while the other lists hold
    ''' Double, so values moved between these lists need conversion.
    ''' </summary>
    Private Range_Result As List(Of Integer)
    Private Range_ETA As List(Of Double)
    Private Range_ICE As List(Of String)
    Private Range_TFR As List(Of Double)
    Private Range_TPD As List(Of Double)
    Private Range_IFA As List(Of Double)
    Private Range_EGA As List(Of Double)
    Private Range_NHR As List(Of Double)
    Private Range_HR As List(Of Double)

    ''' <summary>
    ''' FILE_STAMPA_REC starts as Nothing, and the shared altitude and safety-factor Doubles start
    ''' at 0, so arithmetic that reads them before they are set works with 0.
    ''' </summary>
    Public Shared FILE_STAMPA_REC As String
    Public Shared ALTEZZA_slm__RE As Double
    Public Shared FATTORE_SICUREZZA__RE_E1 As Double
    Public Shared FATTORE_SICUREZZA__RE_S1 As Double

    ''' <summary>
    ''' Being Shared, this Integer keeps its value after one form instance closes, and the next
    ''' instance sees it.
    ''' </summary>
    Public Shared SE___WIN_SUM As Integer

    Private FLUID_FLOWRATE_CCC As Double

    ''' <summary>
    ''' Pressure drop and flow rate are each kept three ways: a field without suffix plus S1 and E1
    ''' variants.
    ''' </summary>
    Private FLUID_PRESSUREDROP_DEF As Double
    Private FLUID_PRESSUREDROP_DEF_S1 As Double
    Private FLUID_PRESSUREDROP_DEF_E1 As Double

    Private FLUID_FLOWRATE_DEF As Double
    Private FLUID_FLOWRATE_DEF_S1 As Double
    Private FLUID_FLOWRATE_DEF_E1 As Double


    ''' <summary>
    ''' Most S1__ working fields have an E1__ twin of the same type, such as the inlet and outlet
    ''' temperatures, pressure drops and capacities, but S1__FLUID and S1__AIR_OUTLETTEMP have none.
    ''' </summary>
    Private S1__FLUID As String

    ''' <summary>
    ''' S1___LT is an Integer while S1___NUMBEROFTUBES is a Double; converting a Double into the
    ''' Integer field with CInt rounds half to even, so 2.5 gives 2 and 3.5 gives 4.
    ''' </summary>
    Private S1___NUMBEROFTUBES As Double
    Private S1___LT As Integer

    Private S1__FLUID_OUTLETTEMP_TS As Double
    Private E1__FLUID_OUTLETTEMP_TS As Double
    Private S1__FLUID_INLETTEMP_TS As Double
    Private E1__FLUID_INLETTEMP_TS As Double
    Private S1__FLUID_PRESSUREDROP As Double
    Private E1__FLUID_PRESSUREDROP As Double

    Private S1__NOMINALCAPACITY As Double
    Private E1__NOMINALCAPACITY As Double

    Private DELTA_CAPACITY As Double
    Private DELTA_TEMPERATURE As Double
    Private DELTA_CAP_TEMP As Double

    Private S1__FLUID_FLOWRATE As Double
    Private E1__FLUID_FLOWRATE As Double
    Private S1__AIR_FLOWRATE As Double
    Private E1__AIR_FLOWRATE As Double

    Private S1__AIR_PRESSUREDROP As Double
    Private E1__AIR_PRESSUREDROP As Double
    Private S1__AIR_OUTLETTEMP As Double

    Private S1__NUMBEROFROWS As Double
    Private E1__NUMBEROFROWS As Double
    Private S1__NUMBEROFCIRCUITS As Double
    Private E1__NUMBEROFCIRCUITS As Double

    Private S1__FLUID_VELOCITY_TEC_ As Double
    Private E1__FLUID_VELOCITY_TEC_ As Double
    Private S1__CODE As String
    Private E1__CODE As String
    Private S1__VOLUME As Double
    Private E1__VOLUME As Double
    Private S1__WEIGHT As Double
    Private E1__WEIGHT As Double
    Private S1__AIR_CONDENSEDWATER As Double
    Private E1__AIR_CONDENSEDWATER As Double

    ''' <summary>
    ''' Fields with a single underscore after S1 or E1 are separate from the double-underscore ones:
    ''' S1_NUMBEROFROWS and S1__NUMBEROFROWS are distinct Doubles, so writing one leaves the other
    ''' unchanged.
    ''' </summary>
    Private S1_GEOMETRY As Integer
    Private S1_FINSPACING As Integer
    Private S1_LENGTH As Double
    Private S1_HEIGHT As Double
    Private S1_NUMBEROFROWS As Double
    Private S1_NUMBEROFCIRCUITS As Double
    Private S1_AIR_FLOWRATE As Double
    Private S1_AIR_INLETTEMP As Double
    Private S1_AIR_HUMIDITYIN As Double
    Private S1_FLUID_INLETTEMP_TS_ As Double
    Private S1_FLUID_FLOWRATE_TC_ As Double

    ''' <summary>
    ''' The same Integer-versus-Double split as on the S1 side applies here, so E1___LT takes the
    ''' rounded value of any Double assigned through CInt.
    ''' </summary>
    Private E1___NUMBEROFTUBES As Double
    Private E1___LT As Integer

    Private E1_GEOMETRY As Integer
    Private E1_FINSPACING As Integer
    Private E1_LENGTH As Double
    Private E1_HEIGHT As Double
    Private E1_NUMBEROFROWS As Double
    Private E1_NUMBEROFCIRCUITS As Double
    Private E1_AIR_FLOWRATE As Double
    Private E1_AIR_INLETTEMP As Double
    Private E1_AIR_HUMIDITYIN As Double
    Private E1_FLUID_INLETTEMP_TS_ As Double
    Private E1_FLUID_FLOWRATE_TC_ As Double
    Private S1___REYNOLDS As Double
    Private E1___REYNOLDS As Double
    ''' <summary>
    ''' SE___NO_TEXTBOX, SE___FROST and the CMB_RR and status Integers below start at 0, so any
    ''' comparison with 0 holds until code sets them.
    ''' </summary>
    Private SE___NO_TEXTBOX As Integer

    Private SE___FROST As Integer

    Private CMB_RR_E As Integer
    Private CMB_RR_S As Integer

    Private a As Boolean
    Private b As Boolean
    Private status_V1 As Integer
    Private status_CCC As Integer
    Private Leave_CCC_SE As Integer

    Private status_FT As Integer
    Private status_FT_bis As Integer

#End Region

End Class

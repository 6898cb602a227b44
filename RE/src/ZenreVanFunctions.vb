Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Windows.Forms

''' <summary>
''' Holds Declare bindings into the native calculation library, plus managed helpers. These helpers
''' turn the library's integer return codes and warning bit flags into message boxes and map a
''' geometry code to a row step. Declare statements marshal strings as ANSI by default, and the
''' LPStr or AnsiBStr attributes fix the string layout where they are given.
''' </summary>
Module ZenreVanFunctions

  'To Check the timeout error problems 
  'http://support.microsoft.com/kb/157007
  'the timeOutMilliSeconds values don't have to exceed the 55000 msec

  Public Declare Function DLL Lib "ZenreVan" Alias "DLLv8" _
          (ByVal mode As Integer, ByVal geometry As Integer, ByVal tybesType As Integer, _
          ByVal finSpacing As Integer, ByVal freeFinSpacing As Double, ByVal finType As Integer, _
          ByVal rippleEdgeFins As Integer, ByVal turboFins As Integer, ByVal fluid As Integer, _
          ByVal fluidSpecification As Double, ByVal headerValue1 As Integer, ByVal headerValue2 As Integer, _
          ByVal circuitsType As Integer, ByVal notUsedTubes As Integer, _
          ByVal maxAllowFluidPressureDrop As Double, ByVal amsl As Double, _
          ByVal foulingFactor As Double, ByVal safetyFactor As Double, _
          ByVal airFlowRate As Double, ByVal airVelocity As Double, _
          ByVal airInletTemperature As Double, ByVal airInletHumidity As Double, _
          ByVal airOutletTemperature As Double, ByVal fluidInletTemperature As Double, _
          ByVal fluidOutletTemperature As Double, ByVal fluidSuperheating As Double, ByVal fluidSubcooling As Double, _
          ByVal tEvaporationOrCondensation As Double, ByVal fluidFlowRate As Double, _
          ByVal tCondensation As Double, _
          ByVal capacity As Double, ByVal length As Double, ByVal height As Double, _
          ByVal nRows As Double, ByVal nCircuits As Double, ByVal headerConfiguration As Integer, _
          ByVal percentualDehumidification As Double, ByRef _airFlowRate As Double, ByRef _airVelocity As Double, _
          ByRef _airInletTemperature As Double, ByRef _airInletHumidity As Double, _
          ByRef _airOutletTemperature As Double, ByRef _airOutletHumidity As Double, _
          ByRef _airPressureDrop As Double, ByRef _SHF As Double, ByRef _condensedWater As Double, _
          ByRef _fluidInletTemperature As Double, ByRef _fluidOutletTemperature As Double, _
          ByRef _fluidSuperheating As Double, ByRef _fluidSubcooling As Double, _
          ByRef _tEvaporationOrCondensation As Double, ByRef _fluidFlowRate As Double, ByRef _fluidVelocity As Double, _
          ByRef _fluidPressureDrop As Double, ByRef _nominalCapacity As Double, ByRef _maxCapacity As Double, _
          ByRef _length As Double, ByRef _height As Double, ByRef _nRows As Double, ByRef _nCircuits As Double, _
          ByRef _primarySurface As Double, ByRef _secondarySurface As Double, _
          ByRef _volume As Double, ByRef _weight As Double, _
          ByRef _airPressure As Double, ByRef _headerPressureDrop As Double, _
          ByRef _airMassFlowRate As Double, ByRef _fluidMassFlowRate As Double, _
          ByRef _inletWaterOnAir As Double, _
          ByRef _outletWaterOnAir As Double, ByRef _inletVaporFraction As Double, _
          <MarshalAs(UnmanagedType.LPStr)> ByRef _code As String, _
          <MarshalAs(UnmanagedType.LPStr)> ByRef _fluidName As String, _
          ByRef _evaporationOrCondensationPressure As Double, _
          <MarshalAs(UnmanagedType.LPStr)> ByRef password As String, ByVal airProperties As Double, _
          <MarshalAs(UnmanagedType.LPStr)> ByRef userDefinedFluidName As String, _
          ByVal userDefinedFluidSpecificHeat As Double, ByVal userDefinedFluidSpecificWeight As Double, _
          ByVal userDefinedFluidViscosity As Double, ByVal userDefinedFluidConductivity As Double, _
          ByVal inverse As Integer, ByVal timeOutMilliSeconds As Integer, _
          ByRef _reynoldsNumber As Double, ByRef _warnings As Integer, ByRef _fluidSpecificHeat As Double, _
          ByRef _fluidSpecificWeight As Double, ByRef _fluidViscosity As Double, ByRef _fluidConductivity As Double, _
          ByVal checkInput As Integer, ByVal calculateDryData As Integer, ByRef _dryAirPressureDrop As Double, _
          ByVal minCapacity As Double, ByVal maxCapacity As Double) As Integer

  ''' <summary>
  ''' Entry point exported as Recovery_v2. The Integer and Double arrays are blittable, so each is
  ''' passed as a pointer to its first element and the native side writes the rs* result arrays in
  ''' place; callers read the results from the same arrays they passed. The code and fluidName
  ''' outputs come back as raw pointers, and converting them is left to the caller. A return of 0
  ''' means success, and other values are the ones CheckReturnValue translates, such as 1 to 22, 98,
  ''' 99 and 100 to 104. Main calls it with onlyCheckPassword True to test just the recovery
  ''' password.
  ''' </summary>
  Public Declare Function Recovery Lib "ZenreVan" Alias "Recovery_v2" _
          (ByVal winter As Integer, ByVal nCoils As Integer, ByVal mode As Integer, _
          ByVal fluid As Integer, ByVal fluidPercentual As Double, ByVal AMSL As Double, _
          ByVal type() As Integer, ByVal geometry() As Integer, _
          ByVal finSpacing() As Integer, ByVal nCircuits() As Integer, _
          ByVal foulingFactor() As Double, ByVal safetyFactor() As Double, _
          ByVal airFlowRate() As Double, _
          ByVal airInletTemperature() As Double, ByVal airInletHumidity() As Double, _
          ByVal totalFluidFlowRate As Double, ByVal overallLength As Integer, _
          ByVal length() As Double, ByVal height() As Double, ByVal nRows() As Integer, _
          ByVal allowedFluidPressureDrop As Double, ByVal airProperties As Double, _
          <MarshalAs(UnmanagedType.LPStr)> ByRef userDefinedFluidName As String, _
          ByVal userDefinedFluidSpecificHeat As Double, ByVal userDefinedFluidSpecificWeight As Double, _
          ByVal userDefinedFluidViscosity As Double, ByVal userDefinedFluidConductivity As Double, _
          ByVal zenrevanTimeOutMilliSeconds As Integer, ByVal recoveryTimeOutMilliSeconds As Integer, _
          ByVal rsAirFlowRate() As Double, ByVal rsAirVelocity() As Double, _
          ByVal rsAirInletTemperature() As Double, ByVal rsAirInletHumidity() As Double, _
          ByVal rsAirOutletTemperature() As Double, ByVal rsAirOutletHumidity() As Double, _
          ByVal rsAirPressureDrop() As Double, ByVal rsSHF() As Double, ByVal rsH2O() As Double, _
          ByVal rsFluidInletTemperature() As Double, _
          ByVal rsFluidOutletTemperature() As Double, ByVal rsFluidFlowRate() As Double, _
          ByVal rsFluidVelocity() As Double, ByVal rsFluidPressureDrop() As Double, _
          ByVal rsNomCapacity() As Double, ByVal rsMaxCapacity() As Double, _
          ByVal rsLength() As Double, ByVal rsHeight() As Double, ByVal rsNRows() As Double, ByVal rsNCircuits() As Double, _
          ByVal rsPrimarySurface() As Double, ByVal rsSecondarySurface() As Double, _
          ByVal rsVolume() As Double, ByVal rsWeight() As Double, ByVal airPressure() As Double, _
          ByVal headerPressureDrop() As Double, ByVal airMassFlowRate() As Double, _
          ByVal fluidMassFlowRate() As Double, ByVal airInletWater() As Double, _
          ByVal airOutletWater() As Double, ByVal massPercentualVapourInAir() As Double, _
          ByVal reynoldsNumber() As Double, _
          <MarshalAs(UnmanagedType.LPStr)> ByRef recoveryPassword As String, _
          ByVal onlyCheckPassword As Boolean, _
          ByRef code As IntPtr, ByRef fluidName As IntPtr, ByRef coilWithError As Integer, _
          ByRef _warnings As Integer, ByVal lc As Double) As Integer

  ''' <summary>
  ''' Results come back through the three ByRef Doubles; the Long return value is the only other
  ''' output.
  ''' </summary>
  Public Declare Function RecoveryExternalDimensions Lib "ZenreVan" _
          (ByVal geometry As Integer, ByVal length As Double, ByVal totalTubes As Double, _
          ByVal nRows As Double, ByVal nCircuits As Double, _
          ByRef externalLength As Double, ByRef externalHeight As Double, _
          ByRef externalSurface As Double) As Long

  ''' <summary>
  ''' The code and password parameters have no MarshalAs, so they travel as ANSI strings by the
  ''' Declare default, while _INDEX and _Dll are marshaled as ANSI BSTRs. Every other named output
  ''' is a ByRef Double that the native side fills.
  ''' </summary>
  Public Declare Function CoilGetExternalDimensions_FromString Lib "ZenreVan" _
          (ByRef code As String, ByVal fluidInletTemperature As Double, _
          ByRef password As String, ByRef _warnings As Integer, _
          ByVal standardHeader As Integer, <MarshalAs(UnmanagedType.AnsiBStr)> ByRef _INDEX As String, _
          ByRef _ST As Double, ByRef _S2 As Double, ByRef _ICS As Double, _
          ByRef _S1 As Double, ByRef _HT As Double, ByRef _T As Double, _
          ByRef _H As Double, ByRef _H2 As Double, ByRef _ICH As Double, _
          ByRef _H1 As Double, ByRef _LT As Double, ByRef _F As Double, _
          ByRef _L As Double, ByRef _M As Double, ByRef _G As Double, _
          ByRef _X As Double, ByRef _D As Double, <MarshalAs(UnmanagedType.AnsiBStr)> ByRef _Dll As String, _
          ByRef _HC As Double, ByRef _NINT As Double, ByRef _DX As Double, ByRef _DY As Double) As Long

  ''' <summary>
  ''' Builds a code string from the coil parameters, and the marshaler converts the native string
  ''' result into a managed String. headerName is passed by reference as an ANSI BSTR, so whatever
  ''' the native side leaves in it is copied back to the caller.
  ''' </summary>
  Public Declare Function GetCoilCode Lib "ZenreVan" _
          (ByVal geometry As Integer, ByVal tubeType As Integer, ByVal finType As Integer, _
          ByVal turboFins As Integer, ByVal finSpacing As Integer, _
          ByVal headerConfiguration As Integer, ByVal freeStep As Double, ByVal height As Double, _
          ByVal nRows As Double, ByVal length As Double, ByVal nCircuits As Double, _
          ByVal notUsedTubes As Double, <MarshalAs(UnmanagedType.AnsiBStr)> ByRef headerName As String, _
          ByVal mode As Integer) As String

  ''' <summary>
  ''' Takes a rank to test and answers with a Boolean, which by default is marshaled as a 4-byte
  ''' Win32 BOOL.
  ''' </summary>
  Public Declare Function SimpleRank Lib "ZenreVan" (ByVal rankToCheck As Integer) As Boolean
  Public Declare Function MaxRank Lib "ZenreVan" () As Integer
  ''' <summary>
  ''' Returns the tube step for a GEOMETRY code as a Double computed natively, unlike RowStep below,
  ''' which reads a managed table.
  ''' </summary>
  Public Declare Function GetTubeStep Lib "ZenreVan" (ByVal geometry As Integer) As Double
  ''' <summary>
  ''' Maps a geometry name string to its integer code; the string is passed by reference as an ANSI
  ''' pointer.
  ''' </summary>
  Public Declare Function GetGeometryCodeFromString Lib "ZenreVan" (<MarshalAs(UnmanagedType.LPStr)> ByRef geometryString As String) As Integer
  ''' <summary>
  ''' Answers with a Boolean and also writes a result into uuu by reference; WType, like the return
  ''' value, is marshaled as a 4-byte Win32 BOOL.
  ''' </summary>
  Public Declare Function CheckCCC Lib "ZenreVan" (ByVal HCEC As Integer, ByVal rr As Double, _
                                                 ByVal ccc As Double, ByVal x As Double, _
                                                 ByVal tr As Double, ByVal WType As Boolean, _
                                                 ByRef uuu As Double) As Boolean
  ''' <summary>
  ''' Takes two Doubles and returns a Double with no output parameters, unlike CheckCCC above.
  ''' </summary>
  Public Declare Function GetMaxCCC Lib "ZenreVan" (ByVal rr As Double, ByVal tr As Double) As Double
  ''' <summary>
  ''' Takes a circuit count as an Integer and returns a Double computed natively.
  ''' </summary>
  Public Declare Function GetX Lib "ZenreVan" (ByVal circuits As Integer) As Double

  ''' <summary>
  ''' The AMSL argument matches the height above sea level that DLL and Recovery also take, which
  ''' error 1022 reports as invalid.
  ''' </summary>
  Public Declare Function PressureAMSL Lib "ZenreVan" (ByVal AMSL As Double) As Double

#Region "SECTION 1: Check return values and show information"
  ''' <summary>
  ''' Returns True for 0 and for any non-zero code that has no message here, and False only when a
  ''' message was chosen. When CheckOnlyPassword is True, the engine table is skipped and only the
  ''' registration codes below can fail. For example, 1002 gives True in that mode but gives False
  ''' with a "Solution not found" box otherwise.
  ''' </summary>
  Public Function CheckReturnValue(ByVal ReturnedValue As Integer, ByVal CheckOnlyPassword As Boolean, ByVal DoNotPrompt As Boolean) As Boolean
    Dim ReturnValue As Boolean = True
    If ReturnedValue <> 0 Then
      Dim info As String = ""

      ' The codes fall into groups of 1001 to 1042, 1 to 99 and 100 to 104. Because one Select
      ' holds them all, each number maps to a single message no matter which native call returned
      ' it, and 100/103 and 101/104 share the same texts.
      If CheckOnlyPassword = False Then
        Select Case ReturnedValue
          Case 1001 : info = "Timeout expired"
          Case 1002 : info = "Solution not found"
          Case 1003 : info = "Out of memory"
          Case 1004 : info = "Invalid mode"
          Case 1005 : info = "No air flow rate and velocity specified"
          Case 1006 : info = "No air outlete temperature, coils data and nominal capacity specified"
          Case 1007 : info = "Invalid geometry"
          Case 1008 : info = "Invalid length"
          Case 1009 : info = "Invalid height"
          Case 1010 : info = "Invalid air flow rate"
          Case 1011 : info = "Invalid air inlet temperature"
          Case 1012 : info = "Invalid air outlet temperature"
          Case 1013 : info = "Invalid air inlet humidity"
          Case 1014 : info = "No fluid flow rate and outlet temperature specified"
          Case 1015 : info = "Invalid fluid flow rate"
          Case 1016 : info = "Invalid capacity"
          Case 1017 : info = "Invalid tubes type"
          Case 1018 : info = "Invalid fin spacing"
          Case 1019 : info = "Invalid fin free spacing"
          Case 1020 : info = "Invalid fin type"
          Case 1021 : info = "Invalid fluid"
          Case 1022 : info = "Invalid height above sea level"
          Case 1023 : info = "Invalid circuits type"
          Case 1024 : info = "Invalid fouling factor"
          Case 1025 : info = "Invalid percentual of dehumidifcation"
          Case 1026 : info = "Invalid number of rows"
          Case 1027 : info = "Invalid number of circuits"
          Case 1028 : info = "Invalid header configuration"
          Case 1029 : info = "Invalid fluid specification"
          Case 1030 : info = "Invalid header value 1"
          Case 1031 : info = "Invalid header value 2"
          Case 1032 : info = "Invalid not used tubes"
          Case 1033 : info = "Invalid safety factor"
          Case 1034 : info = "Invalid air properties"
          Case 1035 : info = "Invalid inverse mode"
          Case 1036 : info = "Nominal capacity greater than max capacity"
          Case 1039 : info = "Invalid fluid temperatures"
          Case 1040 : info = "Invalid air temperatures"
          Case 1041 : info = "Out of min capacity"
          Case 1042 : info = "Out of max capacity"

          Case 1 : info = "Invalid number of coils"
          Case 2 : info = "Invalid recovery type"
          Case 3 : info = "No supply coil selected"
          Case 4 : info = "No exhaust coil selected"
          Case 5 : info = "Invalid geometry"
          Case 6 : info = "Invalid fin spacing"
          Case 7 : info = "Invalid number of circuits"
          Case 8 : info = "Invalid fluid"
          Case 9 : info = "Invalid fluid percentage"
          Case 10 : info = "Invalid fouling factor"
          Case 11 : info = "Invalid safety factor"
          Case 12 : info = "Invalid air flow rate"
          Case 13 : info = "Invalid total air flow rate"
          Case 14 : info = "Invalid air inlet humidity"
          Case 15 : info = "Invalid fluid flow rate"
          Case 16 : info = "Invalid fluid inlet humidity"
          Case 17 : info = "Invalid length"
          Case 18 : info = "Invalid height"
          Case 19 : info = "Invalid number of rows"
          Case 20 : info = "Invalid timeout period"
          Case 21 : info = "Invalid air inlet temperature"
          Case 22 : info = "Invalid allowed fluid pressure drop"
          Case 98 : info = "Recovery timeout expired"
          Case 99 : info = "No result found"

          Case 100 : info = "Undefined error"
          Case 101 : info = "Out of memory"
          Case 102 : info = "Authentication failure"
          Case 103 : info = "Undefined error"
          Case 104 : info = "Out of memory"

        End Select
      End If
      'regKey.GetValue("status")<>TYPE_DEMO need to be done before function call
      Select Case ReturnedValue
        ' This Select runs in both modes and overwrites any earlier message, so 1000, 1037 and
        ' 1038 always produce a registration message and a False result.
        Case 1037 : info = "Registration expired" & ControlChars.NewLine & "Please contact activation@vendor.example"
        Case 1000 : info = "Registration not activated" & ControlChars.NewLine & "Please contact activation@vendor.example"
        Case 1038 : info = "Password cheating" & ControlChars.NewLine & "Please contact activation@vendor.example"
      End Select

      ' An unlisted code such as 1043 or 50 leaves info empty, so the caller gets True even though
      ' the call did not return 0.
      If info <> "" Then
        ' DoNotPrompt only suppresses the message box; the result is still False.
        If DoNotPrompt = False Then MsgBox(info, MsgBoxStyle.OkOnly, "ZenreVan")
        ReturnValue = False
      End If
    End If
    Return ReturnValue
  End Function

  ''' <summary>
  ''' Treats WarningsValue as bit flags. Bit values 1 and 128 mean the registration is near expiry
  ''' and count only when WarningForPasswordExpiration is True, while bit value 2 flags a high fluid
  ''' pressure drop. The ElseIf chain shows at most one message, checking the bits in the order 1,
  ''' 2, 128.
  ''' </summary>
  Public Sub CheckWarningsValue(ByVal WarningsValue As Integer, ByVal WarningForPasswordExpiration As Boolean)
    If WarningsValue <> 0 Then
      Dim info As String = ""

      ' The Boolean converts to -1 (all bits set) and the And is bitwise. For WarningsValue 3,
      ' True gives 1 and the expiry message wins, while False gives 0 and the pressure-drop
      ' message is shown instead.
      If (WarningForPasswordExpiration And WarningsValue And 1) Then
        info = "Registration is near to expiration" & ControlChars.NewLine & _
               "Please, contact activation@vendor.example"
      ElseIf WarningsValue And 2 Then
        If info <> "" Then info = info & ControlChars.NewLine
        info = info & "Fluid pressure drop too high, please increase number of circuits."
      ElseIf WarningForPasswordExpiration And WarningsValue And 128 Then
        info = "Registration is near to expiration" & ControlChars.NewLine & _
               "Please, contact activation@vendor.example"
      End If

      ' Values with no handled bit, such as 4, leave info empty and show nothing.
      If info <> "" Then MsgBox(info, MsgBoxStyle.OkOnly, "ZenreVan")

    End If
  End Sub
#End Region

  ''' <summary>
  ''' Return the distance beetwen row's axis for the given geometry
  ''' </summary>
  ''' <param name="geometry">Coil's geometry</param>
  ''' <returns>Row step</returns>
  ''' <remarks></remarks>
  Public Function RowStep(ByVal geometry As Integer) As Integer
    ' Stays 0 for any code missing from the table, such as 99, so a caller gets 0 rather than an
    ' error.
    Dim step_ As Integer = 0

    Select Case geometry
      ' The three S22 geometries share a step of 25. S and L variants of the same size differ, for
      ' example S35_12 gives 40 and L35_12 gives 35.
      Case ZenreVanDeclarations.GEOMETRY.S22_8, ZenreVanDeclarations.GEOMETRY.S22_10, ZenreVanDeclarations.GEOMETRY.S22_7 : step_ = 25
      Case ZenreVanDeclarations.GEOMETRY.S30_12 : step_ = 35
      Case ZenreVanDeclarations.GEOMETRY.S35_12 : step_ = 40
      Case ZenreVanDeclarations.GEOMETRY.L35_12 : step_ = 35
      Case ZenreVanDeclarations.GEOMETRY.S36_16 : step_ = 42
      Case ZenreVanDeclarations.GEOMETRY.S60_16 : step_ = 60
      Case ZenreVanDeclarations.GEOMETRY.L50_16 : step_ = 50
      Case ZenreVanDeclarations.GEOMETRY.S50_16 : step_ = 50
      Case ZenreVanDeclarations.GEOMETRY.S35_16 : step_ = 40
      Case ZenreVanDeclarations.GEOMETRY.L35_16 : step_ = 35
    End Select
    Return step_
  End Function
End Module

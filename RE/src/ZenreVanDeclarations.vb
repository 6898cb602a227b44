''' <summary>
''' Groups the integer enums for fin types, coil geometries and recovery routine types. The explicit
''' numbers are the values used, and they have gaps, such as FIN_TYPE jumping from 11 to 21 and
''' GEOMETRY from 4 to 11. RowStep in the functions module switches on the GEOMETRY values.
''' </summary>
Public Class ZenreVanDeclarations
  Public Enum FIN_TYPE As Integer
    AL10 = 1
    AL11 = 2
    AL12_1 = 3
    AL15_1 = 4
    AL18_1 = 5
    AP10 = 6
    AP12 = 7
    AP15 = 8
    AI10 = 9
    CU10 = 10
    CS10 = 11
    AL12_2 = 21
    AL15_2 = 22
    AL18_2 = 23
    AL20 = 24
    AL23 = 25
    AL25 = 26
    AP12_2 = 27
    AP20 = 28
    AL14 = 29
    AP15_2 = 30
  End Enum

  Public Enum GEOMETRY As Integer
    S22_8 = 1
    S22_10 = 2
    S30_12 = 3
    S22_7 = 4
    S35_12 = 11
    L35_12 = 12
    S36_16 = 16
    S60_16 = 17
    L50_16 = 18
    S50_16 = 19
    S35_16 = 20
    L35_16 = 21
  End Enum

  Public Enum RECOVERYROUTINETYPE As Integer
    UNFIXEDCIRCUITS_UNSPECIFIEDFLOWRATE = 0
    UNFIXEDCIRCUITS_SPECIFIEDFLOWRATE = 1
    FIXEDCIRCUITS_UNSPECIFIEDFLOWRATE = 2
    FIXEDCIRCUITS_SPECIFIEDFLOWRATE = 3
  End Enum

End Class

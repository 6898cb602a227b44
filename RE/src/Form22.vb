''' <summary>
''' Not used tubes of the evaporating coil (Button116, beside the number of rows).
''' </summary>
Public Class Form22
    Inherits frmSkippedTubes

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.TUBI_SALTATI__Evaporator__RE)
    End Function
End Class

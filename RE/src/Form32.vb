''' <summary>
''' Not used tubes of the condensing coil (Button117, beside the number of rows).
''' </summary>
Public Class Form32
    Inherits frmSkippedTubes

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.TUBI_SALTATI__Condenser__RE)
    End Function
End Class

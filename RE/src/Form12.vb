''' <summary>
''' Not used tubes of the cooling coil (Button115, beside the number of rows).
''' </summary>
Public Class Form12
    Inherits frmSkippedTubes

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.TUBI_SALTATI__DUE__RE)
    End Function
End Class

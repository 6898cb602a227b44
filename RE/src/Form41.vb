''' <summary>
''' Not used tubes of the heating coil (Button114, beside the number of rows).
''' </summary>
Public Class Form41
    Inherits frmSkippedTubes

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.TUBI_SALTATI__RE)
    End Function
End Class

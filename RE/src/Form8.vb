''' <summary>
''' Header of the heating coil (button "Collett."): material and diameter.
''' </summary>
Public Class Form8
    Inherits frmHeader

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, True, frmMain.COLLETTORE__RE, frmMain.COLLETTORE_dd__RE)
    End Sub
End Class

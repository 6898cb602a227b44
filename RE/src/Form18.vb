''' <summary>
''' Header of the cooling coil (button "Collett."): material and diameter.
''' </summary>
Public Class Form18
    Inherits frmHeader

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, True, frmMain.COLLETTORE__DUE__RE, frmMain.COLLETTORE_dd__DUE__RE)
    End Sub
End Class

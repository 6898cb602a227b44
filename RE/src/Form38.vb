''' <summary>
''' Headers of the condensing coil (button "Collett."): the two diameters the calculation passes
''' as header values, COLLETTORE_dd_evap and COLLETTORE_dd_cond.
''' </summary>
Public Class Form38
    Inherits frmHeader

    Public Sub New()
        MyBase.New()
        ' Set before the caller translates the two groups.
        GroupBox1.Tag = "Evaporating"
        GroupBox2.Tag = "Condensing"
    End Sub

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, False, frmMain.COLLETTORE_dd_evap__Condenser__RE, frmMain.COLLETTORE_dd_cond__Condenser__RE)
    End Sub
End Class

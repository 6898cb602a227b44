''' <summary>
''' Technical data of the condensing coil (button "Dati Tecnici"), with the refrigerant's hot-gas
''' superheating and subcooling: Form30's layout without its condensing-temperature row, on the
''' condensing coil's fields.
''' </summary>
Public Class Form40
    Inherits Form30

    Public Sub New()
        MyBase.New()
        Me.Name = "Form40"
        ' The subcooling row moves up into the hidden row, and the design limits and OK with it.
        For Each c As Control In New Control() {MyBase.Label12, txtCondensing, lblCondensingUnit}
            c.Visible = False
        Next
        For Each c As Control In New Control() {Label13, txtSubcooling, lblSubcoolingUnit}
            c.Top -= 26
        Next
        GroupBox3.Height -= 24
        GroupBox4.Top -= 24
        Button1.Top -= 24
        Me.ClientSize = New System.Drawing.Size(384, 492)
        Label14.Text = "Surriscaldamento Gas Caldo"
    End Sub

    ' Button80_Click (frmMain) names the safety-factor label Label17, and the recommended and
    ' maximum pressure-drop labels Label12 and Label16.
    Friend ReadOnly Property Label17 As Label
        Get
            Return Label19
        End Get
    End Property
    Friend Shadows ReadOnly Property Label12 As Label
        Get
            Return MyBase.Label16
        End Get
    End Property
    Friend Shadows ReadOnly Property Label16 As Label
        Get
            Return Label18
        End Get
    End Property

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, CONDENSER_MAX_PRESSURE_DROP, frmMain.ALTEZZA_slm__Condenser__RE, frmMain.FATTORE_SPORCAMENTO__Condenser__RE, _
                        frmMain.FATTORE_SICUREZZA__Condenser__RE, frmMain.MAX_dp1__Condenser__RE, frmMain.DEFINIZIONE_ARIA__Condenser__RE) _
            AndAlso Temperature(save, txtSuperheat, frmMain.T1_D_SURR__Condenser__RE) _
            AndAlso Temperature(save, txtSubcooling, frmMain.T1_D_SOTT__Condenser__RE)
    End Function
End Class

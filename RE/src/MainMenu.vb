''' <summary>
''' Home page of FrmAll: a picture and a caption for each coil type and for Monorec, in the order of
''' frmMain's home page. The handlers are also called from FrmAll's quick icons with Nothing
''' arguments, so they do not use sender or e.
''' </summary>
Public Class MainMenu
    Private loadedFormDpi As Boolean = False

    ' A coil choice shows that coil's panels in the one FrmAll instance.
    Public Sub picHeating_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picHeating.Click, lblHeating.Click
        ActualCoilType = COIL_TYPE.HEATING
        frmAllInstance.ShowChoise()
    End Sub

    Public Sub picCooling_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picCooling.Click, lblCooling.Click
        ActualCoilType = COIL_TYPE.COOLING
        frmAllInstance.ShowChoise()
    End Sub

    Public Sub picEvaporating_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picEvaporating.Click, lblEvaporating.Click
        ActualCoilType = COIL_TYPE.EVAPORATING
        frmAllInstance.ShowChoise()
    End Sub

    Public Sub picCondensing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picCondensing.Click, lblCondensing.Click
        ActualCoilType = COIL_TYPE.CONDENSING
        frmAllInstance.ShowChoise()
    End Sub

    Public Sub picMonorec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picMonorec.Click, lblMonorec.Click
        ' As frmMain's Monorec picture: each click opens a new frmMonorec, only when enabled.
        If isRecoveryEnabled = False Then
            ShowMessage("Attention! Function not enabled" & vbCrLf & "Please, contact activation@coilmaker.example", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            Dim MRec As New frmMonorec()
            MRec.Show()
        End If
    End Sub

    Private Sub MainMenu_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If loadedFormDpi Then Return
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub
End Class

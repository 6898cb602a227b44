''' <summary>
''' Loading screen shown by Program.Main. While the licence control says the software is not
''' registered it opens frmRegister modally; the main window starts only once registered.
''' </summary>
Public Class frmLoadingAndUpdate

    Public StartMainForm As Boolean = False

    Private Sub frmLoadingAndUpdate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        lblLoading.Text = "REcalc - Ver. " & VersionInfo.Version & vbCrLf & "Loading..."
        Application.DoEvents()
        If Not GlobalVars.regCtl.IsRegistered Then
            Dim register As New frmRegister
            register.ShowDialog(Me)
        End If
        StartMainForm = GlobalVars.regCtl.IsRegistered
        Me.Close()
    End Sub

End Class

''' <summary>
''' Prices window, opened by the Prezzo buttons of frmMain (Button48_Click) with the coil code in
''' TextBox17. Button1 takes the base price of the code and its MDOP from the Prezzi price control
''' and opens Form61, which adds the options. Form61 reads the shared fields below.
''' </summary>
Public Class frmPrices

    Public Shared _Code As String = ""
    Public Shared _Price As Double = 0
    Public Shared _MDOP As Double = 0
    Public Shared _Quantity As Integer = 1
    Public Shared _CLOSE_ALL As Boolean
    Public Shared _COIL_TYPE_ACTIVATE As Boolean

    Public attiva1 As frmMain

    Private AxPrezziCtrl1 As AxPrezzi.AxPrezziCtrl

    Private Sub frmPrices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A CANCEL of an earlier Form61 leaves the shared flag set.
        _CLOSE_ALL = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' One Form61 at a time.
        If _COIL_TYPE_ACTIVATE = True Then Exit Sub
        _Code = TextBox17.Text
        _Quantity = If(RadioButton2.Checked, Val(TextBox18.Text), 1)

        ' The price control is made when first needed. Where it cannot attach (no ActiveX), its
        ' members throw, and that error is shown below.
        Try
            If AxPrezziCtrl1 Is Nothing Then
                AxPrezziCtrl1 = New AxPrezzi.AxPrezziCtrl
                GroupBox3.Controls.Add(AxPrezziCtrl1)
            End If
        Catch ex As Exception
        End Try

        Try
            If AxPrezziCtrl1.Calculate(_Price) = False Then
                ShowMessage(AxPrezziCtrl1.ErrorMsg, "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Exit Sub
            End If
            _MDOP = AxPrezziCtrl1.MDOP
        Catch ex As Exception
            ShowMessage(ex.Message, "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End Try
        Label18.Text = ToTwoDigits(_Price) & "   MDOP " & ToTwoDigits(_MDOP)

        _COIL_TYPE_ACTIVATE = True
        Dim coilType As New Form61
        coilType.attiva60 = Me
        coilType.Show()
    End Sub

    Private Sub frmPrices_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Form61's CANCEL closes this window too.
        If _CLOSE_ALL = True Then Me.Close()
    End Sub

    Private Sub frmPrices_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The window cannot be closed while its Form61 is open.
        If _COIL_TYPE_ACTIVATE = True Then
            e.Cancel = True
        Else
            attiva1._PRICE_ACTIVATE = False
        End If
    End Sub

End Class

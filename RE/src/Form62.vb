''' <summary>
''' Result of Form61: the price and time factor (MDOP) that calcolaprezzi_ale left in Form61's
''' shared fields. Form61 stays locked while this window is open; closing it frees Form61 again.
''' </summary>
Public Class Form62

    Public attiva61 As Form61

    Private Sub Form62_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = ToTwoDigits(Form61._PREZZO)
        Label4.Text = ToTwoDigits(Form61._PAR)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form62_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Form61._RESULT_PRICE_ACTIVATE = False
        attiva61.Activate()
    End Sub

End Class

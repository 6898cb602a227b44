''' <summary>
''' Options of the "CC - W" coil (Form61 Button8), kept in Form61._Type_CC_W, _A_CC_W, _B_CC_W and
''' _C_CC_W: the Form65 dialog on this coil's fields.
''' </summary>
Public Class Form66
    Inherits Form65

    Public Sub New()
        MyBase.New()
        Me.Name = "Form66"
        Me.Text = "CC - W"
    End Sub

    Protected Overrides Sub Exchange(ByVal save As Boolean)
        Exchange(save, Form61._Type_CC_W, Form61._A_CC_W, Form61._B_CC_W, Form61._C_CC_W)
    End Sub

End Class

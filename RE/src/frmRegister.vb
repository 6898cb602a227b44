Public Class frmRegister

    Dim loadedFormDpi As Boolean = False 'True when form DPI has been set so subsequent 'resizes' don't change it

    Private Sub frmRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'The form controls are designed to be "Docked" to the form and take up the whole surface.
        'So the form must be dimensioned to match the control
        GlobalVars.regCtl.Left = 0
        GlobalVars.regCtl.Top = 0
        'As the form has a fixed border, the width and height are in excess of the ClientSize
        Dim fullBorderWidth As Double = (Me.Width - Me.ClientSize.Width) / 2
        ' A 589-wide form with a 573 client area gives 8 per border, so the form becomes the
        ' control's width plus 16.
        Me.Width = GlobalVars.regCtl.Width + 2 * fullBorderWidth
        Me.Height = GlobalVars.regCtl.Height + (Me.Height - Me.ClientSize.Height) + 2 * fullBorderWidth

        '2015-03-30_69 we need to do this here, not before, after the area of the form
        'has been computed
        Me.Controls.Add(GlobalVars.regCtl)

        'Set the callback with the control code
        GlobalVars.regCtl.softwareRegisteredCallbackVar = AddressOf RegisteredCallback

        '2013-07-20 cope with rescale after change of screen resolution whilst
        'program has been loaded
        If loadedFormDpi Then
            'no attempt to rescale if already done, as the user
            'may have resized the form!
        Else
            ' This is set before scaling so that a later Load of this instance never applies the
            ' DPI scaling twice.
            loadedFormDpi = True
            Globals.DpiLabel(Me)
        End If
    End Sub

    ''' <summary>
    ''' The control calls this through its callback, and closing returns to whatever opened this
    ''' form.
    ''' </summary>
    Public Sub RegisteredCallback()
        'this form may have been opened as modal from a standard run
        ' if so it will return to that, having closed this form
        'if this form was opened by itself as first form, then it will stay
        'in view
        Me.Close()
    End Sub

End Class

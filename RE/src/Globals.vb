''' <summary>
''' Shared helpers: calculation and recovery timeouts, recursive font scaling of labels and radio
''' buttons by screen DPI, rounding to two or zero decimals, and an altitude value adjusted for a
''' DLL call depending on a flag of the registration object in GlobalVars.
''' </summary>
Public Class Globals

    Public Shared REcalcTimeoutMS As Integer = 10000
    Public Shared REcoveryTimeoutMS As Integer = 30000

    Public Shared Sub DpiLabel(ByVal container As Control)
        If container Is Nothing Then Exit Sub
        ' The "DPI" tag marks a container that has already been processed, so repeated calls do
        ' not shrink the fonts again. Nested containers get their own tag when recursed into.
        If (container.Tag IsNot Nothing AndAlso container.Tag.ToString = "DPI") Then Exit Sub
        container.Tag = "DPI"
        Dim dpix As Single
        Using g As Graphics = container.CreateGraphics()
            dpix = g.DpiX
        End Using
        For Each ctl As Control In container.Controls
            If TypeOf ctl Is Label Then
                Dim lbl As Label = CType(ctl, Label)
                ' The size is scaled by 96/dpix. For example, at 144 DPI a size of 12 becomes
                ' 12*96/144 = 8, and at 96 DPI it is unchanged.
                lbl.Font = New Font(lbl.Font.FontFamily, (lbl.Font.Size * 96) / dpix, lbl.Font.Style, lbl.Font.Unit)
            ElseIf TypeOf ctl Is RadioButton Then
                Dim lbl As RadioButton = CType(ctl, RadioButton)
                lbl.Font = New Font(lbl.Font.FontFamily, (lbl.Font.Size * 96) / dpix, lbl.Font.Style, lbl.Font.Unit)
            ElseIf ctl.Controls.Count > 0 Then
                DpiLabel(ctl)
            End If
        Next
    End Sub

    Public Shared Function ToTwoDigits(ByVal inValue As Double) As Double
        ' Math.Round defaults to rounding half to even, and the same applies to ToZeroDigits, so
        ' 2.5 becomes 2 and 3.5 becomes 4.
        Return Math.Round(inValue, 2)
    End Function

    Public Shared Function ToZeroDigits(ByVal inValue As Double) As Double
        Return Math.Round(inValue, 0)
    End Function

    Public Shared Function GetAMSLForDLLCall(ByVal asml As Double) As Double
        If Not regCtl.REcalcAbove2000 Then
            Return asml
        End If
        ' With the flag set, 1000000000 is added, so 500 becomes 1000000500. Otherwise the value
        ' passes through unchanged.
        Return asml + 1000000000
    End Function
End Class

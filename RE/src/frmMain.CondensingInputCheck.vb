' Validates the condensing-coil input fields before a calculation runs, and opens four modal
' dialogs from their buttons. RECheckMyInputQUA checks the text boxes in a fixed order. Each one
' is passed to REInputNumerico, which reports through the shared blnValExit flag. The first field
' that fails shows a warning and returns False. Air humidity is the exception: it gets a default
' value instead of stopping the check. The later range comparisons convert text with CDbl, so they
' rely on the numeric checks that come before them.
#Region "Imports"


Imports System.Drawing.Drawing2D
Imports System.Math
Imports RE.SharedClass
Imports RE.CoolProp
Imports RE.CoolPropWrapper
Imports System.Xml.XPath
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " RECheckMyInput "
    ''' <summary>
    ''' Returns True only when every check passes. blnValExit is reused by each REInputNumerico
    ''' call, so each test reads only the result of the call just before it.
    ''' </summary>
    Private Function RECheckMyInputQUA() As Boolean
        Dim blnValExit As Boolean

        'Selezione RE

        With TextBox268
            REInputNumerico(.Text, blnValExit, False)
        End With
        ' Air flow (or velocity) can be given in either of two boxes. This box fails only when it
        ' is invalid and the other box is empty.
        If blnValExit = False And TextBox267.Text = "" Then
            ShowMessage("Specify Air Flow/Velocity", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        With TextBox267
            REInputNumerico(.Text, blnValExit, False)
        End With
        ' Mirror of the check above. A valid entry in either box lets validation go on.
        If blnValExit = False And TextBox268.Text = "" Then
            ShowMessage("Specify Air Flow/Velocity", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        With TextBox266
            REInputNumerico(.Text, blnValExit, False)
        End With
        If blnValExit = False Then
            ShowMessage("Specify Air Temp. In", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If
        With TextBox265
            REInputNumerico(.Text, blnValExit, False)
        End With
        ' A missing or invalid humidity does not end the check. The box is filled with umidità__RE
        ' of the inlet air temperature, and blnValExit is overwritten by the next REInputNumerico
        ' call.
        If blnValExit = False Then
            ShowMessage("Specify Air Humidity In" & vbCrLf _
            & "Default value:   " & umidità__RE(TextBox266.Text) & " %", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox265.Text = umidità__RE(TextBox266.Text)
        End If

        With TextBox264
            REInputNumerico(.Text, blnValExit, False)
        End With
        ' At least one of outlet temperature, capacity or row count is required. Outlet
        ' temperature text that is present but not numeric always fails. An empty outlet box fails
        ' only when capacity and rows are both empty too.
        If blnValExit = False And (TextBox264.Text <> "" Or (TextBox259.Text = "" And txtNRows_Condensing.Text = "")) Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        With TextBox259
            REInputNumerico(.Text, blnValExit, False)
        End With
        ' Capacity fails only when it is invalid and both outlet temperature and rows are empty.
        If blnValExit = False And TextBox264.Text = "" And txtNRows_Condensing.Text = "" Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        With txtNRows_Condensing
            REInputNumerico(.Text, blnValExit, False)
        End With
        ' Rows fail only when they are invalid and both outlet temperature and capacity are empty.
        If blnValExit = False And TextBox264.Text = "" And TextBox259.Text = "" Then
            ShowMessage("Specify Temp.Out/Capacity/N.Rows", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        With TextBox262
            REInputNumerico(.Text, blnValExit, False)
        End With
        If blnValExit = False Then
            ShowMessage("Specify Fluid Temp. In", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        With TextBox257
            REInputNumerico(.Text, blnValExit, False)
        End With
        If blnValExit = False Then
            ShowMessage("Specify Lenght", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If
        With TextBox256
            REInputNumerico(.Text, blnValExit, False)
        End With
        If blnValExit = False Then
            ShowMessage("Specify Height", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        ' The circuits box also accepts the words "Same" or "Opp.". It is checked as a number only
        ' when it holds something else.
        If TextBox251.Text <> "Same" _
        And TextBox251.Text <> "Opp." Then
            With TextBox251
                REInputNumerico(.Text, blnValExit, False)
            End With
            If blnValExit = False Then
                ShowMessage("Specify N.Circuits", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return blnValExit
            End If
        End If

        If txtNRows_Condensing.Text <> "" _
        Then
            ' When a row count is given, a numeric circuit count is required, so "Same" and "Opp."
            ' are rejected.
            If TextBox251.Text = "Same" Or TextBox251.Text = "Opp." Then
                ShowMessage("Specify N.Circuits or Remove N.Rows   ", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                blnValExit = False
                Return blnValExit
            End If
        End If
        If TextBox264.Text <> "" Then
            ' Reached only when the outlet temperature was numeric. The outlet air must be warmer
            ' than the inlet air; for example, inlet 35 and outlet 30 fails, and equal values also
            ' fail.
            If CDbl(TextBox266.Text) >= CDbl(TextBox264.Text) Then
                ShowMessage("Attention! Air Temp. In > Air Temp. Out   ", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                blnValExit = False
                Return blnValExit
            End If
        End If

        'MOD TUBES
        If TextBox264.Text <> "" Then
            ' The entering fluid must be warmer than the outlet air, so a fluid inlet of 40 with
            ' an outlet of 40 is rejected.
            If CDbl(TextBox262.Text) <= CDbl(TextBox264.Text) Then
                ShowMessage("Attention! Fluid Temp. In < Air Temp. Out   ", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                blnValExit = False
                Return blnValExit
            End If
        End If


        With TextBox260
            REInputNumerico(.Text, blnValExit, False)
        End With
        If blnValExit = False Then
            ShowMessage("Specify Subcooling Temp.", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return blnValExit
        End If

        ' The subcooling temperature must be strictly above the inlet air temperature. Both boxes
        ' passed numeric checks earlier, so CDbl is applied to validated text here.
        If CDbl(TextBox266.Text) >= CDbl(TextBox260.Text) Then
            ShowMessage("Attention! Air Temp. In > Subcooling Temp.   ", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            blnValExit = False
            Return blnValExit
        End If

        ' Reached only after every earlier check has passed.
        blnValExit = True
        Return blnValExit

    End Function
#End Region

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        ' Each help button opens its dialog in a Using block, so the form is disposed after
        ' ShowDialog returns. The form and its Label1 are translated before it is shown.
        Using F As New Form41
            TranslateCtl(F)
            TranslateCtl(F.Label1)
            F.ShowDialog()
        End Using
    End Sub
    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        ' Same pattern as Button114, with a different dialog form.
        Using F As New Form12
            TranslateCtl(F)
            TranslateCtl(F.Label1)
            F.ShowDialog()
        End Using

    End Sub
    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        ' Same pattern as Button114, with a different dialog form.
        Using F As New Form22
            TranslateCtl(F)
            TranslateCtl(F.Label1)
            F.ShowDialog()
        End Using
    End Sub
    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        ' Same pattern as Button114, with a different dialog form.
        Using F As New Form32
            TranslateCtl(F)
            TranslateCtl(F.Label1)
            F.ShowDialog()
        End Using
    End Sub

End Class

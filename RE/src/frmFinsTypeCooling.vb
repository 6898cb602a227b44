''' <summary>
''' Lets the user pick the cooler fin type and the turbo and ripple-edge fin options, reading and
''' writing shared values on frmMain. On Load, the geometry code GEOMETRIA__DUE__RE and the pitch
''' code PASSO__DUE__RE decide which fin buttons are enabled, and the stored fin code
''' ALETTE__DUE__RE is then shown as the checked button. With pitch code 21, the free pitch
''' PASSO_LIBERO__DUE__RE and regCtl.ZenreVanAllFinsTypes govern buttons 21 to 26 instead. Button1
''' turns the checked button back into the same numeric code, writes both check boxes to frmMain and
''' closes the form. The code-to-button pairing in Load and in Button1_Click must stay identical, or
''' a saved code reopens as a different button.
''' </summary>
Public Class frmFinsTypeCooling

    ''' <summary>
    ''' Only builds the designer controls; nothing is read from frmMain until Load runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Remembers whether DpiLabel has already been applied to this instance.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' The steps run in a fixed order: enable rules, then restoring the checked state from frmMain,
    ''' then the free pitch override, then DPI scaling. The free pitch block must stay after the
    ''' restore, because it disables buttons 1 to 11 that the restore may already have checked.
    ''' </summary>
    Private Sub Form16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cooler Fin Type checking  19.08.09
        Me.chkRippleEdge.Enabled = AllowRippleEdge(frmMain.GEOMETRIA__DUE__RE)

        ' Either way MinimumSize and MaximumSize end up equal, so the form cannot be resized. With
        ' the flag set it is locked at the designer MaximumSize; otherwise it is locked at the
        ' designer MinimumSize.
        If regCtl.ZenreVanAllFinsTypes = True Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Geometries 1, 2 and 9 use one enable table keyed by pitch code. A pitch outside 1 to 15
        ' matches no branch and leaves buttons 1 to 11 at their designer Enabled state.
        ' RadioButton2 is disabled on every branch of this table.
        If frmMain.GEOMETRIA__DUE__RE = 1 Or frmMain.GEOMETRIA__DUE__RE = 2 Or frmMain.GEOMETRIA__DUE__RE = 9 Then
            If frmMain.PASSO__DUE__RE = 1 Then
                ' Pitch codes 1, 2 and 3 and the range 4 to 8 below share one result: every button
                ' from 1 to 11 except RadioButton2.
                Me.RadioButton1.Enabled = True
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = True
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = True
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__DUE__RE = 2 Then
                Me.RadioButton1.Enabled = True
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = True
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = True
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__DUE__RE = 3 Then
                Me.RadioButton1.Enabled = True
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = True
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = True
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__DUE__RE >= 4 And frmMain.PASSO__DUE__RE <= 8 Then
                Me.RadioButton1.Enabled = True
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = True
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = True
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__DUE__RE = 9 Then
                ' From pitch 9 on, the set only shrinks: 9 keeps 3, 4, 5, 7, 8, 10 and 11; 10
                ' keeps 3, 4, 5 and 8; 11 keeps 3, 4 and 5; 12 and 13 keep 4 and 5; 14 and 15 keep
                ' only 5.
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = True
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__DUE__RE = 10 Then
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = False
                Me.RadioButton8.Enabled = True
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = False
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE = 11 Then
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = True
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = False
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = False
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE = 12 Or frmMain.PASSO__DUE__RE = 13 Then
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = False
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = False
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE = 14 Or frmMain.PASSO__DUE__RE = 15 Then
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = False
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = False
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = False
                Me.RadioButton11.Enabled = False
            End If
        ElseIf frmMain.GEOMETRIA__DUE__RE = 3 Or frmMain.GEOMETRIA__DUE__RE = 31 Then
            'CAMBIO ESEGUITO IL 29/11/2007
            If frmMain.PASSO__DUE__RE < 3 Then
                ' Geometries 3 and 31 use a second table. Any pitch below 3 (including 0 or a
                ' negative value) and pitches 3 to 8 all enable 2, 4, 5, 7, 9 and 10. Every whole
                ' pitch value lands in some branch of this table.
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = True
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE = 3 Then
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = True
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE > 3 And frmMain.PASSO__DUE__RE < 9 Then
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = True
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = True
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE = 9 Then
                ' Pitch 9 gives the same set minus RadioButton9.
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = True
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = True
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = True
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE >= 10 And frmMain.PASSO__DUE__RE < 14 Then
                ' Pitches 10 to 13 keep only 4 and 5, so RadioButton2 is dropped here as well.
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = True
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = False
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = False
                Me.RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__DUE__RE >= 14 Then
                ' Any pitch from 14 up keeps only RadioButton5, including the free pitch code 21.
                ' For 21 this is undone by the later block that disables buttons 1 to 11.
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = False
                Me.RadioButton3.Enabled = False
                Me.RadioButton4.Enabled = False
                Me.RadioButton5.Enabled = True
                Me.RadioButton6.Enabled = False
                Me.RadioButton7.Enabled = False
                Me.RadioButton8.Enabled = False
                Me.RadioButton9.Enabled = False
                Me.RadioButton10.Enabled = False
                Me.RadioButton11.Enabled = False
            End If
        End If

        ' Unlike buttons 1 to 11, these extra buttons and chkTurboFin get an explicit Enabled
        ' value for every geometry code, so no designer default carries through.
        If frmMain.GEOMETRIA__DUE__RE = 11 Or frmMain.GEOMETRIA__DUE__RE = 12 Or _
        frmMain.GEOMETRIA__DUE__RE = 16 Or frmMain.GEOMETRIA__DUE__RE = 17 Or _
        frmMain.GEOMETRIA__DUE__RE = 18 Or frmMain.GEOMETRIA__DUE__RE = 19 Then
            radioAP12_2.Enabled = True
            radioAP20.Enabled = True
        Else
            radioAP12_2.Enabled = False
            radioAP20.Enabled = False
        End If

        ' radioAP15_2 is offered only for geometry codes 20 and 21.
        If frmMain.GEOMETRIA__DUE__RE = 20 Or frmMain.GEOMETRIA__DUE__RE = 21 Then
            radioAP15_2.Enabled = True
        Else
            radioAP15_2.Enabled = False
        End If

        ' Turbo fin is disabled for geometries 11, 12, 20 and 21; 16 to 19 enable radioAP12_2 and
        ' radioAP20 but keep turbo fin available.
        If frmMain.GEOMETRIA__DUE__RE = 11 Or frmMain.GEOMETRIA__DUE__RE = 12 Or frmMain.GEOMETRIA__DUE__RE = 20 Or frmMain.GEOMETRIA__DUE__RE = 21 Then
            chkTurboFin.Enabled = False
        Else
            chkTurboFin.Enabled = True
        End If

        ' radioAL14 is offered only for geometry codes 23 to 30.
        If frmMain.GEOMETRIA__DUE__RE = 23 Or frmMain.GEOMETRIA__DUE__RE = 24 Or frmMain.GEOMETRIA__DUE__RE = 25 _
              Or frmMain.GEOMETRIA__DUE__RE = 26 Or frmMain.GEOMETRIA__DUE__RE = 27 Or frmMain.GEOMETRIA__DUE__RE = 28 _
              Or frmMain.GEOMETRIA__DUE__RE = 29 Or frmMain.GEOMETRIA__DUE__RE = 30 Then
            Me.radioAL14.Enabled = True
        Else
            Me.radioAL14.Enabled = False
        End If

        ' Checked is set regardless of the Enabled state computed above, so a code that the
        ' current geometry or pitch rules out still shows as selected on a greyed button. A code
        ' with no branch here leaves the designer's checked state as it was.
        If frmMain.ALETTE__DUE__RE = 1 Then
            Me.RadioButton1.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 2 Then
            Me.RadioButton2.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 3 Then
            Me.RadioButton3.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 4 Then
            Me.RadioButton4.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 5 Then
            Me.RadioButton5.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 6 Then
            Me.RadioButton6.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 7 Then
            Me.RadioButton7.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 8 Then
            Me.RadioButton8.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 9 Then
            Me.RadioButton9.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 10 Then
            Me.RadioButton10.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 11 Then
            Me.RadioButton11.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 27 Then
            ' Codes 27 to 30 do not follow button numbers: 27 is radioAP12_2, 28 radioAP20, 29
            ' radioAL14 and 30 radioAP15_2, the same pairing that Button1_Click writes.
            Me.radioAP12_2.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 28 Then
            Me.radioAP20.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 29 Then
            Me.radioAL14.Checked = True
        ElseIf frmMain.ALETTE__DUE__RE = 30 Then
            Me.radioAP15_2.Checked = True
        End If
        ' Both check boxes are loaded even when disabled, so for a disabled box Button1 writes the
        ' loaded value back unchanged.
        chkTurboFin.Checked = frmMain.TurboFin_Cooler
        chkRippleEdge.Checked = frmMain.RippleEdgeFin_Cooler

        ' Pitch code 21 is the free pitch case: buttons 1 to 11 are all switched off, and the band
        ' of buttons 21 to 26 depends on the numeric free pitch PASSO_LIBERO__DUE__RE.
        If frmMain.PASSO__DUE__RE = 21 Then
            ' This runs after the restore above, so a stored code 1 to 11 can stay checked on a
            ' disabled button, and Button1 saves that code unless the user picks another.
            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = False
            Me.RadioButton4.Enabled = False
            Me.RadioButton5.Enabled = False
            Me.RadioButton6.Enabled = False
            Me.RadioButton7.Enabled = False
            Me.RadioButton8.Enabled = False
            Me.RadioButton9.Enabled = False
            Me.RadioButton10.Enabled = False
            Me.RadioButton11.Enabled = False
            'FINI NUOVI 09.08.05
            'SOLO PER PASSO LIBERO (9.5 e 10.5 ,11.5 perchè devono poter mettere x es. .11x ecc.....)

            If frmMain.PASSO_LIBERO__DUE__RE <= 3.5 Then
                ' Each step up in free pitch removes the lowest remaining button, and a button
                ' still in range is enabled only when regCtl.ZenreVanAllFinsTypes is True. For a
                ' free pitch of 6 the first two tests fail and the third passes, so 21 and 22 are
                ' off and 23 to 26 follow the flag.
                Me.RadioButton21.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton22.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton23.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton24.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton25.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton26.Enabled = regCtl.ZenreVanAllFinsTypes

            ElseIf frmMain.PASSO_LIBERO__DUE__RE <= 5 Then
                Me.RadioButton21.Enabled = False
                Me.RadioButton22.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton23.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton24.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton25.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton26.Enabled = regCtl.ZenreVanAllFinsTypes

            ElseIf frmMain.PASSO_LIBERO__DUE__RE <= 7 Then
                Me.RadioButton21.Enabled = False
                Me.RadioButton22.Enabled = False
                Me.RadioButton23.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton24.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton25.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton26.Enabled = regCtl.ZenreVanAllFinsTypes

            ElseIf frmMain.PASSO_LIBERO__DUE__RE <= 10 Then
                Me.RadioButton21.Enabled = False
                Me.RadioButton22.Enabled = False
                Me.RadioButton23.Enabled = False
                Me.RadioButton24.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton25.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton26.Enabled = regCtl.ZenreVanAllFinsTypes

            ElseIf frmMain.PASSO_LIBERO__DUE__RE <= 11 Then
                Me.RadioButton21.Enabled = False
                Me.RadioButton22.Enabled = False
                Me.RadioButton23.Enabled = False
                Me.RadioButton24.Enabled = False
                Me.RadioButton25.Enabled = regCtl.ZenreVanAllFinsTypes
                Me.RadioButton26.Enabled = regCtl.ZenreVanAllFinsTypes

            ElseIf frmMain.PASSO_LIBERO__DUE__RE <= 12 Then
                Me.RadioButton21.Enabled = False
                Me.RadioButton22.Enabled = False
                Me.RadioButton23.Enabled = False
                Me.RadioButton24.Enabled = False
                Me.RadioButton25.Enabled = False
                Me.RadioButton26.Enabled = regCtl.ZenreVanAllFinsTypes
            Else
                ' Above 12, no button from 21 to 26 is available, even with the flag set.
                Me.RadioButton21.Enabled = False
                Me.RadioButton22.Enabled = False
                Me.RadioButton23.Enabled = False
                Me.RadioButton24.Enabled = False
                Me.RadioButton25.Enabled = False
                Me.RadioButton26.Enabled = False
            End If

            ' Codes 21 to 26 are checked again only in the free pitch case. With any other pitch a
            ' stored code from 21 to 26 leaves no button checked from this block.
            If frmMain.ALETTE__DUE__RE = 21 Then
                Me.RadioButton21.Checked = True
            ElseIf frmMain.ALETTE__DUE__RE = 22 Then
                Me.RadioButton22.Checked = True
            ElseIf frmMain.ALETTE__DUE__RE = 23 Then
                Me.RadioButton23.Checked = True
            ElseIf frmMain.ALETTE__DUE__RE = 24 Then
                Me.RadioButton24.Checked = True
            ElseIf frmMain.ALETTE__DUE__RE = 25 Then
                Me.RadioButton25.Checked = True
            ElseIf frmMain.ALETTE__DUE__RE = 26 Then
                Me.RadioButton26.Checked = True
            End If

        Else
            ' Any pitch code other than 21 disables buttons 21 to 26.
            Me.RadioButton21.Enabled = False
            Me.RadioButton22.Enabled = False
            Me.RadioButton23.Enabled = False
            Me.RadioButton24.Enabled = False
            Me.RadioButton25.Enabled = False
            Me.RadioButton26.Enabled = False
        End If

        ' The flag is set before the call, so DpiLabel runs only on the first Load and any later
        ' Load of this instance skips it.
        If loadedFormDpi = True Then
            Exit Sub
        Else
            loadedFormDpi = True
            DpiLabel(Me)
        End If
    End Sub

    ''' <summary>
    ''' Saves the selection and closes the form. If no listed button is checked, ALETTE__DUE__RE
    ''' keeps its previous value, while both check box values are still written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first checked button in this order decides the code. If more than one were checked,
        ' buttons 1 to 11 would win over 21 to 26, and those over the four extra buttons.
        If Me.RadioButton1.Checked Then
            frmMain.ALETTE__DUE__RE = 1
        ElseIf Me.RadioButton2.Checked Then
            frmMain.ALETTE__DUE__RE = 2
        ElseIf Me.RadioButton3.Checked Then
            frmMain.ALETTE__DUE__RE = 3
        ElseIf Me.RadioButton4.Checked Then
            frmMain.ALETTE__DUE__RE = 4
        ElseIf Me.RadioButton5.Checked Then
            frmMain.ALETTE__DUE__RE = 5
        ElseIf Me.RadioButton6.Checked Then
            frmMain.ALETTE__DUE__RE = 6
        ElseIf Me.RadioButton7.Checked Then
            frmMain.ALETTE__DUE__RE = 7
        ElseIf Me.RadioButton8.Checked Then
            frmMain.ALETTE__DUE__RE = 8
        ElseIf Me.RadioButton9.Checked Then
            frmMain.ALETTE__DUE__RE = 9
        ElseIf Me.RadioButton10.Checked Then
            frmMain.ALETTE__DUE__RE = 10
        ElseIf Me.RadioButton11.Checked Then
            frmMain.ALETTE__DUE__RE = 11
        ElseIf Me.RadioButton21.Checked Then
            frmMain.ALETTE__DUE__RE = 21
        ElseIf Me.RadioButton22.Checked Then
            frmMain.ALETTE__DUE__RE = 22
        ElseIf Me.RadioButton23.Checked Then
            frmMain.ALETTE__DUE__RE = 23
        ElseIf Me.RadioButton24.Checked Then
            frmMain.ALETTE__DUE__RE = 24
        ElseIf Me.RadioButton25.Checked Then
            frmMain.ALETTE__DUE__RE = 25
        ElseIf Me.RadioButton26.Checked Then
            frmMain.ALETTE__DUE__RE = 26
        ElseIf Me.radioAP12_2.Checked Then
            frmMain.ALETTE__DUE__RE = 27
        ElseIf Me.radioAP20.Checked Then
            frmMain.ALETTE__DUE__RE = 28
        ElseIf Me.radioAL14.Checked Then
            frmMain.ALETTE__DUE__RE = 29
        ElseIf Me.radioAP15_2.Checked Then
            frmMain.ALETTE__DUE__RE = 30
        End If
        ' Both flags are written unconditionally, including when their boxes were disabled on
        ' Load.
        frmMain.TurboFin_Cooler = chkTurboFin.Checked
        frmMain.RippleEdgeFin_Cooler = chkRippleEdge.Checked
        ' The new values are already stored on frmMain before the form closes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows a fixed reference table through ShowMessage. Each entry is two tab-separated fields,
    ''' and entries are separated by vbCr.
    ''' </summary>
    Private Sub INFO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles INFO.Click
        If regCtl.ZenreVanAllFinsTypes Then
            ShowMessage("AL-.10" & vbTab & "16-30" & vbCr & "AL-.11" & vbTab & "16-32" & vbCr & _
                      "AL-.12" & vbTab & "18-40" & vbCr & "AL-.15" & vbTab & "20-50" & vbCr & _
                      "AL-.18" & vbTab & "21-58" & vbCr & "AP-.10" & vbTab & "16-30" & vbCr & _
                      "AP-.12" & vbTab & "16-32" & vbCr & "AP-.15" & vbTab & "20-35" & vbCr & _
                      "AI-.10" & vbTab & "16-30" & vbCr & "CU-.10" & vbTab & "16-32" & vbCr & _
                      "CS-.10" & vbTab & "16-32")
        Else
            ' Without the flag, the same eleven-entry table is shown first, followed by a second
            ' six-entry table in a separate ShowMessage call. With the flag, only the first table
            ' appears.
            ShowMessage("AL-.10" & vbTab & "16-30" & vbCr & "AL-.11" & vbTab & "16-32" & vbCr & _
                      "AL-.12" & vbTab & "18-40" & vbCr & "AL-.15" & vbTab & "20-50" & vbCr & _
                      "AL-.18" & vbTab & "21-58" & vbCr & "AP-.10" & vbTab & "16-30" & vbCr & _
                      "AP-.12" & vbTab & "16-32" & vbCr & "AP-.15" & vbTab & "20-35" & vbCr & _
                      "AI-.10" & vbTab & "16-30" & vbCr & "CU-.10" & vbTab & "16-32" & vbCr & _
                      "CS-.10" & vbTab & "16-32")
            ShowMessage("AL-.12" & vbTab & "16-35" & vbCr & "AL-.15" & vbTab & "16-50" & vbCr & _
                      "AL-.18" & vbTab & "16-70" & vbCr & "AL-.20" & vbTab & "16-100" & vbCr & _
                      "AL-.23" & vbTab & "16-110" & vbCr & "AL-.25" & vbTab & "16-120")
        End If
    End Sub

End Class

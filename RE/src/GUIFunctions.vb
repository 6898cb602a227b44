''' <summary>
''' Switches text boxes and combo boxes between an editable state and a greyed-out, blanked state.
''' When a control is disabled, its current value is saved in its Tag. When it is enabled again,
''' that value is put back and Tag is cleared. Tag therefore serves as the storage slot and should
''' not hold anything else on these controls. Controls of any other type are left untouched.
''' </summary>
Module GUIFunctions
    Public Sub PrepareControl(ByRef ctl As Control, ByVal enabled As Boolean)
        If TypeOf ctl Is TextBox Then
            PrepareTextBox(CType(ctl, TextBox), enabled)
        ElseIf TypeOf ctl Is ComboBox Then
            PrepareComboBox(CType(ctl, ComboBox), enabled)
        End If
    End Sub

    Private Sub PrepareTextBox(ByRef ctl As TextBox, ByVal enabled As Boolean)
        ctl.ReadOnly = Not enabled
        ctl.TabStop = enabled
        If enabled Then
            ctl.BackColor = System.Drawing.SystemColors.Window
            ctl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            ' A non-empty Tag holds the text saved by an earlier disable. Clearing it after
            ' restoring lets the next disable save fresh text.
            If ctl.Tag IsNot Nothing Then
                ctl.Text = ctl.Tag
                ctl.Tag = Nothing
            End If
        Else
            ' The text is saved only when Tag is empty, so disabling twice keeps the original text
            ' rather than the blank written below.
            If ctl.Tag Is Nothing Then
                ctl.Tag = ctl.Text
            End If
            ctl.Text = ""
            ctl.BackColor = System.Drawing.Color.DarkGray
            ctl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End If
    End Sub

    Private Sub PrepareComboBox(ByRef ctl As ComboBox, ByVal enabled As Boolean)
        ctl.Enabled = enabled
        ctl.TabStop = enabled
        If enabled Then
            ctl.BackColor = System.Drawing.SystemColors.Window
            ' If the saved value is not among Items, SelectedItem stays Nothing and the value is
            ' restored as typed text instead.
            ctl.SelectedItem = ctl.Tag
            If ctl.SelectedItem Is Nothing And ctl.Tag IsNot Nothing Then
                ctl.Text = ctl.Tag.ToString
            End If
            ctl.Tag = Nothing
        Else
            ctl.BackColor = System.Drawing.Color.DarkGray
            If ctl.Tag Is Nothing Then
                ' The saved value is the selected item, or the typed text when nothing is
                ' selected.
                ctl.Tag = ctl.SelectedItem
                If ctl.Tag Is Nothing Then
                    ctl.Tag = ctl.Text
                End If
            End If
            ctl.SelectedItem = Nothing
            ctl.Text = ""
        End If
    End Sub
End Module

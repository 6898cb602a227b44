Imports RE
Namespace Global.LANVEBEX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinsTypeCondensing
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.INFO = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.chkTurboFin = New System.Windows.Forms.CheckBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.radioAP20 = New System.Windows.Forms.RadioButton()
        Me.radioAP12_2 = New System.Windows.Forms.RadioButton()
        Me.radioAL14 = New System.Windows.Forms.RadioButton()
        Me.chkRippleEdge = New System.Windows.Forms.CheckBox()
        Me.radioAP15_2 = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'INFO
        '
        Me.INFO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INFO.Location = New System.Drawing.Point(112, 208)
        Me.INFO.Name = "INFO"
        Me.INFO.Size = New System.Drawing.Size(88, 32)
        Me.INFO.TabIndex = 101
        Me.INFO.Tag = "INFO"
        Me.INFO.Text = "INFO"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 32)
        Me.Button1.TabIndex = 100
        Me.Button1.Text = "OK"
        '
        'RadioButton11
        '
        Me.RadioButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(128, 136)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton11.TabIndex = 10
        Me.RadioButton11.Text = "CS-.10"
        '
        'RadioButton4
        '
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(32, 88)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "AL-.15"
        '
        'RadioButton10
        '
        Me.RadioButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(128, 112)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton10.TabIndex = 9
        Me.RadioButton10.Text = "CU-.10"
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(32, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "AL-.10"
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(32, 64)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "AL-.12"
        '
        'RadioButton5
        '
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(32, 112)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "AL-.18"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(32, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "AL-.11"
        '
        'chkTurboFin
        '
        Me.chkTurboFin.AutoSize = True
        Me.chkTurboFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTurboFin.Location = New System.Drawing.Point(79, 185)
        Me.chkTurboFin.Name = "chkTurboFin"
        Me.chkTurboFin.Size = New System.Drawing.Size(73, 17)
        Me.chkTurboFin.TabIndex = 50
        Me.chkTurboFin.Text = "X option"
        '
        'RadioButton7
        '
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(128, 40)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.Text = "AP-.12"
        '
        'RadioButton6
        '
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(128, 16)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "AP-.10"
        '
        'RadioButton9
        '
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(128, 88)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton9.TabIndex = 8
        Me.RadioButton9.Text = "AI -.10"
        '
        'RadioButton8
        '
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(128, 64)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.Text = "AP-.15"
        '
        'RadioButton24
        '
        Me.RadioButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.Location = New System.Drawing.Point(128, 264)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton24.TabIndex = 23
        Me.RadioButton24.Text = "AL-.20"
        '
        'RadioButton25
        '
        Me.RadioButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.Location = New System.Drawing.Point(128, 288)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton25.TabIndex = 24
        Me.RadioButton25.Text = "AL-.23"
        '
        'RadioButton26
        '
        Me.RadioButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton26.Location = New System.Drawing.Point(128, 312)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton26.TabIndex = 25
        Me.RadioButton26.Text = "AL-.25"
        '
        'RadioButton21
        '
        Me.RadioButton21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.Location = New System.Drawing.Point(32, 264)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton21.TabIndex = 20
        Me.RadioButton21.Text = "AL-.12"
        '
        'RadioButton22
        '
        Me.RadioButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.Location = New System.Drawing.Point(32, 288)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton22.TabIndex = 21
        Me.RadioButton22.Text = "AL-.15"
        '
        'RadioButton23
        '
        Me.RadioButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.Location = New System.Drawing.Point(32, 312)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton23.TabIndex = 22
        Me.RadioButton23.Text = "AL-.18"
        '
        'radioAP20
        '
        Me.radioAP20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAP20.Location = New System.Drawing.Point(128, 336)
        Me.radioAP20.Name = "radioAP20"
        Me.radioAP20.Size = New System.Drawing.Size(64, 24)
        Me.radioAP20.TabIndex = 105
        Me.radioAP20.Text = "AP-.20"
        '
        'radioAP12_2
        '
        Me.radioAP12_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAP12_2.Location = New System.Drawing.Point(32, 336)
        Me.radioAP12_2.Name = "radioAP12_2"
        Me.radioAP12_2.Size = New System.Drawing.Size(64, 24)
        Me.radioAP12_2.TabIndex = 104
        Me.radioAP12_2.Text = "AP-.12"
        '
        'radioAL14
        '
        Me.radioAL14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAL14.Location = New System.Drawing.Point(32, 360)
        Me.radioAL14.Name = "radioAL14"
        Me.radioAL14.Size = New System.Drawing.Size(64, 24)
        Me.radioAL14.TabIndex = 106
        Me.radioAL14.Text = "AL-.14"
        '
        'chkRippleEdge
        '
        Me.chkRippleEdge.AutoSize = True
        Me.chkRippleEdge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRippleEdge.Location = New System.Drawing.Point(79, 163)
        Me.chkRippleEdge.Name = "chkRippleEdge"
        Me.chkRippleEdge.Size = New System.Drawing.Size(94, 17)
        Me.chkRippleEdge.TabIndex = 49
        Me.chkRippleEdge.Tag = "Ripple edge"
        Me.chkRippleEdge.Text = "Ripple edge"
        '
        'radioAP15_2
        '
        Me.radioAP15_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAP15_2.Location = New System.Drawing.Point(128, 360)
        Me.radioAP15_2.Name = "radioAP15_2"
        Me.radioAP15_2.Size = New System.Drawing.Size(64, 24)
        Me.radioAP15_2.TabIndex = 107
        Me.radioAP15_2.Text = "AP-.15"
        '
        'frmFinsTypeCondensing
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(216, 415)
        Me.Controls.Add(Me.radioAP15_2)
        Me.Controls.Add(Me.chkRippleEdge)
        Me.Controls.Add(Me.radioAL14)
        Me.Controls.Add(Me.radioAP20)
        Me.Controls.Add(Me.radioAP12_2)
        Me.Controls.Add(Me.RadioButton24)
        Me.Controls.Add(Me.RadioButton25)
        Me.Controls.Add(Me.RadioButton26)
        Me.Controls.Add(Me.RadioButton21)
        Me.Controls.Add(Me.RadioButton22)
        Me.Controls.Add(Me.RadioButton23)
        Me.Controls.Add(Me.INFO)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.chkTurboFin)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton9)
        Me.Controls.Add(Me.RadioButton8)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(224, 442)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(224, 296)
        Me.Name = "frmFinsTypeCondensing"
        Me.Text = "Alette"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents INFO As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents chkTurboFin As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents radioAP20 As System.Windows.Forms.RadioButton
    Friend WithEvents radioAP12_2 As System.Windows.Forms.RadioButton
    Friend WithEvents radioAL14 As System.Windows.Forms.RadioButton
    Friend WithEvents chkRippleEdge As System.Windows.Forms.CheckBox
    Friend WithEvents radioAP15_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
End Class
End Namespace

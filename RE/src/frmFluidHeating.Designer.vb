<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFluidHeating
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents INFO As System.Windows.Forms.Button
    Friend WithEvents lblPercEthanol As System.Windows.Forms.Label
    Friend WithEvents txtEthanol As System.Windows.Forms.TextBox
    Friend WithEvents radioEthanol As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.INFO = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblPercEthanol = New System.Windows.Forms.Label
        Me.txtEthanol = New System.Windows.Forms.TextBox
        Me.radioEthanol = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(200, 88)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(56, 20)
        Me.TextBox94.TabIndex = 43
        Me.TextBox94.Text = "TextBox3"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(95, 88)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(144, 23)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "Peso Specifico"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(256, 64)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(81, 23)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "J / Kg K"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(256, 136)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(81, 23)
        Me.Label88.TabIndex = 54
        Me.Label88.Text = "W / m K"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(256, 112)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(81, 23)
        Me.Label89.TabIndex = 53
        Me.Label89.Text = "mPa s"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(256, 88)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(81, 23)
        Me.Label90.TabIndex = 52
        Me.Label90.Text = "Kg / m3"
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(256, 272)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(24, 23)
        Me.Label145.TabIndex = 73
        Me.Label145.Text = "%"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(200, 264)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(48, 20)
        Me.TextBox141.TabIndex = 72
        Me.TextBox141.Text = "TextBox7"
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(256, 248)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(24, 23)
        Me.Label144.TabIndex = 71
        Me.Label144.Text = "%"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(200, 240)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(48, 20)
        Me.TextBox140.TabIndex = 70
        Me.TextBox140.Text = "TextBox7"
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(256, 224)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(24, 23)
        Me.Label143.TabIndex = 69
        Me.Label143.Text = "%"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(200, 216)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(48, 20)
        Me.TextBox139.TabIndex = 68
        Me.TextBox139.Text = "TextBox7"
        '
        'ComboBox9
        '
        Me.ComboBox9.Items.AddRange(New Object() {"20", "30", "40", "45", "50"})
        Me.ComboBox9.Location = New System.Drawing.Point(200, 336)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox9.TabIndex = 67
        Me.ComboBox9.Text = "ComboBox3"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(24, 336)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton10.TabIndex = 66
        Me.RadioButton10.Text = "Hycool"
        '
        'ComboBox10
        '
        Me.ComboBox10.Items.AddRange(New Object() {"F 20", "F 30", "F 40", "F 50", "F 60"})
        Me.ComboBox10.Location = New System.Drawing.Point(200, 312)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox10.TabIndex = 65
        Me.ComboBox10.Text = "ComboBox2"
        '
        'ComboBox11
        '
        Me.ComboBox11.Items.AddRange(New Object() {"1.10", "1.15", "1.20", "1.24"})
        Me.ComboBox11.Location = New System.Drawing.Point(200, 288)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox11.TabIndex = 64
        Me.ComboBox11.Text = "ComboBox1"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(24, 312)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton9.TabIndex = 63
        Me.RadioButton9.Text = "Tyfoxit F"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(24, 288)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton8.TabIndex = 62
        Me.RadioButton8.Text = "Tyfoxit"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(24, 264)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton7.TabIndex = 61
        Me.RadioButton7.Text = "Glykosol"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(24, 240)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton6.TabIndex = 60
        Me.RadioButton6.Text = "Pekasol L"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(24, 216)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton5.TabIndex = 59
        Me.RadioButton5.Text = "Pekasol 50"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(256, 200)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(24, 23)
        Me.Label86.TabIndex = 58
        Me.Label86.Text = "%"
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(256, 176)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 23)
        Me.Label87.TabIndex = 57
        Me.Label87.Text = "%"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(200, 192)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(48, 20)
        Me.TextBox90.TabIndex = 56
        Me.TextBox90.Text = "TextBox7"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(200, 168)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(48, 20)
        Me.TextBox91.TabIndex = 55
        Me.TextBox91.Text = "TextBox6"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(200, 136)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(56, 20)
        Me.TextBox92.TabIndex = 50
        Me.TextBox92.Text = "TextBox5"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(200, 112)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(56, 20)
        Me.TextBox93.TabIndex = 44
        Me.TextBox93.Text = "TextBox4"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(200, 64)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(56, 20)
        Me.TextBox95.TabIndex = 42
        Me.TextBox95.Text = "TextBox2"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(200, 40)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(112, 20)
        Me.TextBox96.TabIndex = 41
        Me.TextBox96.Text = "TextBox1"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(24, 192)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton4.TabIndex = 40
        Me.RadioButton4.Text = "Propylen Glycol "
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(24, 168)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton3.TabIndex = 39
        Me.RadioButton3.Text = "Etylen Glycol "
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(24, 80)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(70, 40)
        Me.RadioButton2.TabIndex = 38
        Me.RadioButton2.Text = "Altro Fluido"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(24, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton1.TabIndex = 37
        Me.RadioButton1.Text = "Water"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(95, 136)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(144, 23)
        Me.Label92.TabIndex = 49
        Me.Label92.Text = "Conduttività"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(95, 112)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(144, 23)
        Me.Label93.TabIndex = 48
        Me.Label93.Text = "Viscosità"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(95, 64)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(144, 23)
        Me.Label95.TabIndex = 46
        Me.Label95.Text = "Calore Specifico"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(95, 40)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(144, 23)
        Me.Label96.TabIndex = 45
        Me.Label96.Text = "Nome Fluido"
        '
        'INFO
        '
        Me.INFO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INFO.Location = New System.Drawing.Point(176, 376)
        Me.INFO.Name = "INFO"
        Me.INFO.Size = New System.Drawing.Size(88, 32)
        Me.INFO.TabIndex = 75
        Me.INFO.Tag = "INFO"
        Me.INFO.Text = "INFO"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(72, 376)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 32)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "OK"
        '
        'lblPercEthanol
        '
        Me.lblPercEthanol.Location = New System.Drawing.Point(256, 446)
        Me.lblPercEthanol.Name = "lblPercEthanol"
        Me.lblPercEthanol.Size = New System.Drawing.Size(24, 23)
        Me.lblPercEthanol.TabIndex = 78
        Me.lblPercEthanol.Text = "%"
        '
        'txtEthanol
        '
        Me.txtEthanol.Location = New System.Drawing.Point(200, 438)
        Me.txtEthanol.Name = "txtEthanol"
        Me.txtEthanol.Size = New System.Drawing.Size(48, 20)
        Me.txtEthanol.TabIndex = 77
        Me.txtEthanol.TabStop = False
        '
        'radioEthanol
        '
        Me.radioEthanol.Location = New System.Drawing.Point(24, 438)
        Me.radioEthanol.Name = "radioEthanol"
        Me.radioEthanol.Size = New System.Drawing.Size(168, 24)
        Me.radioEthanol.TabIndex = 76
        Me.radioEthanol.Text = "Ethanol"
        '
        'frmFluidHeating
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(336, 437)
        Me.Controls.Add(Me.lblPercEthanol)
        Me.Controls.Add(Me.txtEthanol)
        Me.Controls.Add(Me.radioEthanol)
        Me.Controls.Add(Me.INFO)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.RadioButton9)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(344, 512)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(344, 464)
        Me.Name = "frmFluidHeating"
        Me.Text = "Fluido"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

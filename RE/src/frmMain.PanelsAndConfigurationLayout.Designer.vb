Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Label517.Size = New System.Drawing.Size(21, 15)
        Label517.TabIndex = 42
        Label517.Text = "°C"
        Label518.AutoSize = True
        Label518.Font = New System.Drawing.Font("Arial", 9.0!)
        Label518.Location = New System.Drawing.Point(112, 34)
        Label518.Name = "Label518"
        Label518.Size = New System.Drawing.Size(21, 15)
        Label518.TabIndex = 41
        Label518.Text = "°C"
        Label563.AutoSize = True
        Label563.Font = New System.Drawing.Font("Arial", 9.0!)
        Label563.Location = New System.Drawing.Point(8, 122)
        Label563.Name = "Label563"
        Label563.Size = New System.Drawing.Size(100, 15)
        Label563.TabIndex = 61
        Label563.Text = "Pressione Cond."
        Label564.AutoSize = True
        Label564.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label564.ForeColor = System.Drawing.Color.Black
        Label564.Location = New System.Drawing.Point(192, 121)
        Label564.Name = "Label564"
        Label564.Size = New System.Drawing.Size(0, 16)
        Label564.TabIndex = 63
        Label505.AutoSize = True
        Label505.Font = New System.Drawing.Font("Arial", 9.0!)
        Label505.Location = New System.Drawing.Point(8, 104)
        Label505.Name = "Label505"
        Label505.Size = New System.Drawing.Size(107, 15)
        Label505.TabIndex = 40
        Label505.Text = "Caduta Pressione"
        Label506.AutoSize = True
        Label506.Font = New System.Drawing.Font("Arial", 9.0!)
        Label506.Location = New System.Drawing.Point(8, 86)
        Label506.Name = "Label506"
        Label506.Size = New System.Drawing.Size(46, 15)
        Label506.TabIndex = 38
        Label506.Text = "Portata"
        Label507.AutoSize = True
        Label507.Font = New System.Drawing.Font("Arial", 9.0!)
        Label507.Location = New System.Drawing.Point(8, 70)
        Label507.Name = "Label507"
        Label507.Size = New System.Drawing.Size(103, 15)
        Label507.TabIndex = 37
        Label507.Text = "Temp. Gas Caldo"
        Label508.AutoSize = True
        Label508.Font = New System.Drawing.Font("Arial", 9.0!)
        Label508.Location = New System.Drawing.Point(8, 52)
        Label508.Name = "Label508"
        Label508.Size = New System.Drawing.Size(95, 15)
        Label508.TabIndex = 56
        Label508.Text = "Temp. Sottoraffr."
        Label509.AutoSize = True
        Label509.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label509.ForeColor = System.Drawing.Color.Black
        Label509.Location = New System.Drawing.Point(192, 51)
        Label509.Name = "Label509"
        Label509.Size = New System.Drawing.Size(0, 16)
        Label509.TabIndex = 58
        Button95.BackColor = System.Drawing.Color.Transparent
        Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Button95.Location = New System.Drawing.Point(194, 14)
        Button95.Name = "Button95"
        Button95.Size = New System.Drawing.Size(48, 18)
        Button95.TabIndex = 55
        Button95.TabStop = False
        Button95.Text = "Fluido"
        Button95.UseVisualStyleBackColor = False
        Label511.AutoSize = True
        Label511.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label511.ForeColor = System.Drawing.Color.Black
        Label511.Location = New System.Drawing.Point(192, 103)
        Label511.Name = "Label511"
        Label511.Size = New System.Drawing.Size(0, 16)
        Label511.TabIndex = 54
        Label512.AutoSize = True
        Label512.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label512.ForeColor = System.Drawing.Color.Black
        Label512.Location = New System.Drawing.Point(192, 85)
        Label512.Name = "Label512"
        Label512.Size = New System.Drawing.Size(0, 16)
        Label512.TabIndex = 52
        Label513.AutoSize = True
        Label513.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label513.ForeColor = System.Drawing.Color.Black
        Label513.Location = New System.Drawing.Point(192, 69)
        Label513.Name = "Label513"
        Label513.Size = New System.Drawing.Size(0, 16)
        Label513.TabIndex = 51
        Label514.AutoSize = True
        Label514.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label514.ForeColor = System.Drawing.Color.Black
        Label514.Location = New System.Drawing.Point(192, 33)
        Label514.Name = "Label514"
        Label514.Size = New System.Drawing.Size(0, 16)
        Label514.TabIndex = 50
        TextBox262.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        TextBox262.Location = New System.Drawing.Point(144, 32)
        TextBox262.Name = "TextBox262"
        TextBox262.Size = New System.Drawing.Size(48, 18)
        TextBox262.TabIndex = 47
        Label519.AutoSize = True
        Label519.Font = New System.Drawing.Font("Arial", 9.0!)
        Label519.Location = New System.Drawing.Point(8, 34)
        Label519.Name = "Label519"
        Label519.Size = New System.Drawing.Size(110, 15)
        Label519.TabIndex = 36
        Label519.Text = "Temp. Condensaz."
        Label520.AutoSize = True
        Label520.Font = New System.Drawing.Font("Arial", 9.0!)
        Label520.Location = New System.Drawing.Point(8, 16)
        Label520.Name = "Label520"
        Label520.Size = New System.Drawing.Size(68, 15)
        Label520.TabIndex = 35
        Label520.Text = "Tipo Fluido"
        GroupBox38.Controls.Add(Me.lblCondensanteAriaPerditaDiCarico_Dry)
        GroupBox38.Controls.Add(Me.Label534)
        GroupBox38.Controls.Add(Me.Label535)
        GroupBox38.Controls.Add(Me.Label536)
        GroupBox38.Controls.Add(Me.Label537)
        GroupBox38.Controls.Add(Me.Label538)
        GroupBox38.Controls.Add(Me.Label539)
        GroupBox38.Controls.Add(Me.Label540)
        GroupBox38.Controls.Add(Me.lblCondensanteAriaPerditaDiCarico)
        GroupBox38.Controls.Add(Me.Label528)
        GroupBox38.Controls.Add(Me.Label529)
        GroupBox38.Controls.Add(Me.Label530)
        GroupBox38.Controls.Add(Me.Label531)
        GroupBox38.Controls.Add(Me.Label532)
        GroupBox38.Controls.Add(Me.Label533)
        GroupBox38.Controls.Add(Me.Label541)
        GroupBox38.Controls.Add(Me.Label542)
        GroupBox38.Controls.Add(Me.Label543)
        GroupBox38.Controls.Add(Me.Label544)
        GroupBox38.Controls.Add(Me.TextBox264)
        GroupBox38.Controls.Add(Me.TextBox265)
        GroupBox38.Controls.Add(Me.TextBox266)
        GroupBox38.Controls.Add(Me.TextBox267)
        GroupBox38.Controls.Add(Me.TextBox268)
        GroupBox38.Controls.Add(Me.Label545)
        GroupBox38.Controls.Add(Me.Label546)
        GroupBox38.Controls.Add(Me.Label547)
        GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBox38.Location = New System.Drawing.Point(5, 4)
        GroupBox38.Name = "GroupBox38"
        GroupBox38.Size = New System.Drawing.Size(256, 186)
        GroupBox38.TabIndex = 40
        GroupBox38.TabStop = False
        GroupBox38.Text = "Aria"
        lblCondensanteAriaPerditaDiCarico_Dry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCondensanteAriaPerditaDiCarico_Dry.ForeColor = System.Drawing.Color.Black
        lblCondensanteAriaPerditaDiCarico_Dry.Location = New System.Drawing.Point(144, 139)
        lblCondensanteAriaPerditaDiCarico_Dry.Name = "lblCondensanteAriaPerditaDiCarico_Dry"
        lblCondensanteAriaPerditaDiCarico_Dry.Size = New System.Drawing.Size(48, 15)
        lblCondensanteAriaPerditaDiCarico_Dry.TabIndex = 39
        Label534.AutoSize = True
        Label534.Font = New System.Drawing.Font("Arial", 9.0!)
        Label534.Location = New System.Drawing.Point(112, 140)
        Label534.Name = "Label534"
        Label534.Size = New System.Drawing.Size(22, 15)
        Label534.TabIndex = 24
        Label534.Text = "Pa"
        Label535.AutoSize = True
        Label535.Font = New System.Drawing.Font("Arial", 9.0!)
        Label535.Location = New System.Drawing.Point(112, 122)
        Label535.Name = "Label535"
        Label535.Size = New System.Drawing.Size(18, 15)
        Label535.TabIndex = 23
        Label535.Text = "%"
        Label536.AutoSize = True
        Label536.Font = New System.Drawing.Font("Arial", 9.0!)
        Label536.Location = New System.Drawing.Point(112, 106)
        Label536.Name = "Label536"
        Label536.Size = New System.Drawing.Size(21, 15)
        Label536.TabIndex = 22
        Label536.Text = "°C"
        Label537.AutoSize = True
        Label537.Font = New System.Drawing.Font("Arial", 9.0!)
        Label537.Location = New System.Drawing.Point(112, 88)
        Label537.Name = "Label537"
        Label537.Size = New System.Drawing.Size(18, 15)
        Label537.TabIndex = 21
        Label537.Text = "%"
        Label538.AutoSize = True
        Label538.Font = New System.Drawing.Font("Arial", 9.0!)
        Label538.Location = New System.Drawing.Point(112, 70)
        Label538.Name = "Label538"
        Label538.Size = New System.Drawing.Size(21, 15)
        Label538.TabIndex = 20
        Label538.Text = "°C"
        Label539.AutoSize = True
        Label539.Font = New System.Drawing.Font("Arial", 9.0!)
        Label539.Location = New System.Drawing.Point(112, 52)
        Label539.Name = "Label539"
        Label539.Size = New System.Drawing.Size(28, 15)
        Label539.TabIndex = 19
        Label539.Text = "m/s"
        Label540.AutoSize = True
        Label540.Font = New System.Drawing.Font("Arial", 9.0!)
        Label540.Location = New System.Drawing.Point(112, 34)
        Label540.Name = "Label540"
        Label540.Size = New System.Drawing.Size(32, 15)
        Label540.TabIndex = 18
        Label540.Text = "m³/s"
        lblCondensanteAriaPerditaDiCarico.AutoSize = True
        lblCondensanteAriaPerditaDiCarico.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        lblCondensanteAriaPerditaDiCarico.ForeColor = System.Drawing.Color.Black
        lblCondensanteAriaPerditaDiCarico.Location = New System.Drawing.Point(192, 139)
        lblCondensanteAriaPerditaDiCarico.Name = "lblCondensanteAriaPerditaDiCarico"
        lblCondensanteAriaPerditaDiCarico.Size = New System.Drawing.Size(0, 16)
        lblCondensanteAriaPerditaDiCarico.TabIndex = 31
        Label528.AutoSize = True
        Label528.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label528.ForeColor = System.Drawing.Color.Black
        Label528.Location = New System.Drawing.Point(192, 121)
        Label528.Name = "Label528"
        Label528.Size = New System.Drawing.Size(0, 16)
        Label528.TabIndex = 30
        Label529.AutoSize = True
        Label529.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label529.ForeColor = System.Drawing.Color.Black
        Label529.Location = New System.Drawing.Point(192, 105)
        Label529.Name = "Label529"
        Label529.Size = New System.Drawing.Size(0, 16)
        Label529.TabIndex = 29
        Label530.AutoSize = True
        Label530.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label530.ForeColor = System.Drawing.Color.Black
        Label530.Location = New System.Drawing.Point(192, 87)
        Label530.Name = "Label530"
        Label530.Size = New System.Drawing.Size(0, 16)
        Label530.TabIndex = 28
        Label531.AutoSize = True
        Label531.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label531.ForeColor = System.Drawing.Color.Black
        Label531.Location = New System.Drawing.Point(192, 69)
        Label531.Name = "Label531"
        Label531.Size = New System.Drawing.Size(0, 16)
        Label531.TabIndex = 27
        Label532.AutoSize = True
        Label532.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label532.ForeColor = System.Drawing.Color.Black
        Label532.Location = New System.Drawing.Point(192, 51)
        Label532.Name = "Label532"
        Label532.Size = New System.Drawing.Size(0, 16)
        Label532.TabIndex = 26
        Label533.AutoSize = True
        Label533.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Label533.ForeColor = System.Drawing.Color.Black
        Label533.Location = New System.Drawing.Point(192, 33)
        Label533.Name = "Label533"
        Label533.Size = New System.Drawing.Size(0, 16)
        Label533.TabIndex = 25
        Label541.AutoSize = True
        Label541.Font = New System.Drawing.Font("Arial", 9.0!)
        Label541.Location = New System.Drawing.Point(8, 140)
        Label541.Name = "Label541"
        Label541.Size = New System.Drawing.Size(107, 15)
        Label541.TabIndex = 17
        Label541.Text = "Caduta Pressione"
        Label542.AutoSize = True
        Label542.Font = New System.Drawing.Font("Arial", 9.0!)
        Label542.Location = New System.Drawing.Point(8, 122)
        Label542.Name = "Label542"
        Label542.Size = New System.Drawing.Size(72, 15)
        Label542.TabIndex = 16
        Label542.Text = "Umidità Out"
        Label543.AutoSize = True
        Label543.Font = New System.Drawing.Font("Arial", 9.0!)
        Label543.Location = New System.Drawing.Point(8, 106)
        Label543.Name = "Label543"
        Label543.Size = New System.Drawing.Size(99, 15)
        Label543.TabIndex = 15
        Label543.Text = "Temperatura Out"
        Label544.AutoSize = True
        Label544.Font = New System.Drawing.Font("Arial", 9.0!)
        Label544.Location = New System.Drawing.Point(8, 88)
        Label544.Name = "Label544"
        Label544.Size = New System.Drawing.Size(63, 15)
        Label544.TabIndex = 14
        Label544.Text = "Umidità In"
        TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        TextBox264.Location = New System.Drawing.Point(144, 104)
        TextBox264.Name = "TextBox264"
        TextBox264.Size = New System.Drawing.Size(48, 18)
        TextBox264.TabIndex = 13
        TextBox265.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        TextBox265.Location = New System.Drawing.Point(144, 86)
        TextBox265.Name = "TextBox265"
        TextBox265.Size = New System.Drawing.Size(48, 18)
        TextBox265.TabIndex = 12
        TextBox266.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        TextBox266.Location = New System.Drawing.Point(144, 68)
        TextBox266.Name = "TextBox266"
        TextBox266.Size = New System.Drawing.Size(48, 18)
        TextBox266.TabIndex = 11
        TextBox267.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        TextBox267.Location = New System.Drawing.Point(144, 50)
        TextBox267.Name = "TextBox267"
        TextBox267.Size = New System.Drawing.Size(48, 18)
        TextBox267.TabIndex = 10
        TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        TextBox268.Location = New System.Drawing.Point(144, 32)
        TextBox268.Name = "TextBox268"
        TextBox268.Size = New System.Drawing.Size(48, 18)
        TextBox268.TabIndex = 9
        Label545.AutoSize = True
        Label545.Font = New System.Drawing.Font("Arial", 9.0!)
        Label545.Location = New System.Drawing.Point(8, 70)
        Label545.Name = "Label545"
        Label545.Size = New System.Drawing.Size(90, 15)
        Label545.TabIndex = 8
        Label545.Text = "Temperatura In"
        Label546.AutoSize = True
        Label546.Font = New System.Drawing.Font("Arial", 9.0!)
        Label546.Location = New System.Drawing.Point(8, 52)
        Label546.Name = "Label546"
        Label546.Size = New System.Drawing.Size(49, 15)
        Label546.TabIndex = 7
        Label546.Text = "Velocità"
        Label547.AutoSize = True
        Label547.Font = New System.Drawing.Font("Arial", 9.0!)
        Label547.Location = New System.Drawing.Point(8, 34)
        Label547.Name = "Label547"
        Label547.Size = New System.Drawing.Size(46, 15)
        Label547.TabIndex = 6
        Label547.Text = "Portata"
        TextBox191.AcceptsReturn = True
        TextBox191.AcceptsTab = True
        TextBox191.Location = New System.Drawing.Point(104, 480)
        TextBox191.Multiline = True
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New System.Drawing.Size(512, 48)
        TextBox191.TabIndex = 98
        TextBox191.TabStop = False
        TextBox191.Text = "TextBox191"
        TextBox191.Visible = False
        RichTextBox1.Location = New System.Drawing.Point(104, 528)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New System.Drawing.Size(512, 48)
        RichTextBox1.TabIndex = 10
        RichTextBox1.Text = "RichTextBox1"
        RichTextBox1.Visible = False
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox11)
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox12)
        panelBatteriaRiscaldante.Controls.Add(Me.Label251)
        panelBatteriaRiscaldante.Controls.Add(Me.Button29)
        panelBatteriaRiscaldante.Controls.Add(Me.Label150)
        panelBatteriaRiscaldante.Controls.Add(Me.Button34)
        panelBatteriaRiscaldante.Controls.Add(Me.Label85)
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox13)
        panelBatteriaRiscaldante.Controls.Add(Me.Label84)
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox14)
        panelBatteriaRiscaldante.Controls.Add(Me.Button104)
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox15)
        panelBatteriaRiscaldante.Controls.Add(Me.btnCalcHeatingCoil)
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox17)
        panelBatteriaRiscaldante.Controls.Add(Me.Button102)
        panelBatteriaRiscaldante.Controls.Add(Me.Button46)
        panelBatteriaRiscaldante.Controls.Add(Me.Button7)
        panelBatteriaRiscaldante.Controls.Add(Me.Button47)
        panelBatteriaRiscaldante.Controls.Add(Me.GroupBox16)
        panelBatteriaRiscaldante.Controls.Add(Me.Button48)
        panelBatteriaRiscaldante.Location = New System.Drawing.Point(0, 42)
        panelBatteriaRiscaldante.Name = "panelBatteriaRiscaldante"
        panelBatteriaRiscaldante.Size = New System.Drawing.Size(586, 449)
        panelBatteriaRiscaldante.TabIndex = 117
        panelBatteriaRiscaldante.Visible = False
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox18)
        panelBatteriaRaffreddante.Controls.Add(Me.Label525)
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox19)
        panelBatteriaRaffreddante.Controls.Add(Me.Label526)
        panelBatteriaRaffreddante.Controls.Add(Me.Button54)
        panelBatteriaRaffreddante.Controls.Add(Me.Label521)
        panelBatteriaRaffreddante.Controls.Add(Me.Button53)
        panelBatteriaRaffreddante.Controls.Add(Me.Label522)
        panelBatteriaRaffreddante.Controls.Add(Me.Button24)
        panelBatteriaRaffreddante.Controls.Add(Me.Label523)
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox20)
        panelBatteriaRaffreddante.Controls.Add(Me.Label524)
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox21)
        panelBatteriaRaffreddante.Controls.Add(Me.Button107)
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox22)
        panelBatteriaRaffreddante.Controls.Add(Me.btnCalcCoolingCoil)
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox23)
        panelBatteriaRaffreddante.Controls.Add(Me.Button105)
        panelBatteriaRaffreddante.Controls.Add(Me.GroupBox24)
        panelBatteriaRaffreddante.Controls.Add(Me.Button61)
        panelBatteriaRaffreddante.Controls.Add(Me.Button63)
        panelBatteriaRaffreddante.Controls.Add(Me.Button62)
        panelBatteriaRaffreddante.Location = New System.Drawing.Point(8000, 22)
        panelBatteriaRaffreddante.Name = "panelBatteriaRaffreddante"
        panelBatteriaRaffreddante.Size = New System.Drawing.Size(586, 449)
        panelBatteriaRaffreddante.TabIndex = 118
        panelBatteriaRaffreddante.Visible = False
        panelBatteriaEvaporante.Controls.Add(Me.GroupBox31)
        panelBatteriaEvaporante.Controls.Add(Me.Label555)
        panelBatteriaEvaporante.Controls.Add(Me.Label554)
        panelBatteriaEvaporante.Controls.Add(Me.Button78)
        panelBatteriaEvaporante.Controls.Add(Me.Label552)
        panelBatteriaEvaporante.Controls.Add(Me.Button77)
        panelBatteriaEvaporante.Controls.Add(Me.Label553)
        panelBatteriaEvaporante.Controls.Add(Me.GroupBox29)
        panelBatteriaEvaporante.Controls.Add(Me.Label548)
        panelBatteriaEvaporante.Controls.Add(Me.GroupBox28)
        panelBatteriaEvaporante.Controls.Add(Me.Label549)
        panelBatteriaEvaporante.Controls.Add(Me.GroupBox27)
        panelBatteriaEvaporante.Controls.Add(Me.Label550)
        panelBatteriaEvaporante.Controls.Add(Me.GroupBox26)
        panelBatteriaEvaporante.Controls.Add(Me.Label551)
        panelBatteriaEvaporante.Controls.Add(Me.Button67)
        panelBatteriaEvaporante.Controls.Add(Me.Button110)
        panelBatteriaEvaporante.Controls.Add(Me.Button66)
        panelBatteriaEvaporante.Controls.Add(Me.btnCalcEvaporatingCoil)
        panelBatteriaEvaporante.Controls.Add(Me.Button65)
        panelBatteriaEvaporante.Controls.Add(Me.Button108)
        panelBatteriaEvaporante.Controls.Add(Me.GroupBox25)
        panelBatteriaEvaporante.Controls.Add(Me.Button64)
        panelBatteriaEvaporante.Controls.Add(Me.grpFluidEvaporator)
        panelBatteriaEvaporante.Location = New System.Drawing.Point(2000, 38)
        panelBatteriaEvaporante.Name = "panelBatteriaEvaporante"
        panelBatteriaEvaporante.Size = New System.Drawing.Size(586, 449)
        panelBatteriaEvaporante.TabIndex = 119
        panelBatteriaEvaporante.Visible = False
        panelBatteriaCondensante.Controls.Add(Me.GroupBox38)
        panelBatteriaCondensante.Controls.Add(Me.Label558)
        panelBatteriaCondensante.Controls.Add(Me.GroupBox37)
        panelBatteriaCondensante.Controls.Add(Me.Label559)
        panelBatteriaCondensante.Controls.Add(Me.Button94)
        panelBatteriaCondensante.Controls.Add(Me.Label560)
        panelBatteriaCondensante.Controls.Add(Me.Button93)
        panelBatteriaCondensante.Controls.Add(Me.Label561)
        panelBatteriaCondensante.Controls.Add(Me.GroupBox36)
        panelBatteriaCondensante.Controls.Add(Me.Button113)
        panelBatteriaCondensante.Controls.Add(Me.GroupBox35)
        panelBatteriaCondensante.Controls.Add(Me.btnCalcCondensingCoil)
        panelBatteriaCondensante.Controls.Add(Me.GroupBox34)
        panelBatteriaCondensante.Controls.Add(Me.Button111)
        panelBatteriaCondensante.Controls.Add(Me.GroupBox33)
        panelBatteriaCondensante.Controls.Add(Me.Button80)
        panelBatteriaCondensante.Controls.Add(Me.Button83)
        panelBatteriaCondensante.Controls.Add(Me.GroupBox32)
        panelBatteriaCondensante.Controls.Add(Me.Button82)
        panelBatteriaCondensante.Controls.Add(Me.Button81)
        panelBatteriaCondensante.Location = New System.Drawing.Point(1000, 37)
        panelBatteriaCondensante.Name = "panelBatteriaCondensante"
        panelBatteriaCondensante.Size = New System.Drawing.Size(586, 449)
        panelBatteriaCondensante.TabIndex = 120
        panelBatteriaCondensante.Visible = False
        lblHome.BackColor = System.Drawing.Color.Transparent
        lblHome.Cursor = System.Windows.Forms.Cursors.Hand
        lblHome.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHome.Location = New System.Drawing.Point(553, 449)
        lblHome.Name = "lblHome"
        lblHome.Size = New System.Drawing.Size(67, 22)
        lblHome.TabIndex = 132
        lblHome.Text = "Home"
        lblHome.TextAlign = System.Drawing.ContentAlignment.TopCenter
        lblHome.Visible = False
        lblWhat.BackColor = System.Drawing.Color.Transparent
        lblWhat.Cursor = System.Windows.Forms.Cursors.Hand
        lblWhat.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblWhat.Location = New System.Drawing.Point(290, 3)
        lblWhat.Name = "lblWhat"
        lblWhat.Size = New System.Drawing.Size(186, 42)
        lblWhat.TabIndex = 133
        lblWhat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        picMainMonorec.Cursor = System.Windows.Forms.Cursors.Hand
        picMainMonorec.Image = CType(resources.GetObject("picMainMonorec.Image"), System.Drawing.Image)
        picMainMonorec.ImageLocation = ""
        picMainMonorec.Location = New System.Drawing.Point(55, 163)
        picMainMonorec.Name = "picMainMonorec"
        picMainMonorec.Size = New System.Drawing.Size(90, 90)
        picMainMonorec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picMainMonorec.TabIndex = 145
        picMainMonorec.TabStop = False
        ToolTip1.SetToolTip(picMainMonorec, "Start MONOREC")
        picMonorec.Cursor = System.Windows.Forms.Cursors.Hand
        picMonorec.Image = CType(resources.GetObject("picMonorec.Image"), System.Drawing.Image)
        picMonorec.ImageLocation = ""
        picMonorec.Location = New System.Drawing.Point(477, 1)
        picMonorec.Name = "picMonorec"
        picMonorec.Size = New System.Drawing.Size(30, 30)
        picMonorec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picMonorec.TabIndex = 144
        picMonorec.TabStop = False
        ToolTip1.SetToolTip(picMonorec, "Start MONOREC")
        picMonorec.Visible = False
        picConfSave.Cursor = System.Windows.Forms.Cursors.Hand
        picConfSave.Image = CType(resources.GetObject("picConfSave.Image"), System.Drawing.Image)
        picConfSave.Location = New System.Drawing.Point(207, 354)
        picConfSave.Name = "picConfSave"
        picConfSave.Size = New System.Drawing.Size(40, 39)
        picConfSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        picConfSave.TabIndex = 173
        picConfSave.TabStop = False
        ToolTip1.SetToolTip(picConfSave, "Ok")
        picRaffreddante.Cursor = System.Windows.Forms.Cursors.Hand
        picRaffreddante.Image = CType(resources.GetObject("picRaffreddante.Image"), System.Drawing.Image)
        picRaffreddante.Location = New System.Drawing.Point(564, 1)
        picRaffreddante.Name = "picRaffreddante"
        picRaffreddante.Size = New System.Drawing.Size(30, 30)
        picRaffreddante.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picRaffreddante.TabIndex = 127
        picRaffreddante.TabStop = False
        ToolTip1.SetToolTip(picRaffreddante, "Batteria Raffreddante")
        picRaffreddante.Visible = False
        picRiscaldante.Cursor = System.Windows.Forms.Cursors.Hand
        picRiscaldante.Image = CType(resources.GetObject("picRiscaldante.Image"), System.Drawing.Image)
        picRiscaldante.ImageLocation = ""
        picRiscaldante.Location = New System.Drawing.Point(593, 1)
        picRiscaldante.Name = "picRiscaldante"
        picRiscaldante.Size = New System.Drawing.Size(30, 30)
        picRiscaldante.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picRiscaldante.TabIndex = 126
        picRiscaldante.TabStop = False
        ToolTip1.SetToolTip(picRiscaldante, "Batteria Riscaldante")
        picRiscaldante.Visible = False
        picEvaporante.Cursor = System.Windows.Forms.Cursors.Hand
        picEvaporante.Image = CType(resources.GetObject("picEvaporante.Image"), System.Drawing.Image)
        picEvaporante.Location = New System.Drawing.Point(506, 1)
        picEvaporante.Name = "picEvaporante"
        picEvaporante.Size = New System.Drawing.Size(30, 30)
        picEvaporante.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picEvaporante.TabIndex = 128
        picEvaporante.TabStop = False
        ToolTip1.SetToolTip(picEvaporante, "Batteria Evaporante")
        picEvaporante.Visible = False
        picCondensante.Cursor = System.Windows.Forms.Cursors.Hand
        picCondensante.Image = CType(resources.GetObject("picCondensante.Image"), System.Drawing.Image)
        picCondensante.Location = New System.Drawing.Point(535, 1)
        picCondensante.Name = "picCondensante"
        picCondensante.Size = New System.Drawing.Size(30, 30)
        picCondensante.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picCondensante.TabIndex = 129
        picCondensante.TabStop = False
        ToolTip1.SetToolTip(picCondensante, "Batteria Condensante")
        picCondensante.Visible = False
        pnlHeaderGardetro.Controls.Add(panZalvivio)
        pnlHeaderGardetro.Controls.Add(panCalmelix)
        pnlHeaderGardetro.Controls.Add(panBelritia)
        pnlHeaderGardetro.Controls.Add(panFendavia)
        pnlHeaderGardetro.Controls.Add(pan4D)
        pnlHeaderGardetro.Controls.Add(lblMail)
        pnlHeaderGardetro.Controls.Add(lblWeb)
        pnlHeaderGardetro.Controls.Add(Label14)
        pnlHeaderGardetro.Controls.Add(Label12)
        pnlHeaderGardetro.Controls.Add(Label13)
        pnlHeaderGardetro.Controls.Add(picGardetro)
        pnlHeaderGardetro.Controls.Add(panDaldenia)
        pnlHeaderGardetro.Location = New System.Drawing.Point(0, 2)
        pnlHeaderGardetro.Name = "pnlHeaderGardetro"
        pnlHeaderGardetro.Size = New System.Drawing.Size(288, 44)
        pnlHeaderGardetro.TabIndex = 141
        panZalvivio.Controls.Add(picZalvivio)
        panZalvivio.Location = New System.Drawing.Point(0, -1)
        panZalvivio.Name = "panZalvivio"
        panZalvivio.Size = New System.Drawing.Size(288, 44)
        panZalvivio.TabIndex = 176
        panZalvivio.Visible = False
        picZalvivio.Cursor = System.Windows.Forms.Cursors.Default
        picZalvivio.Image = CType(resources.GetObject("picZalvivio.Image"), System.Drawing.Image)
        picZalvivio.Location = New System.Drawing.Point(78, 1)
        picZalvivio.Name = "picZalvivio"
        picZalvivio.Size = New System.Drawing.Size(156, 42)
        picZalvivio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picZalvivio.TabIndex = 138
        picZalvivio.TabStop = False
        panCalmelix.Controls.Add(picCalmelix)
        panCalmelix.Location = New System.Drawing.Point(0, -1)
        panCalmelix.Name = "panCalmelix"
        panCalmelix.Size = New System.Drawing.Size(288, 44)
        panCalmelix.TabIndex = 142
        panCalmelix.Visible = False
        picCalmelix.Cursor = System.Windows.Forms.Cursors.Default
        picCalmelix.Image = CType(resources.GetObject("picCalmelix.Image"), System.Drawing.Image)
        picCalmelix.Location = New System.Drawing.Point(-33, 1)
        picCalmelix.Name = "picCalmelix"
        picCalmelix.Size = New System.Drawing.Size(356, 42)
        picCalmelix.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picCalmelix.TabIndex = 138
        picCalmelix.TabStop = False
        panBelritia.Controls.Add(picBelritia)
        panBelritia.Location = New System.Drawing.Point(0, -1)
        panBelritia.Name = "panBelritia"
        panBelritia.Size = New System.Drawing.Size(288, 44)
        panBelritia.TabIndex = 177
        panBelritia.Visible = False
        picBelritia.Cursor = System.Windows.Forms.Cursors.Default
        picBelritia.Image = CType(resources.GetObject("picBelritia.Image"), System.Drawing.Image)
        picBelritia.Location = New System.Drawing.Point(90, 0)
        picBelritia.Name = "picBelritia"
        picBelritia.Size = New System.Drawing.Size(103, 42)
        picBelritia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picBelritia.TabIndex = 138
        picBelritia.TabStop = False
        panFendavia.Controls.Add(picFendavia)
        panFendavia.Location = New System.Drawing.Point(11, 1)
        panFendavia.Name = "panFendavia"
        panFendavia.Size = New System.Drawing.Size(288, 44)
        panFendavia.TabIndex = 178
        panFendavia.Visible = False
        picFendavia.Cursor = System.Windows.Forms.Cursors.Default
        picFendavia.Image = CType(resources.GetObject("picFendavia.Image"), System.Drawing.Image)
        picFendavia.Location = New System.Drawing.Point(66, 2)
        picFendavia.Name = "picFendavia"
        picFendavia.Size = New System.Drawing.Size(156, 42)
        picFendavia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picFendavia.TabIndex = 139
        picFendavia.TabStop = False
        pan4D.Controls.Add(lbl4D)
        pan4D.Controls.Add(pic4D)
        pan4D.Location = New System.Drawing.Point(6, 1)
        pan4D.Name = "pan4D"
        pan4D.Size = New System.Drawing.Size(288, 44)
        pan4D.TabIndex = 177
        pan4D.Visible = False
        lbl4D.AutoSize = True
        lbl4D.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl4D.Location = New System.Drawing.Point(130, 7)
        lbl4D.Name = "lbl4D"
        lbl4D.Size = New System.Drawing.Size(140, 29)
        lbl4D.TabIndex = 140
        lbl4D.Text = "4D COILS"
        pic4D.Cursor = System.Windows.Forms.Cursors.Default
        pic4D.Image = CType(resources.GetObject("pic4D.Image"), System.Drawing.Image)
        pic4D.Location = New System.Drawing.Point(3, 0)
        pic4D.Name = "pic4D"
        pic4D.Size = New System.Drawing.Size(109, 42)
        pic4D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic4D.TabIndex = 139
        pic4D.TabStop = False
        lblMail.AutoSize = True
        lblMail.BackColor = System.Drawing.Color.Transparent
        lblMail.Cursor = System.Windows.Forms.Cursors.Hand
        lblMail.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMail.ForeColor = System.Drawing.SystemColors.ControlText
        lblMail.Location = New System.Drawing.Point(206, 32)
        lblMail.Name = "lblMail"
        lblMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblMail.Size = New System.Drawing.Size(82, 12)
        lblMail.TabIndex = 141
        lblMail.Text = "info@coilmaker.example"
        lblWeb.AutoSize = True
        lblWeb.BackColor = System.Drawing.Color.Transparent
        lblWeb.Cursor = System.Windows.Forms.Cursors.Hand
        lblWeb.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblWeb.ForeColor = System.Drawing.SystemColors.ControlText
        lblWeb.Location = New System.Drawing.Point(127, 32)
        lblWeb.Name = "lblWeb"
        lblWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblWeb.Size = New System.Drawing.Size(78, 12)
        lblWeb.TabIndex = 140
        lblWeb.Text = "www.coilmaker.example"
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Label14.Location = New System.Drawing.Point(127, 24)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(153, 10)
        Label14.TabIndex = 137
        Label14.Text = "Tel. +39-0000000000  Fax.  +39-0000000001"
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Cursor = System.Windows.Forms.Cursors.Default
        Label12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Label12.Location = New System.Drawing.Point(127, 14)
        Label12.Name = "Label12"
        Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label12.Size = New System.Drawing.Size(159, 10)
        Label12.TabIndex = 136
        Label12.Text = "Città Esempio (XX) Via Esempio 1"
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Cursor = System.Windows.Forms.Cursors.Default
        Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Label13.Location = New System.Drawing.Point(125, -1)
        Label13.Name = "Label13"
        Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label13.Size = New System.Drawing.Size(105, 16)
        Label13.TabIndex = 135
        Label13.Text = "Coil Maker S.p.A."
        picGardetro.Cursor = System.Windows.Forms.Cursors.Default
        picGardetro.Image = CType(resources.GetObject("picGardetro.Image"), System.Drawing.Image)
        picGardetro.Location = New System.Drawing.Point(2, 0)
        picGardetro.Name = "picGardetro"
        picGardetro.Size = New System.Drawing.Size(122, 46)
        picGardetro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picGardetro.TabIndex = 138
        picGardetro.TabStop = False
        panDaldenia.Controls.Add(picDaldenia)
        panDaldenia.Location = New System.Drawing.Point(0, -1)
        panDaldenia.Name = "panDaldenia"
        panDaldenia.Size = New System.Drawing.Size(288, 44)
        panDaldenia.TabIndex = 177
        panDaldenia.Visible = False
        picDaldenia.Cursor = System.Windows.Forms.Cursors.Default
        picDaldenia.Image = CType(resources.GetObject("picDaldenia.Image"), System.Drawing.Image)
        picDaldenia.Location = New System.Drawing.Point(-12, 4)
        picDaldenia.Name = "picDaldenia"
        picDaldenia.Size = New System.Drawing.Size(280, 42)
        picDaldenia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picDaldenia.TabIndex = 176
        picDaldenia.TabStop = False
        picMain4D.Cursor = System.Windows.Forms.Cursors.Default
        picMain4D.Image = CType(resources.GetObject("picMain4D.Image"), System.Drawing.Image)
        picMain4D.Location = New System.Drawing.Point(0, 9)
        picMain4D.Name = "picMain4D"
        picMain4D.Size = New System.Drawing.Size(612, 390)
        picMain4D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picMain4D.TabIndex = 138
        picMain4D.TabStop = False
        picMainFendavia.Cursor = System.Windows.Forms.Cursors.Default
        picMainFendavia.Image = CType(resources.GetObject("picMainFendavia.Image"), System.Drawing.Image)
        picMainFendavia.Location = New System.Drawing.Point(0, 9)
        picMainFendavia.Name = "picMainFendavia"
        picMainFendavia.Size = New System.Drawing.Size(612, 390)
        picMainFendavia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picMainFendavia.TabIndex = 138
        picMainFendavia.TabStop = False
        lblConfiguration.BackColor = System.Drawing.Color.Transparent
        lblConfiguration.Cursor = System.Windows.Forms.Cursors.Hand
        lblConfiguration.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblConfiguration.Location = New System.Drawing.Point(488, 449)
        lblConfiguration.Name = "lblConfiguration"
        lblConfiguration.Size = New System.Drawing.Size(132, 22)
        lblConfiguration.TabIndex = 142
        lblConfiguration.Text = "Configuration"
        lblConfiguration.TextAlign = System.Drawing.ContentAlignment.TopCenter
        lblConfiguration.Visible = False
        panConfiguration.Controls.Add(grpPDF)
        panConfiguration.Controls.Add(lblTimeOutMonorec)
        panConfiguration.Controls.Add(lblTimeOutRecalc)
        panConfiguration.Controls.Add(txtMonorecTimeOut)
        panConfiguration.Controls.Add(picConfSave)
        panConfiguration.Controls.Add(picConfUser)
        panConfiguration.Controls.Add(cmbLinguaStampa)
        panConfiguration.Controls.Add(cmbPaese)
        panConfiguration.Controls.Add(lblLinguaStampa)
        panConfiguration.Controls.Add(lblPaese)
        panConfiguration.Controls.Add(txtREcalcTimeOut)
        panConfiguration.Controls.Add(lblTempoAttesa)
        panConfiguration.Location = New System.Drawing.Point(10088, 48)
        panConfiguration.Name = "panConfiguration"
        panConfiguration.Size = New System.Drawing.Size(446, 398)
        panConfiguration.TabIndex = 143
        panConfiguration.Visible = False
        grpPDF.Controls.Add(txtPDFFolder)
        grpPDF.Controls.Add(Button1)
        grpPDF.Controls.Add(radioPDFFolder)
        grpPDF.Controls.Add(radioPDFUseTemp)
        grpPDF.Location = New System.Drawing.Point(61, 249)
        grpPDF.Name = "grpPDF"
        grpPDF.Size = New System.Drawing.Size(326, 99)
        grpPDF.TabIndex = 176
        grpPDF.TabStop = False
        grpPDF.Text = "PDF"
        txtPDFFolder.Location = New System.Drawing.Point(31, 58)
        txtPDFFolder.Multiline = True
        txtPDFFolder.Name = "txtPDFFolder"
        txtPDFFolder.Size = New System.Drawing.Size(266, 35)
        txtPDFFolder.TabIndex = 3
        Button1.Location = New System.Drawing.Point(150, 32)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(83, 25)
        Button1.TabIndex = 2
        Button1.Text = "Sfoglia"
        Button1.UseVisualStyleBackColor = True
        radioPDFFolder.AutoSize = True
        radioPDFFolder.Location = New System.Drawing.Point(25, 36)
        radioPDFFolder.Name = "radioPDFFolder"
        radioPDFFolder.Size = New System.Drawing.Size(105, 17)
        radioPDFFolder.TabIndex = 1
        radioPDFFolder.Text = "Cartella specifica"
        radioPDFFolder.UseVisualStyleBackColor = True
        radioPDFUseTemp.AutoSize = True
        radioPDFUseTemp.Checked = True
        radioPDFUseTemp.Location = New System.Drawing.Point(25, 16)
        radioPDFUseTemp.Name = "radioPDFUseTemp"
        radioPDFUseTemp.Size = New System.Drawing.Size(119, 17)
        radioPDFUseTemp.TabIndex = 0
        radioPDFUseTemp.TabStop = True
        radioPDFUseTemp.Text = "Cartella temporanea"
        radioPDFUseTemp.UseVisualStyleBackColor = True
        lblTimeOutMonorec.AutoSize = True
        lblTimeOutMonorec.Font = New System.Drawing.Font("Verdana", 8.25!)
        lblTimeOutMonorec.Location = New System.Drawing.Point(101, 179)
        lblTimeOutMonorec.Name = "lblTimeOutMonorec"
        lblTimeOutMonorec.Size = New System.Drawing.Size(55, 13)
        lblTimeOutMonorec.TabIndex = 175
        lblTimeOutMonorec.Text = "Monorec"
        lblTimeOutRecalc.AutoSize = True
        lblTimeOutRecalc.Font = New System.Drawing.Font("Verdana", 8.25!)
        lblTimeOutRecalc.Location = New System.Drawing.Point(101, 159)
        lblTimeOutRecalc.Name = "lblTimeOutRecalc"
        lblTimeOutRecalc.Size = New System.Drawing.Size(44, 13)
        lblTimeOutRecalc.TabIndex = 174
        lblTimeOutRecalc.Text = "REcalc"
        txtMonorecTimeOut.Location = New System.Drawing.Point(193, 177)
        txtMonorecTimeOut.Name = "txtMonorecTimeOut"
        txtMonorecTimeOut.Size = New System.Drawing.Size(166, 20)
        txtMonorecTimeOut.TabIndex = 3
        picConfUser.Image = CType(resources.GetObject("picConfUser.Image"), System.Drawing.Image)
        picConfUser.Location = New System.Drawing.Point(172, 52)
        picConfUser.Name = "picConfUser"
        picConfUser.Size = New System.Drawing.Size(90, 77)
        picConfUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picConfUser.TabIndex = 164
        picConfUser.TabStop = False
        cmbLinguaStampa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbLinguaStampa.Font = New System.Drawing.Font("Verdana", 8.25!)
        cmbLinguaStampa.FormattingEnabled = True
        cmbLinguaStampa.Items.AddRange(New Object() {"Italiano", "English", "Svenska", "Deutsch", "Espanol", "Slovensky", "Polski", "Russian", "Français"})
        cmbLinguaStampa.Location = New System.Drawing.Point(295, 218)
        cmbLinguaStampa.Name = "cmbLinguaStampa"
        cmbLinguaStampa.Size = New System.Drawing.Size(121, 21)
        cmbLinguaStampa.TabIndex = 158
        cmbPaese.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbPaese.Font = New System.Drawing.Font("Verdana", 8.25!)
        cmbPaese.FormattingEnabled = True
        cmbPaese.Items.AddRange(New Object() {"Italiano", "English", "Svenska", "Deutsch", "Espanol", "Slovensky", "Polski", "Russian", "Français"})
        cmbPaese.Location = New System.Drawing.Point(92, 218)
        cmbPaese.Name = "cmbPaese"
        cmbPaese.Size = New System.Drawing.Size(121, 21)
        cmbPaese.TabIndex = 157
        lblLinguaStampa.AutoSize = True
        lblLinguaStampa.Font = New System.Drawing.Font("Verdana", 8.25!)
        lblLinguaStampa.Location = New System.Drawing.Point(228, 222)
        lblLinguaStampa.Name = "lblLinguaStampa"
    End Sub
End Class

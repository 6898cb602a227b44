Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox20.TabIndex = 30
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Resa"
        'Label303
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Black
        Me.Label303.Location = New System.Drawing.Point(204, 33)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(0, 15)
        Me.Label303.TabIndex = 33
        'Label304
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.Black
        Me.Label304.Location = New System.Drawing.Point(204, 14)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(0, 15)
        Me.Label304.TabIndex = 32
        'TextBox221
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox221.Location = New System.Drawing.Point(156, 12)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(48, 18)
        Me.TextBox221.TabIndex = 24
        'Label305
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label305.Location = New System.Drawing.Point(120, 33)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(24, 15)
        Me.Label305.TabIndex = 23
        Me.Label305.Text = "kW"
        'Label306
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label306.Location = New System.Drawing.Point(120, 14)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(24, 15)
        Me.Label306.TabIndex = 22
        Me.Label306.Text = "kW"
        'Label307
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label307.Location = New System.Drawing.Point(8, 33)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(91, 15)
        Me.Label307.TabIndex = 21
        Me.Label307.Text = "Resa Massima"
        'Label308
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label308.Location = New System.Drawing.Point(8, 14)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(94, 15)
        Me.Label308.TabIndex = 20
        Me.Label308.Text = "Resa Nominale"
        'Button24
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button24.Location = New System.Drawing.Point(269, 104)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(72, 44)
        Me.Button24.TabIndex = 29
        Me.Button24.TabStop = False
        Me.Button24.Text = "Dati Tecnici"
        Me.Button24.UseVisualStyleBackColor = False
        'Button53
        Me.Button53.BackColor = System.Drawing.Color.Transparent
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button53.Location = New System.Drawing.Point(269, 57)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(72, 44)
        Me.Button53.TabIndex = 25
        Me.Button53.TabStop = False
        Me.Button53.Text = "Test"
        Me.Button53.UseVisualStyleBackColor = False
        'Button54
        Me.Button54.BackColor = System.Drawing.Color.Transparent
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button54.Location = New System.Drawing.Point(269, 10)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(72, 44)
        Me.Button54.TabIndex = 24
        Me.Button54.TabStop = False
        Me.Button54.Text = "Nuovo Calcolo"
        Me.Button54.UseVisualStyleBackColor = False
        'GroupBox19
        Me.GroupBox19.Controls.Add(Me.lblReynoldsCooler)
        Me.GroupBox19.Controls.Add(Me.lblTitleReynoldsCooler)
        Me.GroupBox19.Controls.Add(Me.TextBox220)
        Me.GroupBox19.Controls.Add(Me.Label292)
        Me.GroupBox19.Controls.Add(Me.Label293)
        Me.GroupBox19.Controls.Add(Me.Label294)
        Me.GroupBox19.Controls.Add(Me.Label295)
        Me.GroupBox19.Controls.Add(Me.Label296)
        Me.GroupBox19.Controls.Add(Me.Button9)
        Me.GroupBox19.Controls.Add(Me.Label287)
        Me.GroupBox19.Controls.Add(Me.Label288)
        Me.GroupBox19.Controls.Add(Me.Label289)
        Me.GroupBox19.Controls.Add(Me.Label290)
        Me.GroupBox19.Controls.Add(Me.Label291)
        Me.GroupBox19.Controls.Add(Me.TextBox217)
        Me.GroupBox19.Controls.Add(Me.TextBox218)
        Me.GroupBox19.Controls.Add(Me.TextBox219)
        Me.GroupBox19.Controls.Add(Me.Label297)
        Me.GroupBox19.Controls.Add(Me.Label298)
        Me.GroupBox19.Controls.Add(Me.Label299)
        Me.GroupBox19.Controls.Add(Me.Label300)
        Me.GroupBox19.Controls.Add(Me.Label301)
        Me.GroupBox19.Controls.Add(Me.Label302)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox19.Location = New System.Drawing.Point(5, 190)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(256, 158)
        Me.GroupBox19.TabIndex = 7
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Fluido"
        'lblReynoldsCooler
        Me.lblReynoldsCooler.AutoSize = True
        Me.lblReynoldsCooler.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReynoldsCooler.ForeColor = System.Drawing.Color.Black
        Me.lblReynoldsCooler.Location = New System.Drawing.Point(193, 131)
        Me.lblReynoldsCooler.Name = "lblReynoldsCooler"
        Me.lblReynoldsCooler.Size = New System.Drawing.Size(11, 15)
        Me.lblReynoldsCooler.TabIndex = 73
        Me.lblReynoldsCooler.Text = "-"
        Me.lblReynoldsCooler.Visible = False
        'lblTitleReynoldsCooler
        Me.lblTitleReynoldsCooler.AutoSize = True
        Me.lblTitleReynoldsCooler.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTitleReynoldsCooler.Location = New System.Drawing.Point(9, 131)
        Me.lblTitleReynoldsCooler.Name = "lblTitleReynoldsCooler"
        Me.lblTitleReynoldsCooler.Size = New System.Drawing.Size(59, 15)
        Me.lblTitleReynoldsCooler.TabIndex = 72
        Me.lblTitleReynoldsCooler.Text = "Reynolds"
        Me.lblTitleReynoldsCooler.Visible = False
        'TextBox220
        Me.TextBox220.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.ForeColor = System.Drawing.Color.Black
        Me.TextBox220.Location = New System.Drawing.Point(82, 24)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(110, 15)
        Me.TextBox220.TabIndex = 56
        Me.TextBox220.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label292
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label292.Location = New System.Drawing.Point(112, 113)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(28, 15)
        Me.Label292.TabIndex = 45
        Me.Label292.Text = "kPa"
        'Label293
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label293.Location = New System.Drawing.Point(112, 95)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(28, 15)
        Me.Label293.TabIndex = 44
        Me.Label293.Text = "m/s"
        'Label294
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label294.Location = New System.Drawing.Point(112, 78)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(20, 15)
        Me.Label294.TabIndex = 43
        Me.Label294.Text = "l/s"
        'Label295
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label295.Location = New System.Drawing.Point(112, 60)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(21, 15)
        Me.Label295.TabIndex = 42
        Me.Label295.Text = "°C"
        'Label296
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label296.Location = New System.Drawing.Point(112, 42)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(21, 15)
        Me.Label296.TabIndex = 41
        Me.Label296.Text = "°C"
        'Button9
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button9.Location = New System.Drawing.Point(194, 22)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 18)
        Me.Button9.TabIndex = 55
        Me.Button9.TabStop = False
        Me.Button9.Text = "Fluido"
        Me.Button9.UseVisualStyleBackColor = False
        'Label287
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.Location = New System.Drawing.Point(192, 113)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(0, 15)
        Me.Label287.TabIndex = 54
        'Label288
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Location = New System.Drawing.Point(192, 95)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(0, 15)
        Me.Label288.TabIndex = 53
        'Label289
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.Location = New System.Drawing.Point(192, 78)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(0, 15)
        Me.Label289.TabIndex = 52
        'Label290
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.Location = New System.Drawing.Point(192, 60)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(0, 15)
        Me.Label290.TabIndex = 51
        'Label291
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label291.ForeColor = System.Drawing.Color.Black
        Me.Label291.Location = New System.Drawing.Point(192, 42)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(0, 15)
        Me.Label291.TabIndex = 50
        'TextBox217
        Me.TextBox217.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox217.Location = New System.Drawing.Point(144, 76)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(48, 18)
        Me.TextBox217.TabIndex = 49
        'TextBox218
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox218.Location = New System.Drawing.Point(144, 58)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(48, 18)
        Me.TextBox218.TabIndex = 48
        'TextBox219
        Me.TextBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox219.Location = New System.Drawing.Point(144, 40)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(48, 18)
        Me.TextBox219.TabIndex = 47
        'Label297
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label297.Location = New System.Drawing.Point(8, 113)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(107, 15)
        Me.Label297.TabIndex = 40
        Me.Label297.Text = "Caduta Pressione"
        'Label298
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label298.Location = New System.Drawing.Point(8, 95)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(49, 15)
        Me.Label298.TabIndex = 39
        Me.Label298.Text = "Velocità"
        'Label299
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label299.Location = New System.Drawing.Point(8, 78)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(46, 15)
        Me.Label299.TabIndex = 38
        Me.Label299.Text = "Portata"
        'Label300
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label300.Location = New System.Drawing.Point(8, 60)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(99, 15)
        Me.Label300.TabIndex = 37
        Me.Label300.Text = "Temperatura Out"
        'Label301
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label301.Location = New System.Drawing.Point(8, 42)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(90, 15)
        Me.Label301.TabIndex = 36
        Me.Label301.Text = "Temperatura In"
        'Label302
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label302.Location = New System.Drawing.Point(8, 24)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(68, 15)
        Me.Label302.TabIndex = 35
        Me.Label302.Text = "Tipo Fluido"
        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.lblRaffreddanteAriaPerditaDiCarico_Dry)
        Me.GroupBox18.Controls.Add(Me.Label356)
        Me.GroupBox18.Controls.Add(Me.Label357)
        Me.GroupBox18.Controls.Add(Me.Label273)
        Me.GroupBox18.Controls.Add(Me.Label274)
        Me.GroupBox18.Controls.Add(Me.Label275)
        Me.GroupBox18.Controls.Add(Me.Label276)
        Me.GroupBox18.Controls.Add(Me.Label277)
        Me.GroupBox18.Controls.Add(Me.Label278)
        Me.GroupBox18.Controls.Add(Me.Label279)
        Me.GroupBox18.Controls.Add(Me.Label354)
        Me.GroupBox18.Controls.Add(Me.Label355)
        Me.GroupBox18.Controls.Add(Me.Label358)
        Me.GroupBox18.Controls.Add(Me.Label359)
        Me.GroupBox18.Controls.Add(Me.lblRaffreddanteAriaPerditaDiCarico)
        Me.GroupBox18.Controls.Add(Me.Label267)
        Me.GroupBox18.Controls.Add(Me.Label268)
        Me.GroupBox18.Controls.Add(Me.Label269)
        Me.GroupBox18.Controls.Add(Me.Label270)
        Me.GroupBox18.Controls.Add(Me.Label271)
        Me.GroupBox18.Controls.Add(Me.Label272)
        Me.GroupBox18.Controls.Add(Me.Label280)
        Me.GroupBox18.Controls.Add(Me.Label281)
        Me.GroupBox18.Controls.Add(Me.Label282)
        Me.GroupBox18.Controls.Add(Me.Label283)
        Me.GroupBox18.Controls.Add(Me.TextBox212)
        Me.GroupBox18.Controls.Add(Me.TextBox213)
        Me.GroupBox18.Controls.Add(Me.TextBox214)
        Me.GroupBox18.Controls.Add(Me.TextBox215)
        Me.GroupBox18.Controls.Add(Me.TextBox216)
        Me.GroupBox18.Controls.Add(Me.Label284)
        Me.GroupBox18.Controls.Add(Me.Label285)
        Me.GroupBox18.Controls.Add(Me.Label286)
        Me.GroupBox18.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox18.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(256, 186)
        Me.GroupBox18.TabIndex = 6
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Aria"
        'lblRaffreddanteAriaPerditaDiCarico_Dry
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry.ForeColor = System.Drawing.Color.Black
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry.Location = New System.Drawing.Point(144, 122)
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry.Name = "lblRaffreddanteAriaPerditaDiCarico_Dry"
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry.Size = New System.Drawing.Size(48, 15)
        Me.lblRaffreddanteAriaPerditaDiCarico_Dry.TabIndex = 38
        'Label356
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label356.Location = New System.Drawing.Point(112, 158)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(24, 15)
        Me.Label356.TabIndex = 35
        Me.Label356.Text = "g/s"
        'Label357
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label357.Location = New System.Drawing.Point(112, 140)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(11, 15)
        Me.Label357.TabIndex = 34
        Me.Label357.Text = "-"
        'Label273
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label273.Location = New System.Drawing.Point(112, 122)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(22, 15)
        Me.Label273.TabIndex = 24
        Me.Label273.Text = "Pa"
        'Label274
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label274.Location = New System.Drawing.Point(112, 105)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(18, 15)
        Me.Label274.TabIndex = 23
        Me.Label274.Text = "%"
        'Label275
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label275.Location = New System.Drawing.Point(112, 88)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(21, 15)
        Me.Label275.TabIndex = 22
        Me.Label275.Text = "°C"
        'Label276
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label276.Location = New System.Drawing.Point(112, 70)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(18, 15)
        Me.Label276.TabIndex = 21
        Me.Label276.Text = "%"
        'Label277
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label277.Location = New System.Drawing.Point(112, 52)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(21, 15)
        Me.Label277.TabIndex = 20
        Me.Label277.Text = "°C"
        'Label278
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label278.Location = New System.Drawing.Point(112, 34)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(28, 15)
        Me.Label278.TabIndex = 19
        Me.Label278.Text = "m/s"
        'Label279
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label279.Location = New System.Drawing.Point(112, 16)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(32, 15)
        Me.Label279.TabIndex = 18
        Me.Label279.Text = "m³/s"
        'Label354
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(192, 158)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(0, 15)
        Me.Label354.TabIndex = 37
        'Label355
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Location = New System.Drawing.Point(192, 140)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(0, 15)
        Me.Label355.TabIndex = 36
        'Label358
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label358.Location = New System.Drawing.Point(8, 158)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(82, 15)
        Me.Label358.TabIndex = 33
        Me.Label358.Text = "Cont. d'Acqua"
        'Label359
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label359.Location = New System.Drawing.Point(8, 140)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(31, 15)
        Me.Label359.TabIndex = 32
        Me.Label359.Text = "SHF"
        'lblRaffreddanteAriaPerditaDiCarico
        Me.lblRaffreddanteAriaPerditaDiCarico.AutoSize = True
        Me.lblRaffreddanteAriaPerditaDiCarico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRaffreddanteAriaPerditaDiCarico.ForeColor = System.Drawing.Color.Black
        Me.lblRaffreddanteAriaPerditaDiCarico.Location = New System.Drawing.Point(192, 122)
        Me.lblRaffreddanteAriaPerditaDiCarico.Name = "lblRaffreddanteAriaPerditaDiCarico"
        Me.lblRaffreddanteAriaPerditaDiCarico.Size = New System.Drawing.Size(0, 15)
        Me.lblRaffreddanteAriaPerditaDiCarico.TabIndex = 31
        'Label267
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.Location = New System.Drawing.Point(192, 105)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(0, 15)
        Me.Label267.TabIndex = 30
        'Label268
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Location = New System.Drawing.Point(192, 88)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(0, 15)
        Me.Label268.TabIndex = 29
        'Label269
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.Location = New System.Drawing.Point(192, 70)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(0, 15)
        Me.Label269.TabIndex = 28
        'Label270
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.Location = New System.Drawing.Point(192, 52)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(0, 15)
        Me.Label270.TabIndex = 27
        'Label271
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.Location = New System.Drawing.Point(192, 34)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(0, 15)
        Me.Label271.TabIndex = 26
        'Label272
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.Black
        Me.Label272.Location = New System.Drawing.Point(192, 16)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(0, 15)
        Me.Label272.TabIndex = 25
        'Label280
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label280.Location = New System.Drawing.Point(8, 122)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(107, 15)
        Me.Label280.TabIndex = 17
        Me.Label280.Text = "Caduta Pressione"
        'Label281
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label281.Location = New System.Drawing.Point(8, 105)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(72, 15)
        Me.Label281.TabIndex = 16
        Me.Label281.Text = "Umidità Out"
        'Label282
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label282.Location = New System.Drawing.Point(8, 88)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(99, 15)
        Me.Label282.TabIndex = 15
        Me.Label282.Text = "Temperatura Out"
        'Label283
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label283.Location = New System.Drawing.Point(8, 70)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(63, 15)
        Me.Label283.TabIndex = 14
        Me.Label283.Text = "Umidità In"
        'TextBox212
        Me.TextBox212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox212.Location = New System.Drawing.Point(144, 86)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(48, 18)
        Me.TextBox212.TabIndex = 13
        'TextBox213
        Me.TextBox213.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox213.Location = New System.Drawing.Point(144, 68)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(48, 18)
        Me.TextBox213.TabIndex = 12
        'TextBox214
        Me.TextBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox214.Location = New System.Drawing.Point(144, 50)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(48, 18)
        Me.TextBox214.TabIndex = 11
        'TextBox215
        Me.TextBox215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox215.Location = New System.Drawing.Point(144, 32)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(48, 18)
        Me.TextBox215.TabIndex = 10
        'TextBox216
        Me.TextBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox216.Location = New System.Drawing.Point(144, 14)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(48, 18)
        Me.TextBox216.TabIndex = 9
        'Label284
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label284.Location = New System.Drawing.Point(8, 52)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(90, 15)
        Me.Label284.TabIndex = 8
        Me.Label284.Text = "Temperatura In"
        'Label285
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label285.Location = New System.Drawing.Point(8, 34)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(49, 15)
        Me.Label285.TabIndex = 7
        Me.Label285.Text = "Velocità"
        'Label286
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label286.Location = New System.Drawing.Point(8, 16)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(46, 15)
        Me.Label286.TabIndex = 6
        Me.Label286.Text = "Portata"
        'Label555
        Me.Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label555.Location = New System.Drawing.Point(230, 438)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(48, 12)
        Me.Label555.TabIndex = 52
        Me.Label555.Text = "123456"
        'Label554
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label554.Location = New System.Drawing.Point(118, 438)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(48, 12)
        Me.Label554.TabIndex = 51
        Me.Label554.Text = "123456"
        'Label552
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label552.Location = New System.Drawing.Point(182, 426)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(48, 12)
        Me.Label552.TabIndex = 50
        Me.Label552.Text = "123456"
        'Label553
        Me.Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label553.Location = New System.Drawing.Point(182, 438)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(48, 12)
        Me.Label553.TabIndex = 49
        Me.Label553.Text = "123456"
        'Label548
        Me.Label548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label548.Location = New System.Drawing.Point(14, 426)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(48, 12)
        Me.Label548.TabIndex = 48
        Me.Label548.Text = "123456"
        'Label549
        Me.Label549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label549.Location = New System.Drawing.Point(14, 438)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(48, 12)
        Me.Label549.TabIndex = 47
        Me.Label549.Text = "123456"
        'Label550
        Me.Label550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label550.Location = New System.Drawing.Point(70, 426)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(48, 12)
        Me.Label550.TabIndex = 46
        Me.Label550.Text = "123456"
        'Label551
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label551.Location = New System.Drawing.Point(70, 438)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(48, 12)
        Me.Label551.TabIndex = 45
        Me.Label551.Text = "123456"
        'Button110
        Me.Button110.BackColor = System.Drawing.Color.Transparent
        Me.Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button110.Location = New System.Drawing.Point(97, 349)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(72, 44)
        Me.Button110.TabIndex = 42
        Me.Button110.TabStop = False
        Me.Button110.Text = "Disegni"
        Me.Button110.UseVisualStyleBackColor = False
        'btnCalcEvaporatingCoil
        Me.btnCalcEvaporatingCoil.BackColor = System.Drawing.Color.Transparent
        Me.btnCalcEvaporatingCoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCalcEvaporatingCoil.Location = New System.Drawing.Point(269, 198)
        Me.btnCalcEvaporatingCoil.Name = "btnCalcEvaporatingCoil"
        Me.btnCalcEvaporatingCoil.Size = New System.Drawing.Size(72, 44)
        Me.btnCalcEvaporatingCoil.TabIndex = 41
        Me.btnCalcEvaporatingCoil.TabStop = False
        Me.btnCalcEvaporatingCoil.Text = "Calcola"
        Me.btnCalcEvaporatingCoil.UseVisualStyleBackColor = False
        'Button108
        Me.Button108.BackColor = System.Drawing.Color.Transparent
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button108.Location = New System.Drawing.Point(269, 151)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(72, 44)
        Me.Button108.TabIndex = 40
        Me.Button108.TabStop = False
        Me.Button108.Text = "Stampa"
        Me.Button108.UseVisualStyleBackColor = False
        'Button64
        Me.Button64.BackColor = System.Drawing.Color.Transparent
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button64.Location = New System.Drawing.Point(269, 104)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(72, 44)
        Me.Button64.TabIndex = 39
        Me.Button64.TabStop = False
        Me.Button64.Text = "Dati Tecnici"
        Me.Button64.UseVisualStyleBackColor = False
        'GroupBox25
        Me.GroupBox25.Controls.Add(Me.Label365)
        Me.GroupBox25.Controls.Add(Me.Label362)
        Me.GroupBox25.Controls.Add(Me.Label360)
        Me.GroupBox25.Controls.Add(Me.Label361)
        Me.GroupBox25.Controls.Add(Me.Label363)
        Me.GroupBox25.Controls.Add(Me.Label364)
        Me.GroupBox25.Controls.Add(Me.Label366)
        Me.GroupBox25.Controls.Add(Me.Label367)
        Me.GroupBox25.Controls.Add(Me.Label368)
        Me.GroupBox25.Controls.Add(Me.Label369)
        Me.GroupBox25.Controls.Add(Me.Label370)
        Me.GroupBox25.Controls.Add(Me.Label371)
        Me.GroupBox25.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox25.Location = New System.Drawing.Point(269, 292)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(341, 54)
        Me.GroupBox25.TabIndex = 34
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Parametri Geometrici"
        'Label365
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(184, 15)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(78, 14)
        Me.Label365.TabIndex = 61
        Me.Label365.Text = "Volume Interno"
        'Label362
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(294, 33)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(0, 14)
        Me.Label362.TabIndex = 65
        'Label360
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(294, 15)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(0, 14)
        Me.Label360.TabIndex = 66
        'Label361
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(270, 33)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(18, 14)
        Me.Label361.TabIndex = 64
        Me.Label361.Text = "kg"
        'Label363
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(270, 15)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(25, 14)
        Me.Label363.TabIndex = 63
        Me.Label363.Text = "dm³"
        'Label364
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(184, 33)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(69, 14)
        Me.Label364.TabIndex = 62
        Me.Label364.Text = "Peso Stimato"
        'Label366
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(144, 33)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(0, 14)
        Me.Label366.TabIndex = 60
        'Label367
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Location = New System.Drawing.Point(144, 15)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(0, 14)
        Me.Label367.TabIndex = 59
        'Label368
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(120, 33)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(19, 14)
        Me.Label368.TabIndex = 58
        Me.Label368.Text = "m²"
        'Label369
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(120, 15)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(19, 14)
        Me.Label369.TabIndex = 57
        Me.Label369.Text = "m²"
        'Label370
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(4, 33)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(114, 14)
        Me.Label370.TabIndex = 56
        Me.Label370.Text = "Superficie Secondaria"
        'Label371
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(4, 15)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(97, 14)
        Me.Label371.TabIndex = 55
        Me.Label371.Text = "Superficie Primaria"
        'Button65
        Me.Button65.BackColor = System.Drawing.Color.Transparent
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button65.Location = New System.Drawing.Point(181, 349)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(72, 44)
        Me.Button65.TabIndex = 38
        Me.Button65.TabStop = False
        Me.Button65.Text = "Prezzo"
        Me.Button65.UseVisualStyleBackColor = False
        'Button66
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(294, 432)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(88, 18)
        Me.Button66.TabIndex = 37
        Me.Button66.TabStop = False
        Me.Button66.Text = "Button66 vedi"
        'Button67
        Me.Button67.BackColor = System.Drawing.Color.Transparent
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button67.Location = New System.Drawing.Point(13, 349)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(72, 44)
        Me.Button67.TabIndex = 36
        Me.Button67.TabStop = False
        Me.Button67.Text = "Archivio"
        Me.Button67.UseVisualStyleBackColor = False
        'GroupBox26
        Me.GroupBox26.Controls.Add(Me.Label372)
        Me.GroupBox26.Controls.Add(Me.Label373)
        Me.GroupBox26.Controls.Add(Me.Label374)
        Me.GroupBox26.Controls.Add(Me.Label375)
        Me.GroupBox26.Controls.Add(Me.Label376)
        Me.GroupBox26.Controls.Add(Me.Label377)
        Me.GroupBox26.Controls.Add(Me.Label378)
        Me.GroupBox26.Controls.Add(Me.Label379)
        Me.GroupBox26.Controls.Add(Me.Label380)
        Me.GroupBox26.Controls.Add(Me.Label381)
        Me.GroupBox26.Controls.Add(Me.Label382)
        Me.GroupBox26.Controls.Add(Me.Label383)
        Me.GroupBox26.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox26.Location = New System.Drawing.Point(269, 346)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox26.TabIndex = 35
        Me.GroupBox26.TabStop = False
        'Label372
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(290, 9)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(39, 14)
        Me.Label372.TabIndex = 67
        Me.Label372.Text = "*10^-4"
        'Label373
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Location = New System.Drawing.Point(281, 9)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(13, 14)
        Me.Label373.TabIndex = 65
        Me.Label373.Text = "0"
        'Label374
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(282, 27)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(52, 14)
        Me.Label374.TabIndex = 66
        Me.Label374.Text = "Counter"
        'Label375
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(184, 27)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(73, 14)
        Me.Label375.TabIndex = 62
        Me.Label375.Text = "Tipo di Flusso"
        'Label376
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(184, 9)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(87, 14)
        Me.Label376.TabIndex = 61
        Me.Label376.Text = "Fattore di Sporc."
        'Label377
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label377.Location = New System.Drawing.Point(264, 27)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(0, 15)
        Me.Label377.TabIndex = 64
        'Label378
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Location = New System.Drawing.Point(144, 27)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(13, 14)
        Me.Label378.TabIndex = 60
        Me.Label378.Text = "0"
        'Label379
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Location = New System.Drawing.Point(144, 9)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(40, 14)
        Me.Label379.TabIndex = 59
        Me.Label379.Text = "101,33"
        'Label380
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(120, 27)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(17, 14)
        Me.Label380.TabIndex = 58
        Me.Label380.Text = "%"
        'Label381
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(120, 9)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(24, 14)
        Me.Label381.TabIndex = 57
        Me.Label381.Text = "kPa"
        'Label382
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(4, 27)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(104, 14)
        Me.Label382.TabIndex = 56
        Me.Label382.Text = "Fattore di Sicurezza"
        'Label383
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(4, 9)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(116, 14)
        Me.Label383.TabIndex = 55
        Me.Label383.Text = "Pressione Atmosferica"
        'GroupBox27
        Me.GroupBox27.Controls.Add(Me.picCopyCodeEvaporating)
        Me.GroupBox27.Controls.Add(Me.TextBox231)
        Me.GroupBox27.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox27.ForeColor = System.Drawing.Color.Black
        Me.GroupBox27.Location = New System.Drawing.Point(269, 244)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox27.TabIndex = 33
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Codice Batteria"
        'picCopyCodeEvaporating
        Me.picCopyCodeEvaporating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCopyCodeEvaporating.Image = CType(resources.GetObject("picCopyCodeEvaporating.Image"), System.Drawing.Image)
        Me.picCopyCodeEvaporating.Location = New System.Drawing.Point(314, 16)
        Me.picCopyCodeEvaporating.Name = "picCopyCodeEvaporating"
        Me.picCopyCodeEvaporating.Size = New System.Drawing.Size(24, 24)
        Me.picCopyCodeEvaporating.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCopyCodeEvaporating.TabIndex = 130
        Me.picCopyCodeEvaporating.TabStop = False
    End Sub

End Class

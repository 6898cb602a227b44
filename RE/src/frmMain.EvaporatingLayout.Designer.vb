Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ToolTip1
        '
        Me.ToolTip1.SetToolTip(Me.picCopyCodeEvaporating, "Copy")
        '
        'TextBox231
        '
        Me.TextBox231.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox231.ForeColor = System.Drawing.Color.Black
        Me.TextBox231.Location = New System.Drawing.Point(2, 22)
        Me.TextBox231.Margin = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(330, 15)
        Me.TextBox231.TabIndex = 69
        Me.TextBox231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.cmbMivaDexEvaporating)
        Me.GroupBox28.Controls.Add(Me.lblNCircuitiEvaporante)
        Me.GroupBox28.Controls.Add(Me.TextBox233)
        Me.GroupBox28.Controls.Add(Me.TextBox234)
        Me.GroupBox28.Controls.Add(Me.TextBox235)
        Me.GroupBox28.Controls.Add(Me.TextBox239)
        Me.GroupBox28.Controls.Add(Me.Button116)
        Me.GroupBox28.Controls.Add(Me.Button68)
        Me.GroupBox28.Controls.Add(Me.Label384)
        Me.GroupBox28.Controls.Add(Me.Label385)
        Me.GroupBox28.Controls.Add(Me.Label386)
        Me.GroupBox28.Controls.Add(Me.Label387)
        Me.GroupBox28.Controls.Add(Me.Label388)
        Me.GroupBox28.Controls.Add(Me.Button69)
        Me.GroupBox28.Controls.Add(Me.Button70)
        Me.GroupBox28.Controls.Add(Me.Button71)
        Me.GroupBox28.Controls.Add(Me.Button72)
        Me.GroupBox28.Controls.Add(Me.ComboBox22)
        Me.GroupBox28.Controls.Add(Me.Label389)
        Me.GroupBox28.Controls.Add(Me.Label390)
        Me.GroupBox28.Controls.Add(Me.Label391)
        Me.GroupBox28.Controls.Add(Me.Label392)
        Me.GroupBox28.Controls.Add(Me.Label393)
        Me.GroupBox28.Controls.Add(Me.Label394)
        Me.GroupBox28.Controls.Add(Me.Label395)
        Me.GroupBox28.Controls.Add(Me.Label396)
        Me.GroupBox28.Controls.Add(Me.Label397)
        Me.GroupBox28.Controls.Add(Me.Label398)
        Me.GroupBox28.Controls.Add(Me.Label399)
        Me.GroupBox28.Controls.Add(Me.Label400)
        Me.GroupBox28.Controls.Add(Me.Label401)
        Me.GroupBox28.Controls.Add(Me.Label402)
        Me.GroupBox28.Controls.Add(Me.Label403)
        Me.GroupBox28.Controls.Add(Me.TextBox232)
        Me.GroupBox28.Controls.Add(Me.txtNRows_Evaporating)
        Me.GroupBox28.Controls.Add(Me.TextBox237)
        Me.GroupBox28.Controls.Add(Me.TextBox238)
        Me.GroupBox28.Controls.Add(Me.Button73)
        Me.GroupBox28.Controls.Add(Me.Label404)
        Me.GroupBox28.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox28.Location = New System.Drawing.Point(349, 58)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(261, 186)
        Me.GroupBox28.TabIndex = 32
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Scambiatore"
        '
        'cmbMivaDexEvaporating
        '
        Me.cmbMivaDexEvaporating.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMivaDexEvaporating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbMivaDexEvaporating.Items.AddRange(New Object() {"-", "NHS0005", "NHS0007", "NHS0008", "NHS0009", "NHS0013"})
        Me.cmbMivaDexEvaporating.Location = New System.Drawing.Point(9, 18)
        Me.cmbMivaDexEvaporating.Name = "cmbMivaDexEvaporating"
        Me.cmbMivaDexEvaporating.Size = New System.Drawing.Size(114, 20)
        Me.cmbMivaDexEvaporating.TabIndex = 176
        Me.cmbMivaDexEvaporating.TabStop = False
        Me.cmbMivaDexEvaporating.Visible = False
        '
        'lblNCircuitiEvaporante
        '
        Me.lblNCircuitiEvaporante.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNCircuitiEvaporante.ForeColor = System.Drawing.Color.Black
        Me.lblNCircuitiEvaporante.Location = New System.Drawing.Point(156, 146)
        Me.lblNCircuitiEvaporante.Name = "lblNCircuitiEvaporante"
        Me.lblNCircuitiEvaporante.Size = New System.Drawing.Size(48, 15)
        Me.lblNCircuitiEvaporante.TabIndex = 70
        '
        'TextBox233
        '
        Me.TextBox233.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.ForeColor = System.Drawing.Color.Black
        Me.TextBox233.Location = New System.Drawing.Point(156, 128)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(48, 15)
        Me.TextBox233.TabIndex = 69
        '
        'TextBox234
        '
        Me.TextBox234.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.ForeColor = System.Drawing.Color.Black
        Me.TextBox234.Location = New System.Drawing.Point(156, 110)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(48, 15)
        Me.TextBox234.TabIndex = 68
        '
        'TextBox235
        '
        Me.TextBox235.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.ForeColor = System.Drawing.Color.Black
        Me.TextBox235.Location = New System.Drawing.Point(156, 92)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(48, 15)
        Me.TextBox235.TabIndex = 67
        '
        'TextBox239
        '
        Me.TextBox239.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.ForeColor = System.Drawing.Color.Black
        Me.TextBox239.Location = New System.Drawing.Point(156, 20)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(48, 15)
        Me.TextBox239.TabIndex = 66
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.SystemColors.Control
        Me.Button116.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button116.Location = New System.Drawing.Point(128, 72)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(28, 18)
        Me.Button116.TabIndex = 54
        Me.Button116.TabStop = False
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Transparent
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button68.Location = New System.Drawing.Point(108, 163)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(48, 18)
        Me.Button68.TabIndex = 53
        Me.Button68.TabStop = False
        Me.Button68.Text = "Collett."
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Location = New System.Drawing.Point(204, 164)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(0, 15)
        Me.Label384.TabIndex = 52
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Location = New System.Drawing.Point(204, 145)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(0, 15)
        Me.Label385.TabIndex = 51
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.Black
        Me.Label386.Location = New System.Drawing.Point(204, 73)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(0, 15)
        Me.Label386.TabIndex = 49
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.Black
        Me.Label387.Location = New System.Drawing.Point(204, 55)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(0, 15)
        Me.Label387.TabIndex = 48
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.Black
        Me.Label388.Location = New System.Drawing.Point(204, 37)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(0, 15)
        Me.Label388.TabIndex = 47
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Transparent
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button69.Location = New System.Drawing.Point(108, 144)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(48, 18)
        Me.Button69.TabIndex = 46
        Me.Button69.TabStop = False
        Me.Button69.Text = "Circuiti"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Transparent
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button70.Location = New System.Drawing.Point(108, 108)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(48, 18)
        Me.Button70.TabIndex = 45
        Me.Button70.TabStop = False
        Me.Button70.Text = "Passo"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Transparent
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button71.Location = New System.Drawing.Point(206, 126)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(48, 18)
        Me.Button71.TabIndex = 44
        Me.Button71.TabStop = False
        Me.Button71.Text = "Alette"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Transparent
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button72.Location = New System.Drawing.Point(206, 90)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(48, 18)
        Me.Button72.TabIndex = 43
        Me.Button72.TabStop = False
        Me.Button72.Text = "Tubi"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.ComboBox22.Items.AddRange(New Object() {"L", "T", "1/3"})
        Me.ComboBox22.Location = New System.Drawing.Point(156, 162)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox22.TabIndex = 41
        Me.ComboBox22.TabStop = False
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label389.Location = New System.Drawing.Point(112, 165)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(0, 15)
        Me.Label389.TabIndex = 40
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label390.Location = New System.Drawing.Point(8, 165)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(102, 15)
        Me.Label390.TabIndex = 39
        Me.Label390.Text = "Config. Collettore"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label391.Location = New System.Drawing.Point(112, 146)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(0, 15)
        Me.Label391.TabIndex = 38
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label392.Location = New System.Drawing.Point(127, 128)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(29, 15)
        Me.Label392.TabIndex = 37
        Me.Label392.Text = "mm"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label393.Location = New System.Drawing.Point(127, 92)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(29, 15)
        Me.Label393.TabIndex = 35
        Me.Label393.Text = "mm"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label394.Location = New System.Drawing.Point(112, 74)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(0, 15)
        Me.Label394.TabIndex = 34
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label395.Location = New System.Drawing.Point(127, 56)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(29, 15)
        Me.Label395.TabIndex = 33
        Me.Label395.Text = "mm"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label396.Location = New System.Drawing.Point(127, 38)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(29, 15)
        Me.Label396.TabIndex = 32
        Me.Label396.Text = "mm"
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label397.Location = New System.Drawing.Point(8, 146)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(93, 15)
        Me.Label397.TabIndex = 31
        Me.Label397.Text = "Numero Circuiti"
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label398.Location = New System.Drawing.Point(8, 128)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(96, 15)
        Me.Label398.TabIndex = 30
        Me.Label398.Text = "Spessore e Mat."
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label399.Location = New System.Drawing.Point(8, 110)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(92, 15)
        Me.Label399.TabIndex = 29
        Me.Label399.Text = "PASSO ALETTE"
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label400.Location = New System.Drawing.Point(8, 92)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(96, 15)
        Me.Label400.TabIndex = 28
        Me.Label400.Text = "Spessore e Mat."
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label401.Location = New System.Drawing.Point(8, 74)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(109, 15)
        Me.Label401.TabIndex = 27
        Me.Label401.Text = "NUMERO RANGHI"
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label402.Location = New System.Drawing.Point(8, 56)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(44, 15)
        Me.Label402.TabIndex = 26
        Me.Label402.Text = "Altezza"
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label403.Location = New System.Drawing.Point(8, 38)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(66, 15)
        Me.Label403.TabIndex = 25
        Me.Label403.Text = "Lunghezza"
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox232.Location = New System.Drawing.Point(156, 144)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.ReadOnly = True
        Me.TextBox232.Size = New System.Drawing.Size(48, 18)
        Me.TextBox232.TabIndex = 21
        Me.TextBox232.Visible = False
        '
        'txtNRows_Evaporating
        '
        Me.txtNRows_Evaporating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.txtNRows_Evaporating.Location = New System.Drawing.Point(156, 72)
        Me.txtNRows_Evaporating.Name = "txtNRows_Evaporating"
        Me.txtNRows_Evaporating.Size = New System.Drawing.Size(48, 18)
        Me.txtNRows_Evaporating.TabIndex = 17
        '
        'TextBox237
        '
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox237.Location = New System.Drawing.Point(156, 54)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(48, 18)
        Me.TextBox237.TabIndex = 16
        '
        'TextBox238
        '
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox238.Location = New System.Drawing.Point(156, 36)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(48, 18)
        Me.TextBox238.TabIndex = 15
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Transparent
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button73.Location = New System.Drawing.Point(206, 18)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(48, 18)
        Me.Button73.TabIndex = 19
        Me.Button73.TabStop = False
        Me.Button73.Text = "Geom"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.Location = New System.Drawing.Point(204, 109)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(0, 15)
        Me.Label404.TabIndex = 50
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label405)
        Me.GroupBox29.Controls.Add(Me.Label406)
        Me.GroupBox29.Controls.Add(Me.TextBox240)
        Me.GroupBox29.Controls.Add(Me.Label407)
        Me.GroupBox29.Controls.Add(Me.Label408)
        Me.GroupBox29.Controls.Add(Me.Label409)
        Me.GroupBox29.Controls.Add(Me.Label410)
        Me.GroupBox29.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox29.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(261, 54)
        Me.GroupBox29.TabIndex = 31
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Resa"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.ForeColor = System.Drawing.Color.Black
        Me.Label405.Location = New System.Drawing.Point(204, 30)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(0, 15)
        Me.Label405.TabIndex = 33
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.Black
        Me.Label406.Location = New System.Drawing.Point(204, 13)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(0, 15)
        Me.Label406.TabIndex = 32
        '
        'TextBox240
        '
        Me.TextBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox240.Location = New System.Drawing.Point(156, 12)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(48, 18)
        Me.TextBox240.TabIndex = 24
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label407.Location = New System.Drawing.Point(132, 31)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(24, 15)
        Me.Label407.TabIndex = 23
        Me.Label407.Text = "kW"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label408.Location = New System.Drawing.Point(132, 14)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(24, 15)
        Me.Label408.TabIndex = 22
        Me.Label408.Text = "kW"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label409.Location = New System.Drawing.Point(8, 31)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(91, 15)
        Me.Label409.TabIndex = 21
        Me.Label409.Text = "Resa Massima"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label410.Location = New System.Drawing.Point(8, 14)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(94, 15)
        Me.Label410.TabIndex = 20
        Me.Label410.Text = "Resa Nominale"
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Transparent
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button77.Location = New System.Drawing.Point(269, 57)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(72, 44)
        Me.Button77.TabIndex = 27
        Me.Button77.TabStop = False
        Me.Button77.Text = "Test"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Transparent
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button78.Location = New System.Drawing.Point(269, 10)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(72, 44)
        Me.Button78.TabIndex = 26
        Me.Button78.TabStop = False
        Me.Button78.Text = "Nuovo Calcolo"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'grpFluidEvaporator
        '
        Me.grpFluidEvaporator.Controls.Add(Me.lblReynoldsEvaporating)
        Me.grpFluidEvaporator.Controls.Add(Me.lblTitleReynoldsEvaporating)
        Me.grpFluidEvaporator.Controls.Add(Me.lblEvaporatorDew)
        Me.grpFluidEvaporator.Controls.Add(Me.TextBox241)
        Me.grpFluidEvaporator.Controls.Add(Me.TextBox242)
        Me.grpFluidEvaporator.Controls.Add(Me.TextBox244)
        Me.grpFluidEvaporator.Controls.Add(Me.Label562)
        Me.grpFluidEvaporator.Controls.Add(Me.Label417)
        Me.grpFluidEvaporator.Controls.Add(Me.Label416)
        Me.grpFluidEvaporator.Controls.Add(Me.Label418)
        Me.grpFluidEvaporator.Controls.Add(Me.Label419)
        Me.grpFluidEvaporator.Controls.Add(Me.Label420)
        Me.grpFluidEvaporator.Controls.Add(Me.Label556)
        Me.grpFluidEvaporator.Controls.Add(Me.Label557)
        Me.grpFluidEvaporator.Controls.Add(Me.Label421)
        Me.grpFluidEvaporator.Controls.Add(Me.Label423)
        Me.grpFluidEvaporator.Controls.Add(Me.Label424)
        Me.grpFluidEvaporator.Controls.Add(Me.Label422)
        Me.grpFluidEvaporator.Controls.Add(Me.Label412)
        Me.grpFluidEvaporator.Controls.Add(Me.Button79)
        Me.grpFluidEvaporator.Controls.Add(Me.Label411)
        Me.grpFluidEvaporator.Controls.Add(Me.Label413)
        Me.grpFluidEvaporator.Controls.Add(Me.Label414)
        Me.grpFluidEvaporator.Controls.Add(Me.Label415)
        Me.grpFluidEvaporator.Controls.Add(Me.TextBox243)
        Me.grpFluidEvaporator.Controls.Add(Me.Label425)
        Me.grpFluidEvaporator.Controls.Add(Me.Label426)
        Me.grpFluidEvaporator.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grpFluidEvaporator.Location = New System.Drawing.Point(5, 190)
        Me.grpFluidEvaporator.Name = "grpFluidEvaporator"
        Me.grpFluidEvaporator.Size = New System.Drawing.Size(256, 158)
        Me.grpFluidEvaporator.TabIndex = 25
        Me.grpFluidEvaporator.TabStop = False
        Me.grpFluidEvaporator.Text = "Fluido"
        '
        'lblReynoldsEvaporating
        '
        Me.lblReynoldsEvaporating.AutoSize = True
        Me.lblReynoldsEvaporating.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReynoldsEvaporating.ForeColor = System.Drawing.Color.Black
        Me.lblReynoldsEvaporating.Location = New System.Drawing.Point(192, 140)
        Me.lblReynoldsEvaporating.Name = "lblReynoldsEvaporating"
        Me.lblReynoldsEvaporating.Size = New System.Drawing.Size(11, 15)
        Me.lblReynoldsEvaporating.TabIndex = 69
        Me.lblReynoldsEvaporating.Text = "-"
        Me.lblReynoldsEvaporating.Visible = False
        '
        'lblTitleReynoldsEvaporating
        '
        Me.lblTitleReynoldsEvaporating.AutoSize = True
        Me.lblTitleReynoldsEvaporating.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTitleReynoldsEvaporating.Location = New System.Drawing.Point(8, 140)
        Me.lblTitleReynoldsEvaporating.Name = "lblTitleReynoldsEvaporating"
        Me.lblTitleReynoldsEvaporating.Size = New System.Drawing.Size(59, 15)
        Me.lblTitleReynoldsEvaporating.TabIndex = 68
        Me.lblTitleReynoldsEvaporating.Text = "Reynolds"
        Me.lblTitleReynoldsEvaporating.Visible = False
        '
        'lblEvaporatorDew
        '
        Me.lblEvaporatorDew.AutoSize = True
        Me.lblEvaporatorDew.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaporatorDew.Location = New System.Drawing.Point(223, 34)
        Me.lblEvaporatorDew.Name = "lblEvaporatorDew"
        Me.lblEvaporatorDew.Size = New System.Drawing.Size(29, 14)
        Me.lblEvaporatorDew.TabIndex = 67
        Me.lblEvaporatorDew.Text = "dew"
        Me.lblEvaporatorDew.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox241
        '
        Me.TextBox241.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.ForeColor = System.Drawing.Color.Black
        Me.TextBox241.Location = New System.Drawing.Point(144, 70)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(48, 15)
        Me.TextBox241.TabIndex = 66
        '
        'TextBox242
        '
        Me.TextBox242.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.ForeColor = System.Drawing.Color.Black
        Me.TextBox242.Location = New System.Drawing.Point(144, 52)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(48, 15)
        Me.TextBox242.TabIndex = 65
        '
        'TextBox244
        '
        Me.TextBox244.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox244.ForeColor = System.Drawing.Color.Black
        Me.TextBox244.Location = New System.Drawing.Point(82, 16)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(110, 15)
        Me.TextBox244.TabIndex = 64
        Me.TextBox244.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label562.Location = New System.Drawing.Point(112, 122)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(28, 15)
        Me.Label562.TabIndex = 62
        Me.Label562.Text = "kPa"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label417.Location = New System.Drawing.Point(112, 52)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(21, 15)
        Me.Label417.TabIndex = 57
        Me.Label417.Text = "°C"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label416.Location = New System.Drawing.Point(112, 104)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(28, 15)
        Me.Label416.TabIndex = 45
        Me.Label416.Text = "kPa"
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label418.Location = New System.Drawing.Point(112, 86)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(24, 15)
        Me.Label418.TabIndex = 43
        Me.Label418.Text = "g/s"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label419.Location = New System.Drawing.Point(112, 70)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(21, 15)
        Me.Label419.TabIndex = 42
        Me.Label419.Text = "°C"
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label420.Location = New System.Drawing.Point(112, 34)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(21, 15)
        Me.Label420.TabIndex = 41
        Me.Label420.Text = "°C"
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label556.Location = New System.Drawing.Point(8, 122)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(97, 15)
        Me.Label556.TabIndex = 61
        Me.Label556.Text = "Pressione Evap."
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Black
        Me.Label557.Location = New System.Drawing.Point(192, 121)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(0, 15)
        Me.Label557.TabIndex = 63
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label421.Location = New System.Drawing.Point(8, 104)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(107, 15)
        Me.Label421.TabIndex = 40
        Me.Label421.Text = "Caduta Pressione"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label423.Location = New System.Drawing.Point(8, 86)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(46, 15)
        Me.Label423.TabIndex = 38
        Me.Label423.Text = "Portata"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label424.Location = New System.Drawing.Point(8, 70)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(95, 15)
        Me.Label424.TabIndex = 37
        Me.Label424.Text = "Temp. Sottoraffr."
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label422.Location = New System.Drawing.Point(8, 52)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(86, 15)
        Me.Label422.TabIndex = 56
        Me.Label422.Text = "Temp. Surrisc."
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Black
        Me.Label412.Location = New System.Drawing.Point(192, 51)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(0, 15)
        Me.Label412.TabIndex = 58
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Transparent
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button79.Location = New System.Drawing.Point(194, 14)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(48, 18)
        Me.Button79.TabIndex = 55
        Me.Button79.TabStop = False
        Me.Button79.Text = "Fluido"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Location = New System.Drawing.Point(192, 103)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(0, 15)
        Me.Label411.TabIndex = 54
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.Black
        Me.Label413.Location = New System.Drawing.Point(192, 85)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(0, 15)
        Me.Label413.TabIndex = 52
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Location = New System.Drawing.Point(192, 69)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(0, 15)
        Me.Label414.TabIndex = 51
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.Black
        Me.Label415.Location = New System.Drawing.Point(192, 33)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(0, 15)
        Me.Label415.TabIndex = 50
        '
        'TextBox243
        '
        Me.TextBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox243.Location = New System.Drawing.Point(144, 32)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(48, 18)
        Me.TextBox243.TabIndex = 47
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label425.Location = New System.Drawing.Point(8, 34)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(97, 15)
        Me.Label425.TabIndex = 36
        Me.Label425.Text = "Temp. Evaporaz."
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label426.Location = New System.Drawing.Point(8, 16)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(68, 15)
        Me.Label426.TabIndex = 35
        Me.Label426.Text = "Tipo Fluido"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.lblEvaporanteAriaPerditaDiCarico_Dry)
        Me.GroupBox31.Controls.Add(Me.Label450)
        Me.GroupBox31.Controls.Add(Me.Label451)
        Me.GroupBox31.Controls.Add(Me.Label434)
        Me.GroupBox31.Controls.Add(Me.Label435)
        Me.GroupBox31.Controls.Add(Me.Label436)
        Me.GroupBox31.Controls.Add(Me.Label437)
        Me.GroupBox31.Controls.Add(Me.Label438)
        Me.GroupBox31.Controls.Add(Me.Label439)
        Me.GroupBox31.Controls.Add(Me.Label440)
        Me.GroupBox31.Controls.Add(Me.Label448)
        Me.GroupBox31.Controls.Add(Me.Label449)
        Me.GroupBox31.Controls.Add(Me.Label452)
        Me.GroupBox31.Controls.Add(Me.Label453)
        Me.GroupBox31.Controls.Add(Me.lblEvaporanteAriaPerditaDiCarico)
        Me.GroupBox31.Controls.Add(Me.Label428)
        Me.GroupBox31.Controls.Add(Me.Label429)
        Me.GroupBox31.Controls.Add(Me.Label430)
        Me.GroupBox31.Controls.Add(Me.Label431)
        Me.GroupBox31.Controls.Add(Me.Label432)
        Me.GroupBox31.Controls.Add(Me.Label433)
        Me.GroupBox31.Controls.Add(Me.Label441)
        Me.GroupBox31.Controls.Add(Me.Label442)
        Me.GroupBox31.Controls.Add(Me.Label443)
        Me.GroupBox31.Controls.Add(Me.Label444)
        Me.GroupBox31.Controls.Add(Me.TextBox245)
        Me.GroupBox31.Controls.Add(Me.TextBox246)
        Me.GroupBox31.Controls.Add(Me.TextBox247)
        Me.GroupBox31.Controls.Add(Me.TextBox248)
        Me.GroupBox31.Controls.Add(Me.TextBox249)
        Me.GroupBox31.Controls.Add(Me.Label445)
        Me.GroupBox31.Controls.Add(Me.Label446)
        Me.GroupBox31.Controls.Add(Me.Label447)
        Me.GroupBox31.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox31.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(256, 186)
        Me.GroupBox31.TabIndex = 24
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Aria"
        '
        'lblEvaporanteAriaPerditaDiCarico_Dry
        '
        Me.lblEvaporanteAriaPerditaDiCarico_Dry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaporanteAriaPerditaDiCarico_Dry.ForeColor = System.Drawing.Color.Black
        Me.lblEvaporanteAriaPerditaDiCarico_Dry.Location = New System.Drawing.Point(144, 121)
        Me.lblEvaporanteAriaPerditaDiCarico_Dry.Name = "lblEvaporanteAriaPerditaDiCarico_Dry"
        Me.lblEvaporanteAriaPerditaDiCarico_Dry.Size = New System.Drawing.Size(48, 15)
        Me.lblEvaporanteAriaPerditaDiCarico_Dry.TabIndex = 44
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label450.Location = New System.Drawing.Point(112, 158)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(24, 15)
        Me.Label450.TabIndex = 41
        Me.Label450.Text = "g/s"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label451.Location = New System.Drawing.Point(112, 140)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(11, 15)
        Me.Label451.TabIndex = 40
        Me.Label451.Text = "-"
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label434.Location = New System.Drawing.Point(112, 122)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(22, 15)
        Me.Label434.TabIndex = 24
        Me.Label434.Text = "Pa"
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label435.Location = New System.Drawing.Point(112, 104)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(18, 15)
        Me.Label435.TabIndex = 23
        Me.Label435.Text = "%"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label436.Location = New System.Drawing.Point(112, 88)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(21, 15)
        Me.Label436.TabIndex = 22
        Me.Label436.Text = "°C"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label437.Location = New System.Drawing.Point(112, 70)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(18, 15)
        Me.Label437.TabIndex = 21
        Me.Label437.Text = "%"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label438.Location = New System.Drawing.Point(112, 52)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(21, 15)
        Me.Label438.TabIndex = 20
        Me.Label438.Text = "°C"
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label439.Location = New System.Drawing.Point(112, 34)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(28, 15)
        Me.Label439.TabIndex = 19
        Me.Label439.Text = "m/s"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label440.Location = New System.Drawing.Point(112, 16)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(32, 15)
        Me.Label440.TabIndex = 18
        Me.Label440.Text = "m³/s"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.ForeColor = System.Drawing.Color.Black
        Me.Label448.Location = New System.Drawing.Point(192, 157)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(0, 15)
        Me.Label448.TabIndex = 43
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.Location = New System.Drawing.Point(192, 139)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(0, 15)
        Me.Label449.TabIndex = 42
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label452.Location = New System.Drawing.Point(8, 158)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(82, 15)
        Me.Label452.TabIndex = 39
        Me.Label452.Text = "Cont. d'Acqua"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label453.Location = New System.Drawing.Point(8, 140)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(31, 15)
        Me.Label453.TabIndex = 38
        Me.Label453.Text = "SHF"
        '
        'lblEvaporanteAriaPerditaDiCarico
        '
        Me.lblEvaporanteAriaPerditaDiCarico.AutoSize = True
        Me.lblEvaporanteAriaPerditaDiCarico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaporanteAriaPerditaDiCarico.ForeColor = System.Drawing.Color.Black
        Me.lblEvaporanteAriaPerditaDiCarico.Location = New System.Drawing.Point(192, 121)
        Me.lblEvaporanteAriaPerditaDiCarico.Name = "lblEvaporanteAriaPerditaDiCarico"
        Me.lblEvaporanteAriaPerditaDiCarico.Size = New System.Drawing.Size(0, 15)
        Me.lblEvaporanteAriaPerditaDiCarico.TabIndex = 31
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.ForeColor = System.Drawing.Color.Black
        Me.Label428.Location = New System.Drawing.Point(192, 103)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(0, 15)
        Me.Label428.TabIndex = 30
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.ForeColor = System.Drawing.Color.Black
        Me.Label429.Location = New System.Drawing.Point(192, 87)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(0, 15)
        Me.Label429.TabIndex = 29
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.ForeColor = System.Drawing.Color.Black
        Me.Label430.Location = New System.Drawing.Point(192, 69)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(0, 15)
        Me.Label430.TabIndex = 28
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.Black
        Me.Label431.Location = New System.Drawing.Point(192, 51)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(0, 15)
        Me.Label431.TabIndex = 27
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.ForeColor = System.Drawing.Color.Black
        Me.Label432.Location = New System.Drawing.Point(192, 33)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(0, 15)
        Me.Label432.TabIndex = 26
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.Location = New System.Drawing.Point(192, 15)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(0, 15)
        Me.Label433.TabIndex = 25
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label441.Location = New System.Drawing.Point(8, 122)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(107, 15)
        Me.Label441.TabIndex = 17
        Me.Label441.Text = "Caduta Pressione"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label442.Location = New System.Drawing.Point(8, 104)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(72, 15)
        Me.Label442.TabIndex = 16
        Me.Label442.Text = "Umidità Out"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label443.Location = New System.Drawing.Point(8, 88)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(99, 15)
        Me.Label443.TabIndex = 15
        Me.Label443.Text = "Temperatura Out"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label444.Location = New System.Drawing.Point(8, 70)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(63, 15)
        Me.Label444.TabIndex = 14
        Me.Label444.Text = "Umidità In"
        '
        'TextBox245
        '
        Me.TextBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox245.Location = New System.Drawing.Point(144, 86)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(48, 18)
        Me.TextBox245.TabIndex = 13
        '
        'TextBox246
        '
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox246.Location = New System.Drawing.Point(144, 68)
        Me.TextBox246.Name = "TextBox246"
    End Sub
End Class

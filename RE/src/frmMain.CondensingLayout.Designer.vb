Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'TextBox246
        '
        Me.TextBox246.Size = New System.Drawing.Size(48, 18)
        Me.TextBox246.TabIndex = 12
        '
        'TextBox247
        '
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox247.Location = New System.Drawing.Point(144, 50)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(48, 18)
        Me.TextBox247.TabIndex = 11
        '
        'TextBox248
        '
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox248.Location = New System.Drawing.Point(144, 32)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(48, 18)
        Me.TextBox248.TabIndex = 10
        '
        'TextBox249
        '
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox249.Location = New System.Drawing.Point(144, 14)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(48, 18)
        Me.TextBox249.TabIndex = 9
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label445.Location = New System.Drawing.Point(8, 52)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(90, 15)
        Me.Label445.TabIndex = 8
        Me.Label445.Text = "Temperatura In"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label446.Location = New System.Drawing.Point(8, 34)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(49, 15)
        Me.Label446.TabIndex = 7
        Me.Label446.Text = "Velocità"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label447.Location = New System.Drawing.Point(8, 16)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(46, 15)
        Me.Label447.TabIndex = 6
        Me.Label447.Text = "Portata"
        '
        'Label558
        '
        Me.Label558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label558.Location = New System.Drawing.Point(15, 426)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(48, 12)
        Me.Label558.TabIndex = 62
        Me.Label558.Text = "123456"
        '
        'Label559
        '
        Me.Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label559.Location = New System.Drawing.Point(15, 438)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(48, 12)
        Me.Label559.TabIndex = 61
        Me.Label559.Text = "123456"
        '
        'Label560
        '
        Me.Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label560.Location = New System.Drawing.Point(71, 426)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(48, 12)
        Me.Label560.TabIndex = 60
        Me.Label560.Text = "123456"
        '
        'Label561
        '
        Me.Label561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label561.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label561.Location = New System.Drawing.Point(71, 438)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(48, 12)
        Me.Label561.TabIndex = 59
        Me.Label561.Text = "123456"
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Transparent
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button113.Location = New System.Drawing.Point(97, 349)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(72, 44)
        Me.Button113.TabIndex = 58
        Me.Button113.TabStop = False
        Me.Button113.Text = "Disegni"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'btnCalcCondensingCoil
        '
        Me.btnCalcCondensingCoil.BackColor = System.Drawing.Color.Transparent
        Me.btnCalcCondensingCoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCalcCondensingCoil.Location = New System.Drawing.Point(269, 198)
        Me.btnCalcCondensingCoil.Name = "btnCalcCondensingCoil"
        Me.btnCalcCondensingCoil.Size = New System.Drawing.Size(72, 44)
        Me.btnCalcCondensingCoil.TabIndex = 57
        Me.btnCalcCondensingCoil.TabStop = False
        Me.btnCalcCondensingCoil.Text = "Calcola"
        Me.btnCalcCondensingCoil.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Transparent
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button111.Location = New System.Drawing.Point(269, 151)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(72, 44)
        Me.Button111.TabIndex = 56
        Me.Button111.TabStop = False
        Me.Button111.Text = "Stampa"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Transparent
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button80.Location = New System.Drawing.Point(269, 104)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(72, 44)
        Me.Button80.TabIndex = 55
        Me.Button80.TabStop = False
        Me.Button80.Text = "Dati Tecnici"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label459)
        Me.GroupBox32.Controls.Add(Me.Label456)
        Me.GroupBox32.Controls.Add(Me.Label454)
        Me.GroupBox32.Controls.Add(Me.Label455)
        Me.GroupBox32.Controls.Add(Me.Label457)
        Me.GroupBox32.Controls.Add(Me.Label458)
        Me.GroupBox32.Controls.Add(Me.Label460)
        Me.GroupBox32.Controls.Add(Me.Label461)
        Me.GroupBox32.Controls.Add(Me.Label462)
        Me.GroupBox32.Controls.Add(Me.Label463)
        Me.GroupBox32.Controls.Add(Me.Label464)
        Me.GroupBox32.Controls.Add(Me.Label465)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox32.Location = New System.Drawing.Point(269, 292)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(341, 54)
        Me.GroupBox32.TabIndex = 50
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Parametri Geometrici"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(184, 15)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(78, 14)
        Me.Label459.TabIndex = 61
        Me.Label459.Text = "Volume Interno"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Black
        Me.Label456.Location = New System.Drawing.Point(293, 33)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(0, 14)
        Me.Label456.TabIndex = 65
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.ForeColor = System.Drawing.Color.Black
        Me.Label454.Location = New System.Drawing.Point(293, 15)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(0, 14)
        Me.Label454.TabIndex = 66
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(269, 33)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(18, 14)
        Me.Label455.TabIndex = 64
        Me.Label455.Text = "kg"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(269, 15)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(25, 14)
        Me.Label457.TabIndex = 63
        Me.Label457.Text = "dm³"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(184, 33)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(69, 14)
        Me.Label458.TabIndex = 62
        Me.Label458.Text = "Peso Stimato"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Black
        Me.Label460.Location = New System.Drawing.Point(144, 33)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(0, 14)
        Me.Label460.TabIndex = 60
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.Black
        Me.Label461.Location = New System.Drawing.Point(144, 15)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(0, 14)
        Me.Label461.TabIndex = 59
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(118, 33)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(19, 14)
        Me.Label462.TabIndex = 58
        Me.Label462.Text = "m²"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(118, 15)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(19, 14)
        Me.Label463.TabIndex = 57
        Me.Label463.Text = "m²"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(3, 33)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(114, 14)
        Me.Label464.TabIndex = 56
        Me.Label464.Text = "Superficie Secondaria"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(3, 15)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(97, 14)
        Me.Label465.TabIndex = 55
        Me.Label465.Text = "Superficie Primaria"
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Transparent
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button81.Location = New System.Drawing.Point(181, 349)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(72, 44)
        Me.Button81.TabIndex = 54
        Me.Button81.TabStop = False
        Me.Button81.Text = "Prezzo"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(183, 432)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(88, 18)
        Me.Button82.TabIndex = 53
        Me.Button82.TabStop = False
        Me.Button82.Text = "Button82 vedi"
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Transparent
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button83.Location = New System.Drawing.Point(13, 349)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(72, 44)
        Me.Button83.TabIndex = 52
        Me.Button83.TabStop = False
        Me.Button83.Text = "Archivio"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label466)
        Me.GroupBox33.Controls.Add(Me.Label467)
        Me.GroupBox33.Controls.Add(Me.Label468)
        Me.GroupBox33.Controls.Add(Me.Label469)
        Me.GroupBox33.Controls.Add(Me.Label470)
        Me.GroupBox33.Controls.Add(Me.Label471)
        Me.GroupBox33.Controls.Add(Me.Label472)
        Me.GroupBox33.Controls.Add(Me.Label473)
        Me.GroupBox33.Controls.Add(Me.Label474)
        Me.GroupBox33.Controls.Add(Me.Label475)
        Me.GroupBox33.Controls.Add(Me.Label476)
        Me.GroupBox33.Controls.Add(Me.Label477)
        Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox33.Location = New System.Drawing.Point(269, 346)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox33.TabIndex = 51
        Me.GroupBox33.TabStop = False
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.ForeColor = System.Drawing.Color.Black
        Me.Label466.Location = New System.Drawing.Point(288, 8)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(39, 14)
        Me.Label466.TabIndex = 67
        Me.Label466.Text = "*10^-4"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.ForeColor = System.Drawing.Color.Black
        Me.Label467.Location = New System.Drawing.Point(278, 8)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(13, 14)
        Me.Label467.TabIndex = 65
        Me.Label467.Text = "0"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.Black
        Me.Label468.Location = New System.Drawing.Point(280, 26)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(52, 14)
        Me.Label468.TabIndex = 66
        Me.Label468.Text = "Counter"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(184, 26)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(73, 14)
        Me.Label469.TabIndex = 62
        Me.Label469.Text = "Tipo di Flusso"
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(184, 8)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(87, 14)
        Me.Label470.TabIndex = 61
        Me.Label470.Text = "Fattore di Sporc."
        '
        'Label471
        '
        Me.Label471.Location = New System.Drawing.Point(264, 26)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(32, 12)
        Me.Label471.TabIndex = 64
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.ForeColor = System.Drawing.Color.Black
        Me.Label472.Location = New System.Drawing.Point(144, 26)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(13, 14)
        Me.Label472.TabIndex = 60
        Me.Label472.Text = "0"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.Black
        Me.Label473.Location = New System.Drawing.Point(144, 8)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(40, 14)
        Me.Label473.TabIndex = 59
        Me.Label473.Text = "101,33"
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(118, 26)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(17, 14)
        Me.Label474.TabIndex = 58
        Me.Label474.Text = "%"
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(118, 8)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(24, 14)
        Me.Label475.TabIndex = 57
        Me.Label475.Text = "kPa"
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(3, 26)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(104, 14)
        Me.Label476.TabIndex = 56
        Me.Label476.Text = "Fattore di Sicurezza"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(3, 8)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(116, 14)
        Me.Label477.TabIndex = 55
        Me.Label477.Text = "Pressione Atmosferica"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.picCopyCodeCondensing)
        Me.GroupBox34.Controls.Add(Me.TextBox250)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox34.ForeColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(269, 244)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox34.TabIndex = 49
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Codice Batteria"
        '
        'picCopyCodeCondensing
        '
        Me.picCopyCodeCondensing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCopyCodeCondensing.Image = CType(resources.GetObject("picCopyCodeCondensing.Image"), System.Drawing.Image)
        Me.picCopyCodeCondensing.Location = New System.Drawing.Point(314, 17)
        Me.picCopyCodeCondensing.Name = "picCopyCodeCondensing"
        Me.picCopyCodeCondensing.Size = New System.Drawing.Size(24, 24)
        Me.picCopyCodeCondensing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCopyCodeCondensing.TabIndex = 130
        Me.picCopyCodeCondensing.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCopyCodeCondensing, "Copy")
        '
        'TextBox250
        '
        Me.TextBox250.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.Black
        Me.TextBox250.Location = New System.Drawing.Point(2, 22)
        Me.TextBox250.Margin = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(332, 16)
        Me.TextBox250.TabIndex = 58
        Me.TextBox250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.lblNCircuitiCondensante)
        Me.GroupBox35.Controls.Add(Me.TextBox252)
        Me.GroupBox35.Controls.Add(Me.TextBox253)
        Me.GroupBox35.Controls.Add(Me.TextBox254)
        Me.GroupBox35.Controls.Add(Me.TextBox258)
        Me.GroupBox35.Controls.Add(Me.Button87)
        Me.GroupBox35.Controls.Add(Me.Button88)
        Me.GroupBox35.Controls.Add(Me.Button89)
        Me.GroupBox35.Controls.Add(Me.ComboBox23)
        Me.GroupBox35.Controls.Add(Me.TextBox251)
        Me.GroupBox35.Controls.Add(Me.txtNRows_Condensing)
        Me.GroupBox35.Controls.Add(Me.TextBox256)
        Me.GroupBox35.Controls.Add(Me.TextBox257)
        Me.GroupBox35.Controls.Add(Me.Button117)
        Me.GroupBox35.Controls.Add(Me.Button84)
        Me.GroupBox35.Controls.Add(Me.Label478)
        Me.GroupBox35.Controls.Add(Me.Label479)
        Me.GroupBox35.Controls.Add(Me.Label480)
        Me.GroupBox35.Controls.Add(Me.Label481)
        Me.GroupBox35.Controls.Add(Me.Label482)
        Me.GroupBox35.Controls.Add(Me.Button85)
        Me.GroupBox35.Controls.Add(Me.Button86)
        Me.GroupBox35.Controls.Add(Me.Label483)
        Me.GroupBox35.Controls.Add(Me.Label484)
        Me.GroupBox35.Controls.Add(Me.Label485)
        Me.GroupBox35.Controls.Add(Me.Label486)
        Me.GroupBox35.Controls.Add(Me.Label487)
        Me.GroupBox35.Controls.Add(Me.Label488)
        Me.GroupBox35.Controls.Add(Me.Label489)
        Me.GroupBox35.Controls.Add(Me.Label490)
        Me.GroupBox35.Controls.Add(Me.Label491)
        Me.GroupBox35.Controls.Add(Me.Label492)
        Me.GroupBox35.Controls.Add(Me.Label493)
        Me.GroupBox35.Controls.Add(Me.Label494)
        Me.GroupBox35.Controls.Add(Me.Label495)
        Me.GroupBox35.Controls.Add(Me.Label496)
        Me.GroupBox35.Controls.Add(Me.Label497)
        Me.GroupBox35.Controls.Add(Me.Label498)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox35.Location = New System.Drawing.Point(349, 58)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(261, 186)
        Me.GroupBox35.TabIndex = 48
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Scambiatore"
        '
        'lblNCircuitiCondensante
        '
        Me.lblNCircuitiCondensante.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblNCircuitiCondensante.ForeColor = System.Drawing.Color.Black
        Me.lblNCircuitiCondensante.Location = New System.Drawing.Point(156, 146)
        Me.lblNCircuitiCondensante.Name = "lblNCircuitiCondensante"
        Me.lblNCircuitiCondensante.Size = New System.Drawing.Size(48, 16)
        Me.lblNCircuitiCondensante.TabIndex = 59
        '
        'TextBox252
        '
        Me.TextBox252.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox252.ForeColor = System.Drawing.Color.Black
        Me.TextBox252.Location = New System.Drawing.Point(156, 128)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(48, 16)
        Me.TextBox252.TabIndex = 58
        '
        'TextBox253
        '
        Me.TextBox253.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox253.ForeColor = System.Drawing.Color.Black
        Me.TextBox253.Location = New System.Drawing.Point(156, 110)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(48, 16)
        Me.TextBox253.TabIndex = 57
        '
        'TextBox254
        '
        Me.TextBox254.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox254.ForeColor = System.Drawing.Color.Black
        Me.TextBox254.Location = New System.Drawing.Point(156, 92)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(48, 16)
        Me.TextBox254.TabIndex = 56
        '
        'TextBox258
        '
        Me.TextBox258.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox258.ForeColor = System.Drawing.Color.Black
        Me.TextBox258.Location = New System.Drawing.Point(156, 20)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(48, 16)
        Me.TextBox258.TabIndex = 55
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Transparent
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button87.Location = New System.Drawing.Point(206, 127)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(48, 18)
        Me.Button87.TabIndex = 44
        Me.Button87.TabStop = False
        Me.Button87.Text = "Alette"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Transparent
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button88.Location = New System.Drawing.Point(206, 91)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(48, 18)
        Me.Button88.TabIndex = 43
        Me.Button88.TabStop = False
        Me.Button88.Text = "Tubi"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Transparent
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button89.Location = New System.Drawing.Point(206, 19)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(48, 18)
        Me.Button89.TabIndex = 19
        Me.Button89.TabStop = False
        Me.Button89.Text = "Geom"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ComboBox23.Items.AddRange(New Object() {"L", "T", "1/3"})
        Me.ComboBox23.Location = New System.Drawing.Point(156, 162)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox23.TabIndex = 41
        Me.ComboBox23.TabStop = False
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox251.Location = New System.Drawing.Point(156, 144)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.ReadOnly = True
        Me.TextBox251.Size = New System.Drawing.Size(48, 20)
        Me.TextBox251.TabIndex = 21
        Me.TextBox251.Visible = False
        '
        'txtNRows_Condensing
        '
        Me.txtNRows_Condensing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtNRows_Condensing.Location = New System.Drawing.Point(156, 72)
        Me.txtNRows_Condensing.Name = "txtNRows_Condensing"
        Me.txtNRows_Condensing.Size = New System.Drawing.Size(48, 20)
        Me.txtNRows_Condensing.TabIndex = 17
        '
        'TextBox256
        '
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox256.Location = New System.Drawing.Point(156, 54)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(48, 20)
        Me.TextBox256.TabIndex = 16
        '
        'TextBox257
        '
        Me.TextBox257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox257.Location = New System.Drawing.Point(156, 36)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(48, 20)
        Me.TextBox257.TabIndex = 15
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.SystemColors.Control
        Me.Button117.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button117.Location = New System.Drawing.Point(123, 73)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(28, 18)
        Me.Button117.TabIndex = 54
        Me.Button117.TabStop = False
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Transparent
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button84.Location = New System.Drawing.Point(103, 163)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(48, 18)
        Me.Button84.TabIndex = 53
        Me.Button84.TabStop = False
        Me.Button84.Text = "Collett."
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label478.ForeColor = System.Drawing.Color.Black
        Me.Label478.Location = New System.Drawing.Point(204, 165)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(0, 15)
        Me.Label478.TabIndex = 52
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label479.ForeColor = System.Drawing.Color.Black
        Me.Label479.Location = New System.Drawing.Point(204, 147)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(0, 15)
        Me.Label479.TabIndex = 51
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label480.ForeColor = System.Drawing.Color.Black
        Me.Label480.Location = New System.Drawing.Point(204, 75)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(0, 15)
        Me.Label480.TabIndex = 49
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label481.ForeColor = System.Drawing.Color.Black
        Me.Label481.Location = New System.Drawing.Point(204, 57)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(0, 15)
        Me.Label481.TabIndex = 48
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label482.ForeColor = System.Drawing.Color.Black
        Me.Label482.Location = New System.Drawing.Point(204, 39)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(0, 15)
        Me.Label482.TabIndex = 47
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Transparent
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button85.Location = New System.Drawing.Point(103, 145)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(48, 18)
        Me.Button85.TabIndex = 46
        Me.Button85.TabStop = False
        Me.Button85.Text = "Circuiti"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Transparent
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button86.Location = New System.Drawing.Point(103, 109)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(48, 18)
        Me.Button86.TabIndex = 45
        Me.Button86.TabStop = False
        Me.Button86.Text = "Passo"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label483.Location = New System.Drawing.Point(112, 165)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(0, 15)
        Me.Label483.TabIndex = 40
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label484.Location = New System.Drawing.Point(8, 165)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(102, 15)
        Me.Label484.TabIndex = 39
        Me.Label484.Text = "Config. Collettore"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label485.Location = New System.Drawing.Point(112, 147)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(0, 15)
        Me.Label485.TabIndex = 38
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label486.Location = New System.Drawing.Point(129, 129)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(29, 15)
        Me.Label486.TabIndex = 37
        Me.Label486.Text = "mm"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label487.Location = New System.Drawing.Point(129, 93)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(29, 15)
        Me.Label487.TabIndex = 35
        Me.Label487.Text = "mm"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label488.Location = New System.Drawing.Point(112, 75)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(0, 15)
        Me.Label488.TabIndex = 34
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label489.Location = New System.Drawing.Point(129, 57)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(29, 15)
        Me.Label489.TabIndex = 33
        Me.Label489.Text = "mm"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label490.Location = New System.Drawing.Point(129, 39)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(29, 15)
        Me.Label490.TabIndex = 32
        Me.Label490.Text = "mm"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label491.Location = New System.Drawing.Point(8, 147)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(93, 15)
        Me.Label491.TabIndex = 31
        Me.Label491.Text = "Numero Circuiti"
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label492.Location = New System.Drawing.Point(8, 129)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(96, 15)
        Me.Label492.TabIndex = 30
        Me.Label492.Text = "Spessore e Mat."
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label493.Location = New System.Drawing.Point(8, 111)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(92, 15)
        Me.Label493.TabIndex = 29
        Me.Label493.Text = "PASSO ALETTE"
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label494.Location = New System.Drawing.Point(8, 93)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(96, 15)
        Me.Label494.TabIndex = 28
        Me.Label494.Text = "Spessore e Mat."
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label495.Location = New System.Drawing.Point(8, 75)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(109, 15)
        Me.Label495.TabIndex = 27
        Me.Label495.Text = "NUMERO RANGHI"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label496.Location = New System.Drawing.Point(8, 57)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(44, 15)
        Me.Label496.TabIndex = 26
        Me.Label496.Text = "Altezza"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label497.Location = New System.Drawing.Point(8, 39)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(66, 15)
        Me.Label497.TabIndex = 25
        Me.Label497.Text = "Lunghezza"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label498.ForeColor = System.Drawing.Color.Black
        Me.Label498.Location = New System.Drawing.Point(204, 111)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(0, 15)
        Me.Label498.TabIndex = 50
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.TextBox259)
        Me.GroupBox36.Controls.Add(Me.Label503)
        Me.GroupBox36.Controls.Add(Me.Label499)
        Me.GroupBox36.Controls.Add(Me.Label500)
        Me.GroupBox36.Controls.Add(Me.Label501)
        Me.GroupBox36.Controls.Add(Me.Label502)
        Me.GroupBox36.Controls.Add(Me.Label504)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox36.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(261, 54)
        Me.GroupBox36.TabIndex = 47
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Resa"
        '
        'TextBox259
        '
        Me.TextBox259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox259.Location = New System.Drawing.Point(156, 14)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(48, 20)
        Me.TextBox259.TabIndex = 24
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label503.Location = New System.Drawing.Point(8, 32)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(91, 15)
        Me.Label503.TabIndex = 21
        Me.Label503.Text = "Resa Massima"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label499.ForeColor = System.Drawing.Color.Black
        Me.Label499.Location = New System.Drawing.Point(204, 32)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(0, 15)
        Me.Label499.TabIndex = 33
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label500.ForeColor = System.Drawing.Color.Black
        Me.Label500.Location = New System.Drawing.Point(204, 14)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(0, 15)
        Me.Label500.TabIndex = 32
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label501.Location = New System.Drawing.Point(129, 32)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(24, 15)
        Me.Label501.TabIndex = 23
        Me.Label501.Text = "kW"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label502.Location = New System.Drawing.Point(129, 14)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(24, 15)
        Me.Label502.TabIndex = 22
        Me.Label502.Text = "kW"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label504.Location = New System.Drawing.Point(8, 14)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(94, 15)
        Me.Label504.TabIndex = 20
        Me.Label504.Text = "Resa Nominale"
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Transparent
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button93.Location = New System.Drawing.Point(269, 57)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(72, 44)
        Me.Button93.TabIndex = 43
        Me.Button93.TabStop = False
        Me.Button93.Text = "Test"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Transparent
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button94.Location = New System.Drawing.Point(269, 10)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(72, 44)
        Me.Button94.TabIndex = 42
        Me.Button94.TabStop = False
        Me.Button94.Text = "Nuovo Calcolo"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.lblReynolsCondensator)
        Me.GroupBox37.Controls.Add(Me.lblTitleReynolsCondensator)
        Me.GroupBox37.Controls.Add(Me.Label1)
        Me.GroupBox37.Controls.Add(Me.TextBox261)
        Me.GroupBox37.Controls.Add(Me.TextBox260)
        Me.GroupBox37.Controls.Add(Me.TextBox263)
        Me.GroupBox37.Controls.Add(Me.Label565)
        Me.GroupBox37.Controls.Add(Me.Label510)
        Me.GroupBox37.Controls.Add(Me.Label515)
        Me.GroupBox37.Controls.Add(Me.Label516)
        Me.GroupBox37.Controls.Add(Me.Label517)
        Me.GroupBox37.Controls.Add(Me.Label518)
        Me.GroupBox37.Controls.Add(Me.Label563)
        Me.GroupBox37.Controls.Add(Me.Label564)
        Me.GroupBox37.Controls.Add(Me.Label505)
        Me.GroupBox37.Controls.Add(Me.Label506)
        Me.GroupBox37.Controls.Add(Me.Label507)
        Me.GroupBox37.Controls.Add(Me.Label508)
        Me.GroupBox37.Controls.Add(Me.Label509)
        Me.GroupBox37.Controls.Add(Me.Button95)
        Me.GroupBox37.Controls.Add(Me.Label511)
        Me.GroupBox37.Controls.Add(Me.Label512)
        Me.GroupBox37.Controls.Add(Me.Label513)
        Me.GroupBox37.Controls.Add(Me.Label514)
        Me.GroupBox37.Controls.Add(Me.TextBox262)
        Me.GroupBox37.Controls.Add(Me.Label519)
        Me.GroupBox37.Controls.Add(Me.Label520)
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox37.Location = New System.Drawing.Point(5, 190)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(256, 158)
        Me.GroupBox37.TabIndex = 41
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Fluido"
        '
        'lblReynolsCondensator
        '
        Me.lblReynolsCondensator.AutoSize = True
        Me.lblReynolsCondensator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReynolsCondensator.ForeColor = System.Drawing.Color.Black
        Me.lblReynolsCondensator.Location = New System.Drawing.Point(192, 139)
        Me.lblReynolsCondensator.Name = "lblReynolsCondensator"
        Me.lblReynolsCondensator.Size = New System.Drawing.Size(11, 15)
        Me.lblReynolsCondensator.TabIndex = 71
        Me.lblReynolsCondensator.Text = "-"
        Me.lblReynolsCondensator.Visible = False
        '
        'lblTitleReynolsCondensator
        '
        Me.lblTitleReynolsCondensator.AutoSize = True
        Me.lblTitleReynolsCondensator.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTitleReynolsCondensator.Location = New System.Drawing.Point(8, 139)
        Me.lblTitleReynolsCondensator.Name = "lblTitleReynolsCondensator"
        Me.lblTitleReynolsCondensator.Size = New System.Drawing.Size(59, 15)
        Me.lblTitleReynolsCondensator.TabIndex = 70
        Me.lblTitleReynolsCondensator.Text = "Reynolds"
        Me.lblTitleReynolsCondensator.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(223, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 14)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "dew"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox261
        '
        Me.TextBox261.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox261.ForeColor = System.Drawing.Color.Black
        Me.TextBox261.Location = New System.Drawing.Point(144, 69)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(48, 16)
        Me.TextBox261.TabIndex = 66
        '
        'TextBox260
        '
        Me.TextBox260.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260.ForeColor = System.Drawing.Color.Black
        Me.TextBox260.Location = New System.Drawing.Point(144, 51)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(48, 16)
        Me.TextBox260.TabIndex = 65
        '
        'TextBox263
        '
        Me.TextBox263.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.Black
        Me.TextBox263.Location = New System.Drawing.Point(82, 15)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(110, 16)
        Me.TextBox263.TabIndex = 64
        Me.TextBox263.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label565.Location = New System.Drawing.Point(112, 122)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(28, 15)
        Me.Label565.TabIndex = 62
        Me.Label565.Text = "kPa"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label510.Location = New System.Drawing.Point(112, 52)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(21, 15)
        Me.Label510.TabIndex = 57
        Me.Label510.Text = "°C"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label515.Location = New System.Drawing.Point(112, 104)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(28, 15)
        Me.Label515.TabIndex = 45
        Me.Label515.Text = "kPa"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label516.Location = New System.Drawing.Point(112, 86)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(24, 15)
        Me.Label516.TabIndex = 43
        Me.Label516.Text = "g/s"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label517.Location = New System.Drawing.Point(112, 70)
        Me.Label517.Name = "Label517"
    End Sub

End Class

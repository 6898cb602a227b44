Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox17.Controls.Add(Me.Label259)
        Me.GroupBox17.Controls.Add(Me.Label222)
        Me.GroupBox17.Controls.Add(Me.Label249)
        Me.GroupBox17.Controls.Add(Me.Label248)
        Me.GroupBox17.Controls.Add(Me.Label252)
        Me.GroupBox17.Controls.Add(Me.Label253)
        Me.GroupBox17.Controls.Add(Me.Label250)
        Me.GroupBox17.Controls.Add(Me.Label254)
        Me.GroupBox17.Controls.Add(Me.Label255)
        Me.GroupBox17.Controls.Add(Me.Label256)
        Me.GroupBox17.Controls.Add(Me.Label257)
        Me.GroupBox17.Location = New System.Drawing.Point(269, 346)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = False
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(5, 26)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(104, 14)
        Me.Label258.TabIndex = 56
        Me.Label258.Text = "Fattore di Sicurezza"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(5, 8)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(116, 14)
        Me.Label259.TabIndex = 55
        Me.Label259.Text = "Pressione Atmosferica"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.Location = New System.Drawing.Point(292, 8)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(39, 14)
        Me.Label222.TabIndex = 67
        Me.Label222.Text = "*10^-4"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.Location = New System.Drawing.Point(282, 8)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(13, 14)
        Me.Label249.TabIndex = 65
        Me.Label249.Text = "0"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.Location = New System.Drawing.Point(282, 26)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(52, 14)
        Me.Label248.TabIndex = 66
        Me.Label248.Text = "Counter"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(184, 26)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(73, 14)
        Me.Label252.TabIndex = 62
        Me.Label252.Text = "Tipo di Flusso"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(184, 8)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(87, 14)
        Me.Label253.TabIndex = 61
        Me.Label253.Text = "Fattore di Sporc."
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(264, 26)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(32, 12)
        Me.Label250.TabIndex = 64
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Black
        Me.Label254.Location = New System.Drawing.Point(148, 26)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(13, 14)
        Me.Label254.TabIndex = 60
        Me.Label254.Text = "0"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.Location = New System.Drawing.Point(148, 8)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(40, 14)
        Me.Label255.TabIndex = 59
        Me.Label255.Text = "101,33"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(120, 26)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(17, 14)
        Me.Label256.TabIndex = 58
        Me.Label256.Text = "%"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(120, 8)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(24, 14)
        Me.Label257.TabIndex = 57
        Me.Label257.Text = "kPa"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.picCopyCodeHeating)
        Me.GroupBox15.Controls.Add(Me.TextBox210)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(269, 244)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox15.TabIndex = 16
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Codice Batteria"
        '
        'picCopyCodeHeating
        '
        Me.picCopyCodeHeating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCopyCodeHeating.Image = CType(resources.GetObject("picCopyCodeHeating.Image"), System.Drawing.Image)
        Me.picCopyCodeHeating.Location = New System.Drawing.Point(314, 15)
        Me.picCopyCodeHeating.Name = "picCopyCodeHeating"
        Me.picCopyCodeHeating.Size = New System.Drawing.Size(24, 24)
        Me.picCopyCodeHeating.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCopyCodeHeating.TabIndex = 130
        Me.picCopyCodeHeating.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCopyCodeHeating, "Copy")
        '
        'TextBox210
        '
        Me.TextBox210.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.ForeColor = System.Drawing.Color.Black
        Me.TextBox210.Location = New System.Drawing.Point(2, 22)
        Me.TextBox210.Margin = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(333, 15)
        Me.TextBox210.TabIndex = 51
        Me.TextBox210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.cmbDorvoVexHeating)
        Me.GroupBox14.Controls.Add(Me.cmbMivaDexHeating)
        Me.GroupBox14.Controls.Add(Me.cmbMilazoHeating)
        Me.GroupBox14.Controls.Add(Me.lblNCircuitiRiscaldante)
        Me.GroupBox14.Controls.Add(Me.TextBox208)
        Me.GroupBox14.Controls.Add(Me.TextBox209)
        Me.GroupBox14.Controls.Add(Me.TextBox202)
        Me.GroupBox14.Controls.Add(Me.TextBox206)
        Me.GroupBox14.Controls.Add(Me.Button43)
        Me.GroupBox14.Controls.Add(Me.Button39)
        Me.GroupBox14.Controls.Add(Me.Button38)
        Me.GroupBox14.Controls.Add(Me.ComboBox20)
        Me.GroupBox14.Controls.Add(Me.TextBox207)
        Me.GroupBox14.Controls.Add(Me.txtNRows_Heating)
        Me.GroupBox14.Controls.Add(Me.TextBox204)
        Me.GroupBox14.Controls.Add(Me.TextBox205)
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.Label235)
        Me.GroupBox14.Controls.Add(Me.Button114)
        Me.GroupBox14.Controls.Add(Me.Label266)
        Me.GroupBox14.Controls.Add(Me.Label265)
        Me.GroupBox14.Controls.Add(Me.Label263)
        Me.GroupBox14.Controls.Add(Me.Label262)
        Me.GroupBox14.Controls.Add(Me.Label261)
        Me.GroupBox14.Controls.Add(Me.Button45)
        Me.GroupBox14.Controls.Add(Me.Button44)
        Me.GroupBox14.Controls.Add(Me.Label234)
        Me.GroupBox14.Controls.Add(Me.Label220)
        Me.GroupBox14.Controls.Add(Me.Label221)
        Me.GroupBox14.Controls.Add(Me.Label223)
        Me.GroupBox14.Controls.Add(Me.Label224)
        Me.GroupBox14.Controls.Add(Me.Label225)
        Me.GroupBox14.Controls.Add(Me.Label226)
        Me.GroupBox14.Controls.Add(Me.Label227)
        Me.GroupBox14.Controls.Add(Me.Label228)
        Me.GroupBox14.Controls.Add(Me.Label229)
        Me.GroupBox14.Controls.Add(Me.Label230)
        Me.GroupBox14.Controls.Add(Me.Label231)
        Me.GroupBox14.Controls.Add(Me.Label232)
        Me.GroupBox14.Controls.Add(Me.Label233)
        Me.GroupBox14.Controls.Add(Me.Label264)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox14.Location = New System.Drawing.Point(349, 58)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(261, 186)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Scambiatore"
        '
        'cmbDorvoVexHeating
        '
        Me.cmbDorvoVexHeating.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDorvoVexHeating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbDorvoVexHeating.Items.AddRange(New Object() {"-", "ZKEW008 SXX1545", "ZKEW009 SXX1547", "ZKEW010 SXX1549", "ZKEW005 SXX1539", "ZKEW006 SXX1541", "ZKEW007 SXX1543"})
        Me.cmbDorvoVexHeating.Location = New System.Drawing.Point(9, 18)
        Me.cmbDorvoVexHeating.Name = "cmbDorvoVexHeating"
        Me.cmbDorvoVexHeating.Size = New System.Drawing.Size(114, 20)
        Me.cmbDorvoVexHeating.TabIndex = 61
        Me.cmbDorvoVexHeating.TabStop = False
        Me.cmbDorvoVexHeating.Visible = False
        '
        'cmbMivaDexHeating
        '
        Me.cmbMivaDexHeating.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMivaDexHeating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbMivaDexHeating.Items.AddRange(New Object() {"-", "NHS0001", "NHS0011", "NHS0015"})
        Me.cmbMivaDexHeating.Location = New System.Drawing.Point(9, 18)
        Me.cmbMivaDexHeating.Name = "cmbMivaDexHeating"
        Me.cmbMivaDexHeating.Size = New System.Drawing.Size(114, 20)
        Me.cmbMivaDexHeating.TabIndex = 60
        Me.cmbMivaDexHeating.TabStop = False
        Me.cmbMivaDexHeating.Visible = False
        '
        'cmbMilazoHeating
        '
        Me.cmbMilazoHeating.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMilazoHeating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbMilazoHeating.Items.AddRange(New Object() {"-", "HOV0001", "HOV0003", "HOV0005", "HOV0007", "HOV0009", "HOV0011", "HOV0013"})
        Me.cmbMilazoHeating.Location = New System.Drawing.Point(9, 18)
        Me.cmbMilazoHeating.Name = "cmbMilazoHeating"
        Me.cmbMilazoHeating.Size = New System.Drawing.Size(114, 20)
        Me.cmbMilazoHeating.TabIndex = 59
        Me.cmbMilazoHeating.TabStop = False
        Me.cmbMilazoHeating.Visible = False
        '
        'lblNCircuitiRiscaldante
        '
        Me.lblNCircuitiRiscaldante.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNCircuitiRiscaldante.ForeColor = System.Drawing.Color.Black
        Me.lblNCircuitiRiscaldante.Location = New System.Drawing.Point(156, 146)
        Me.lblNCircuitiRiscaldante.Name = "lblNCircuitiRiscaldante"
        Me.lblNCircuitiRiscaldante.Size = New System.Drawing.Size(48, 15)
        Me.lblNCircuitiRiscaldante.TabIndex = 58
        '
        'TextBox208
        '
        Me.TextBox208.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.ForeColor = System.Drawing.Color.Black
        Me.TextBox208.Location = New System.Drawing.Point(156, 128)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(48, 15)
        Me.TextBox208.TabIndex = 57
        '
        'TextBox209
        '
        Me.TextBox209.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.ForeColor = System.Drawing.Color.Black
        Me.TextBox209.Location = New System.Drawing.Point(156, 110)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(48, 15)
        Me.TextBox209.TabIndex = 56
        '
        'TextBox202
        '
        Me.TextBox202.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.ForeColor = System.Drawing.Color.Black
        Me.TextBox202.Location = New System.Drawing.Point(156, 92)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(48, 15)
        Me.TextBox202.TabIndex = 55
        '
        'TextBox206
        '
        Me.TextBox206.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.ForeColor = System.Drawing.Color.Black
        Me.TextBox206.Location = New System.Drawing.Point(156, 20)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(48, 15)
        Me.TextBox206.TabIndex = 54
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(206, 126)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(48, 18)
        Me.Button43.TabIndex = 44
        Me.Button43.TabStop = False
        Me.Button43.Text = "Alette"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Transparent
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(206, 90)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(48, 18)
        Me.Button39.TabIndex = 43
        Me.Button39.TabStop = False
        Me.Button39.Text = "Tubi"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Transparent
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(206, 18)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(48, 18)
        Me.Button38.TabIndex = 19
        Me.Button38.TabStop = False
        Me.Button38.Text = "Geom"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.ComboBox20.Items.AddRange(New Object() {"L", "T", "1/3"})
        Me.ComboBox20.Location = New System.Drawing.Point(156, 162)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox20.TabIndex = 41
        Me.ComboBox20.TabStop = False
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(156, 144)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.ReadOnly = True
        Me.TextBox207.Size = New System.Drawing.Size(48, 18)
        Me.TextBox207.TabIndex = 3
        Me.TextBox207.Visible = False
        '
        'txtNRows_Heating
        '
        Me.txtNRows_Heating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNRows_Heating.Location = New System.Drawing.Point(156, 72)
        Me.txtNRows_Heating.Name = "txtNRows_Heating"
        Me.txtNRows_Heating.Size = New System.Drawing.Size(48, 18)
        Me.txtNRows_Heating.TabIndex = 2
        '
        'TextBox204
        '
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(156, 54)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(48, 18)
        Me.TextBox204.TabIndex = 1
        '
        'TextBox205
        '
        Me.TextBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(156, 36)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(48, 18)
        Me.TextBox205.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(108, 163)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 18)
        Me.Button6.TabIndex = 53
        Me.Button6.TabStop = False
        Me.Button6.Text = "Collett."
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(8, 165)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(102, 15)
        Me.Label235.TabIndex = 39
        Me.Label235.Text = "Config. Collettore"
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.SystemColors.Control
        Me.Button114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button114.Location = New System.Drawing.Point(128, 72)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(28, 18)
        Me.Button114.TabIndex = 2
        Me.Button114.TabStop = False
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.Location = New System.Drawing.Point(204, 165)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(0, 15)
        Me.Label266.TabIndex = 52
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.Location = New System.Drawing.Point(204, 147)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(0, 15)
        Me.Label265.TabIndex = 51
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Black
        Me.Label263.Location = New System.Drawing.Point(204, 75)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(0, 15)
        Me.Label263.TabIndex = 49
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Black
        Me.Label262.Location = New System.Drawing.Point(204, 58)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(0, 15)
        Me.Label262.TabIndex = 48
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Location = New System.Drawing.Point(204, 40)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(0, 15)
        Me.Label261.TabIndex = 47
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(108, 144)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(48, 18)
        Me.Button45.TabIndex = 46
        Me.Button45.TabStop = False
        Me.Button45.Text = "Circuiti"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(108, 108)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(48, 18)
        Me.Button44.TabIndex = 45
        Me.Button44.TabStop = False
        Me.Button44.Text = "Passo"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(121, 163)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(32, 18)
        Me.Label234.TabIndex = 40
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(121, 144)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(32, 23)
        Me.Label220.TabIndex = 38
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(129, 128)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(29, 15)
        Me.Label221.TabIndex = 37
        Me.Label221.Text = "mm"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(129, 92)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(29, 15)
        Me.Label223.TabIndex = 35
        Me.Label223.Text = "mm"
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(121, 72)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(32, 23)
        Me.Label224.TabIndex = 34
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(129, 56)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(29, 15)
        Me.Label225.TabIndex = 33
        Me.Label225.Text = "mm"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(129, 38)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(29, 15)
        Me.Label226.TabIndex = 32
        Me.Label226.Text = "mm"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(8, 146)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(93, 15)
        Me.Label227.TabIndex = 31
        Me.Label227.Text = "Numero Circuiti"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(8, 128)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(96, 15)
        Me.Label228.TabIndex = 30
        Me.Label228.Text = "Spessore e Mat."
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(8, 110)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(92, 15)
        Me.Label229.TabIndex = 29
        Me.Label229.Text = "PASSO ALETTE"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(8, 92)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(96, 15)
        Me.Label230.TabIndex = 28
        Me.Label230.Text = "Spessore e Mat."
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(8, 74)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(109, 15)
        Me.Label231.TabIndex = 27
        Me.Label231.Text = "NUMERO RANGHI"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(8, 56)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(44, 15)
        Me.Label232.TabIndex = 26
        Me.Label232.Text = "Altezza"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(8, 38)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(66, 15)
        Me.Label233.TabIndex = 25
        Me.Label233.Text = "Lunghezza"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Black
        Me.Label264.Location = New System.Drawing.Point(204, 111)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(0, 15)
        Me.Label264.TabIndex = 50
        '
        'cmbDorvoVexCooling
        '
        Me.cmbDorvoVexCooling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDorvoVexCooling.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbDorvoVexCooling.Items.AddRange(New Object() {"-", "ZKEW008 SXX1545", "ZKEW009 SXX1547", "ZKEW010 SXX1549", "ZKEW005 SXX1539", "ZKEW006 SXX1541", "ZKEW007 SXX1543"})
        Me.cmbDorvoVexCooling.Location = New System.Drawing.Point(9, 17)
        Me.cmbDorvoVexCooling.Name = "cmbDorvoVexCooling"
        Me.cmbDorvoVexCooling.Size = New System.Drawing.Size(114, 20)
        Me.cmbDorvoVexCooling.TabIndex = 62
        Me.cmbDorvoVexCooling.TabStop = False
        Me.cmbDorvoVexCooling.Visible = False
        '
        'cmbMivaDexCooling
        '
        Me.cmbMivaDexCooling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMivaDexCooling.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbMivaDexCooling.Items.AddRange(New Object() {"-", "NHS0001", "NHS0011", "NHS0015"})
        Me.cmbMivaDexCooling.Location = New System.Drawing.Point(9, 18)
        Me.cmbMivaDexCooling.Name = "cmbMivaDexCooling"
        Me.cmbMivaDexCooling.Size = New System.Drawing.Size(114, 20)
        Me.cmbMivaDexCooling.TabIndex = 61
        Me.cmbMivaDexCooling.TabStop = False
        Me.cmbMivaDexCooling.Visible = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label218)
        Me.GroupBox13.Controls.Add(Me.Label219)
        Me.GroupBox13.Controls.Add(Me.TextBox197)
        Me.GroupBox13.Controls.Add(Me.Label214)
        Me.GroupBox13.Controls.Add(Me.Label215)
        Me.GroupBox13.Controls.Add(Me.Label216)
        Me.GroupBox13.Controls.Add(Me.Label217)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox13.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(261, 54)
        Me.GroupBox13.TabIndex = 14
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Resa"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Location = New System.Drawing.Point(204, 32)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(0, 16)
        Me.Label218.TabIndex = 33
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(204, 14)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(0, 16)
        Me.Label219.TabIndex = 32
        '
        'TextBox197
        '
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox197.Location = New System.Drawing.Point(156, 11)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(48, 18)
        Me.TextBox197.TabIndex = 0
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(129, 32)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(24, 15)
        Me.Label214.TabIndex = 23
        Me.Label214.Text = "kW"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(129, 14)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(24, 15)
        Me.Label215.TabIndex = 22
        Me.Label215.Text = "kW"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(8, 32)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(91, 15)
        Me.Label216.TabIndex = 21
        Me.Label216.Text = "Resa Massima"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(8, 14)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(94, 15)
        Me.Label217.TabIndex = 20
        Me.Label217.Text = "Resa Nominale"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button34.Location = New System.Drawing.Point(269, 57)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(72, 44)
        Me.Button34.TabIndex = 8
        Me.Button34.TabStop = False
        Me.Button34.Text = "Test"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button29.Location = New System.Drawing.Point(269, 10)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(72, 44)
        Me.Button29.TabIndex = 7
        Me.Button29.TabStop = False
        Me.Button29.Text = "Nuovo Calcolo"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lblReynoldsHeater)
        Me.GroupBox12.Controls.Add(Me.lblTitleReynoldsHeater)
        Me.GroupBox12.Controls.Add(Me.TextBox201)
        Me.GroupBox12.Controls.Add(Me.Label199)
        Me.GroupBox12.Controls.Add(Me.Label200)
        Me.GroupBox12.Controls.Add(Me.Label201)
        Me.GroupBox12.Controls.Add(Me.Label202)
        Me.GroupBox12.Controls.Add(Me.Label203)
        Me.GroupBox12.Controls.Add(Me.Button49)
        Me.GroupBox12.Controls.Add(Me.Label198)
        Me.GroupBox12.Controls.Add(Me.Label210)
        Me.GroupBox12.Controls.Add(Me.Label211)
        Me.GroupBox12.Controls.Add(Me.Label212)
        Me.GroupBox12.Controls.Add(Me.Label213)
        Me.GroupBox12.Controls.Add(Me.TextBox198)
        Me.GroupBox12.Controls.Add(Me.TextBox199)
        Me.GroupBox12.Controls.Add(Me.TextBox200)
        Me.GroupBox12.Controls.Add(Me.Label204)
        Me.GroupBox12.Controls.Add(Me.Label205)
        Me.GroupBox12.Controls.Add(Me.Label206)
        Me.GroupBox12.Controls.Add(Me.Label207)
        Me.GroupBox12.Controls.Add(Me.Label208)
        Me.GroupBox12.Controls.Add(Me.Label209)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox12.Location = New System.Drawing.Point(5, 190)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(256, 158)
        Me.GroupBox12.TabIndex = 6
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Fluido"
        '
        'lblReynoldsHeater
        '
        Me.lblReynoldsHeater.AutoSize = True
        Me.lblReynoldsHeater.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReynoldsHeater.ForeColor = System.Drawing.Color.Black
        Me.lblReynoldsHeater.Location = New System.Drawing.Point(193, 129)
        Me.lblReynoldsHeater.Name = "lblReynoldsHeater"
        Me.lblReynoldsHeater.Size = New System.Drawing.Size(11, 15)
        Me.lblReynoldsHeater.TabIndex = 73
        Me.lblReynoldsHeater.Text = "-"
        Me.lblReynoldsHeater.Visible = False
        '
        'lblTitleReynoldsHeater
        '
        Me.lblTitleReynoldsHeater.AutoSize = True
        Me.lblTitleReynoldsHeater.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTitleReynoldsHeater.Location = New System.Drawing.Point(9, 129)
        Me.lblTitleReynoldsHeater.Name = "lblTitleReynoldsHeater"
        Me.lblTitleReynoldsHeater.Size = New System.Drawing.Size(59, 15)
        Me.lblTitleReynoldsHeater.TabIndex = 72
        Me.lblTitleReynoldsHeater.Text = "Reynolds"
        Me.lblTitleReynoldsHeater.Visible = False
        '
        'TextBox201
        '
        Me.TextBox201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.ForeColor = System.Drawing.Color.Black
        Me.TextBox201.Location = New System.Drawing.Point(82, 22)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(110, 15)
        Me.TextBox201.TabIndex = 56
        Me.TextBox201.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(114, 112)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(28, 15)
        Me.Label199.TabIndex = 45
        Me.Label199.Text = "kPa"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(114, 94)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(28, 15)
        Me.Label200.TabIndex = 44
        Me.Label200.Text = "m/s"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(114, 76)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(20, 15)
        Me.Label201.TabIndex = 43
        Me.Label201.Text = "l/s"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(114, 58)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(21, 15)
        Me.Label202.TabIndex = 42
        Me.Label202.Text = "°C"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(114, 40)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(21, 15)
        Me.Label203.TabIndex = 41
        Me.Label203.Text = "°C"
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Transparent
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(194, 22)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(48, 18)
        Me.Button49.TabIndex = 55
        Me.Button49.TabStop = False
        Me.Button49.Text = "Fluido"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(192, 112)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(0, 15)
        Me.Label198.TabIndex = 54
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(192, 94)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(0, 15)
        Me.Label210.TabIndex = 53
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(192, 76)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(0, 15)
        Me.Label211.TabIndex = 52
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Location = New System.Drawing.Point(192, 58)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(0, 15)
        Me.Label212.TabIndex = 51
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(192, 40)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(0, 15)
        Me.Label213.TabIndex = 50
        '
        'TextBox198
        '
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(144, 76)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(48, 18)
        Me.TextBox198.TabIndex = 2
        '
        'TextBox199
        '
        Me.TextBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.Location = New System.Drawing.Point(144, 58)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(48, 18)
        Me.TextBox199.TabIndex = 1
        '
        'TextBox200
        '
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(144, 40)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(48, 18)
        Me.TextBox200.TabIndex = 0
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(8, 112)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(107, 15)
        Me.Label204.TabIndex = 40
        Me.Label204.Text = "Caduta Pressione"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(8, 94)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(49, 15)
        Me.Label205.TabIndex = 39
        Me.Label205.Text = "Velocità"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(8, 76)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(46, 15)
        Me.Label206.TabIndex = 38
        Me.Label206.Text = "Portata"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(8, 58)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(99, 15)
        Me.Label207.TabIndex = 37
        Me.Label207.Text = "Temperatura Out"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(8, 40)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(90, 15)
        Me.Label208.TabIndex = 36
        Me.Label208.Text = "Temperatura In"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(8, 22)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(68, 15)
        Me.Label209.TabIndex = 35
        Me.Label209.Text = "Tipo Fluido"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblRiscaldanteAriaPerditaDiCarico_Dry)
        Me.GroupBox11.Controls.Add(Me.TextBox192)
        Me.GroupBox11.Controls.Add(Me.Label184)
        Me.GroupBox11.Controls.Add(Me.Label185)
        Me.GroupBox11.Controls.Add(Me.Label186)
        Me.GroupBox11.Controls.Add(Me.Label187)
        Me.GroupBox11.Controls.Add(Me.Label188)
        Me.GroupBox11.Controls.Add(Me.Label189)
        Me.GroupBox11.Controls.Add(Me.Label190)
        Me.GroupBox11.Controls.Add(Me.lblRiscaldanteAriaPerditaDiCarico)
        Me.GroupBox11.Controls.Add(Me.Label195)
        Me.GroupBox11.Controls.Add(Me.Label194)
        Me.GroupBox11.Controls.Add(Me.Label193)
        Me.GroupBox11.Controls.Add(Me.Label192)
        Me.GroupBox11.Controls.Add(Me.Label191)
        Me.GroupBox11.Controls.Add(Me.Label197)
        Me.GroupBox11.Controls.Add(Me.Label183)
        Me.GroupBox11.Controls.Add(Me.Label182)
        Me.GroupBox11.Controls.Add(Me.Label181)
        Me.GroupBox11.Controls.Add(Me.Label180)
        Me.GroupBox11.Controls.Add(Me.TextBox196)
        Me.GroupBox11.Controls.Add(Me.TextBox195)
        Me.GroupBox11.Controls.Add(Me.TextBox194)
        Me.GroupBox11.Controls.Add(Me.TextBox193)
        Me.GroupBox11.Controls.Add(Me.Label179)
        Me.GroupBox11.Controls.Add(Me.Label178)
        Me.GroupBox11.Controls.Add(Me.Label177)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(256, 186)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Aria"
        '
        'lblRiscaldanteAriaPerditaDiCarico_Dry
        '
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry.ForeColor = System.Drawing.Color.Black
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry.Location = New System.Drawing.Point(144, 139)
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry.Name = "lblRiscaldanteAriaPerditaDiCarico_Dry"
    End Sub

End Class

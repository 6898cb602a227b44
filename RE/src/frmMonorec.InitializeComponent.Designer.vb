Partial Class frmMonorec
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMonorec))
        Me.txtInFlowRate1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblLength = New System.Windows.Forms.Label
        Me.lblHeight = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtInTemp1 = New System.Windows.Forms.TextBox
        Me.txtInHumidity1 = New System.Windows.Forms.TextBox
        Me.txtOutVelocity1 = New System.Windows.Forms.TextBox
        Me.txtInPressureDrop1 = New System.Windows.Forms.TextBox
        Me.txtFluidOutCapacity1 = New System.Windows.Forms.TextBox
        Me.txtFluidOutPressureDrop1 = New System.Windows.Forms.TextBox
        Me.txtFluidInVelocity1 = New System.Windows.Forms.TextBox
        Me.txtFluidOutTemp1 = New System.Windows.Forms.TextBox
        Me.txtFluidOutFlowRate1 = New System.Windows.Forms.TextBox
        Me.txtInLength1 = New System.Windows.Forms.TextBox
        Me.txtInHeight1 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.txtOutFlowRate1 = New System.Windows.Forms.TextBox
        Me.txtOutTemp1 = New System.Windows.Forms.TextBox
        Me.txtOutHumidity1 = New System.Windows.Forms.TextBox
        Me.txtInVelocity1 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbGeometry1 = New System.Windows.Forms.ComboBox
        Me.cmbInFinSpacing1 = New System.Windows.Forms.ComboBox
        Me.txtOutPressureDrop1 = New System.Windows.Forms.TextBox
        Me.txtFluidInCapacity1 = New System.Windows.Forms.TextBox
        Me.txtFluidInPressureDrop1 = New System.Windows.Forms.TextBox
        Me.txtFluidOutVelocity1 = New System.Windows.Forms.TextBox
        Me.txtFluidInTemp1 = New System.Windows.Forms.TextBox
        Me.txtFluidInFlowRate1 = New System.Windows.Forms.TextBox
        Me.cmbGeometry2 = New System.Windows.Forms.ComboBox
        Me.txtOutCodeFirstPart1 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtInFlowRate2 = New System.Windows.Forms.TextBox
        Me.txtInTemp2 = New System.Windows.Forms.TextBox
        Me.txtInHumidity2 = New System.Windows.Forms.TextBox
        Me.txtOutVelocity2 = New System.Windows.Forms.TextBox
        Me.txtFluidOutCapacity2 = New System.Windows.Forms.TextBox
        Me.txtFluidOutTemp2 = New System.Windows.Forms.TextBox
        Me.txtInLength2 = New System.Windows.Forms.TextBox
        Me.txtInHeight2 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtOutFlowRate2 = New System.Windows.Forms.TextBox
        Me.txtOutHumidity2 = New System.Windows.Forms.TextBox
        Me.txtInVelocity2 = New System.Windows.Forms.TextBox
        Me.txtFluidInCapacity2 = New System.Windows.Forms.TextBox
        Me.txtFluidInPressureDrop2 = New System.Windows.Forms.TextBox
        Me.txtFluidOutVelocity2 = New System.Windows.Forms.TextBox
        Me.txtFluidInTemp2 = New System.Windows.Forms.TextBox
        Me.txtFluidInFlowRate2 = New System.Windows.Forms.TextBox
        Me.txtOutCodeFirstPart2 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.txtInPressureDrop2 = New System.Windows.Forms.TextBox
        Me.txtFluidOutPressureDrop2 = New System.Windows.Forms.TextBox
        Me.txtFluidInVelocity2 = New System.Windows.Forms.TextBox
        Me.txtFluidOutFlowRate2 = New System.Windows.Forms.TextBox
        Me.txtOutTemp2 = New System.Windows.Forms.TextBox
        Me.txtOutPressureDrop2 = New System.Windows.Forms.TextBox
        Me.cmbInFinSpacing2 = New System.Windows.Forms.ComboBox
        Me.txtOutFinSpacing1 = New System.Windows.Forms.TextBox
        Me.txtOutNumberOfCircuits1 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.txtOutFinSpacing2 = New System.Windows.Forms.TextBox
        Me.txtOutNumberOfCircuits2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtOutCodeLastPart1 = New System.Windows.Forms.TextBox
        Me.txtOutCodeLastPart2 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.rchOutTotalLength1 = New System.Windows.Forms.RichTextBox
        Me.rchOutTotalHeight1 = New System.Windows.Forms.RichTextBox
        Me.rchOutTotalSurface1 = New System.Windows.Forms.RichTextBox
        Me.rchOutTotalLength2 = New System.Windows.Forms.RichTextBox
        Me.rchOutTotalHeight2 = New System.Windows.Forms.RichTextBox
        Me.rchOutTotalSurface2 = New System.Windows.Forms.RichTextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblTotalCapacity = New System.Windows.Forms.Label
        Me.lblTFR = New System.Windows.Forms.Label
        Me.lblTPD = New System.Windows.Forms.Label
        Me.lblETA = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblHR = New System.Windows.Forms.Label
        Me.lblIFA = New System.Windows.Forms.Label
        Me.lblEGA = New System.Windows.Forms.Label
        Me.lblNHR = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblOutVolume1 = New System.Windows.Forms.Label
        Me.lblOutWeight1 = New System.Windows.Forms.Label
        Me.lblAirCondensedWater = New System.Windows.Forms.Label
        Me.lblOutVolume2 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.lblOutWeight2 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.lblFrost = New System.Windows.Forms.Label
        Me.cmbInNumberOfCircuits2 = New System.Windows.Forms.ComboBox
        Me.cmbInNumberOfCircuits1 = New System.Windows.Forms.ComboBox
        Me.chkPostRoutine = New System.Windows.Forms.CheckBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.txtFluidOutReynolds1 = New System.Windows.Forms.TextBox
        Me.txtFluidOutReynolds2 = New System.Windows.Forms.TextBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.lblOutAirCondensedWater = New System.Windows.Forms.Label
        Me.txtOutLength1 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.lblNrPieces = New System.Windows.Forms.Label
        Me.cmbNrPiecesE = New System.Windows.Forms.ComboBox
        Me.cmbNrPiecesS = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'txtInFlowRate1
        '
        Me.txtInFlowRate1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtInFlowRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInFlowRate1.Location = New System.Drawing.Point(176, 55)
        Me.txtInFlowRate1.Name = "txtInFlowRate1"
        Me.txtInFlowRate1.Size = New System.Drawing.Size(100, 20)
        Me.txtInFlowRate1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "E. G."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "Flow R. "
        Me.Label2.Text = "Flow R. "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(56, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "Temp. "
        Me.Label3.Text = "Temp. "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(56, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Tag = "Hum. "
        Me.Label4.Text = "Hum. "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(56, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Tag = "Vel. "
        Me.Label5.Text = "Vel. "
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(56, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Tag = "Press. D. "
        Me.Label6.Text = "Press. D. "
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(56, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Tag = "Capacity "
        Me.Label7.Text = "Capacity "
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(56, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Tag = "Press. D. "
        Me.Label8.Text = "Press. D. "
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(56, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Tag = "Vel. "
        Me.Label9.Text = "Vel. "
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(56, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Tag = "Temp. "
        Me.Label10.Text = "Temp. "
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(56, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Tag = "Flow R. "
        Me.Label11.Text = "Flow R. "
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "I.  F."
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(56, 325)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 16)
        Me.Label13.TabIndex = 12
        Me.Label13.Tag = "Geometry"
        Me.Label13.Text = "Geometry"
        '
        'lblLength
        '
        Me.lblLength.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Location = New System.Drawing.Point(56, 349)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(64, 16)
        Me.lblLength.TabIndex = 13
        Me.lblLength.Tag = "Length"
        Me.lblLength.Text = "Length"
        '
        'lblHeight
        '
        Me.lblHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Location = New System.Drawing.Point(56, 373)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(64, 16)
        Me.lblHeight.TabIndex = 14
        Me.lblHeight.Tag = "Height"
        Me.lblHeight.Text = "Height"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(56, 397)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 15
        Me.Label16.Tag = "Rows"
        Me.Label16.Text = "Rows"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(56, 421)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 16)
        Me.Label17.TabIndex = 16
        Me.Label17.Tag = "Fin Spac."
        Me.Label17.Text = "Fin Spac."
        '
        'Label18
        '
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(56, 445)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 17
        Me.Label18.Tag = "Circuits"
        Me.Label18.Text = "Circuits"
        '
        'txtInTemp1
        '
        Me.txtInTemp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtInTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInTemp1.Location = New System.Drawing.Point(176, 79)
        Me.txtInTemp1.Name = "txtInTemp1"
        Me.txtInTemp1.Size = New System.Drawing.Size(100, 20)
        Me.txtInTemp1.TabIndex = 1
        '
        'txtInHumidity1
        '
        Me.txtInHumidity1.BackColor = System.Drawing.Color.DarkGray
        Me.txtInHumidity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInHumidity1.Location = New System.Drawing.Point(176, 103)
        Me.txtInHumidity1.Name = "txtInHumidity1"
        Me.txtInHumidity1.Size = New System.Drawing.Size(100, 20)
        Me.txtInHumidity1.TabIndex = 2
        '
        'txtOutVelocity1
        '
        Me.txtOutVelocity1.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutVelocity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutVelocity1.Location = New System.Drawing.Point(288, 127)
        Me.txtOutVelocity1.Name = "txtOutVelocity1"
        Me.txtOutVelocity1.ReadOnly = True
        Me.txtOutVelocity1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutVelocity1.TabIndex = 3
        Me.txtOutVelocity1.TabStop = False
        '
        'txtInPressureDrop1
        '
        Me.txtInPressureDrop1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtInPressureDrop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInPressureDrop1.Location = New System.Drawing.Point(176, 151)
        Me.txtInPressureDrop1.Name = "txtInPressureDrop1"
        Me.txtInPressureDrop1.ReadOnly = True
        Me.txtInPressureDrop1.Size = New System.Drawing.Size(100, 20)
        Me.txtInPressureDrop1.TabIndex = 21
        Me.txtInPressureDrop1.TabStop = False
        '
        'txtFluidOutCapacity1
        '
        Me.txtFluidOutCapacity1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutCapacity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutCapacity1.Location = New System.Drawing.Point(288, 183)
        Me.txtFluidOutCapacity1.Name = "txtFluidOutCapacity1"
        Me.txtFluidOutCapacity1.ReadOnly = True
        Me.txtFluidOutCapacity1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutCapacity1.TabIndex = 22
        Me.txtFluidOutCapacity1.TabStop = False
        '
        'txtFluidOutPressureDrop1
        '
        Me.txtFluidOutPressureDrop1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutPressureDrop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutPressureDrop1.Location = New System.Drawing.Point(288, 216)
        Me.txtFluidOutPressureDrop1.Name = "txtFluidOutPressureDrop1"
        Me.txtFluidOutPressureDrop1.ReadOnly = True
        Me.txtFluidOutPressureDrop1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutPressureDrop1.TabIndex = 23
        Me.txtFluidOutPressureDrop1.TabStop = False
        '
        'txtFluidInVelocity1
        '
        Me.txtFluidInVelocity1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtFluidInVelocity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInVelocity1.Location = New System.Drawing.Point(176, 240)
        Me.txtFluidInVelocity1.Name = "txtFluidInVelocity1"
        Me.txtFluidInVelocity1.ReadOnly = True
        Me.txtFluidInVelocity1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInVelocity1.TabIndex = 24
        Me.txtFluidInVelocity1.TabStop = False
        '
        'txtFluidOutTemp1
        '
        Me.txtFluidOutTemp1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutTemp1.Location = New System.Drawing.Point(288, 264)
        Me.txtFluidOutTemp1.Name = "txtFluidOutTemp1"
        Me.txtFluidOutTemp1.ReadOnly = True
        Me.txtFluidOutTemp1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutTemp1.TabIndex = 25
        Me.txtFluidOutTemp1.TabStop = False
        '
        'txtFluidOutFlowRate1
        '
        Me.txtFluidOutFlowRate1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutFlowRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutFlowRate1.Location = New System.Drawing.Point(176, 288)
        Me.txtFluidOutFlowRate1.Name = "txtFluidOutFlowRate1"
        Me.txtFluidOutFlowRate1.ReadOnly = True
        Me.txtFluidOutFlowRate1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutFlowRate1.TabIndex = 26
        Me.txtFluidOutFlowRate1.TabStop = False
        '
        'txtInLength1
        '
        Me.txtInLength1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtInLength1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInLength1.Location = New System.Drawing.Point(176, 349)
        Me.txtInLength1.Name = "txtInLength1"
        Me.txtInLength1.Size = New System.Drawing.Size(100, 20)
        Me.txtInLength1.TabIndex = 7
        '
        'txtInHeight1
        '
        Me.txtInHeight1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtInHeight1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInHeight1.Location = New System.Drawing.Point(176, 373)
        Me.txtInHeight1.Name = "txtInHeight1"
        Me.txtInHeight1.Size = New System.Drawing.Size(100, 20)
        Me.txtInHeight1.TabIndex = 8
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(176, 397)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 6
        Me.TextBox13.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(176, 445)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 7
        Me.TextBox14.TabStop = False
        '
        'txtOutFlowRate1
        '
        Me.txtOutFlowRate1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtOutFlowRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutFlowRate1.Location = New System.Drawing.Point(288, 55)
        Me.txtOutFlowRate1.Name = "txtOutFlowRate1"
        Me.txtOutFlowRate1.ReadOnly = True
        Me.txtOutFlowRate1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutFlowRate1.TabIndex = 31
        Me.txtOutFlowRate1.TabStop = False
        '
        'txtOutTemp1
        '
        Me.txtOutTemp1.BackColor = System.Drawing.Color.White
        Me.txtOutTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutTemp1.Location = New System.Drawing.Point(288, 79)
        Me.txtOutTemp1.Name = "txtOutTemp1"
        Me.txtOutTemp1.ReadOnly = True
        Me.txtOutTemp1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutTemp1.TabIndex = 32
        Me.txtOutTemp1.TabStop = False
        '
        'txtOutHumidity1
        '
        Me.txtOutHumidity1.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutHumidity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutHumidity1.Location = New System.Drawing.Point(288, 103)
        Me.txtOutHumidity1.Name = "txtOutHumidity1"
        Me.txtOutHumidity1.ReadOnly = True
        Me.txtOutHumidity1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutHumidity1.TabIndex = 33
        Me.txtOutHumidity1.TabStop = False
        '
        'txtInVelocity1
        '
        Me.txtInVelocity1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtInVelocity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInVelocity1.Location = New System.Drawing.Point(176, 127)
        Me.txtInVelocity1.Name = "txtInVelocity1"
        Me.txtInVelocity1.ReadOnly = True
        Me.txtInVelocity1.Size = New System.Drawing.Size(100, 20)
        Me.txtInVelocity1.TabIndex = 34
        Me.txtInVelocity1.TabStop = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(176, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "E1_IN"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(328, 672)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "E1_OUT"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(288, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 16)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "E1_OUT"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(216, 672)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "E1_IN"
        '
        'cmbGeometry1
        '
        Me.cmbGeometry1.BackColor = System.Drawing.Color.DarkGray
        Me.cmbGeometry1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeometry1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGeometry1.Items.AddRange(New Object() {"S22-10", "S30-12", "S35-16"})
        Me.cmbGeometry1.Location = New System.Drawing.Point(176, 325)
        Me.cmbGeometry1.Name = "cmbGeometry1"
        Me.cmbGeometry1.Size = New System.Drawing.Size(100, 21)
        Me.cmbGeometry1.TabIndex = 39
        Me.cmbGeometry1.TabStop = False
        '
        'cmbInFinSpacing1
        '
        Me.cmbInFinSpacing1.BackColor = System.Drawing.Color.DarkGray
        Me.cmbInFinSpacing1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInFinSpacing1.Items.AddRange(New Object() {"1.6", "1.8", "2", "2.1", "2.3", "2.5", "2.8", "3", "3.2", "3.6", "4", "4.2", "5", "5.5", "6"})
        Me.cmbInFinSpacing1.Location = New System.Drawing.Point(176, 421)
        Me.cmbInFinSpacing1.Name = "cmbInFinSpacing1"
        Me.cmbInFinSpacing1.Size = New System.Drawing.Size(100, 21)
        Me.cmbInFinSpacing1.TabIndex = 40
        Me.cmbInFinSpacing1.TabStop = False
        '
        'txtOutPressureDrop1
        '
        Me.txtOutPressureDrop1.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutPressureDrop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutPressureDrop1.Location = New System.Drawing.Point(288, 151)
        Me.txtOutPressureDrop1.Name = "txtOutPressureDrop1"
        Me.txtOutPressureDrop1.ReadOnly = True
        Me.txtOutPressureDrop1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutPressureDrop1.TabIndex = 41
        Me.txtOutPressureDrop1.TabStop = False
        '
        'txtFluidInCapacity1
        '
        Me.txtFluidInCapacity1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidInCapacity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInCapacity1.Location = New System.Drawing.Point(176, 183)
        Me.txtFluidInCapacity1.Name = "txtFluidInCapacity1"
        Me.txtFluidInCapacity1.ReadOnly = True
        Me.txtFluidInCapacity1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInCapacity1.TabIndex = 42
        Me.txtFluidInCapacity1.TabStop = False
        '
        'txtFluidInPressureDrop1
        '
        Me.txtFluidInPressureDrop1.BackColor = System.Drawing.Color.DarkGray
        Me.txtFluidInPressureDrop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInPressureDrop1.Location = New System.Drawing.Point(176, 216)
        Me.txtFluidInPressureDrop1.Name = "txtFluidInPressureDrop1"
        Me.txtFluidInPressureDrop1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInPressureDrop1.TabIndex = 6
        '
        'txtFluidOutVelocity1
        '
        Me.txtFluidOutVelocity1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutVelocity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutVelocity1.Location = New System.Drawing.Point(288, 240)
        Me.txtFluidOutVelocity1.Name = "txtFluidOutVelocity1"
        Me.txtFluidOutVelocity1.ReadOnly = True
        Me.txtFluidOutVelocity1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutVelocity1.TabIndex = 44
        Me.txtFluidOutVelocity1.TabStop = False
        '
        'txtFluidInTemp1
        '
        Me.txtFluidInTemp1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidInTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInTemp1.Location = New System.Drawing.Point(176, 264)
        Me.txtFluidInTemp1.Name = "txtFluidInTemp1"
        Me.txtFluidInTemp1.ReadOnly = True
        Me.txtFluidInTemp1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInTemp1.TabIndex = 45
        Me.txtFluidInTemp1.TabStop = False
        '
        'txtFluidInFlowRate1
        '
        Me.txtFluidInFlowRate1.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidInFlowRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInFlowRate1.Location = New System.Drawing.Point(176, 288)
        Me.txtFluidInFlowRate1.Name = "txtFluidInFlowRate1"
        Me.txtFluidInFlowRate1.Size = New System.Drawing.Size(96, 20)
        Me.txtFluidInFlowRate1.TabIndex = 46
        Me.txtFluidInFlowRate1.TabStop = False
        Me.txtFluidInFlowRate1.Visible = False
        '
        'cmbGeometry2
        '
        Me.cmbGeometry2.BackColor = System.Drawing.Color.DarkGray
        Me.cmbGeometry2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeometry2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGeometry2.Items.AddRange(New Object() {"S22-10", "S30-12", "S35-16"})
        Me.cmbGeometry2.Location = New System.Drawing.Point(416, 325)
        Me.cmbGeometry2.Name = "cmbGeometry2"
        Me.cmbGeometry2.Size = New System.Drawing.Size(100, 21)
        Me.cmbGeometry2.TabIndex = 47
        Me.cmbGeometry2.TabStop = False
        '
        'txtOutCodeFirstPart1
        '
        Me.txtOutCodeFirstPart1.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutCodeFirstPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutCodeFirstPart1.Location = New System.Drawing.Point(288, 325)
        Me.txtOutCodeFirstPart1.Name = "txtOutCodeFirstPart1"
        Me.txtOutCodeFirstPart1.ReadOnly = True
        Me.txtOutCodeFirstPart1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutCodeFirstPart1.TabIndex = 49
        Me.txtOutCodeFirstPart1.TabStop = False
        '
        'TextBox26
        '
        Me.TextBox26.AcceptsTab = True
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(288, 349)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 20)
        Me.TextBox26.TabIndex = 50
        Me.TextBox26.TabStop = False
        '
        'TextBox27
        '
        Me.TextBox27.AcceptsTab = True
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(288, 373)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 51
        Me.TextBox27.TabStop = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(416, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "S1_IN"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(560, 672)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "S1_OUT"
        '
        'txtInFlowRate2
        '
        Me.txtInFlowRate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtInFlowRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInFlowRate2.Location = New System.Drawing.Point(416, 55)
        Me.txtInFlowRate2.Name = "txtInFlowRate2"
        Me.txtInFlowRate2.Size = New System.Drawing.Size(100, 20)
        Me.txtInFlowRate2.TabIndex = 3
        '
        'txtInTemp2
        '
        Me.txtInTemp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtInTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInTemp2.Location = New System.Drawing.Point(416, 79)
        Me.txtInTemp2.Name = "txtInTemp2"
        Me.txtInTemp2.Size = New System.Drawing.Size(100, 20)
        Me.txtInTemp2.TabIndex = 4
        '
        'txtInHumidity2
        '
        Me.txtInHumidity2.BackColor = System.Drawing.Color.DarkGray
        Me.txtInHumidity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInHumidity2.Location = New System.Drawing.Point(416, 103)
        Me.txtInHumidity2.Name = "txtInHumidity2"
        Me.txtInHumidity2.Size = New System.Drawing.Size(100, 20)
        Me.txtInHumidity2.TabIndex = 5
        '
        'txtOutVelocity2
        '
        Me.txtOutVelocity2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutVelocity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutVelocity2.Location = New System.Drawing.Point(528, 127)
        Me.txtOutVelocity2.Name = "txtOutVelocity2"
        Me.txtOutVelocity2.ReadOnly = True
        Me.txtOutVelocity2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutVelocity2.TabIndex = 65
        Me.txtOutVelocity2.TabStop = False
        '
        'txtFluidOutCapacity2
        '
        Me.txtFluidOutCapacity2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutCapacity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutCapacity2.Location = New System.Drawing.Point(528, 183)
        Me.txtFluidOutCapacity2.Name = "txtFluidOutCapacity2"
        Me.txtFluidOutCapacity2.ReadOnly = True
        Me.txtFluidOutCapacity2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutCapacity2.TabIndex = 63
        Me.txtFluidOutCapacity2.TabStop = False
        '
        'txtFluidOutTemp2
        '
        Me.txtFluidOutTemp2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutTemp2.Location = New System.Drawing.Point(528, 264)
        Me.txtFluidOutTemp2.Name = "txtFluidOutTemp2"
        Me.txtFluidOutTemp2.ReadOnly = True
        Me.txtFluidOutTemp2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutTemp2.TabIndex = 60
        Me.txtFluidOutTemp2.TabStop = False
        '
        'txtInLength2
        '
        Me.txtInLength2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtInLength2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInLength2.Location = New System.Drawing.Point(416, 349)
        Me.txtInLength2.Name = "txtInLength2"
        Me.txtInLength2.Size = New System.Drawing.Size(100, 20)
        Me.txtInLength2.TabIndex = 9
        '
        'txtInHeight2
        '
        Me.txtInHeight2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtInHeight2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInHeight2.Location = New System.Drawing.Point(416, 373)
        Me.txtInHeight2.Name = "txtInHeight2"
        Me.txtInHeight2.Size = New System.Drawing.Size(100, 20)
        Me.txtInHeight2.TabIndex = 10
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(416, 397)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TabIndex = 14
        Me.TextBox43.TabStop = False
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(416, 445)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TextBox44.TabIndex = 15
        Me.TextBox44.TabStop = False
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(528, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "S1_OUT"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(448, 672)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "S1_IN"
        '
        'txtOutFlowRate2
        '
        Me.txtOutFlowRate2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtOutFlowRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutFlowRate2.Location = New System.Drawing.Point(528, 55)
        Me.txtOutFlowRate2.Name = "txtOutFlowRate2"
        Me.txtOutFlowRate2.ReadOnly = True
        Me.txtOutFlowRate2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutFlowRate2.TabIndex = 84
        Me.txtOutFlowRate2.TabStop = False
        '
        'txtOutHumidity2
        '
        Me.txtOutHumidity2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutHumidity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutHumidity2.Location = New System.Drawing.Point(528, 103)
        Me.txtOutHumidity2.Name = "txtOutHumidity2"
        Me.txtOutHumidity2.ReadOnly = True
        Me.txtOutHumidity2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutHumidity2.TabIndex = 82
        Me.txtOutHumidity2.TabStop = False
        '
        'txtInVelocity2
        '
        Me.txtInVelocity2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtInVelocity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInVelocity2.Location = New System.Drawing.Point(416, 127)
        Me.txtInVelocity2.Name = "txtInVelocity2"
        Me.txtInVelocity2.ReadOnly = True
        Me.txtInVelocity2.Size = New System.Drawing.Size(100, 20)
        Me.txtInVelocity2.TabIndex = 81
        Me.txtInVelocity2.TabStop = False
        '
        'txtFluidInCapacity2
        '
        Me.txtFluidInCapacity2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidInCapacity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInCapacity2.Location = New System.Drawing.Point(416, 183)
        Me.txtFluidInCapacity2.Name = "txtFluidInCapacity2"
        Me.txtFluidInCapacity2.ReadOnly = True
        Me.txtFluidInCapacity2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInCapacity2.TabIndex = 79
        Me.txtFluidInCapacity2.TabStop = False
        '
        'txtFluidInPressureDrop2
        '
        Me.txtFluidInPressureDrop2.BackColor = System.Drawing.Color.DarkGray
        Me.txtFluidInPressureDrop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInPressureDrop2.Location = New System.Drawing.Point(416, 216)
        Me.txtFluidInPressureDrop2.Name = "txtFluidInPressureDrop2"
        Me.txtFluidInPressureDrop2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInPressureDrop2.TabIndex = 7
        '
        'txtFluidOutVelocity2
        '
        Me.txtFluidOutVelocity2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutVelocity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutVelocity2.Location = New System.Drawing.Point(528, 240)
        Me.txtFluidOutVelocity2.Name = "txtFluidOutVelocity2"
        Me.txtFluidOutVelocity2.ReadOnly = True
        Me.txtFluidOutVelocity2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutVelocity2.TabIndex = 77
        Me.txtFluidOutVelocity2.TabStop = False
        '
        'txtFluidInTemp2
        '
        Me.txtFluidInTemp2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidInTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInTemp2.Location = New System.Drawing.Point(416, 264)
        Me.txtFluidInTemp2.Name = "txtFluidInTemp2"
        Me.txtFluidInTemp2.ReadOnly = True
        Me.txtFluidInTemp2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInTemp2.TabIndex = 76
        Me.txtFluidInTemp2.TabStop = False
        '
        'txtFluidInFlowRate2
        '
        Me.txtFluidInFlowRate2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidInFlowRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInFlowRate2.Location = New System.Drawing.Point(416, 288)
        Me.txtFluidInFlowRate2.Name = "txtFluidInFlowRate2"
        Me.txtFluidInFlowRate2.ReadOnly = True
        Me.txtFluidInFlowRate2.Size = New System.Drawing.Size(96, 20)
        Me.txtFluidInFlowRate2.TabIndex = 75
        Me.txtFluidInFlowRate2.TabStop = False
        Me.txtFluidInFlowRate2.Visible = False
        '
        'txtOutCodeFirstPart2
        '
        Me.txtOutCodeFirstPart2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutCodeFirstPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutCodeFirstPart2.Location = New System.Drawing.Point(528, 325)
        Me.txtOutCodeFirstPart2.Name = "txtOutCodeFirstPart2"
        Me.txtOutCodeFirstPart2.ReadOnly = True
        Me.txtOutCodeFirstPart2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutCodeFirstPart2.TabIndex = 89
        Me.txtOutCodeFirstPart2.TabStop = False
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(528, 349)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(100, 20)
        Me.TextBox56.TabIndex = 88
        Me.TextBox56.TabStop = False
        '
        'TextBox57
        '
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(528, 373)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(100, 20)
        Me.TextBox57.TabIndex = 87
        Me.TextBox57.TabStop = False
        '
        'txtInPressureDrop2
        '
        Me.txtInPressureDrop2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtInPressureDrop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInPressureDrop2.Location = New System.Drawing.Point(416, 151)
        Me.txtInPressureDrop2.Name = "txtInPressureDrop2"
        Me.txtInPressureDrop2.ReadOnly = True
        Me.txtInPressureDrop2.Size = New System.Drawing.Size(100, 20)
        Me.txtInPressureDrop2.TabIndex = 91
        Me.txtInPressureDrop2.TabStop = False
        '
        'txtFluidOutPressureDrop2
        '
        Me.txtFluidOutPressureDrop2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutPressureDrop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutPressureDrop2.Location = New System.Drawing.Point(528, 216)
        Me.txtFluidOutPressureDrop2.Name = "txtFluidOutPressureDrop2"
        Me.txtFluidOutPressureDrop2.ReadOnly = True
        Me.txtFluidOutPressureDrop2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutPressureDrop2.TabIndex = 92
        Me.txtFluidOutPressureDrop2.TabStop = False
        '
        'txtFluidInVelocity2
        '
        Me.txtFluidInVelocity2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtFluidInVelocity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidInVelocity2.Location = New System.Drawing.Point(416, 240)
        Me.txtFluidInVelocity2.Name = "txtFluidInVelocity2"
        Me.txtFluidInVelocity2.ReadOnly = True
        Me.txtFluidInVelocity2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidInVelocity2.TabIndex = 93
        Me.txtFluidInVelocity2.TabStop = False
        '
        'txtFluidOutFlowRate2
        '
        Me.txtFluidOutFlowRate2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFluidOutFlowRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutFlowRate2.Location = New System.Drawing.Point(416, 288)
        Me.txtFluidOutFlowRate2.Name = "txtFluidOutFlowRate2"
        Me.txtFluidOutFlowRate2.ReadOnly = True
        Me.txtFluidOutFlowRate2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutFlowRate2.TabIndex = 94
        Me.txtFluidOutFlowRate2.TabStop = False
        '
        'txtOutTemp2
        '
        Me.txtOutTemp2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutTemp2.Location = New System.Drawing.Point(528, 79)
        Me.txtOutTemp2.Name = "txtOutTemp2"
        Me.txtOutTemp2.ReadOnly = True
        Me.txtOutTemp2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutTemp2.TabIndex = 83
        Me.txtOutTemp2.TabStop = False
        '
        'txtOutPressureDrop2
        '
        Me.txtOutPressureDrop2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutPressureDrop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutPressureDrop2.Location = New System.Drawing.Point(528, 151)
        Me.txtOutPressureDrop2.Name = "txtOutPressureDrop2"
        Me.txtOutPressureDrop2.ReadOnly = True
        Me.txtOutPressureDrop2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutPressureDrop2.TabIndex = 97
        Me.txtOutPressureDrop2.TabStop = False
        '
        'cmbInFinSpacing2
        '
        Me.cmbInFinSpacing2.BackColor = System.Drawing.Color.DarkGray
        Me.cmbInFinSpacing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInFinSpacing2.Items.AddRange(New Object() {"1.6", "1.8", "2", "2.1", "2.3", "2.5", "2.8", "3", "3.2", "3.6", "4", "4.2", "5", "5.5", "6"})
        Me.cmbInFinSpacing2.Location = New System.Drawing.Point(416, 421)
        Me.cmbInFinSpacing2.Name = "cmbInFinSpacing2"
        Me.cmbInFinSpacing2.Size = New System.Drawing.Size(100, 21)
        Me.cmbInFinSpacing2.TabIndex = 98
        Me.cmbInFinSpacing2.TabStop = False
        '
        'txtOutFinSpacing1
        '
        Me.txtOutFinSpacing1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtOutFinSpacing1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutFinSpacing1.Location = New System.Drawing.Point(288, 421)
        Me.txtOutFinSpacing1.Name = "txtOutFinSpacing1"
        Me.txtOutFinSpacing1.ReadOnly = True
        Me.txtOutFinSpacing1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutFinSpacing1.TabIndex = 99
        Me.txtOutFinSpacing1.TabStop = False
        '
        'txtOutNumberOfCircuits1
        '
        Me.txtOutNumberOfCircuits1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtOutNumberOfCircuits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutNumberOfCircuits1.Location = New System.Drawing.Point(288, 445)
        Me.txtOutNumberOfCircuits1.Name = "txtOutNumberOfCircuits1"
        Me.txtOutNumberOfCircuits1.ReadOnly = True
        Me.txtOutNumberOfCircuits1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutNumberOfCircuits1.TabIndex = 100
        Me.txtOutNumberOfCircuits1.TabStop = False
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(288, 397)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 101
        Me.TextBox28.TabStop = False
        '
        'TextBox58
        '
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(528, 397)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(100, 20)
        Me.TextBox58.TabIndex = 102
        Me.TextBox58.TabStop = False
        '
        'txtOutFinSpacing2
        '
        Me.txtOutFinSpacing2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtOutFinSpacing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutFinSpacing2.Location = New System.Drawing.Point(528, 421)
        Me.txtOutFinSpacing2.Name = "txtOutFinSpacing2"
        Me.txtOutFinSpacing2.ReadOnly = True
        Me.txtOutFinSpacing2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutFinSpacing2.TabIndex = 103
        Me.txtOutFinSpacing2.TabStop = False
        '
        'txtOutNumberOfCircuits2
        '
        Me.txtOutNumberOfCircuits2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtOutNumberOfCircuits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutNumberOfCircuits2.Location = New System.Drawing.Point(528, 445)
        Me.txtOutNumberOfCircuits2.Name = "txtOutNumberOfCircuits2"
        Me.txtOutNumberOfCircuits2.ReadOnly = True
        Me.txtOutNumberOfCircuits2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutNumberOfCircuits2.TabIndex = 104
        Me.txtOutNumberOfCircuits2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(488, 648)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 105
        Me.Button1.TabStop = False
        Me.Button1.Text = "INPUT S1"
        '
        'txtOutCodeLastPart1
        '
        Me.txtOutCodeLastPart1.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutCodeLastPart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutCodeLastPart1.Location = New System.Drawing.Point(176, 472)
        Me.txtOutCodeLastPart1.Name = "txtOutCodeLastPart1"
        Me.txtOutCodeLastPart1.ReadOnly = True
        Me.txtOutCodeLastPart1.Size = New System.Drawing.Size(214, 20)
        Me.txtOutCodeLastPart1.TabIndex = 109
        Me.txtOutCodeLastPart1.TabStop = False
        '
        'txtOutCodeLastPart2
        '
        Me.txtOutCodeLastPart2.BackColor = System.Drawing.SystemColors.Window
        Me.txtOutCodeLastPart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutCodeLastPart2.Location = New System.Drawing.Point(416, 472)
        Me.txtOutCodeLastPart2.Name = "txtOutCodeLastPart2"
        Me.txtOutCodeLastPart2.ReadOnly = True
        Me.txtOutCodeLastPart2.Size = New System.Drawing.Size(214, 20)
        Me.txtOutCodeLastPart2.TabIndex = 110
        Me.txtOutCodeLastPart2.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(248, 648)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 111
        Me.Button5.TabStop = False
        Me.Button5.Text = "INPUT E1"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(16, 175)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 0)
        Me.Panel1.TabIndex = 114
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(16, 208)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(584, 0)
        Me.Panel2.TabIndex = 115
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(16, 341)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(584, 0)
        Me.Panel3.TabIndex = 116
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DarkGray
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(376, 546)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 23)
        Me.Button10.TabIndex = 16
        Me.Button10.Tag = "CALC"
        Me.Button10.Text = "CALC"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(464, 546)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 23)
        Me.Button11.TabIndex = 120
        Me.Button11.TabStop = False
        Me.Button11.Tag = "INFO"
        Me.Button11.Text = "INFO"
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(200, 546)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 23)
        Me.Button12.TabIndex = 122
        Me.Button12.TabStop = False
        Me.Button12.Tag = "CLEAR"
        Me.Button12.Text = "CLEAR"
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(288, 546)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 23)
        Me.Button13.TabIndex = 124
        Me.Button13.TabStop = False
        Me.Button13.Tag = "EXAMPLE"
        Me.Button13.Text = "EXAMPLE"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(112, 55)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 23)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "[m3/s]"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(112, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 23)
        Me.Label28.TabIndex = 127
        Me.Label28.Text = "[°C]"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(112, 103)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 23)
        Me.Label29.TabIndex = 128
        Me.Label29.Text = "%"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(112, 127)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 23)
        Me.Label30.TabIndex = 129
        Me.Label30.Text = "[m/s]"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(112, 151)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 23)
        Me.Label31.TabIndex = 130
        Me.Label31.Text = "[Pa]"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(112, 183)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 23)
        Me.Label32.TabIndex = 131
        Me.Label32.Text = "[kW]"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(112, 216)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 23)
        Me.Label33.TabIndex = 132
        Me.Label33.Text = "[kPa]"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(112, 240)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 23)
        Me.Label34.TabIndex = 133
        Me.Label34.Text = "[m/s]"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(112, 264)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 23)
        Me.Label35.TabIndex = 134
        Me.Label35.Text = "[°C]"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(112, 288)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 23)
        Me.Label36.TabIndex = 135
        Me.Label36.Text = "[l/s]"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(112, 445)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 23)
        Me.Label37.TabIndex = 140
        Me.Label37.Text = "n."
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(112, 421)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 23)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "[mm]"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(112, 397)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 23)
        Me.Label39.TabIndex = 138
        Me.Label39.Text = "n."
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(112, 373)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 23)
        Me.Label40.TabIndex = 137
        Me.Label40.Text = "[mm]"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(112, 349)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 23)
        Me.Label41.TabIndex = 136
        Me.Label41.Text = "[mm]"
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(24, 546)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 23)
        Me.Button15.TabIndex = 141
        Me.Button15.TabStop = False
        Me.Button15.Tag = "FLUID"
        Me.Button15.Text = "FLUID"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(16, 648)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 23)
        Me.Button16.TabIndex = 142
        Me.Button16.Text = "FT"
        '
        'rchOutTotalLength1
        '
        Me.rchOutTotalLength1.BackColor = System.Drawing.SystemColors.Window
        Me.rchOutTotalLength1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rchOutTotalLength1.Location = New System.Drawing.Point(288, 349)
        Me.rchOutTotalLength1.Multiline = False
        Me.rchOutTotalLength1.Name = "rchOutTotalLength1"
        Me.rchOutTotalLength1.ReadOnly = True
        Me.rchOutTotalLength1.Size = New System.Drawing.Size(100, 20)
        Me.rchOutTotalLength1.TabIndex = 143
        Me.rchOutTotalLength1.TabStop = False
        Me.rchOutTotalLength1.Text = ""
        '
        'rchOutTotalHeight1
        '
        Me.rchOutTotalHeight1.BackColor = System.Drawing.SystemColors.Window
        Me.rchOutTotalHeight1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rchOutTotalHeight1.Location = New System.Drawing.Point(288, 373)
        Me.rchOutTotalHeight1.Multiline = False
        Me.rchOutTotalHeight1.Name = "rchOutTotalHeight1"
        Me.rchOutTotalHeight1.ReadOnly = True
        Me.rchOutTotalHeight1.Size = New System.Drawing.Size(100, 20)
        Me.rchOutTotalHeight1.TabIndex = 144
        Me.rchOutTotalHeight1.TabStop = False
        Me.rchOutTotalHeight1.Text = ""
        '
        'rchOutTotalSurface1
        '
        Me.rchOutTotalSurface1.BackColor = System.Drawing.SystemColors.Window
        Me.rchOutTotalSurface1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rchOutTotalSurface1.Location = New System.Drawing.Point(288, 397)
        Me.rchOutTotalSurface1.Multiline = False
        Me.rchOutTotalSurface1.Name = "rchOutTotalSurface1"
        Me.rchOutTotalSurface1.ReadOnly = True
        Me.rchOutTotalSurface1.Size = New System.Drawing.Size(100, 20)
        Me.rchOutTotalSurface1.TabIndex = 145
        Me.rchOutTotalSurface1.TabStop = False
        Me.rchOutTotalSurface1.Text = ""
        '
        'rchOutTotalLength2
        '
        Me.rchOutTotalLength2.BackColor = System.Drawing.SystemColors.Window
        Me.rchOutTotalLength2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rchOutTotalLength2.Location = New System.Drawing.Point(528, 349)
        Me.rchOutTotalLength2.Multiline = False
        Me.rchOutTotalLength2.Name = "rchOutTotalLength2"
        Me.rchOutTotalLength2.ReadOnly = True
        Me.rchOutTotalLength2.Size = New System.Drawing.Size(100, 20)
        Me.rchOutTotalLength2.TabIndex = 146
        Me.rchOutTotalLength2.TabStop = False
        Me.rchOutTotalLength2.Text = ""
        '
        'rchOutTotalHeight2
        '
        Me.rchOutTotalHeight2.BackColor = System.Drawing.SystemColors.Window
        Me.rchOutTotalHeight2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rchOutTotalHeight2.Location = New System.Drawing.Point(528, 373)
        Me.rchOutTotalHeight2.Multiline = False
        Me.rchOutTotalHeight2.Name = "rchOutTotalHeight2"
        Me.rchOutTotalHeight2.ReadOnly = True
        Me.rchOutTotalHeight2.Size = New System.Drawing.Size(100, 20)
        Me.rchOutTotalHeight2.TabIndex = 147
        Me.rchOutTotalHeight2.TabStop = False
        Me.rchOutTotalHeight2.Text = ""
        '
        'rchOutTotalSurface2
        '
        Me.rchOutTotalSurface2.BackColor = System.Drawing.SystemColors.Window
        Me.rchOutTotalSurface2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rchOutTotalSurface2.Location = New System.Drawing.Point(528, 397)
        Me.rchOutTotalSurface2.Multiline = False
        Me.rchOutTotalSurface2.Name = "rchOutTotalSurface2"
        Me.rchOutTotalSurface2.ReadOnly = True
        Me.rchOutTotalSurface2.Size = New System.Drawing.Size(100, 20)
        Me.rchOutTotalSurface2.TabIndex = 148
        Me.rchOutTotalSurface2.TabStop = False
        Me.rchOutTotalSurface2.Text = ""
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(16, 183)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 16)
        Me.Label42.TabIndex = 149
        Me.Label42.Text = "G. C."
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(16, 325)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 16)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "DIM."
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(56, 472)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 16)
        Me.Label44.TabIndex = 151
        Me.Label44.Tag = "Code"
        Me.Label44.Text = "Code"
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(112, 546)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 23)
        Me.Button17.TabIndex = 152
        Me.Button17.TabStop = False
        Me.Button17.Tag = "TECH. DATA"
        Me.Button17.Text = "TECH. DATA"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(264, 504)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(96, 23)
        Me.Label45.TabIndex = 153
        Me.Label45.Tag = "Total Capacity"
        Me.Label45.Text = "Total Capacity"
        '
        'Label46
        '
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(456, 504)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 23)
        Me.Label46.TabIndex = 154
        Me.Label46.Tag = "Total Flow Rate"
        Me.Label46.Text = "Total Flow Rate"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(456, 528)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 23)
        Me.Label47.TabIndex = 155
        Me.Label47.Tag = "Total Press. Drop"
        Me.Label47.Text = "Total Press. Drop"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(264, 528)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 23)
        Me.Label48.TabIndex = 156
        Me.Label48.Tag = "Efficiency"
        Me.Label48.Text = "Efficiency"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(56, 504)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(96, 23)
        Me.Label49.TabIndex = 157
        Me.Label49.Tag = "Internal Fluid"
        Me.Label49.Text = "Internal Fluid"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(56, 528)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 23)
        Me.Label50.TabIndex = 158
        Me.Label50.Tag = "External Gas"
        Me.Label50.Text = "External Gas"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(352, 504)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 23)
        Me.Label51.TabIndex = 159
        Me.Label51.Text = "[kW]"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(544, 504)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 23)
        Me.Label52.TabIndex = 160
        Me.Label52.Text = "[l/s]"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(544, 528)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 23)
        Me.Label53.TabIndex = 161
        Me.Label53.Text = "[kPa]"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(352, 528)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 23)
        Me.Label54.TabIndex = 162
        Me.Label54.Text = "%"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(16, 504)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(32, 16)
        Me.Label56.TabIndex = 164
        Me.Label56.Text = "C. D."
        '
        'lblTotalCapacity
        '
        Me.lblTotalCapacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCapacity.ForeColor = System.Drawing.Color.Black
        Me.lblTotalCapacity.Location = New System.Drawing.Point(392, 504)
        Me.lblTotalCapacity.Name = "lblTotalCapacity"
        Me.lblTotalCapacity.Size = New System.Drawing.Size(48, 23)
        Me.lblTotalCapacity.TabIndex = 165
        '
        'lblTFR
        '
        Me.lblTFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTFR.ForeColor = System.Drawing.Color.Black
        Me.lblTFR.Location = New System.Drawing.Point(584, 504)
        Me.lblTFR.Name = "lblTFR"
        Me.lblTFR.Size = New System.Drawing.Size(48, 23)
        Me.lblTFR.TabIndex = 166
        '
        'lblTPD
        '
        Me.lblTPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTPD.ForeColor = System.Drawing.Color.Black
        Me.lblTPD.Location = New System.Drawing.Point(584, 528)
        Me.lblTPD.Name = "lblTPD"
        Me.lblTPD.Size = New System.Drawing.Size(48, 23)
        Me.lblTPD.TabIndex = 167
        '
        'lblETA
        '
        Me.lblETA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETA.ForeColor = System.Drawing.Color.Black
        Me.lblETA.Location = New System.Drawing.Point(392, 528)
        Me.lblETA.Name = "lblETA"
        Me.lblETA.Size = New System.Drawing.Size(48, 23)
        Me.lblETA.TabIndex = 168
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(136, 504)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(128, 23)
        Me.Label61.TabIndex = 169
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(136, 528)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(128, 23)
        Me.Label62.TabIndex = 170
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(552, 546)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 23)
        Me.Button18.TabIndex = 171
        Me.Button18.TabStop = False
        Me.Button18.Tag = "PRINT"
        Me.Button18.Text = "PRINT"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(688, 508)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 23)
        Me.Label55.TabIndex = 183
        Me.Label55.Text = "no ext int eff"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(688, 528)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 23)
        Me.Label63.TabIndex = 184
        Me.Label63.Text = "no  I-  I  O  IO"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(664, 546)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(32, 20)
        Me.TextBox71.TabIndex = 185
        Me.TextBox71.TabStop = False
        Me.TextBox71.Text = "0"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(704, 548)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(48, 23)
        Me.Label64.TabIndex = 186
        Me.Label64.Text = "counter"
        '
        'TextBox191
        '
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(8, 640)
        Me.TextBox191.Multiline = True
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox191.Size = New System.Drawing.Size(640, 96)
        Me.TextBox191.TabIndex = 187
        Me.TextBox191.TabStop = False
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(656, 672)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(32, 23)
        Me.Label65.TabIndex = 189
        Me.Label65.Text = "PL"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(656, 688)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 23)
        Me.Label66.TabIndex = 190
        Me.Label66.Text = "IFA"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(656, 704)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 23)
        Me.Label67.TabIndex = 191
        Me.Label67.Text = "EGA"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(656, 720)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(32, 23)
        Me.Label68.TabIndex = 192
        Me.Label68.Text = "PN"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(664, 656)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(48, 23)
        Me.Label69.TabIndex = 193
        Me.Label69.Text = "stampa"
        '
        'lblHR
        '
        Me.lblHR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHR.Location = New System.Drawing.Point(688, 672)
        Me.lblHR.Name = "lblHR"
        Me.lblHR.Size = New System.Drawing.Size(48, 23)
        Me.lblHR.TabIndex = 194
        Me.lblHR.Text = "Label70"
        '
        'lblIFA
        '
        Me.lblIFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIFA.Location = New System.Drawing.Point(688, 688)
        Me.lblIFA.Name = "lblIFA"
        Me.lblIFA.Size = New System.Drawing.Size(48, 23)
        Me.lblIFA.TabIndex = 195
        Me.lblIFA.Text = "Label71"
        '
        'lblEGA
        '
        Me.lblEGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEGA.Location = New System.Drawing.Point(688, 704)
        Me.lblEGA.Name = "lblEGA"
        Me.lblEGA.Size = New System.Drawing.Size(48, 23)
        Me.lblEGA.TabIndex = 196
        Me.lblEGA.Text = "Label72"
        '
        'lblNHR
        '
        Me.lblNHR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNHR.Location = New System.Drawing.Point(688, 720)
        Me.lblNHR.Name = "lblNHR"
        Me.lblNHR.Size = New System.Drawing.Size(48, 23)
        Me.lblNHR.TabIndex = 197
        Me.lblNHR.Text = "Label73"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(648, 413)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(192, 184)
        Me.Panel4.TabIndex = 198
        '
        'lblOutVolume1
        '
        Me.lblOutVolume1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutVolume1.Location = New System.Drawing.Point(864, 568)
        Me.lblOutVolume1.Name = "lblOutVolume1"
        Me.lblOutVolume1.Size = New System.Drawing.Size(48, 23)
        Me.lblOutVolume1.TabIndex = 206
        Me.lblOutVolume1.Text = "Label74"
        '
        'lblOutWeight1
        '
        Me.lblOutWeight1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutWeight1.Location = New System.Drawing.Point(864, 584)
        Me.lblOutWeight1.Name = "lblOutWeight1"
        Me.lblOutWeight1.Size = New System.Drawing.Size(48, 23)
        Me.lblOutWeight1.TabIndex = 205
        Me.lblOutWeight1.Text = "Label75"
        '
        'lblAirCondensedWater
        '
        Me.lblAirCondensedWater.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirCondensedWater.Location = New System.Drawing.Point(864, 600)
        Me.lblAirCondensedWater.Name = "lblAirCondensedWater"
        Me.lblAirCondensedWater.Size = New System.Drawing.Size(48, 23)
        Me.lblAirCondensedWater.TabIndex = 204
        Me.lblAirCondensedWater.Text = "Label76"
        '
        'lblOutVolume2
        '
        Me.lblOutVolume2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutVolume2.Location = New System.Drawing.Point(920, 568)
        Me.lblOutVolume2.Name = "lblOutVolume2"
        Me.lblOutVolume2.Size = New System.Drawing.Size(48, 23)
        Me.lblOutVolume2.TabIndex = 203
        Me.lblOutVolume2.Text = "Label77"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(840, 584)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(24, 23)
        Me.Label86.TabIndex = 210
        Me.Label86.Text = "W"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(840, 600)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 23)
        Me.Label88.TabIndex = 208
        Me.Label88.Text = "C"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(840, 568)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(24, 23)
        Me.Label89.TabIndex = 207
        Me.Label89.Text = "V"
        '
        'lblOutWeight2
        '
        Me.lblOutWeight2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutWeight2.Location = New System.Drawing.Point(920, 584)
        Me.lblOutWeight2.Name = "lblOutWeight2"
        Me.lblOutWeight2.Size = New System.Drawing.Size(48, 23)
        Me.lblOutWeight2.TabIndex = 215
        Me.lblOutWeight2.Text = "Label78"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(920, 600)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(48, 23)
        Me.Label79.TabIndex = 216
        Me.Label79.Text = "Label79"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(928, 552)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(24, 23)
        Me.Label80.TabIndex = 217
        Me.Label80.Text = "S"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(880, 552)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 23)
        Me.Label81.TabIndex = 218
        Me.Label81.Text = "E"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(712, 640)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(24, 23)
        Me.Label109.TabIndex = 246
        Me.Label109.Text = "T"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(712, 656)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(24, 23)
        Me.Label110.TabIndex = 245
        Me.Label110.Text = "eta"
        '
        'lblFrost
        '
        Me.lblFrost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrost.Location = New System.Drawing.Point(688, 624)
        Me.lblFrost.Name = "lblFrost"
        Me.lblFrost.Size = New System.Drawing.Size(56, 23)
        Me.lblFrost.TabIndex = 247
        Me.lblFrost.Text = "Label111"
        '
        'cmbInNumberOfCircuits2
        '
        Me.cmbInNumberOfCircuits2.BackColor = System.Drawing.Color.DarkGray
        Me.cmbInNumberOfCircuits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInNumberOfCircuits2.Location = New System.Drawing.Point(416, 445)
        Me.cmbInNumberOfCircuits2.Name = "cmbInNumberOfCircuits2"
        Me.cmbInNumberOfCircuits2.Size = New System.Drawing.Size(100, 21)
        Me.cmbInNumberOfCircuits2.TabIndex = 252
        Me.cmbInNumberOfCircuits2.TabStop = False
        '
        'cmbInNumberOfCircuits1
        '
        Me.cmbInNumberOfCircuits1.BackColor = System.Drawing.Color.DarkGray
        Me.cmbInNumberOfCircuits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInNumberOfCircuits1.Location = New System.Drawing.Point(176, 445)
        Me.cmbInNumberOfCircuits1.Name = "cmbInNumberOfCircuits1"
        Me.cmbInNumberOfCircuits1.Size = New System.Drawing.Size(100, 21)
        Me.cmbInNumberOfCircuits1.TabIndex = 256
        Me.cmbInNumberOfCircuits1.TabStop = False
        '
        'chkPostRoutine
        '
        Me.chkPostRoutine.Enabled = False
        Me.chkPostRoutine.Location = New System.Drawing.Point(752, 544)
        Me.chkPostRoutine.Name = "chkPostRoutine"
        Me.chkPostRoutine.Size = New System.Drawing.Size(16, 24)
        Me.chkPostRoutine.TabIndex = 257
        Me.chkPostRoutine.TabStop = False
        Me.chkPostRoutine.Text = "Enable post routing"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Black
        Me.TextBox72.Location = New System.Drawing.Point(584, 502)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(46, 20)
        Me.TextBox72.TabIndex = 15
        '
        'txtFluidOutReynolds1
        '
        Me.txtFluidOutReynolds1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtFluidOutReynolds1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutReynolds1.Location = New System.Drawing.Point(288, 288)
        Me.txtFluidOutReynolds1.Name = "txtFluidOutReynolds1"
        Me.txtFluidOutReynolds1.ReadOnly = True
        Me.txtFluidOutReynolds1.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutReynolds1.TabIndex = 261
        Me.txtFluidOutReynolds1.TabStop = False
        '
        'txtFluidOutReynolds2
        '
        Me.txtFluidOutReynolds2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtFluidOutReynolds2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluidOutReynolds2.Location = New System.Drawing.Point(528, 288)
        Me.txtFluidOutReynolds2.Name = "txtFluidOutReynolds2"
        Me.txtFluidOutReynolds2.ReadOnly = True
        Me.txtFluidOutReynolds2.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidOutReynolds2.TabIndex = 262
        Me.txtFluidOutReynolds2.TabStop = False
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Location = New System.Drawing.Point(56, 8)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox7.TabIndex = 263
        Me.ComboBox7.TabStop = False
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(457, 520)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(87, 3)
        Me.Label116.TabIndex = 264
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(56, 456)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(51, 3)
        Me.Label117.TabIndex = 265
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.DarkGray
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10", "12", "16", "20", "24"})
        Me.ComboBox8.Location = New System.Drawing.Point(176, 397)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox8.TabIndex = 266
        Me.ComboBox8.TabStop = False
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.DarkGray
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.Items.AddRange(New Object() {"3", "4", "5", "6", "8", "10", "12", "16", "20", "24"})
        Me.ComboBox9.Location = New System.Drawing.Point(416, 397)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox9.TabIndex = 267
        Me.ComboBox9.TabStop = False
        '
        'lblOutAirCondensedWater
        '
        Me.lblOutAirCondensedWater.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblOutAirCondensedWater.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutAirCondensedWater.Location = New System.Drawing.Point(354, 424)
        Me.lblOutAirCondensedWater.Name = "lblOutAirCondensedWater"
        Me.lblOutAirCondensedWater.Size = New System.Drawing.Size(34, 16)
        Me.lblOutAirCondensedWater.TabIndex = 268
        '
        'txtOutLength1
        '
        Me.txtOutLength1.BackColor = System.Drawing.Color.DarkGray
        Me.txtOutLength1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutLength1.Location = New System.Drawing.Point(288, 349)
        Me.txtOutLength1.Name = "txtOutLength1"
        Me.txtOutLength1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutLength1.TabIndex = 11
        Me.txtOutLength1.Text = "1393"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(288, 373)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(100, 20)
        Me.TextBox78.TabIndex = 12
        Me.TextBox78.Text = "860"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(528, 349)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(100, 20)
        Me.TextBox79.TabIndex = 13
        Me.TextBox79.Text = "1343"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(528, 373)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(100, 20)
        Me.TextBox80.TabIndex = 14
        Me.TextBox80.Text = "900"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(344, 353)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 13)
        Me.Label119.TabIndex = 275
        Me.Label119.Text = "L.T."
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(344, 377)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(32, 13)
        Me.Label120.TabIndex = 276
        Me.Label120.Text = "H.T."
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(584, 353)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 13)
        Me.Label121.TabIndex = 277
        Me.Label121.Text = "L.T."
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(584, 377)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(32, 13)
        Me.Label122.TabIndex = 278
        Me.Label122.Text = "H.T."
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(56, 365)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(51, 3)
        Me.Label123.TabIndex = 279
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(56, 389)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(51, 3)
        Me.Label124.TabIndex = 280
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.SystemColors.Window
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(344, 401)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(26, 16)
        Me.Label125.TabIndex = 283
        Me.Label125.Text = "S.T."
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.SystemColors.Window
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(584, 401)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(26, 16)
        Me.Label126.TabIndex = 284
        Me.Label126.Text = "S.T."
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(176, 349)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(100, 20)
        Me.TextBox81.TabIndex = 285
        Me.TextBox81.TabStop = False
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(176, 373)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(100, 20)
        Me.TextBox82.TabIndex = 286
        Me.TextBox82.TabStop = False
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(416, 349)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(100, 20)
        Me.TextBox83.TabIndex = 287
        Me.TextBox83.TabStop = False
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(416, 373)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TextBox84.TabIndex = 288
        Me.TextBox84.TabStop = False
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(664, 417)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(32, 20)
        Me.TextBox85.TabIndex = 289
        Me.TextBox85.TabStop = False
        Me.TextBox85.Text = "0,3"
        '
        'lblNrPieces
        '
        Me.lblNrPieces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrPieces.Location = New System.Drawing.Point(56, 32)
        Me.lblNrPieces.Name = "lblNrPieces"
        Me.lblNrPieces.Size = New System.Drawing.Size(56, 16)
        Me.lblNrPieces.TabIndex = 295
        Me.lblNrPieces.Tag = "Pieces n."
        Me.lblNrPieces.Text = "Pieces n."
        '
        'cmbNrPiecesE
        '
        Me.cmbNrPiecesE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNrPiecesE.FormattingEnabled = True
        Me.cmbNrPiecesE.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbNrPiecesE.Location = New System.Drawing.Point(175, 29)
        Me.cmbNrPiecesE.Name = "cmbNrPiecesE"
        Me.cmbNrPiecesE.Size = New System.Drawing.Size(100, 21)
        Me.cmbNrPiecesE.TabIndex = 296
        '
        'cmbNrPiecesS
        '
        Me.cmbNrPiecesS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNrPiecesS.FormattingEnabled = True
        Me.cmbNrPiecesS.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbNrPiecesS.Location = New System.Drawing.Point(416, 29)
        Me.cmbNrPiecesS.Name = "cmbNrPiecesS"
        Me.cmbNrPiecesS.Size = New System.Drawing.Size(100, 21)
        Me.cmbNrPiecesS.TabIndex = 297
        '
        'frmMonorec
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(646, 583)
        Me.Controls.Add(Me.cmbNrPiecesS)
        Me.Controls.Add(Me.cmbNrPiecesE)
        Me.Controls.Add(Me.lblNrPieces)
        Me.Controls.Add(Me.txtOutHumidity1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.txtOutLength1)
        Me.Controls.Add(Me.lblOutAirCondensedWater)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.txtFluidOutReynolds2)
        Me.Controls.Add(Me.txtFluidOutReynolds1)
        Me.Controls.Add(Me.txtFluidOutFlowRate1)
        Me.Controls.Add(Me.txtFluidInFlowRate1)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.chkPostRoutine)
        Me.Controls.Add(Me.cmbInNumberOfCircuits1)
        Me.Controls.Add(Me.cmbInNumberOfCircuits2)
        Me.Controls.Add(Me.lblAirCondensedWater)
        Me.Controls.Add(Me.lblOutWeight1)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.lblOutVolume1)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.lblOutWeight2)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.lblOutVolume2)
        Me.Controls.Add(Me.lblNHR)
        Me.Controls.Add(Me.lblEGA)
        Me.Controls.Add(Me.lblIFA)
        Me.Controls.Add(Me.lblHR)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.lblETA)
        Me.Controls.Add(Me.lblTPD)
        Me.Controls.Add(Me.lblTFR)
        Me.Controls.Add(Me.lblTotalCapacity)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.rchOutTotalSurface2)
        Me.Controls.Add(Me.rchOutTotalHeight2)
        Me.Controls.Add(Me.rchOutTotalLength2)
        Me.Controls.Add(Me.rchOutTotalSurface1)
        Me.Controls.Add(Me.rchOutTotalHeight1)
        Me.Controls.Add(Me.rchOutTotalLength1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txtOutCodeLastPart2)
        Me.Controls.Add(Me.txtOutCodeLastPart1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtOutNumberOfCircuits2)
        Me.Controls.Add(Me.txtOutFinSpacing2)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.txtOutNumberOfCircuits1)
        Me.Controls.Add(Me.txtOutFinSpacing1)
        Me.Controls.Add(Me.cmbInFinSpacing2)
        Me.Controls.Add(Me.txtOutPressureDrop2)
        Me.Controls.Add(Me.txtFluidOutFlowRate2)
        Me.Controls.Add(Me.txtFluidInVelocity2)
        Me.Controls.Add(Me.txtFluidOutPressureDrop2)
        Me.Controls.Add(Me.txtInPressureDrop2)
        Me.Controls.Add(Me.txtOutCodeFirstPart2)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.txtOutFlowRate2)
        Me.Controls.Add(Me.txtOutTemp2)
        Me.Controls.Add(Me.txtOutHumidity2)
        Me.Controls.Add(Me.txtInVelocity2)
        Me.Controls.Add(Me.txtFluidInCapacity2)
        Me.Controls.Add(Me.txtFluidInPressureDrop2)
        Me.Controls.Add(Me.txtFluidOutVelocity2)
        Me.Controls.Add(Me.txtFluidInTemp2)
        Me.Controls.Add(Me.txtFluidInFlowRate2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtInFlowRate2)
        Me.Controls.Add(Me.txtInTemp2)
        Me.Controls.Add(Me.txtInHumidity2)
        Me.Controls.Add(Me.txtOutVelocity2)
        Me.Controls.Add(Me.txtFluidOutCapacity2)
        Me.Controls.Add(Me.txtFluidOutTemp2)
        Me.Controls.Add(Me.txtInLength2)
        Me.Controls.Add(Me.txtInHeight2)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.txtOutCodeFirstPart1)
        Me.Controls.Add(Me.cmbGeometry2)
        Me.Controls.Add(Me.txtFluidInTemp1)
        Me.Controls.Add(Me.txtFluidOutVelocity1)
        Me.Controls.Add(Me.txtFluidInPressureDrop1)
        Me.Controls.Add(Me.txtFluidInCapacity1)
        Me.Controls.Add(Me.txtOutPressureDrop1)
        Me.Controls.Add(Me.cmbInFinSpacing1)
        Me.Controls.Add(Me.cmbGeometry1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtInVelocity1)
        Me.Controls.Add(Me.txtOutTemp1)
        Me.Controls.Add(Me.txtOutFlowRate1)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.txtInHeight1)
        Me.Controls.Add(Me.txtInLength1)
        Me.Controls.Add(Me.txtFluidOutTemp1)
        Me.Controls.Add(Me.txtFluidInVelocity1)
        Me.Controls.Add(Me.txtFluidOutPressureDrop1)
        Me.Controls.Add(Me.txtFluidOutCapacity1)
        Me.Controls.Add(Me.txtInPressureDrop1)
        Me.Controls.Add(Me.txtOutVelocity1)
        Me.Controls.Add(Me.txtInHumidity1)
        Me.Controls.Add(Me.txtInTemp1)
        Me.Controls.Add(Me.txtInFlowRate1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.lblFrost)
        Me.Controls.Add(Me.Label80)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(652, 608)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(652, 608)
        Me.Name = "frmMonorec"
        Me.Text = "Monorec"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

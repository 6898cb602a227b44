<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMonorecTechData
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMonorecTechData))
        Me.lblLC_S3012 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtLC_S3012 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.lblLC_S2210 = New System.Windows.Forms.Label()
        Me.txtLC_S2210 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblDehumidificationPerc = New System.Windows.Forms.Label()
        Me.txtDehumidification = New System.Windows.Forms.TextBox()
        Me.lblDehumidification = New System.Windows.Forms.Label()
        Me.txtLC_S3516 = New System.Windows.Forms.TextBox()
        Me.lblLC_S3516 = New System.Windows.Forms.Label()
        Me.txtCurrency = New System.Windows.Forms.TextBox()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.txtCost = New System.Windows.Forms.TextBox()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.lblCostUnit = New System.Windows.Forms.Label()
        Me.lblRangeCalculation = New System.Windows.Forms.Label()
        Me.chkRangeCalculation = New System.Windows.Forms.CheckBox()
        Me.lblWorkHoursUnit = New System.Windows.Forms.Label()
        Me.txtWorkHours = New System.Windows.Forms.TextBox()
        Me.lblWorkHours = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblLC_S3012
        '
        Me.lblLC_S3012.AutoSize = True
        Me.lblLC_S3012.Location = New System.Drawing.Point(11, 376)
        Me.lblLC_S3012.Name = "lblLC_S3012"
        Me.lblLC_S3012.Size = New System.Drawing.Size(57, 13)
        Me.lblLC_S3012.TabIndex = 0
        Me.lblLC_S3012.Text = "LC S30-12"
        Me.lblLC_S3012.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "Height Above Sea Level"
        Me.Label2.Text = "Height Above Sea Level"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "Safety Factor E"
        Me.Label3.Text = "Safety Factor E"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Tag = "Safety Factor S"
        Me.Label4.Text = "Safety Factor S"
        '
        'txtLC_S3012
        '
        Me.txtLC_S3012.Location = New System.Drawing.Point(176, 372)
        Me.txtLC_S3012.Name = "txtLC_S3012"
        Me.txtLC_S3012.Size = New System.Drawing.Size(56, 20)
        Me.txtLC_S3012.TabIndex = 998
        Me.txtLC_S3012.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(175, 102)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 20)
        Me.TextBox2.TabIndex = 8
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(175, 132)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(56, 20)
        Me.TextBox3.TabIndex = 9
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(175, 162)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(56, 20)
        Me.TextBox4.TabIndex = 10
        '
        'cmdOK
        '
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(97, 345)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 999
        Me.cmdOK.Text = "OK"
        '
        'lblLC_S2210
        '
        Me.lblLC_S2210.AutoSize = True
        Me.lblLC_S2210.Location = New System.Drawing.Point(11, 346)
        Me.lblLC_S2210.Name = "lblLC_S2210"
        Me.lblLC_S2210.Size = New System.Drawing.Size(57, 13)
        Me.lblLC_S2210.TabIndex = 11
        Me.lblLC_S2210.Text = "LC S22-10"
        Me.lblLC_S2210.Visible = False
        '
        'txtLC_S2210
        '
        Me.txtLC_S2210.Location = New System.Drawing.Point(176, 342)
        Me.txtLC_S2210.Name = "txtLC_S2210"
        Me.txtLC_S2210.ReadOnly = True
        Me.txtLC_S2210.Size = New System.Drawing.Size(56, 20)
        Me.txtLC_S2210.TabIndex = 12
        Me.txtLC_S2210.TabStop = False
        Me.txtLC_S2210.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(239, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "m"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(239, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 23)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "%"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(239, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "%"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(255, 445)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(56, 20)
        Me.TextBox6.TabIndex = 2
        Me.TextBox6.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(90, 449)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Tag = "DELTA CAPACITY TEMP"
        Me.Label9.Text = "DELTA CAPACITY TEMP"
        Me.Label9.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(319, 445)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "T"
        Me.CheckBox1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Tag = "REYNOLDS LIMIT"
        Me.Label10.Text = "REYNOLDS LIMIT"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(175, 12)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(56, 20)
        Me.TextBox7.TabIndex = 4
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(282, 476)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(56, 20)
        Me.TextBox8.TabIndex = 5
        Me.TextBox8.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(104, 483)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Tag = "PARAMETER   V"
        Me.Label11.Text = "PARAMETER   V"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(239, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 23)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Pa"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(239, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 23)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Pa"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(175, 42)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(56, 20)
        Me.TextBox9.TabIndex = 6
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(175, 72)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(56, 20)
        Me.TextBox10.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Tag = "Pressure Drop   E.G.   S"
        Me.Label14.Text = "Pressure Drop   E.G.   S"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Tag = "Pressure Drop   E.G.   E"
        Me.Label15.Text = "Pressure Drop   E.G.   E"
        '
        'lblDehumidificationPerc
        '
        Me.lblDehumidificationPerc.AutoSize = True
        Me.lblDehumidificationPerc.Location = New System.Drawing.Point(239, 196)
        Me.lblDehumidificationPerc.Name = "lblDehumidificationPerc"
        Me.lblDehumidificationPerc.Size = New System.Drawing.Size(15, 13)
        Me.lblDehumidificationPerc.TabIndex = 83
        Me.lblDehumidificationPerc.Text = "%"
        '
        'txtDehumidification
        '
        Me.txtDehumidification.Location = New System.Drawing.Point(176, 192)
        Me.txtDehumidification.Name = "txtDehumidification"
        Me.txtDehumidification.Size = New System.Drawing.Size(56, 20)
        Me.txtDehumidification.TabIndex = 12
        Me.txtDehumidification.Text = "100"
        '
        'lblDehumidification
        '
        Me.lblDehumidification.AutoSize = True
        Me.lblDehumidification.Location = New System.Drawing.Point(10, 196)
        Me.lblDehumidification.Name = "lblDehumidification"
        Me.lblDehumidification.Size = New System.Drawing.Size(120, 13)
        Me.lblDehumidification.TabIndex = 81
        Me.lblDehumidification.Tag = "Deumidificazione Factor"
        Me.lblDehumidification.Text = "Deumidificazione Factor"
        '
        'txtLC_S3516
        '
        Me.txtLC_S3516.Location = New System.Drawing.Point(176, 402)
        Me.txtLC_S3516.Name = "txtLC_S3516"
        Me.txtLC_S3516.ReadOnly = True
        Me.txtLC_S3516.Size = New System.Drawing.Size(56, 20)
        Me.txtLC_S3516.TabIndex = 5
        Me.txtLC_S3516.TabStop = False
        Me.txtLC_S3516.Visible = False
        '
        'lblLC_S3516
        '
        Me.lblLC_S3516.AutoSize = True
        Me.lblLC_S3516.Location = New System.Drawing.Point(11, 406)
        Me.lblLC_S3516.Name = "lblLC_S3516"
        Me.lblLC_S3516.Size = New System.Drawing.Size(57, 13)
        Me.lblLC_S3516.TabIndex = 84
        Me.lblLC_S3516.Text = "LC S35-16"
        Me.lblLC_S3516.Visible = False
        '
        'txtCurrency
        '
        Me.txtCurrency.Location = New System.Drawing.Point(176, 222)
        Me.txtCurrency.Name = "txtCurrency"
        Me.txtCurrency.Size = New System.Drawing.Size(56, 20)
        Me.txtCurrency.TabIndex = 13
        Me.txtCurrency.Text = "EUR"
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.Location = New System.Drawing.Point(10, 226)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(49, 13)
        Me.lblCurrency.TabIndex = 1001
        Me.lblCurrency.Tag = "Currency"
        Me.lblCurrency.Text = "Currency"
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(176, 252)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(56, 20)
        Me.txtCost.TabIndex = 14
        Me.txtCost.Text = "0"
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Location = New System.Drawing.Point(10, 256)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(28, 13)
        Me.lblCost.TabIndex = 1003
        Me.lblCost.Tag = "Cost"
        Me.lblCost.Text = "Cost"
        '
        'lblCostUnit
        '
        Me.lblCostUnit.AutoSize = True
        Me.lblCostUnit.Location = New System.Drawing.Point(239, 256)
        Me.lblCostUnit.Name = "lblCostUnit"
        Me.lblCostUnit.Size = New System.Drawing.Size(38, 13)
        Me.lblCostUnit.TabIndex = 1004
        Me.lblCostUnit.Text = "/ kWh"
        '
        'lblRangeCalculation
        '
        Me.lblRangeCalculation.AutoSize = True
        Me.lblRangeCalculation.Location = New System.Drawing.Point(10, 316)
        Me.lblRangeCalculation.Name = "lblRangeCalculation"
        Me.lblRangeCalculation.Size = New System.Drawing.Size(93, 13)
        Me.lblRangeCalculation.TabIndex = 1005
        Me.lblRangeCalculation.Tag = "Range calculation"
        Me.lblRangeCalculation.Text = "Range calculation"
        '
        'chkRangeCalculation
        '
        Me.chkRangeCalculation.AutoSize = True
        Me.chkRangeCalculation.Location = New System.Drawing.Point(176, 315)
        Me.chkRangeCalculation.Name = "chkRangeCalculation"
        Me.chkRangeCalculation.Size = New System.Drawing.Size(15, 14)
        Me.chkRangeCalculation.TabIndex = 16
        Me.chkRangeCalculation.UseVisualStyleBackColor = True
        '
        'lblWorkHoursUnit
        '
        Me.lblWorkHoursUnit.AutoSize = True
        Me.lblWorkHoursUnit.Location = New System.Drawing.Point(239, 287)
        Me.lblWorkHoursUnit.Name = "lblWorkHoursUnit"
        Me.lblWorkHoursUnit.Size = New System.Drawing.Size(13, 13)
        Me.lblWorkHoursUnit.TabIndex = 1009
        Me.lblWorkHoursUnit.Text = "h"
        '
        'txtWorkHours
        '
        Me.txtWorkHours.Location = New System.Drawing.Point(176, 283)
        Me.txtWorkHours.Name = "txtWorkHours"
        Me.txtWorkHours.Size = New System.Drawing.Size(56, 20)
        Me.txtWorkHours.TabIndex = 15
        Me.txtWorkHours.Text = "24"
        '
        'lblWorkHours
        '
        Me.lblWorkHours.AutoSize = True
        Me.lblWorkHours.Location = New System.Drawing.Point(10, 287)
        Me.lblWorkHours.Name = "lblWorkHours"
        Me.lblWorkHours.Size = New System.Drawing.Size(62, 13)
        Me.lblWorkHours.TabIndex = 1008
        Me.lblWorkHours.Tag = "Work hours"
        Me.lblWorkHours.Text = "Work hours"
        '
        'frmMonorecTechData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(282, 463)
        Me.Controls.Add(Me.lblWorkHoursUnit)
        Me.Controls.Add(Me.txtWorkHours)
        Me.Controls.Add(Me.lblWorkHours)
        Me.Controls.Add(Me.chkRangeCalculation)
        Me.Controls.Add(Me.lblRangeCalculation)
        Me.Controls.Add(Me.lblCostUnit)
        Me.Controls.Add(Me.txtCost)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.txtCurrency)
        Me.Controls.Add(Me.lblCurrency)
        Me.Controls.Add(Me.txtLC_S3516)
        Me.Controls.Add(Me.lblLC_S3516)
        Me.Controls.Add(Me.lblDehumidificationPerc)
        Me.Controls.Add(Me.txtDehumidification)
        Me.Controls.Add(Me.lblDehumidification)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtLC_S2210)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.txtLC_S3012)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblLC_S2210)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLC_S3012)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(290, 490)
        Me.MinimumSize = New System.Drawing.Size(290, 410)
        Me.Name = "frmMonorecTechData"
        Me.Tag = "Technic. Data"
        Me.Text = "Technic. Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblLC_S3012 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtLC_S3012 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents lblLC_S2210 As System.Windows.Forms.Label
    Friend WithEvents txtLC_S2210 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblDehumidificationPerc As System.Windows.Forms.Label
    Friend WithEvents txtDehumidification As System.Windows.Forms.TextBox
    Friend WithEvents lblDehumidification As System.Windows.Forms.Label
    Friend WithEvents txtLC_S3516 As System.Windows.Forms.TextBox
    Friend WithEvents lblLC_S3516 As System.Windows.Forms.Label
    Friend WithEvents txtCurrency As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents lblCostUnit As System.Windows.Forms.Label
    Friend WithEvents lblRangeCalculation As System.Windows.Forms.Label
    Friend WithEvents chkRangeCalculation As System.Windows.Forms.CheckBox
    Friend WithEvents lblWorkHoursUnit As System.Windows.Forms.Label
    Friend WithEvents txtWorkHours As System.Windows.Forms.TextBox
    Friend WithEvents lblWorkHours As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class

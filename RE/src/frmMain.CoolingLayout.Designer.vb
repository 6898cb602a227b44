Imports System.Math
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ComponentModel.ComponentResourceManager
Imports System.Net.Mail
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry.Size = New System.Drawing.Size(48, 15)
        Me.lblRiscaldanteAriaPerditaDiCarico_Dry.TabIndex = 32
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(147, 31)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(48, 18)
        Me.TextBox192.TabIndex = 0
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(115, 139)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(22, 15)
        Me.Label184.TabIndex = 24
        Me.Label184.Text = "Pa"
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(115, 121)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(18, 15)
        Me.Label185.TabIndex = 23
        Me.Label185.Text = "%"
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(115, 103)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(21, 15)
        Me.Label186.TabIndex = 22
        Me.Label186.Text = "°C"
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(115, 85)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(18, 15)
        Me.Label187.TabIndex = 21
        Me.Label187.Text = "%"
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(115, 67)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(21, 15)
        Me.Label188.TabIndex = 20
        Me.Label188.Text = "°C"
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(115, 49)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(28, 15)
        Me.Label189.TabIndex = 19
        Me.Label189.Text = "m/s"
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(115, 31)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(32, 15)
        Me.Label190.TabIndex = 18
        Me.Label190.Text = "m³/s"
        Me.lblRiscaldanteAriaPerditaDiCarico.AutoSize = True
        Me.lblRiscaldanteAriaPerditaDiCarico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiscaldanteAriaPerditaDiCarico.ForeColor = System.Drawing.Color.Black
        Me.lblRiscaldanteAriaPerditaDiCarico.Location = New System.Drawing.Point(197, 139)
        Me.lblRiscaldanteAriaPerditaDiCarico.Name = "lblRiscaldanteAriaPerditaDiCarico"
        Me.lblRiscaldanteAriaPerditaDiCarico.Size = New System.Drawing.Size(0, 15)
        Me.lblRiscaldanteAriaPerditaDiCarico.TabIndex = 31
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(197, 121)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(0, 15)
        Me.Label195.TabIndex = 30
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(197, 103)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(0, 15)
        Me.Label194.TabIndex = 29
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(197, 85)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(0, 15)
        Me.Label193.TabIndex = 28
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(197, 67)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(0, 15)
        Me.Label192.TabIndex = 27
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(197, 49)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(0, 15)
        Me.Label191.TabIndex = 26
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(197, 31)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(0, 15)
        Me.Label197.TabIndex = 25
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(8, 139)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(107, 15)
        Me.Label183.TabIndex = 17
        Me.Label183.Text = "Caduta Pressione"
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(8, 121)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(72, 15)
        Me.Label182.TabIndex = 16
        Me.Label182.Text = "Umidità Out"
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(8, 103)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(99, 15)
        Me.Label181.TabIndex = 15
        Me.Label181.Text = "Temperatura Out"
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(8, 85)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(63, 15)
        Me.Label180.TabIndex = 14
        Me.Label180.Text = "Umidità In"
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(147, 103)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(48, 18)
        Me.TextBox196.TabIndex = 4
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(147, 85)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(48, 18)
        Me.TextBox195.TabIndex = 3
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(147, 67)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(48, 18)
        Me.TextBox194.TabIndex = 2
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(147, 49)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(48, 18)
        Me.TextBox193.TabIndex = 1
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(8, 67)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(90, 15)
        Me.Label179.TabIndex = 8
        Me.Label179.Text = "Temperatura In"
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(8, 49)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(49, 15)
        Me.Label178.TabIndex = 7
        Me.Label178.Text = "Velocità"
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(8, 31)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(46, 15)
        Me.Label177.TabIndex = 6
        Me.Label177.Text = "Portata"
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label525.Location = New System.Drawing.Point(127, 432)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(48, 12)
        Me.Label525.TabIndex = 46
        Me.Label525.Text = "123456"
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label526.Location = New System.Drawing.Point(127, 444)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(48, 12)
        Me.Label526.TabIndex = 45
        Me.Label526.Text = "123456"
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label521.Location = New System.Drawing.Point(15, 432)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(48, 12)
        Me.Label521.TabIndex = 44
        Me.Label521.Text = "123456"
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label522.Location = New System.Drawing.Point(15, 444)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(48, 12)
        Me.Label522.TabIndex = 43
        Me.Label522.Text = "123456"
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label523.Location = New System.Drawing.Point(71, 432)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(48, 12)
        Me.Label523.TabIndex = 42
        Me.Label523.Text = "123456"
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label524.Location = New System.Drawing.Point(71, 444)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(48, 12)
        Me.Label524.TabIndex = 41
        Me.Label524.Text = "123456"
        Me.Button107.BackColor = System.Drawing.Color.Transparent
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button107.Location = New System.Drawing.Point(97, 349)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(72, 44)
        Me.Button107.TabIndex = 40
        Me.Button107.TabStop = False
        Me.Button107.Text = "Disegni"
        Me.Button107.UseVisualStyleBackColor = False
        Me.btnCalcCoolingCoil.BackColor = System.Drawing.Color.Transparent
        Me.btnCalcCoolingCoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCalcCoolingCoil.Location = New System.Drawing.Point(269, 198)
        Me.btnCalcCoolingCoil.Name = "btnCalcCoolingCoil"
        Me.btnCalcCoolingCoil.Size = New System.Drawing.Size(72, 44)
        Me.btnCalcCoolingCoil.TabIndex = 39
        Me.btnCalcCoolingCoil.TabStop = False
        Me.btnCalcCoolingCoil.Text = "Calcola"
        Me.btnCalcCoolingCoil.UseVisualStyleBackColor = False
        Me.Button105.BackColor = System.Drawing.Color.Transparent
        Me.Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button105.Location = New System.Drawing.Point(269, 151)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(72, 44)
        Me.Button105.TabIndex = 38
        Me.Button105.TabStop = False
        Me.Button105.Text = "Stampa"
        Me.Button105.UseVisualStyleBackColor = False
        Me.Button61.BackColor = System.Drawing.Color.Transparent
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button61.Location = New System.Drawing.Point(181, 349)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(72, 44)
        Me.Button61.TabIndex = 37
        Me.Button61.TabStop = False
        Me.Button61.Text = "Prezzo"
        Me.Button61.UseVisualStyleBackColor = False
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(183, 438)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(88, 18)
        Me.Button62.TabIndex = 36
        Me.Button62.TabStop = False
        Me.Button62.Text = "Button62 vedi"
        Me.Button63.BackColor = System.Drawing.Color.Transparent
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button63.Location = New System.Drawing.Point(13, 349)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(72, 44)
        Me.Button63.TabIndex = 35
        Me.Button63.TabStop = False
        Me.Button63.Text = "Archivio"
        Me.Button63.UseVisualStyleBackColor = False
        Me.GroupBox24.Controls.Add(Me.Label342)
        Me.GroupBox24.Controls.Add(Me.Label343)
        Me.GroupBox24.Controls.Add(Me.Label344)
        Me.GroupBox24.Controls.Add(Me.Label345)
        Me.GroupBox24.Controls.Add(Me.Label346)
        Me.GroupBox24.Controls.Add(Me.Label347)
        Me.GroupBox24.Controls.Add(Me.Label348)
        Me.GroupBox24.Controls.Add(Me.Label349)
        Me.GroupBox24.Controls.Add(Me.Label350)
        Me.GroupBox24.Controls.Add(Me.Label351)
        Me.GroupBox24.Controls.Add(Me.Label352)
        Me.GroupBox24.Controls.Add(Me.Label353)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(269, 346)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(341, 48)
        Me.GroupBox24.TabIndex = 34
        Me.GroupBox24.TabStop = False
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.Location = New System.Drawing.Point(294, 8)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(39, 14)
        Me.Label342.TabIndex = 67
        Me.Label342.Text = "*10^-4"
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Location = New System.Drawing.Point(284, 8)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(13, 14)
        Me.Label343.TabIndex = 65
        Me.Label343.Text = "0"
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.Location = New System.Drawing.Point(286, 26)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(52, 14)
        Me.Label344.TabIndex = 66
        Me.Label344.Text = "Counter"
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(184, 26)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(73, 14)
        Me.Label345.TabIndex = 62
        Me.Label345.Text = "Tipo di Flusso"
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(184, 8)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(87, 14)
        Me.Label346.TabIndex = 61
        Me.Label346.Text = "Fattore di Sporc."
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label347.Location = New System.Drawing.Point(264, 26)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(0, 15)
        Me.Label347.TabIndex = 64
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Black
        Me.Label348.Location = New System.Drawing.Point(144, 26)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(13, 14)
        Me.Label348.TabIndex = 60
        Me.Label348.Text = "0"
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Black
        Me.Label349.Location = New System.Drawing.Point(144, 8)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(40, 14)
        Me.Label349.TabIndex = 59
        Me.Label349.Text = "101,33"
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(116, 26)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(17, 14)
        Me.Label350.TabIndex = 58
        Me.Label350.Text = "%"
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(116, 8)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(24, 14)
        Me.Label351.TabIndex = 57
        Me.Label351.Text = "kPa"
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(4, 26)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(104, 14)
        Me.Label352.TabIndex = 56
        Me.Label352.Text = "Fattore di Sicurezza"
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(4, 8)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(116, 14)
        Me.Label353.TabIndex = 55
        Me.Label353.Text = "Pressione Atmosferica"
        Me.GroupBox23.Controls.Add(Me.Label335)
        Me.GroupBox23.Controls.Add(Me.Label332)
        Me.GroupBox23.Controls.Add(Me.Label330)
        Me.GroupBox23.Controls.Add(Me.Label331)
        Me.GroupBox23.Controls.Add(Me.Label333)
        Me.GroupBox23.Controls.Add(Me.Label334)
        Me.GroupBox23.Controls.Add(Me.Label336)
        Me.GroupBox23.Controls.Add(Me.Label337)
        Me.GroupBox23.Controls.Add(Me.Label338)
        Me.GroupBox23.Controls.Add(Me.Label339)
        Me.GroupBox23.Controls.Add(Me.Label340)
        Me.GroupBox23.Controls.Add(Me.Label341)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox23.Location = New System.Drawing.Point(269, 292)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(341, 54)
        Me.GroupBox23.TabIndex = 33
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Parametri Geometrici"
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(184, 15)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(78, 14)
        Me.Label335.TabIndex = 61
        Me.Label335.Text = "Volume Interno"
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.Black
        Me.Label332.Location = New System.Drawing.Point(293, 33)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(0, 14)
        Me.Label332.TabIndex = 65
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.Black
        Me.Label330.Location = New System.Drawing.Point(293, 15)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(0, 14)
        Me.Label330.TabIndex = 66
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(269, 33)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(18, 14)
        Me.Label331.TabIndex = 64
        Me.Label331.Text = "kg"
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(269, 15)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(25, 14)
        Me.Label333.TabIndex = 63
        Me.Label333.Text = "dm³"
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(184, 33)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(69, 14)
        Me.Label334.TabIndex = 62
        Me.Label334.Text = "Peso Stimato"
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.Black
        Me.Label336.Location = New System.Drawing.Point(144, 33)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(0, 14)
        Me.Label336.TabIndex = 60
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.Black
        Me.Label337.Location = New System.Drawing.Point(144, 15)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(0, 14)
        Me.Label337.TabIndex = 59
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(116, 33)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(19, 14)
        Me.Label338.TabIndex = 58
        Me.Label338.Text = "m²"
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(116, 15)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(19, 14)
        Me.Label339.TabIndex = 57
        Me.Label339.Text = "m²"
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(4, 33)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(114, 14)
        Me.Label340.TabIndex = 56
        Me.Label340.Text = "Superficie Secondaria"
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(4, 15)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(97, 14)
        Me.Label341.TabIndex = 55
        Me.Label341.Text = "Superficie Primaria"
        Me.GroupBox22.Controls.Add(Me.picCopyCodeCooling)
        Me.GroupBox22.Controls.Add(Me.TextBox230)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox22.ForeColor = System.Drawing.Color.Black
        Me.GroupBox22.Location = New System.Drawing.Point(269, 244)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(343, 48)
        Me.GroupBox22.TabIndex = 32
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Codice Batteria"
        Me.picCopyCodeCooling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCopyCodeCooling.Image = CType(resources.GetObject("picCopyCodeCooling.Image"), System.Drawing.Image)
        Me.picCopyCodeCooling.Location = New System.Drawing.Point(315, 15)
        Me.picCopyCodeCooling.Name = "picCopyCodeCooling"
        Me.picCopyCodeCooling.Size = New System.Drawing.Size(24, 24)
        Me.picCopyCodeCooling.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCopyCodeCooling.TabIndex = 129
        Me.picCopyCodeCooling.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCopyCodeCooling, "Copy")
        Me.TextBox230.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox230.ForeColor = System.Drawing.Color.Black
        Me.TextBox230.Location = New System.Drawing.Point(2, 22)
        Me.TextBox230.Margin = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(333, 15)
        Me.TextBox230.TabIndex = 59
        Me.TextBox230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox21.Controls.Add(Me.cmbMivaDexCooling)
        Me.GroupBox21.Controls.Add(Me.cmbDorvoVexCooling)
        Me.GroupBox21.Controls.Add(Me.cmbMilazoCooling)
        Me.GroupBox21.Controls.Add(Me.lblNCircuitiRaffreddante)
        Me.GroupBox21.Controls.Add(Me.TextBox223)
        Me.GroupBox21.Controls.Add(Me.TextBox224)
        Me.GroupBox21.Controls.Add(Me.TextBox225)
        Me.GroupBox21.Controls.Add(Me.TextBox229)
        Me.GroupBox21.Controls.Add(Me.Button58)
        Me.GroupBox21.Controls.Add(Me.Button59)
        Me.GroupBox21.Controls.Add(Me.Button60)
        Me.GroupBox21.Controls.Add(Me.Button115)
        Me.GroupBox21.Controls.Add(Me.Button55)
        Me.GroupBox21.Controls.Add(Me.Label309)
        Me.GroupBox21.Controls.Add(Me.Label310)
        Me.GroupBox21.Controls.Add(Me.Label311)
        Me.GroupBox21.Controls.Add(Me.Label312)
        Me.GroupBox21.Controls.Add(Me.Label313)
        Me.GroupBox21.Controls.Add(Me.Button56)
        Me.GroupBox21.Controls.Add(Me.Button57)
        Me.GroupBox21.Controls.Add(Me.ComboBox21)
        Me.GroupBox21.Controls.Add(Me.Label314)
        Me.GroupBox21.Controls.Add(Me.Label315)
        Me.GroupBox21.Controls.Add(Me.Label316)
        Me.GroupBox21.Controls.Add(Me.Label317)
        Me.GroupBox21.Controls.Add(Me.Label318)
        Me.GroupBox21.Controls.Add(Me.Label319)
        Me.GroupBox21.Controls.Add(Me.Label320)
        Me.GroupBox21.Controls.Add(Me.Label321)
        Me.GroupBox21.Controls.Add(Me.Label322)
        Me.GroupBox21.Controls.Add(Me.Label323)
        Me.GroupBox21.Controls.Add(Me.Label324)
        Me.GroupBox21.Controls.Add(Me.Label325)
        Me.GroupBox21.Controls.Add(Me.Label326)
        Me.GroupBox21.Controls.Add(Me.Label327)
        Me.GroupBox21.Controls.Add(Me.Label328)
        Me.GroupBox21.Controls.Add(Me.TextBox222)
        Me.GroupBox21.Controls.Add(Me.txtNRows_Cooling)
        Me.GroupBox21.Controls.Add(Me.TextBox227)
        Me.GroupBox21.Controls.Add(Me.TextBox228)
        Me.GroupBox21.Controls.Add(Me.Label329)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox21.Location = New System.Drawing.Point(349, 58)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(263, 186)
        Me.GroupBox21.TabIndex = 31
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Scambiatore"
        Me.cmbMilazoCooling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMilazoCooling.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmbMilazoCooling.Items.AddRange(New Object() {"-", "HOV0001", "HOV0003", "HOV0005", "HOV0007", "HOV0009", "HOV0011", "HOV0013"})
        Me.cmbMilazoCooling.Location = New System.Drawing.Point(9, 18)
        Me.cmbMilazoCooling.Name = "cmbMilazoCooling"
        Me.cmbMilazoCooling.Size = New System.Drawing.Size(114, 20)
        Me.cmbMilazoCooling.TabIndex = 60
        Me.cmbMilazoCooling.TabStop = False
        Me.cmbMilazoCooling.Visible = False
        Me.lblNCircuitiRaffreddante.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNCircuitiRaffreddante.ForeColor = System.Drawing.Color.Black
        Me.lblNCircuitiRaffreddante.Location = New System.Drawing.Point(156, 146)
        Me.lblNCircuitiRaffreddante.Name = "lblNCircuitiRaffreddante"
        Me.lblNCircuitiRaffreddante.Size = New System.Drawing.Size(48, 15)
        Me.lblNCircuitiRaffreddante.TabIndex = 59
        Me.TextBox223.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox223.ForeColor = System.Drawing.Color.Black
        Me.TextBox223.Location = New System.Drawing.Point(156, 128)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(48, 15)
        Me.TextBox223.TabIndex = 58
        Me.TextBox224.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox224.ForeColor = System.Drawing.Color.Black
        Me.TextBox224.Location = New System.Drawing.Point(156, 111)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(48, 15)
        Me.TextBox224.TabIndex = 57
        Me.TextBox225.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox225.ForeColor = System.Drawing.Color.Black
        Me.TextBox225.Location = New System.Drawing.Point(156, 92)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(48, 15)
        Me.TextBox225.TabIndex = 56
        Me.TextBox229.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox229.ForeColor = System.Drawing.Color.Black
        Me.TextBox229.Location = New System.Drawing.Point(156, 20)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(48, 15)
        Me.TextBox229.TabIndex = 55
        Me.Button58.BackColor = System.Drawing.Color.Transparent
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button58.Location = New System.Drawing.Point(206, 126)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(48, 18)
        Me.Button58.TabIndex = 44
        Me.Button58.TabStop = False
        Me.Button58.Text = "Alette"
        Me.Button58.UseVisualStyleBackColor = False
        Me.Button59.BackColor = System.Drawing.Color.Transparent
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button59.Location = New System.Drawing.Point(206, 90)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(48, 18)
        Me.Button59.TabIndex = 43
        Me.Button59.TabStop = False
        Me.Button59.Text = "Tubi"
        Me.Button59.UseVisualStyleBackColor = False
        Me.Button60.BackColor = System.Drawing.Color.Transparent
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button60.Location = New System.Drawing.Point(206, 18)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(48, 18)
        Me.Button60.TabIndex = 19
        Me.Button60.TabStop = False
        Me.Button60.Text = "Geom"
        Me.Button60.UseVisualStyleBackColor = False
        Me.Button115.BackColor = System.Drawing.SystemColors.Control
        Me.Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button115.Location = New System.Drawing.Point(128, 72)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(28, 18)
        Me.Button115.TabIndex = 54
        Me.Button115.TabStop = False
        Me.Button115.UseVisualStyleBackColor = False
        Me.Button55.BackColor = System.Drawing.Color.Transparent
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button55.Location = New System.Drawing.Point(108, 163)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(48, 18)
        Me.Button55.TabIndex = 53
        Me.Button55.TabStop = False
        Me.Button55.Text = "Collett."
        Me.Button55.UseVisualStyleBackColor = False
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Black
        Me.Label309.Location = New System.Drawing.Point(204, 165)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(0, 15)
        Me.Label309.TabIndex = 52
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Black
        Me.Label310.Location = New System.Drawing.Point(204, 146)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(0, 15)
        Me.Label310.TabIndex = 51
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.Black
        Me.Label311.Location = New System.Drawing.Point(204, 74)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(0, 15)
        Me.Label311.TabIndex = 49
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.Black
        Me.Label312.Location = New System.Drawing.Point(204, 56)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(0, 15)
        Me.Label312.TabIndex = 48
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Black
        Me.Label313.Location = New System.Drawing.Point(204, 38)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(0, 15)
        Me.Label313.TabIndex = 47
        Me.Button56.BackColor = System.Drawing.Color.Transparent
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button56.Location = New System.Drawing.Point(108, 144)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(48, 18)
        Me.Button56.TabIndex = 46
        Me.Button56.TabStop = False
        Me.Button56.Text = "Circuiti"
        Me.Button56.UseVisualStyleBackColor = False
        Me.Button57.BackColor = System.Drawing.Color.Transparent
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button57.Location = New System.Drawing.Point(108, 109)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(48, 18)
        Me.Button57.TabIndex = 45
        Me.Button57.TabStop = False
        Me.Button57.Text = "Passo"
        Me.Button57.UseVisualStyleBackColor = False
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.ComboBox21.Items.AddRange(New Object() {"L", "T", "1/3"})
        Me.ComboBox21.Location = New System.Drawing.Point(156, 162)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox21.TabIndex = 41
        Me.ComboBox21.TabStop = False
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label314.Location = New System.Drawing.Point(112, 165)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(0, 15)
        Me.Label314.TabIndex = 40
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label315.Location = New System.Drawing.Point(8, 165)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(102, 15)
        Me.Label315.TabIndex = 39
        Me.Label315.Text = "Config. Collettore"
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label316.Location = New System.Drawing.Point(112, 146)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(0, 15)
        Me.Label316.TabIndex = 38
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label317.Location = New System.Drawing.Point(127, 128)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(29, 15)
        Me.Label317.TabIndex = 37
        Me.Label317.Text = "mm"
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label318.Location = New System.Drawing.Point(127, 92)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(29, 15)
        Me.Label318.TabIndex = 35
        Me.Label318.Text = "mm"
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label319.Location = New System.Drawing.Point(112, 74)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(0, 15)
        Me.Label319.TabIndex = 34
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label320.Location = New System.Drawing.Point(127, 56)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(29, 15)
        Me.Label320.TabIndex = 33
        Me.Label320.Text = "mm"
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label321.Location = New System.Drawing.Point(127, 38)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(29, 15)
        Me.Label321.TabIndex = 32
        Me.Label321.Text = "mm"
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label322.Location = New System.Drawing.Point(8, 146)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(93, 15)
        Me.Label322.TabIndex = 31
        Me.Label322.Text = "Numero Circuiti"
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label323.Location = New System.Drawing.Point(8, 128)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(96, 15)
        Me.Label323.TabIndex = 30
        Me.Label323.Text = "Spessore e Mat."
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label324.Location = New System.Drawing.Point(8, 111)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(92, 15)
        Me.Label324.TabIndex = 29
        Me.Label324.Text = "PASSO ALETTE"
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label325.Location = New System.Drawing.Point(8, 92)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(96, 15)
        Me.Label325.TabIndex = 28
        Me.Label325.Text = "Spessore e Mat."
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label326.Location = New System.Drawing.Point(8, 74)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(109, 15)
        Me.Label326.TabIndex = 27
        Me.Label326.Text = "NUMERO RANGHI"
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label327.Location = New System.Drawing.Point(8, 56)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(44, 15)
        Me.Label327.TabIndex = 26
        Me.Label327.Text = "Altezza"
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label328.Location = New System.Drawing.Point(8, 38)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(66, 15)
        Me.Label328.TabIndex = 25
        Me.Label328.Text = "Lunghezza"
        Me.TextBox222.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox222.Location = New System.Drawing.Point(156, 144)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.ReadOnly = True
        Me.TextBox222.Size = New System.Drawing.Size(48, 18)
        Me.TextBox222.TabIndex = 21
        Me.TextBox222.Visible = False
        Me.txtNRows_Cooling.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.txtNRows_Cooling.Location = New System.Drawing.Point(156, 72)
        Me.txtNRows_Cooling.Name = "txtNRows_Cooling"
        Me.txtNRows_Cooling.Size = New System.Drawing.Size(48, 18)
        Me.txtNRows_Cooling.TabIndex = 17
        Me.TextBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox227.Location = New System.Drawing.Point(156, 54)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(48, 18)
        Me.TextBox227.TabIndex = 16
        Me.TextBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.TextBox228.Location = New System.Drawing.Point(156, 36)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(48, 18)
        Me.TextBox228.TabIndex = 15
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Black
        Me.Label329.Location = New System.Drawing.Point(204, 111)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(0, 15)
        Me.Label329.TabIndex = 50
        Me.GroupBox20.Controls.Add(Me.Label303)
        Me.GroupBox20.Controls.Add(Me.Label304)
        Me.GroupBox20.Controls.Add(Me.TextBox221)
        Me.GroupBox20.Controls.Add(Me.Label305)
        Me.GroupBox20.Controls.Add(Me.Label306)
        Me.GroupBox20.Controls.Add(Me.Label307)
        Me.GroupBox20.Controls.Add(Me.Label308)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox20.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(256, 54)
    End Sub

End Class

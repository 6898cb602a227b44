<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTubeTypeEvaporating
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

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU50_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR35 As System.Windows.Forms.RadioButton
    Friend WithEvents radioAL60 As System.Windows.Forms.RadioButton
    Friend WithEvents radioAL80 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU25 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR40 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU70 As System.Windows.Forms.RadioButton
    Friend WithEvents radioInox50 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR31 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU41 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR23 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU23 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR21 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU27 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCU40 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCR32 As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.radioCR33 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.radioCU50_1 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.radioCR35 = New System.Windows.Forms.RadioButton
        Me.radioCR32 = New System.Windows.Forms.RadioButton
        Me.radioAL60 = New System.Windows.Forms.RadioButton
        Me.radioAL80 = New System.Windows.Forms.RadioButton
        Me.radioCU25 = New System.Windows.Forms.RadioButton
        Me.radioCR40 = New System.Windows.Forms.RadioButton
        Me.radioCU70 = New System.Windows.Forms.RadioButton
        Me.radioInox50 = New System.Windows.Forms.RadioButton
        Me.radioCR31 = New System.Windows.Forms.RadioButton
        Me.radioCU41 = New System.Windows.Forms.RadioButton
        Me.radioCR23 = New System.Windows.Forms.RadioButton
        Me.radioCU23 = New System.Windows.Forms.RadioButton
        Me.radioCR21 = New System.Windows.Forms.RadioButton
        Me.radioCU27 = New System.Windows.Forms.RadioButton
        Me.radioCU40 = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(35, 221)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 32)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "OK"
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(48, 76)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "CU-.35"
        '
        'radioCR33
        '
        Me.radioCR33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR33.Location = New System.Drawing.Point(48, 124)
        Me.radioCR33.Name = "radioCR33"
        Me.radioCR33.Size = New System.Drawing.Size(64, 24)
        Me.radioCR33.TabIndex = 4
        Me.radioCR33.Text = "CR-.33"
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(48, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "CU-.28"
        '
        'radioCU50_1
        '
        Me.radioCU50_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU50_1.Location = New System.Drawing.Point(48, 100)
        Me.radioCU50_1.Name = "radioCU50_1"
        Me.radioCU50_1.Size = New System.Drawing.Size(64, 24)
        Me.radioCU50_1.TabIndex = 3
        Me.radioCU50_1.Text = "CU-.50"
        '
        'RadioButton6
        '
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(48, 196)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.Text = "CX-.36"
        Me.RadioButton6.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(48, 52)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "CU-.30"
        '
        'RadioButton13
        '
        Me.RadioButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(48, 344)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton13.TabIndex = 10
        Me.RadioButton13.Text = "CU-.50"
        '
        'RadioButton11
        '
        Me.RadioButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(48, 272)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton11.TabIndex = 8
        Me.RadioButton11.Text = "CU-.32"
        '
        'RadioButton12
        '
        Me.RadioButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(48, 296)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton12.TabIndex = 9
        Me.RadioButton12.Text = "CU-.35"
        '
        'RadioButton16
        '
        Me.RadioButton16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.Location = New System.Drawing.Point(48, 440)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton16.TabIndex = 13
        Me.RadioButton16.Text = "CR-.50"
        '
        'radioCR35
        '
        Me.radioCR35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR35.Location = New System.Drawing.Point(48, 416)
        Me.radioCR35.Name = "radioCR35"
        Me.radioCR35.Size = New System.Drawing.Size(64, 24)
        Me.radioCR35.TabIndex = 12
        Me.radioCR35.Text = "CR-.35"
        '
        'radioCR32
        '
        Me.radioCR32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR32.Location = New System.Drawing.Point(48, 392)
        Me.radioCR32.Name = "radioCR32"
        Me.radioCR32.Size = New System.Drawing.Size(64, 24)
        Me.radioCR32.TabIndex = 11
        Me.radioCR32.Text = "CR-.32"
        '
        'radioAL60
        '
        Me.radioAL60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAL60.Location = New System.Drawing.Point(48, 464)
        Me.radioAL60.Name = "radioAL60"
        Me.radioAL60.Size = New System.Drawing.Size(64, 24)
        Me.radioAL60.TabIndex = 14
        Me.radioAL60.Text = "AL-.60"
        '
        'radioAL80
        '
        Me.radioAL80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAL80.Location = New System.Drawing.Point(48, 488)
        Me.radioAL80.Name = "radioAL80"
        Me.radioAL80.Size = New System.Drawing.Size(64, 24)
        Me.radioAL80.TabIndex = 15
        Me.radioAL80.Text = "AL-.80"
        '
        'radioCU25
        '
        Me.radioCU25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU25.Location = New System.Drawing.Point(48, 510)
        Me.radioCU25.Name = "radioCU25"
        Me.radioCU25.Size = New System.Drawing.Size(67, 24)
        Me.radioCU25.TabIndex = 16
        Me.radioCU25.Text = "CU-.25"
        '
        'radioCR40
        '
        Me.radioCR40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR40.Location = New System.Drawing.Point(48, 148)
        Me.radioCR40.Name = "radioCR40"
        Me.radioCR40.Size = New System.Drawing.Size(67, 24)
        Me.radioCR40.TabIndex = 5
        Me.radioCR40.Text = "CR-.40"
        '
        'radioCU70
        '
        Me.radioCU70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU70.Location = New System.Drawing.Point(48, 532)
        Me.radioCU70.Name = "radioCU70"
        Me.radioCU70.Size = New System.Drawing.Size(67, 24)
        Me.radioCU70.TabIndex = 17
        Me.radioCU70.Text = "CU-.70"
        '
        'radioInox50
        '
        Me.radioInox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioInox50.Location = New System.Drawing.Point(48, 554)
        Me.radioInox50.Name = "radioInox50"
        Me.radioInox50.Size = New System.Drawing.Size(87, 24)
        Me.radioInox50.TabIndex = 18
        Me.radioInox50.Text = "IN-.50"
        '
        'radioCR31
        '
        Me.radioCR31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR31.Location = New System.Drawing.Point(48, 368)
        Me.radioCR31.Name = "radioCR31"
        Me.radioCR31.Size = New System.Drawing.Size(64, 24)
        Me.radioCR31.TabIndex = 11
        Me.radioCR31.Text = "CR-.31"
        '
        'radioCU41
        '
        Me.radioCU41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU41.Location = New System.Drawing.Point(48, 320)
        Me.radioCU41.Name = "radioCU41"
        Me.radioCU41.Size = New System.Drawing.Size(64, 24)
        Me.radioCU41.TabIndex = 10
        Me.radioCU41.Text = "CU-.41"
        '
        'radioCR23
        '
        Me.radioCR23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR23.Location = New System.Drawing.Point(159, 320)
        Me.radioCR23.Name = "radioCR23"
        Me.radioCR23.Size = New System.Drawing.Size(64, 24)
        Me.radioCR23.TabIndex = 24
        Me.radioCR23.Text = "CR-.23"
        '
        'radioCU23
        '
        Me.radioCU23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU23.Location = New System.Drawing.Point(159, 272)
        Me.radioCU23.Name = "radioCU23"
        Me.radioCU23.Size = New System.Drawing.Size(64, 24)
        Me.radioCU23.TabIndex = 22
        Me.radioCU23.Text = "CU-.23"
        '
        'radioCR21
        '
        Me.radioCR21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCR21.Location = New System.Drawing.Point(159, 296)
        Me.radioCR21.Name = "radioCR21"
        Me.radioCR21.Size = New System.Drawing.Size(64, 24)
        Me.radioCR21.TabIndex = 23
        Me.radioCR21.Text = "CR-.21"
        '
        'radioCU27
        '
        Me.radioCU27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU27.Location = New System.Drawing.Point(48, 4)
        Me.radioCU27.Name = "radioCU27"
        Me.radioCU27.Size = New System.Drawing.Size(64, 24)
        Me.radioCU27.TabIndex = 25
        Me.radioCU27.Text = "CU-.27"
        '
        'radioCU40
        '
        Me.radioCU40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCU40.Location = New System.Drawing.Point(48, 172)
        Me.radioCU40.Name = "radioCU40"
        Me.radioCU40.Size = New System.Drawing.Size(64, 24)
        Me.radioCU40.TabIndex = 27
        Me.radioCU40.Text = "CU-.40"
        '
        'frmTubeTypeEvaporating
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(152, 263)
        Me.Controls.Add(Me.radioCU40)
        Me.Controls.Add(Me.radioCU27)
        Me.Controls.Add(Me.radioCR23)
        Me.Controls.Add(Me.radioCU23)
        Me.Controls.Add(Me.radioCR21)
        Me.Controls.Add(Me.radioCU41)
        Me.Controls.Add(Me.radioCR31)
        Me.Controls.Add(Me.radioInox50)
        Me.Controls.Add(Me.radioCU70)
        Me.Controls.Add(Me.radioCR40)
        Me.Controls.Add(Me.radioCU25)
        Me.Controls.Add(Me.radioAL80)
        Me.Controls.Add(Me.radioAL60)
        Me.Controls.Add(Me.RadioButton16)
        Me.Controls.Add(Me.radioCR35)
        Me.Controls.Add(Me.radioCR32)
        Me.Controls.Add(Me.RadioButton13)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.radioCR33)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.radioCU50_1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton6)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(280, 620)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(160, 290)
        Me.Name = "frmTubeTypeEvaporating"
        Me.Text = "Tubi"
        Me.ResumeLayout(False)

    End Sub

End Class

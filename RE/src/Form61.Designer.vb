<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form61
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(32, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 48)
        Me.Button1.TabIndex = 0
        Me.Button1.Tag = "HW - Typ A"
        Me.Button1.Text = "HW - Typ A"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(168, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 48)
        Me.Button2.TabIndex = 1
        Me.Button2.Tag = "HW - Typ B"
        Me.Button2.Text = "HW - Typ B"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(304, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 48)
        Me.Button3.TabIndex = 2
        Me.Button3.Tag = "HW - Typ C"
        Me.Button3.Text = "HW - Typ C"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(32, 88)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 48)
        Me.Button4.TabIndex = 3
        Me.Button4.Tag = "CW - Typ A"
        Me.Button4.Text = "CW - Typ A"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(168, 88)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 48)
        Me.Button5.TabIndex = 4
        Me.Button5.Tag = "CW - Typ B"
        Me.Button5.Text = "CW - Typ B"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(304, 88)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(112, 48)
        Me.Button6.TabIndex = 5
        Me.Button6.Tag = "CW - Typ C"
        Me.Button6.Text = "CW - Typ C"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(32, 152)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(112, 48)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "CH - W"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(168, 152)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(112, 48)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "CC - W"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(32, 216)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(112, 48)
        Me.Button10.TabIndex = 9
        Me.Button10.Tag = "STANDARD"
        Me.Button10.Text = "STANDARD"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(168, 216)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(112, 48)
        Me.Button11.TabIndex = 10
        Me.Button11.Tag = "SPECIAL FEATURES"
        Me.Button11.Text = "SPECIAL FEATURES"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(304, 216)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(112, 48)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "OK"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(304, 152)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(112, 48)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "CANCEL"
        '
        'Form61
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(448, 290)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.MaximumSize = New System.Drawing.Size(456, 324)
        Me.MinimumSize = New System.Drawing.Size(456, 324)
        Me.Name = "Form61"
        Me.Tag = "Coil Type"
        Me.Text = "Coil Type"
        Me.ResumeLayout(False)

    End Sub

End Class

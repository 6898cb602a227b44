<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DimPrint
	Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DimPrint))
        Me.lblFile = New System.Windows.Forms.Label()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtOurRif = New System.Windows.Forms.TextBox()
        Me.txtYourRif = New System.Windows.Forms.TextBox()
        Me.txtAttentionOf = New System.Windows.Forms.TextBox()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.txtOperator = New System.Windows.Forms.TextBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblOurRif = New System.Windows.Forms.Label()
        Me.lblYourRif = New System.Windows.Forms.Label()
        Me.lblAttentionOf = New System.Windows.Forms.Label()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.lblOperator = New System.Windows.Forms.Label()
        Me.picCancel = New System.Windows.Forms.PictureBox()
        Me.picOK = New System.Windows.Forms.PictureBox()
        Me.picSave = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFile = New System.Windows.Forms.Label()
        Me.lblBattery = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.txtHeader = New System.Windows.Forms.TextBox()
        Me.lblTrailer = New System.Windows.Forms.Label()
        Me.txtTrailer = New System.Windows.Forms.TextBox()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.txtCode = New System.Windows.Forms.Label()
        CType(Me.picCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFile
        '
        Me.lblFile.AutoSize = True
        Me.lblFile.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblFile.Location = New System.Drawing.Point(468, 30)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(26, 13)
        Me.lblFile.TabIndex = 194
        Me.lblFile.Text = "File"
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(513, 3)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDate.Size = New System.Drawing.Size(95, 20)
        Me.txtDate.TabIndex = 191
        '
        'txtOurRif
        '
        Me.txtOurRif.Location = New System.Drawing.Point(135, 67)
        Me.txtOurRif.Name = "txtOurRif"
        Me.txtOurRif.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOurRif.Size = New System.Drawing.Size(329, 20)
        Me.txtOurRif.TabIndex = 189
        '
        'txtYourRif
        '
        Me.txtYourRif.Location = New System.Drawing.Point(135, 46)
        Me.txtYourRif.Name = "txtYourRif"
        Me.txtYourRif.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtYourRif.Size = New System.Drawing.Size(329, 20)
        Me.txtYourRif.TabIndex = 188
        '
        'txtAttentionOf
        '
        Me.txtAttentionOf.Location = New System.Drawing.Point(135, 25)
        Me.txtAttentionOf.Name = "txtAttentionOf"
        Me.txtAttentionOf.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtAttentionOf.Size = New System.Drawing.Size(329, 20)
        Me.txtAttentionOf.TabIndex = 187
        '
        'txtClient
        '
        Me.txtClient.Location = New System.Drawing.Point(135, 4)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtClient.Size = New System.Drawing.Size(329, 20)
        Me.txtClient.TabIndex = 186
        '
        'txtOperator
        '
        Me.txtOperator.Location = New System.Drawing.Point(135, 88)
        Me.txtOperator.Name = "txtOperator"
        Me.txtOperator.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOperator.Size = New System.Drawing.Size(329, 20)
        Me.txtOperator.TabIndex = 190
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(468, 7)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(39, 13)
        Me.lblDate.TabIndex = 185
        Me.lblDate.Text = "Date:"
        '
        'lblOurRif
        '
        Me.lblOurRif.AutoSize = True
        Me.lblOurRif.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOurRif.Location = New System.Drawing.Point(15, 71)
        Me.lblOurRif.Name = "lblOurRif"
        Me.lblOurRif.Size = New System.Drawing.Size(53, 13)
        Me.lblOurRif.TabIndex = 184
        Me.lblOurRif.Text = "Our rif.:"
        '
        'lblYourRif
        '
        Me.lblYourRif.AutoSize = True
        Me.lblYourRif.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourRif.Location = New System.Drawing.Point(15, 50)
        Me.lblYourRif.Name = "lblYourRif"
        Me.lblYourRif.Size = New System.Drawing.Size(58, 13)
        Me.lblYourRif.TabIndex = 183
        Me.lblYourRif.Text = "Your rif.:"
        '
        'lblAttentionOf
        '
        Me.lblAttentionOf.AutoSize = True
        Me.lblAttentionOf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttentionOf.Location = New System.Drawing.Point(15, 29)
        Me.lblAttentionOf.Name = "lblAttentionOf"
        Me.lblAttentionOf.Size = New System.Drawing.Size(78, 13)
        Me.lblAttentionOf.TabIndex = 182
        Me.lblAttentionOf.Text = "Attention of:"
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.Location = New System.Drawing.Point(15, 8)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(45, 13)
        Me.lblClient.TabIndex = 181
        Me.lblClient.Text = "Client:"
        '
        'lblOperator
        '
        Me.lblOperator.AutoSize = True
        Me.lblOperator.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperator.Location = New System.Drawing.Point(15, 92)
        Me.lblOperator.Name = "lblOperator"
        Me.lblOperator.Size = New System.Drawing.Size(63, 13)
        Me.lblOperator.TabIndex = 180
        Me.lblOperator.Text = "Operator:"
        '
        'picCancel
        '
        Me.picCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCancel.Image = CType(resources.GetObject("picCancel.Image"), System.Drawing.Image)
        Me.picCancel.Location = New System.Drawing.Point(361, 364)
        Me.picCancel.Name = "picCancel"
        Me.picCancel.Size = New System.Drawing.Size(65, 55)
        Me.picCancel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCancel.TabIndex = 179
        Me.picCancel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCancel, "Back")
        '
        'picOK
        '
        Me.picOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picOK.Image = CType(resources.GetObject("picOK.Image"), System.Drawing.Image)
        Me.picOK.Location = New System.Drawing.Point(276, 364)
        Me.picOK.Name = "picOK"
        Me.picOK.Size = New System.Drawing.Size(65, 55)
        Me.picOK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picOK.TabIndex = 178
        Me.picOK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picOK, "Print")
        '
        'picSave
        '
        Me.picSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSave.Image = CType(resources.GetObject("picSave.Image"), System.Drawing.Image)
        Me.picSave.Location = New System.Drawing.Point(191, 364)
        Me.picSave.Name = "picSave"
        Me.picSave.Size = New System.Drawing.Size(65, 55)
        Me.picSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSave.TabIndex = 195
        Me.picSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSave, "Save")
        '
        'txtFile
        '
        Me.txtFile.AutoSize = True
        Me.txtFile.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.txtFile.Location = New System.Drawing.Point(513, 30)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(0, 13)
        Me.txtFile.TabIndex = 196
        '
        'lblBattery
        '
        Me.lblBattery.AutoSize = True
        Me.lblBattery.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBattery.Location = New System.Drawing.Point(15, 148)
        Me.lblBattery.Name = "lblBattery"
        Me.lblBattery.Size = New System.Drawing.Size(0, 13)
        Me.lblBattery.TabIndex = 197
        Me.lblBattery.Visible = False
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(15, 140)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(53, 13)
        Me.lblHeader.TabIndex = 174
        Me.lblHeader.Text = "Header:"
        '
        'txtHeader
        '
        Me.txtHeader.Location = New System.Drawing.Point(15, 156)
        Me.txtHeader.Multiline = True
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtHeader.Size = New System.Drawing.Size(593, 90)
        Me.txtHeader.TabIndex = 175
        '
        'lblTrailer
        '
        Me.lblTrailer.AutoSize = True
        Me.lblTrailer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrailer.Location = New System.Drawing.Point(15, 250)
        Me.lblTrailer.Name = "lblTrailer"
        Me.lblTrailer.Size = New System.Drawing.Size(49, 13)
        Me.lblTrailer.TabIndex = 176
        Me.lblTrailer.Text = "Trailer:"
        '
        'txtTrailer
        '
        Me.txtTrailer.Location = New System.Drawing.Point(15, 265)
        Me.txtTrailer.Multiline = True
        Me.txtTrailer.Name = "txtTrailer"
        Me.txtTrailer.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTrailer.Size = New System.Drawing.Size(593, 90)
        Me.txtTrailer.TabIndex = 177
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode.Location = New System.Drawing.Point(15, 115)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(0, 13)
        Me.lblCode.TabIndex = 198
        '
        'txtCode
        '
        Me.txtCode.AutoSize = True
        Me.txtCode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.Location = New System.Drawing.Point(139, 115)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(0, 13)
        Me.txtCode.TabIndex = 199
        '
        'DimPrint
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.picSave)
        Me.Controls.Add(Me.lblFile)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.txtOurRif)
        Me.Controls.Add(Me.txtYourRif)
        Me.Controls.Add(Me.txtAttentionOf)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.txtOperator)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblOurRif)
        Me.Controls.Add(Me.lblYourRif)
        Me.Controls.Add(Me.lblAttentionOf)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.lblOperator)
        Me.Controls.Add(Me.picCancel)
        Me.Controls.Add(Me.picOK)
        Me.Controls.Add(Me.txtTrailer)
        Me.Controls.Add(Me.lblTrailer)
        Me.Controls.Add(Me.txtHeader)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lblBattery)
        Me.Name = "DimPrint"
        Me.Size = New System.Drawing.Size(617, 422)
        CType(Me.picCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents txtOurRif As System.Windows.Forms.TextBox
    Friend WithEvents txtYourRif As System.Windows.Forms.TextBox
    Friend WithEvents txtAttentionOf As System.Windows.Forms.TextBox
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents txtOperator As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblOurRif As System.Windows.Forms.Label
    Friend WithEvents lblYourRif As System.Windows.Forms.Label
    Friend WithEvents lblAttentionOf As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblOperator As System.Windows.Forms.Label
    Friend WithEvents picCancel As System.Windows.Forms.PictureBox
    Friend WithEvents picOK As System.Windows.Forms.PictureBox
    Friend WithEvents picSave As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtFile As System.Windows.Forms.Label
    Friend WithEvents lblBattery As System.Windows.Forms.Label
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents txtHeader As System.Windows.Forms.TextBox
    Friend WithEvents lblTrailer As System.Windows.Forms.Label
    Friend WithEvents txtTrailer As System.Windows.Forms.TextBox
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.Label

End Class

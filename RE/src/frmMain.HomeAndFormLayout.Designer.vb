#Region "Imports"

Imports System.Data.OleDb
Imports System.Math
Imports System.Resources
Imports System.Data.SqlClient
Imports Microsoft.Win32

Imports RE.Enumerators
Imports RE.SharedClass

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        'NOTA: Il resto della procedura che segue è richiesta da Progettazione Windows Form.
        'Può essere modificata in Progettazione Windows Form.  
        'Non modificarla nell'editor del codice.

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        lblLinguaStampa.Size = New Drawing.Size(51, 13)
        Me.lblLinguaStampa.TabIndex = 156
        Me.lblLinguaStampa.Text = "Stampa"
        '
        'lblPaese
        '
        Me.lblPaese.AutoSize = True
        Me.lblPaese.Font = New Drawing.Font("Verdana", 8.25!)
        Me.lblPaese.Location = New Drawing.Point(36, 222)
        Me.lblPaese.Name = "lblPaese"
        Me.lblPaese.Size = New Drawing.Size(41, 13)
        Me.lblPaese.TabIndex = 155
        Me.lblPaese.Text = "Paese"
        '
        'txtREcalcTimeOut
        '
        Me.txtREcalcTimeOut.Location = New Drawing.Point(193, 155)
        Me.txtREcalcTimeOut.Name = "txtREcalcTimeOut"
        Me.txtREcalcTimeOut.Size = New Drawing.Size(166, 20)
        Me.txtREcalcTimeOut.TabIndex = 2
        '
        'lblTempoAttesa
        '
        Me.lblTempoAttesa.AutoSize = True
        Me.lblTempoAttesa.Font = New Drawing.Font("Verdana", 8.25!)
        Me.lblTempoAttesa.Location = New Drawing.Point(119, 136)
        Me.lblTempoAttesa.Name = "lblTempoAttesa"
        Me.lblTempoAttesa.Size = New Drawing.Size(210, 13)
        Me.lblTempoAttesa.TabIndex = 0
        Me.lblTempoAttesa.Text = "Tempo di attesa elaborazione in ms"
        '
        'lblBatteriaEvaporante
        '
        Me.lblBatteriaEvaporante.BackColor = Drawing.Color.Transparent
        Me.lblBatteriaEvaporante.Cursor = Windows.Forms.Cursors.Hand
        Me.lblBatteriaEvaporante.Font = New Drawing.Font("Verdana", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatteriaEvaporante.Location = New Drawing.Point(147, 256)
        Me.lblBatteriaEvaporante.Name = "lblBatteriaEvaporante"
        Me.lblBatteriaEvaporante.Size = New Drawing.Size(107, 40)
        Me.lblBatteriaEvaporante.TabIndex = 16
        Me.lblBatteriaEvaporante.Text = "Batteria Evaporante"
        Me.lblBatteriaEvaporante.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'lblBatteriaCondensante
        '
        Me.lblBatteriaCondensante.BackColor = Drawing.Color.Transparent
        Me.lblBatteriaCondensante.Cursor = Windows.Forms.Cursors.Hand
        Me.lblBatteriaCondensante.Font = New Drawing.Font("Verdana", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatteriaCondensante.Location = New Drawing.Point(254, 256)
        Me.lblBatteriaCondensante.Name = "lblBatteriaCondensante"
        Me.lblBatteriaCondensante.Size = New Drawing.Size(107, 40)
        Me.lblBatteriaCondensante.TabIndex = 18
        Me.lblBatteriaCondensante.Text = "Batteria Condensante"
        Me.lblBatteriaCondensante.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonorec
        '
        Me.lblMonorec.BackColor = Drawing.Color.Transparent
        Me.lblMonorec.Cursor = Windows.Forms.Cursors.Hand
        Me.lblMonorec.Font = New Drawing.Font("Verdana", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonorec.Location = New Drawing.Point(40, 257)
        Me.lblMonorec.Name = "lblMonorec"
        Me.lblMonorec.Size = New Drawing.Size(107, 40)
        Me.lblMonorec.TabIndex = 146
        Me.lblMonorec.Text = "Avvio Monorec"
        Me.lblMonorec.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'lblBatteriaRiscaldante
        '
        Me.lblBatteriaRiscaldante.BackColor = Drawing.Color.Transparent
        Me.lblBatteriaRiscaldante.Cursor = Windows.Forms.Cursors.Hand
        Me.lblBatteriaRiscaldante.Font = New Drawing.Font("Verdana", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatteriaRiscaldante.Location = New Drawing.Point(469, 256)
        Me.lblBatteriaRiscaldante.Name = "lblBatteriaRiscaldante"
        Me.lblBatteriaRiscaldante.Size = New Drawing.Size(113, 40)
        Me.lblBatteriaRiscaldante.TabIndex = 12
        Me.lblBatteriaRiscaldante.Text = "Batteria Riscaldante"
        Me.lblBatteriaRiscaldante.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'lblBatteriaRaffreddante
        '
        Me.lblBatteriaRaffreddante.BackColor = Drawing.Color.Transparent
        Me.lblBatteriaRaffreddante.Cursor = Windows.Forms.Cursors.Hand
        Me.lblBatteriaRaffreddante.Font = New Drawing.Font("Verdana", 9.0!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatteriaRaffreddante.Location = New Drawing.Point(361, 256)
        Me.lblBatteriaRaffreddante.Name = "lblBatteriaRaffreddante"
        Me.lblBatteriaRaffreddante.Size = New Drawing.Size(107, 40)
        Me.lblBatteriaRaffreddante.TabIndex = 14
        Me.lblBatteriaRaffreddante.Text = "Batteria Raffreddante"
        Me.lblBatteriaRaffreddante.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'panelMain
        '
        Me.panelMain.BackColor = Drawing.Color.DarkGray
        Me.panelMain.Controls.Add(Me.picRaffreddanteMain)
        Me.panelMain.Controls.Add(Me.picRiscaldanteMain)
        Me.panelMain.Controls.Add(Me.picMainMonorec)
        Me.panelMain.Controls.Add(Me.picCondensanteMain)
        Me.panelMain.Controls.Add(Me.picEvaporanteMain)
        Me.panelMain.Controls.Add(Me.lblBatteriaRaffreddante)
        Me.panelMain.Controls.Add(Me.lblBatteriaRiscaldante)
        Me.panelMain.Controls.Add(Me.lblMonorec)
        Me.panelMain.Controls.Add(Me.lblBatteriaCondensante)
        Me.panelMain.Controls.Add(Me.lblBatteriaEvaporante)
        Me.panelMain.Controls.Add(Me.picMain)
        Me.panelMain.Controls.Add(Me.picMainBelritia)
        Me.panelMain.Controls.Add(Me.picMainCalmelix)
        Me.panelMain.Controls.Add(Me.picMainDaldenia)
        Me.panelMain.Controls.Add(Me.picMainZalvivio)
        Me.panelMain.Controls.Add(Me.picMain4D)
        Me.panelMain.Controls.Add(Me.picMainFendavia)
        Me.panelMain.Location = New Drawing.Point(600, 41)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New Drawing.Size(18, 10)
        Me.panelMain.TabIndex = 131
        '
        'picRaffreddanteMain
        '
        Me.picRaffreddanteMain.Cursor = Windows.Forms.Cursors.Hand
        Me.picRaffreddanteMain.Image = CType(resources.GetObject("picRaffreddanteMain.Image"), Drawing.Image)
        Me.picRaffreddanteMain.Location = New Drawing.Point(376, 162)
        Me.picRaffreddanteMain.Name = "picRaffreddanteMain"
        Me.picRaffreddanteMain.Size = New Drawing.Size(90, 90)
        Me.picRaffreddanteMain.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRaffreddanteMain.TabIndex = 13
        Me.picRaffreddanteMain.TabStop = False
        '
        'picRiscaldanteMain
        '
        Me.picRiscaldanteMain.Cursor = Windows.Forms.Cursors.Hand
        Me.picRiscaldanteMain.Image = CType(resources.GetObject("picRiscaldanteMain.Image"), Drawing.Image)
        Me.picRiscaldanteMain.ImageLocation = ""
        Me.picRiscaldanteMain.Location = New Drawing.Point(483, 162)
        Me.picRiscaldanteMain.Name = "picRiscaldanteMain"
        Me.picRiscaldanteMain.Size = New Drawing.Size(90, 90)
        Me.picRiscaldanteMain.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRiscaldanteMain.TabIndex = 11
        Me.picRiscaldanteMain.TabStop = False
        '
        'picCondensanteMain
        '
        Me.picCondensanteMain.Cursor = Windows.Forms.Cursors.Hand
        Me.picCondensanteMain.Image = CType(resources.GetObject("picCondensanteMain.Image"), Drawing.Image)
        Me.picCondensanteMain.Location = New Drawing.Point(269, 162)
        Me.picCondensanteMain.Name = "picCondensanteMain"
        Me.picCondensanteMain.Size = New Drawing.Size(90, 90)
        Me.picCondensanteMain.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCondensanteMain.TabIndex = 17
        Me.picCondensanteMain.TabStop = False
        '
        'picEvaporanteMain
        '
        Me.picEvaporanteMain.Cursor = Windows.Forms.Cursors.Hand
        Me.picEvaporanteMain.Image = CType(resources.GetObject("picEvaporanteMain.Image"), Drawing.Image)
        Me.picEvaporanteMain.Location = New Drawing.Point(162, 162)
        Me.picEvaporanteMain.Name = "picEvaporanteMain"
        Me.picEvaporanteMain.Size = New Drawing.Size(90, 90)
        Me.picEvaporanteMain.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEvaporanteMain.TabIndex = 15
        Me.picEvaporanteMain.TabStop = False
        '
        'picMain
        '
        Me.picMain.Image = CType(resources.GetObject("picMain.Image"), Drawing.Image)
        Me.picMain.Location = New Drawing.Point(0, 9)
        Me.picMain.Name = "picMain"
        Me.picMain.Size = New Drawing.Size(612, 450)
        Me.picMain.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMain.TabIndex = 19
        Me.picMain.TabStop = False
        Me.picMain.Visible = False
        '
        'picMainBelritia
        '
        Me.picMainBelritia.Image = CType(resources.GetObject("picMainBelritia.Image"), Drawing.Image)
        Me.picMainBelritia.Location = New Drawing.Point(0, 9)
        Me.picMainBelritia.Name = "picMainBelritia"
        Me.picMainBelritia.Size = New Drawing.Size(612, 390)
        Me.picMainBelritia.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMainBelritia.TabIndex = 176
        Me.picMainBelritia.TabStop = False
        Me.picMainBelritia.Visible = False
        '
        'picMainCalmelix
        '
        Me.picMainCalmelix.Image = CType(resources.GetObject("picMainCalmelix.Image"), Drawing.Image)
        Me.picMainCalmelix.Location = New Drawing.Point(0, 9)
        Me.picMainCalmelix.Name = "picMainCalmelix"
        Me.picMainCalmelix.Size = New Drawing.Size(612, 390)
        Me.picMainCalmelix.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMainCalmelix.TabIndex = 147
        Me.picMainCalmelix.TabStop = False
        Me.picMainCalmelix.Visible = False
        '
        'picMainDaldenia
        '
        Me.picMainDaldenia.Image = CType(resources.GetObject("picMainDaldenia.Image"), Drawing.Image)
        Me.picMainDaldenia.Location = New Drawing.Point(0, 9)
        Me.picMainDaldenia.Name = "picMainDaldenia"
        Me.picMainDaldenia.Size = New Drawing.Size(612, 390)
        Me.picMainDaldenia.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMainDaldenia.TabIndex = 178
        Me.picMainDaldenia.TabStop = False
        Me.picMainDaldenia.Visible = False
        '
        'picMainZalvivio
        '
        Me.picMainZalvivio.Image = CType(resources.GetObject("picMainZalvivio.Image"), Drawing.Image)
        Me.picMainZalvivio.Location = New Drawing.Point(0, 9)
        Me.picMainZalvivio.Name = "picMainZalvivio"
        Me.picMainZalvivio.Size = New Drawing.Size(612, 390)
        Me.picMainZalvivio.SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMainZalvivio.TabIndex = 179
        Me.picMainZalvivio.TabStop = False
        Me.picMainZalvivio.Visible = False
        '
        'lblHelpdesk
        '
        Me.lblHelpdesk.AutoSize = True
        Me.lblHelpdesk.BackColor = Drawing.Color.Transparent
        Me.lblHelpdesk.Cursor = Windows.Forms.Cursors.Hand
        Me.lblHelpdesk.Font = New Drawing.Font("Verdana", 9.75!, CType((Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic Or Drawing.FontStyle.Underline), Drawing.FontStyle), Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelpdesk.Location = New Drawing.Point(5, 449)
        Me.lblHelpdesk.Name = "lblHelpdesk"
        Me.lblHelpdesk.Size = New Drawing.Size(75, 16)
        Me.lblHelpdesk.TabIndex = 175
        Me.lblHelpdesk.Text = "Helpdesk"
        '
        'lblRequestCode
        '
        Me.lblRequestCode.AutoSize = True
        Me.lblRequestCode.BackColor = Drawing.Color.Transparent
        Me.lblRequestCode.Cursor = Windows.Forms.Cursors.Hand
        Me.lblRequestCode.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRequestCode.Location = New Drawing.Point(681, 453)
        Me.lblRequestCode.Name = "lblRequestCode"
        Me.lblRequestCode.Size = New Drawing.Size(10, 13)
        Me.lblRequestCode.TabIndex = 176
        Me.lblRequestCode.Text = "-"
        Me.lblRequestCode.TextAlign = Drawing.ContentAlignment.TopCenter
        Me.lblRequestCode.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None
        Me.BackColor = Drawing.Color.DarkGray
        Me.ClientSize = New Drawing.Size(626, 478)
        Me.Controls.Add(Me.lblRequestCode)
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.lblWhat)
        Me.Controls.Add(Me.lblHelpdesk)
        Me.Controls.Add(Me.picMonorec)
        Me.Controls.Add(Me.panConfiguration)
        Me.Controls.Add(Me.lblConfiguration)
        Me.Controls.Add(Me.pnlHeaderGardetro)
        Me.Controls.Add(Me.lblHome)
        Me.Controls.Add(Me.picRaffreddante)
        Me.Controls.Add(Me.picRiscaldante)
        Me.Controls.Add(Me.panelBatteriaCondensante)
        Me.Controls.Add(Me.panelBatteriaEvaporante)
        Me.Controls.Add(Me.panelBatteriaRiscaldante)
        Me.Controls.Add(Me.panelBatteriaRaffreddante)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.picEvaporante)
        Me.Controls.Add(Me.picCondensante)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "x"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.picCopyCodeHeating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.picCopyCodeCooling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        CType(Me.picCopyCodeEvaporating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.grpFluidEvaporator.ResumeLayout(False)
        Me.grpFluidEvaporator.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        CType(Me.picCopyCodeCondensing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.panelBatteriaRiscaldante.ResumeLayout(False)
        Me.panelBatteriaRaffreddante.ResumeLayout(False)
        Me.panelBatteriaEvaporante.ResumeLayout(False)
        Me.panelBatteriaCondensante.ResumeLayout(False)
        CType(Me.picMainMonorec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMonorec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picConfSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRaffreddante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRiscaldante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEvaporante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCondensante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeaderGardetro.ResumeLayout(False)
        Me.pnlHeaderGardetro.PerformLayout()
        Me.panZalvivio.ResumeLayout(False)
        CType(Me.picZalvivio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panCalmelix.ResumeLayout(False)
        CType(Me.picCalmelix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panBelritia.ResumeLayout(False)
        CType(Me.picBelritia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panFendavia.ResumeLayout(False)
        CType(Me.picFendavia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan4D.ResumeLayout(False)
        Me.pan4D.PerformLayout()
        CType(Me.pic4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGardetro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panDaldenia.ResumeLayout(False)
        CType(Me.picDaldenia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMain4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMainFendavia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panConfiguration.ResumeLayout(False)
        Me.panConfiguration.PerformLayout()
        Me.grpPDF.ResumeLayout(False)
        Me.grpPDF.PerformLayout()
        CType(Me.picConfUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelMain.ResumeLayout(False)
        CType(Me.picRaffreddanteMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRiscaldanteMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCondensanteMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEvaporanteMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMainBelritia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMainCalmelix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMainDaldenia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMainZalvivio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class

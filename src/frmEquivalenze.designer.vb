<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquivalenze
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEquivalenze))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Play1 = New System.Windows.Forms.Button
        Me.Play2 = New System.Windows.Forms.Button
        Me.btnAzzera = New System.Windows.Forms.Button
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.btnCopia2T = New System.Windows.Forms.Button
        Me.btnCopia1T = New System.Windows.Forms.Button
        Me.btnCopia2 = New System.Windows.Forms.Button
        Me.btnCopia1 = New System.Windows.Forms.Button
        Me.lbCampo = New System.Windows.Forms.ListBox
        Me.lbUnita = New System.Windows.Forms.ListBox
        Me.txtValore = New System.Windows.Forms.TextBox
        Me.lbValori = New System.Windows.Forms.ListBox
        Me.pnEquivalenze = New System.Windows.Forms.Panel
        Me.btnRegolaAudio = New System.Windows.Forms.Button
        Me.cbUnita = New System.Windows.Forms.ComboBox
        Me.txSecondi = New System.Windows.Forms.TextBox
        Me.txMinuti = New System.Windows.Forms.TextBox
        Me.txOre = New System.Windows.Forms.TextBox
        Me.txGiorni = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTempo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnEquivalenze.SuspendLayout()
        Me.SuspendLayout()
        '
        'Play1
        '
        Me.Play1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play1.Image = CType(resources.GetObject("Play1.Image"), System.Drawing.Image)
        Me.Play1.Location = New System.Drawing.Point(449, 180)
        Me.Play1.Name = "Play1"
        Me.Play1.Size = New System.Drawing.Size(36, 35)
        Me.Play1.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.Play1, " ASCOLTA ")
        Me.Play1.UseVisualStyleBackColor = True
        '
        'Play2
        '
        Me.Play2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play2.Image = CType(resources.GetObject("Play2.Image"), System.Drawing.Image)
        Me.Play2.Location = New System.Drawing.Point(301, 273)
        Me.Play2.Name = "Play2"
        Me.Play2.Size = New System.Drawing.Size(36, 37)
        Me.Play2.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.Play2, " ASCOLTA ")
        Me.Play2.UseVisualStyleBackColor = True
        '
        'btnAzzera
        '
        Me.btnAzzera.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAzzera.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAzzera.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAzzera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAzzera.Location = New System.Drawing.Point(440, 254)
        Me.btnAzzera.Name = "btnAzzera"
        Me.btnAzzera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAzzera.Size = New System.Drawing.Size(92, 29)
        Me.btnAzzera.TabIndex = 42
        Me.btnAzzera.Text = "Azzera"
        Me.ToolTip1.SetToolTip(Me.btnAzzera, " AZZERA LA TABELLA ")
        Me.btnAzzera.UseVisualStyleBackColor = False
        '
        'btnChiudi
        '
        Me.btnChiudi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnChiudi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChiudi.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnChiudi.Location = New System.Drawing.Point(440, 289)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnChiudi.Size = New System.Drawing.Size(92, 28)
        Me.btnChiudi.TabIndex = 40
        Me.btnChiudi.Text = "Chiudi"
        Me.ToolTip1.SetToolTip(Me.btnChiudi, " CHIUDI LE EQUIVALENZE ")
        Me.btnChiudi.UseVisualStyleBackColor = False
        '
        'btnCopia2T
        '
        Me.btnCopia2T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCopia2T.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopia2T.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopia2T.Image = CType(resources.GetObject("btnCopia2T.Image"), System.Drawing.Image)
        Me.btnCopia2T.Location = New System.Drawing.Point(215, 272)
        Me.btnCopia2T.Name = "btnCopia2T"
        Me.btnCopia2T.Size = New System.Drawing.Size(37, 38)
        Me.btnCopia2T.TabIndex = 58
        Me.btnCopia2T.Text = "T"
        Me.ToolTip1.SetToolTip(Me.btnCopia2T, " COPIA L'EQUIVALENZA ")
        Me.btnCopia2T.UseVisualStyleBackColor = False
        '
        'btnCopia1T
        '
        Me.btnCopia1T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCopia1T.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopia1T.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopia1T.Image = CType(resources.GetObject("btnCopia1T.Image"), System.Drawing.Image)
        Me.btnCopia1T.Location = New System.Drawing.Point(449, 87)
        Me.btnCopia1T.Name = "btnCopia1T"
        Me.btnCopia1T.Size = New System.Drawing.Size(37, 38)
        Me.btnCopia1T.TabIndex = 57
        Me.btnCopia1T.Text = "T"
        Me.ToolTip1.SetToolTip(Me.btnCopia1T, " COPIA L'EQUIVALENZA ")
        Me.btnCopia1T.UseVisualStyleBackColor = False
        '
        'btnCopia2
        '
        Me.btnCopia2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCopia2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopia2.Image = CType(resources.GetObject("btnCopia2.Image"), System.Drawing.Image)
        Me.btnCopia2.Location = New System.Drawing.Point(258, 272)
        Me.btnCopia2.Name = "btnCopia2"
        Me.btnCopia2.Size = New System.Drawing.Size(37, 38)
        Me.btnCopia2.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.btnCopia2, " COPIA LA TRASFORMAZIONE ")
        Me.btnCopia2.UseVisualStyleBackColor = False
        '
        'btnCopia1
        '
        Me.btnCopia1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCopia1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopia1.Image = CType(resources.GetObject("btnCopia1.Image"), System.Drawing.Image)
        Me.btnCopia1.Location = New System.Drawing.Point(449, 136)
        Me.btnCopia1.Name = "btnCopia1"
        Me.btnCopia1.Size = New System.Drawing.Size(37, 38)
        Me.btnCopia1.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.btnCopia1, " COPIA IL RISULTATO ")
        Me.btnCopia1.UseVisualStyleBackColor = False
        '
        'lbCampo
        '
        Me.lbCampo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCampo.FormattingEnabled = True
        Me.lbCampo.ItemHeight = 18
        Me.lbCampo.Items.AddRange(New Object() {"LUNGHEZZA", "SUPERFICIE", "VOLUME", "PESO", "CAPACITA'", "TEMPO 1", "TEMPO 2"})
        Me.lbCampo.Location = New System.Drawing.Point(26, 41)
        Me.lbCampo.Name = "lbCampo"
        Me.lbCampo.Size = New System.Drawing.Size(113, 130)
        Me.lbCampo.TabIndex = 36
        '
        'lbUnita
        '
        Me.lbUnita.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbUnita.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUnita.FormattingEnabled = True
        Me.lbUnita.ItemHeight = 20
        Me.lbUnita.Items.AddRange(New Object() {"km", "hm", "dam", "m", "dm", "cm", "mm"})
        Me.lbUnita.Location = New System.Drawing.Point(172, 74)
        Me.lbUnita.Name = "lbUnita"
        Me.lbUnita.Size = New System.Drawing.Size(80, 164)
        Me.lbUnita.TabIndex = 37
        '
        'txtValore
        '
        Me.txtValore.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValore.Location = New System.Drawing.Point(258, 41)
        Me.txtValore.Margin = New System.Windows.Forms.Padding(4)
        Me.txtValore.Name = "txtValore"
        Me.txtValore.Size = New System.Drawing.Size(168, 24)
        Me.txtValore.TabIndex = 38
        Me.txtValore.Text = "0"
        '
        'lbValori
        '
        Me.lbValori.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.lbValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbValori.FormattingEnabled = True
        Me.lbValori.ItemHeight = 20
        Me.lbValori.Items.AddRange(New Object() {"0", "0", "0", "0", "0", "0", "0"})
        Me.lbValori.Location = New System.Drawing.Point(258, 74)
        Me.lbValori.Name = "lbValori"
        Me.lbValori.Size = New System.Drawing.Size(168, 163)
        Me.lbValori.TabIndex = 39
        '
        'pnEquivalenze
        '
        Me.pnEquivalenze.BackColor = System.Drawing.Color.Silver
        Me.pnEquivalenze.Controls.Add(Me.btnRegolaAudio)
        Me.pnEquivalenze.Controls.Add(Me.btnCopia2T)
        Me.pnEquivalenze.Controls.Add(Me.btnCopia1T)
        Me.pnEquivalenze.Controls.Add(Me.btnCopia2)
        Me.pnEquivalenze.Controls.Add(Me.btnCopia1)
        Me.pnEquivalenze.Controls.Add(Me.cbUnita)
        Me.pnEquivalenze.Controls.Add(Me.Play1)
        Me.pnEquivalenze.Controls.Add(Me.Play2)
        Me.pnEquivalenze.Controls.Add(Me.txtValore)
        Me.pnEquivalenze.Controls.Add(Me.txSecondi)
        Me.pnEquivalenze.Controls.Add(Me.txMinuti)
        Me.pnEquivalenze.Controls.Add(Me.txOre)
        Me.pnEquivalenze.Controls.Add(Me.txGiorni)
        Me.pnEquivalenze.Controls.Add(Me.Label6)
        Me.pnEquivalenze.Controls.Add(Me.Label5)
        Me.pnEquivalenze.Controls.Add(Me.Label4)
        Me.pnEquivalenze.Controls.Add(Me.Label3)
        Me.pnEquivalenze.Controls.Add(Me.txtTempo)
        Me.pnEquivalenze.Controls.Add(Me.btnAzzera)
        Me.pnEquivalenze.Controls.Add(Me.btnChiudi)
        Me.pnEquivalenze.Controls.Add(Me.lbCampo)
        Me.pnEquivalenze.Controls.Add(Me.lbValori)
        Me.pnEquivalenze.Controls.Add(Me.lbUnita)
        Me.pnEquivalenze.Controls.Add(Me.Label2)
        Me.pnEquivalenze.Location = New System.Drawing.Point(0, 2)
        Me.pnEquivalenze.Name = "pnEquivalenze"
        Me.pnEquivalenze.Size = New System.Drawing.Size(564, 338)
        Me.pnEquivalenze.TabIndex = 40
        '
        'btnRegolaAudio
        '
        Me.btnRegolaAudio.BackColor = System.Drawing.Color.Yellow
        Me.btnRegolaAudio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegolaAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRegolaAudio.Image = CType(resources.GetObject("btnRegolaAudio.Image"), System.Drawing.Image)
        Me.btnRegolaAudio.Location = New System.Drawing.Point(49, 243)
        Me.btnRegolaAudio.Name = "btnRegolaAudio"
        Me.btnRegolaAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRegolaAudio.Size = New System.Drawing.Size(42, 40)
        Me.btnRegolaAudio.TabIndex = 59
        Me.btnRegolaAudio.UseVisualStyleBackColor = False
        Me.btnRegolaAudio.Visible = False
        '
        'cbUnita
        '
        Me.cbUnita.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnita.FormattingEnabled = True
        Me.cbUnita.Location = New System.Drawing.Point(176, 40)
        Me.cbUnita.Name = "cbUnita"
        Me.cbUnita.Size = New System.Drawing.Size(82, 26)
        Me.cbUnita.TabIndex = 54
        '
        'txSecondi
        '
        Me.txSecondi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txSecondi.Location = New System.Drawing.Point(321, 41)
        Me.txSecondi.Name = "txSecondi"
        Me.txSecondi.Size = New System.Drawing.Size(23, 24)
        Me.txSecondi.TabIndex = 51
        Me.txSecondi.Text = "0"
        Me.txSecondi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txMinuti
        '
        Me.txMinuti.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMinuti.Location = New System.Drawing.Point(273, 41)
        Me.txMinuti.Name = "txMinuti"
        Me.txMinuti.Size = New System.Drawing.Size(23, 24)
        Me.txMinuti.TabIndex = 50
        Me.txMinuti.Text = "0"
        Me.txMinuti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txOre
        '
        Me.txOre.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txOre.Location = New System.Drawing.Point(224, 41)
        Me.txOre.Name = "txOre"
        Me.txOre.Size = New System.Drawing.Size(24, 24)
        Me.txOre.TabIndex = 49
        Me.txOre.Text = "0"
        Me.txOre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txGiorni
        '
        Me.txGiorni.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txGiorni.Location = New System.Drawing.Point(177, 41)
        Me.txGiorni.Name = "txGiorni"
        Me.txGiorni.Size = New System.Drawing.Size(23, 24)
        Me.txGiorni.TabIndex = 48
        Me.txGiorni.Text = "0"
        Me.txGiorni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(345, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 23)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "s"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(297, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 23)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "m"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(249, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 23)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "h"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(201, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 22)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "g"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTempo
        '
        Me.txtTempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempo.Location = New System.Drawing.Point(178, 244)
        Me.txtTempo.Name = "txtTempo"
        Me.txtTempo.Size = New System.Drawing.Size(248, 26)
        Me.txtTempo.TabIndex = 43
        Me.txtTempo.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(196, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 20)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "EQUIVALENZE"
        '
        'frmEquivalenze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(564, 345)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnEquivalenze)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(294, 205)
        Me.MaximizeBox = False
        Me.Name = "frmEquivalenze"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EquivalenzeXme -  di A. Bianchi"
        Me.TopMost = True
        Me.pnEquivalenze.ResumeLayout(False)
        Me.pnEquivalenze.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbCampo As System.Windows.Forms.ListBox
    Friend WithEvents lbUnita As System.Windows.Forms.ListBox
    Friend WithEvents txtValore As System.Windows.Forms.TextBox
    Friend WithEvents lbValori As System.Windows.Forms.ListBox
    Friend WithEvents pnEquivalenze As System.Windows.Forms.Panel
    Public WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents btnAzzera As System.Windows.Forms.Button
    Friend WithEvents txtTempo As System.Windows.Forms.TextBox
    Friend WithEvents txGiorni As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txSecondi As System.Windows.Forms.TextBox
    Friend WithEvents txMinuti As System.Windows.Forms.TextBox
    Friend WithEvents txOre As System.Windows.Forms.TextBox
    Friend WithEvents Play2 As System.Windows.Forms.Button
    Friend WithEvents Play1 As System.Windows.Forms.Button
    Friend WithEvents cbUnita As System.Windows.Forms.ComboBox
    Friend WithEvents btnCopia1 As System.Windows.Forms.Button
    Friend WithEvents btnCopia2T As System.Windows.Forms.Button
    Friend WithEvents btnCopia1T As System.Windows.Forms.Button
    Friend WithEvents btnCopia2 As System.Windows.Forms.Button
    Public WithEvents btnRegolaAudio As System.Windows.Forms.Button
End Class

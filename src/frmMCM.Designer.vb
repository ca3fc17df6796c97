<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmcm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmcm))
        Me.lbNumeri = New System.Windows.Forms.ListBox()
        Me.txtNumero = New System.Windows.Forms.TextBox()
        Me.btnAggiungi = New System.Windows.Forms.Button()
        Me.btnCalcola = New System.Windows.Forms.Button()
        Me.TB1 = New System.Windows.Forms.TextBox()
        Me.TB2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbFattori = New System.Windows.Forms.ListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Play2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lbNumeri
        '
        Me.lbNumeri.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumeri.FormattingEnabled = True
        Me.lbNumeri.ItemHeight = 20
        Me.lbNumeri.Location = New System.Drawing.Point(12, 88)
        Me.lbNumeri.Name = "lbNumeri"
        Me.lbNumeri.Size = New System.Drawing.Size(80, 164)
        Me.lbNumeri.TabIndex = 0
        '
        'txtNumero
        '
        Me.txtNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Location = New System.Drawing.Point(41, 32)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(142, 26)
        Me.txtNumero.TabIndex = 1
        '
        'btnAggiungi
        '
        Me.btnAggiungi.AutoSize = True
        Me.btnAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggiungi.Location = New System.Drawing.Point(189, 32)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(88, 26)
        Me.btnAggiungi.TabIndex = 2
        Me.btnAggiungi.Text = "AGGIUNGI"
        Me.btnAggiungi.UseVisualStyleBackColor = True
        '
        'btnCalcola
        '
        Me.btnCalcola.AutoSize = True
        Me.btnCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcola.Location = New System.Drawing.Point(376, 226)
        Me.btnCalcola.Name = "btnCalcola"
        Me.btnCalcola.Size = New System.Drawing.Size(88, 26)
        Me.btnCalcola.TabIndex = 5
        Me.btnCalcola.Text = "CALCOLA"
        Me.btnCalcola.UseVisualStyleBackColor = True
        '
        'TB1
        '
        Me.TB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB1.Location = New System.Drawing.Point(276, 272)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(153, 26)
        Me.TB1.TabIndex = 6
        '
        'TB2
        '
        Me.TB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.Location = New System.Drawing.Point(15, 318)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(416, 26)
        Me.TB2.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(376, 179)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 26)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "NUOVO"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbFattori
        '
        Me.lbFattori.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFattori.FormattingEnabled = True
        Me.lbFattori.ItemHeight = 20
        Me.lbFattori.Location = New System.Drawing.Point(98, 88)
        Me.lbFattori.Name = "lbFattori"
        Me.lbFattori.Size = New System.Drawing.Size(196, 164)
        Me.lbFattori.TabIndex = 10
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(300, 94)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(29, 122)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(405, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(59, 41)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "ESCI"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Play2
        '
        Me.Play2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play2.Image = CType(resources.GetObject("Play2.Image"), System.Drawing.Image)
        Me.Play2.Location = New System.Drawing.Point(0, 28)
        Me.Play2.Name = "Play2"
        Me.Play2.Size = New System.Drawing.Size(36, 35)
        Me.Play2.TabIndex = 56
        Me.Play2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(435, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 35)
        Me.Button1.TabIndex = 57
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(435, 313)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 35)
        Me.Button5.TabIndex = 58
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'frmmcm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 356)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Play2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lbFattori)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.btnCalcola)
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.lbNumeri)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmmcm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "mcm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbNumeri As System.Windows.Forms.ListBox
    Friend WithEvents txtNumero As System.Windows.Forms.TextBox
    Friend WithEvents btnAggiungi As System.Windows.Forms.Button
    Friend WithEvents btnCalcola As System.Windows.Forms.Button
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbFattori As System.Windows.Forms.ListBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Play2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class

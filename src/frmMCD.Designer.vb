<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMCD
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMCD))
        Me.lbNumeri = New System.Windows.Forms.ListBox
        Me.txtNumero = New System.Windows.Forms.TextBox
        Me.btnAggiungi = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnCalcola = New System.Windows.Forms.Button
        Me.TB1 = New System.Windows.Forms.TextBox
        Me.TB2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.lbFattori = New System.Windows.Forms.ListBox
        Me.Play1 = New System.Windows.Forms.Button
        Me.Play2 = New System.Windows.Forms.Button
        Me.Play3 = New System.Windows.Forms.Button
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
        Me.txtNumero.Location = New System.Drawing.Point(46, 32)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(184, 26)
        Me.txtNumero.TabIndex = 1
        '
        'btnAggiungi
        '
        Me.btnAggiungi.AutoSize = True
        Me.btnAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggiungi.Location = New System.Drawing.Point(236, 33)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(88, 26)
        Me.btnAggiungi.TabIndex = 2
        Me.btnAggiungi.Text = "AGGIUNGI"
        Me.btnAggiungi.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(330, 87)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 122)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnCalcola
        '
        Me.btnCalcola.AutoSize = True
        Me.btnCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcola.Location = New System.Drawing.Point(416, 33)
        Me.btnCalcola.Name = "btnCalcola"
        Me.btnCalcola.Size = New System.Drawing.Size(88, 26)
        Me.btnCalcola.TabIndex = 5
        Me.btnCalcola.Text = "CALCOLA"
        Me.btnCalcola.UseVisualStyleBackColor = True
        '
        'TB1
        '
        Me.TB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB1.Location = New System.Drawing.Point(387, 88)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(147, 26)
        Me.TB1.TabIndex = 6
        '
        'TB2
        '
        Me.TB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.Location = New System.Drawing.Point(387, 137)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(221, 26)
        Me.TB2.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(591, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 41)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "ESCI"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(562, 33)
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
        Me.lbFattori.Size = New System.Drawing.Size(226, 164)
        Me.lbFattori.TabIndex = 10
        '
        'Play1
        '
        Me.Play1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play1.Image = CType(resources.GetObject("Play1.Image"), System.Drawing.Image)
        Me.Play1.Location = New System.Drawing.Point(541, 85)
        Me.Play1.Name = "Play1"
        Me.Play1.Size = New System.Drawing.Size(36, 35)
        Me.Play1.TabIndex = 54
        Me.Play1.UseVisualStyleBackColor = True
        '
        'Play2
        '
        Me.Play2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play2.Image = CType(resources.GetObject("Play2.Image"), System.Drawing.Image)
        Me.Play2.Location = New System.Drawing.Point(614, 134)
        Me.Play2.Name = "Play2"
        Me.Play2.Size = New System.Drawing.Size(36, 35)
        Me.Play2.TabIndex = 55
        Me.Play2.UseVisualStyleBackColor = True
        '
        'Play3
        '
        Me.Play3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play3.Image = CType(resources.GetObject("Play3.Image"), System.Drawing.Image)
        Me.Play3.Location = New System.Drawing.Point(8, 29)
        Me.Play3.Name = "Play3"
        Me.Play3.Size = New System.Drawing.Size(36, 35)
        Me.Play3.TabIndex = 56
        Me.Play3.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'frmMCD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 277)
        Me.ControlBox = False
        Me.Controls.Add(Me.Play3)
        Me.Controls.Add(Me.Play2)
        Me.Controls.Add(Me.Play1)
        Me.Controls.Add(Me.lbFattori)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.btnCalcola)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.lbNumeri)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMCD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MCD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbNumeri As System.Windows.Forms.ListBox
    Friend WithEvents txtNumero As System.Windows.Forms.TextBox
    Friend WithEvents btnAggiungi As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnCalcola As System.Windows.Forms.Button
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbFattori As System.Windows.Forms.ListBox
    Friend WithEvents Play1 As System.Windows.Forms.Button
    Friend WithEvents Play2 As System.Windows.Forms.Button
    Friend WithEvents Play3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class

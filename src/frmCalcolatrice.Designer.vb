<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalcolatrice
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
        Me.txtVisore = New System.Windows.Forms.TextBox
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btnDiviso = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btnPer = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btnMeno = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnVirgola = New System.Windows.Forms.Button
        Me.btnUguale = New System.Windows.Forms.Button
        Me.btnPiu = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.btnEsci = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtVisore
        '
        Me.txtVisore.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVisore.Location = New System.Drawing.Point(12, 12)
        Me.txtVisore.Name = "txtVisore"
        Me.txtVisore.ReadOnly = True
        Me.txtVisore.Size = New System.Drawing.Size(218, 29)
        Me.txtVisore.TabIndex = 0
        Me.txtVisore.Text = "0"
        Me.txtVisore.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Location = New System.Drawing.Point(12, 52)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(50, 40)
        Me.btn7.TabIndex = 1
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Location = New System.Drawing.Point(68, 52)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(50, 40)
        Me.btn8.TabIndex = 2
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Location = New System.Drawing.Point(124, 52)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(50, 40)
        Me.btn9.TabIndex = 3
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btnDiviso
        '
        Me.btnDiviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiviso.Location = New System.Drawing.Point(180, 52)
        Me.btnDiviso.Name = "btnDiviso"
        Me.btnDiviso.Size = New System.Drawing.Size(50, 40)
        Me.btnDiviso.TabIndex = 4
        Me.btnDiviso.Text = ":"
        Me.btnDiviso.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(12, 98)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(50, 40)
        Me.btn4.TabIndex = 5
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Location = New System.Drawing.Point(68, 98)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(50, 40)
        Me.btn5.TabIndex = 6
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(124, 98)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(50, 40)
        Me.btn6.TabIndex = 7
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btnPer
        '
        Me.btnPer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPer.Location = New System.Drawing.Point(180, 98)
        Me.btnPer.Name = "btnPer"
        Me.btnPer.Size = New System.Drawing.Size(50, 40)
        Me.btnPer.TabIndex = 8
        Me.btnPer.Text = "x"
        Me.btnPer.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(12, 144)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(50, 40)
        Me.btn1.TabIndex = 9
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(68, 144)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(50, 40)
        Me.btn2.TabIndex = 10
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(124, 144)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(50, 40)
        Me.btn3.TabIndex = 11
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btnMeno
        '
        Me.btnMeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeno.Location = New System.Drawing.Point(180, 144)
        Me.btnMeno.Name = "btnMeno"
        Me.btnMeno.Size = New System.Drawing.Size(50, 40)
        Me.btnMeno.TabIndex = 12
        Me.btnMeno.Text = "-"
        Me.btnMeno.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Location = New System.Drawing.Point(12, 190)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(50, 40)
        Me.btn0.TabIndex = 13
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btnVirgola
        '
        Me.btnVirgola.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVirgola.Location = New System.Drawing.Point(68, 190)
        Me.btnVirgola.Name = "btnVirgola"
        Me.btnVirgola.Size = New System.Drawing.Size(50, 40)
        Me.btnVirgola.TabIndex = 14
        Me.btnVirgola.Text = ","
        Me.btnVirgola.UseVisualStyleBackColor = True
        '
        'btnUguale
        '
        Me.btnUguale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUguale.Location = New System.Drawing.Point(124, 190)
        Me.btnUguale.Name = "btnUguale"
        Me.btnUguale.Size = New System.Drawing.Size(50, 40)
        Me.btnUguale.TabIndex = 15
        Me.btnUguale.Text = "="
        Me.btnUguale.UseVisualStyleBackColor = True
        '
        'btnPiu
        '
        Me.btnPiu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPiu.Location = New System.Drawing.Point(180, 190)
        Me.btnPiu.Name = "btnPiu"
        Me.btnPiu.Size = New System.Drawing.Size(50, 40)
        Me.btnPiu.TabIndex = 16
        Me.btnPiu.Text = "+"
        Me.btnPiu.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.Location = New System.Drawing.Point(12, 236)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(50, 40)
        Me.btnC.TabIndex = 17
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'btnEsci
        '
        Me.btnEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsci.Location = New System.Drawing.Point(180, 236)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(50, 40)
        Me.btnEsci.TabIndex = 18
        Me.btnEsci.Text = "ESCI"
        Me.btnEsci.UseVisualStyleBackColor = True
        '
        'frmCalcolatrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEsci)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnPiu)
        Me.Controls.Add(Me.btnUguale)
        Me.Controls.Add(Me.btnVirgola)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btnMeno)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btnPer)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btnDiviso)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.txtVisore)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCalcolatrice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALCOLATRICE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtVisore As System.Windows.Forms.TextBox
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btnDiviso As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btnPer As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btnMeno As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnVirgola As System.Windows.Forms.Button
    Friend WithEvents btnUguale As System.Windows.Forms.Button
    Friend WithEvents btnPiu As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnEsci As System.Windows.Forms.Button
End Class

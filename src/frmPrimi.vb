''' <summary>
''' Reads a number from TextBox1, refuses values above 10000, then has NumeriPrimi factor it and
''' lists each factor as base^exponent. EPrimo then reports whether the number is prime. A one-shot
''' timer started on load puts the cursor in the text box.
''' </summary>
Public Class frmPrimi

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        Dim quale As Double = 0
        i = 0
        ' Val reads only the leading numeric part of the text, and gives 0 when there is none.
        quale = Val(TextBox1.Text)

        If quale > 10000 Then
            MsgBox("Numeri non oltre il 10.000", vbCritical)
            Exit Sub
        End If

        'ESEGUI DIVISIONE
        NumeriPrimi.TrovaFattori(quale)
        lbPrimi.Items.Clear()
        ' TrovaFattori fills quanti and Ne, with row 0 holding the bases and row 1 the exponents,
        ' indexed from 1.
        For i = 1 To NumeriPrimi.quanti
            lbPrimi.Items.Add(NumeriPrimi.Ne(0, i).ToString & "^" & NumeriPrimi.Ne(1, i))
        Next i
        ' EPrimo reads the text box again and repeats the limit check by itself.
        EPrimo()
    End Sub

    Private Sub EPrimo()
        Dim st As String
        Dim quale As Double = 0
        Dim y As Boolean
        quale = Val(TextBox1.Text)

        If quale > 10000 Then
            MsgBox("Numeri non oltre il 10.000", vbCritical)
            Exit Sub
        End If

        y = NumeriPrimi.IsPrime(Val(TextBox1.Text))
        If y = True Then
            st = TextBox1.Text & vbCrLf & " è un numero primo"
        Else
            st = TextBox1.Text & vbCrLf & " non è un numero primo"
        End If
        Label1.Text = st
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmMenu.Show()
        ' The menu was only hidden, so showing it restores the same instance.
        Me.Close()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling on the first tick makes the focus call happen once, after Load has finished.
        Timer1.Enabled = False
        TextBox1.Focus()
    End Sub

    Private Sub frmPrimi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class

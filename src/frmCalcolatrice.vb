Public Class frmCalcolatrice

    Dim Operando1 As Double
    ''' <summary>
    ''' The pending operation, the text of its key; "" when none is pending.
    ''' </summary>
    Dim Operatore As String = ""
    ''' <summary>
    ''' True when the next key of a number starts a new number on the display.
    ''' </summary>
    Dim DaCancellare As Boolean = True

    Dim MaxDecimali As Integer = 3 'numero massimo di cifre decimali visualizzabili nella calcolatrice

    Private Sub Cifra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnVirgola.Click
        Dim Tasto As String = CType(sender, Button).Text
        If DaCancellare Then
            txtVisore.Text = "0"
            DaCancellare = False
        End If
        If Tasto = "," Then
            ' A number has one decimal mark: a second comma is ignored.
            If Not txtVisore.Text.Contains(",") Then txtVisore.Text &= Tasto
        ElseIf txtVisore.Text = "0" Then
            txtVisore.Text = Tasto
        Else
            txtVisore.Text &= Tasto
        End If
    End Sub

    Private Sub Operazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPiu.Click, btnMeno.Click, btnPer.Click, btnDiviso.Click
        ' As on a pocket calculator the pending operation is carried out first: 2 + 3 x 4 = gives 20.
        Calcola()
        Operando1 = Valore()
        Operatore = CType(sender, Button).Text
        DaCancellare = True
    End Sub

    Private Sub btnUguale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUguale.Click
        Calcola()
    End Sub

    Sub Calcola()
        Dim Operando2 As Double = Valore()
        Select Case Operatore
            Case "+"
                Operando1 += Operando2
            Case "-"
                Operando1 -= Operando2
            Case "x"
                Operando1 *= Operando2
            Case ":"
                Operando1 /= Operando2
            Case Else
                ' Nothing pending: the display stays as it is.
                Exit Sub
        End Select
        txtVisore.Text = Math.Round(Operando1, MaxDecimali).ToString.Replace(".", ",")
        Operatore = ""
        DaCancellare = True
    End Sub

    Function Valore() As Double
        Return Val(txtVisore.Text.Replace(",", "."))
    End Function

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        Operando1 = 0
        Operatore = ""
        DaCancellare = True
        txtVisore.Text = "0"
    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        frmMenu.Show()
        Me.Close()
    End Sub
End Class

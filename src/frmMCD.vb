''' <summary>
''' Computes the greatest common divisor of a list of whole numbers by prime factorisation. Aggiungi
''' cleans the typed text and appends each number to lbNumeri. Calcola factorises every number
''' through NumeriPrimi and writes one factor row per number to lbFattori, in the same order. It
''' keeps the lowest exponent of each prime of the first number that every later number shares, puts
''' those primes in TB2 and their product in TB1. Selezionato ties a row of lbNumeri to the row at
''' the same index in lbFattori for selection and removal.
''' </summary>
Public Class frmMCD


    ''' <summary>
    ''' Row index shared by both lists; -1 means no row is picked.
    ''' </summary>
    Dim Selezionato As Integer = -1
    ''' <summary>
    ''' Filled from index 1 to QuantiNumeri by Calcola; index 0 is left unused.
    ''' </summary>
    Dim Numeri() As Long
    Dim QuantiNumeri As Integer

    ''' <summary>
    ''' How many prime factors the first number has; bounds every loop over basi and esponenti.
    ''' </summary>
    Dim NumeroFattori As Integer = 1

    Private Sub frmMCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Azzera()
        Timer1.Enabled = True
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        Aggiungi()
    End Sub

    Sub Aggiungi()
        Dim Numero As Double = 0
        Dim n As Integer = 0
        Dim Testo As String = ""
        Dim txt As String = ""

        ' Keeps only digits, so "1.500" becomes 1500 and "abc" becomes an empty string, which Val
        ' turns into 0.
        For n = 1 To Len(Me.txtNumero.Text)
            Testo = Mid(Me.txtNumero.Text, n, 1)
            If InStr("0123456789", Testo) <> 0 Then
                txt = txt & Testo
            End If
        Next

        Numero = Val(txt)

        ' The limit is checked on the cleaned value; zero, including empty input, is dropped
        ' without a message.
        If Numero > 10000 Then
            MsgBox("Numeri non oltre il 10.000", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Numero = 0 Then Exit Sub

        Me.lbNumeri.Items.Add(Numero)
        Me.txtNumero.Clear()
    End Sub

    Sub Azzera()
        Me.lbNumeri.Items.Clear()
        Me.lbFattori.Items.Clear()
        Selezionato = -1
        Me.txtNumero.Focus()
        Me.TB1.Clear()
        Me.TB2.Clear()
    End Sub

    Private Sub txtNumero_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNumero.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call Aggiungi()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' With nothing selected Selezionato is -1, RemoveAt throws and the click does nothing;
            ' the reset, even when lbFattori lacks the row before CALCOLA, stops a second click
            ' removing the next row.
            Me.lbNumeri.Items.RemoveAt(Selezionato)
            Me.lbFattori.Items.RemoveAt(Selezionato)

        Catch ex As Exception

        Finally
            Selezionato = -1
        End Try
    End Sub

    Private Sub btnCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcola.Click
        ' Clearing first keeps lbFattori rows aligned with lbNumeri; with fewer than two numbers
        ' Calcola exits and lbFattori stays empty.
        Me.lbFattori.Items.Clear()
        Calcola()

    End Sub

    Sub Calcola()

        Dim n, i, num, g, j As Integer
        Dim nn As Integer
        Dim Stringa As String
        Dim Risultato As Long, Mcd As String

        n = 0
        i = 0
        num = 0

        QuantiNumeri = lbNumeri.Items.Count

        If QuantiNumeri < 2 Then
            Exit Sub
        End If

        NumeroFattori = 0

        ReDim Numeri(QuantiNumeri)

        For n = 1 To QuantiNumeri
            ' Listbox items are 0-based while Numeri starts at 1, hence n - 1.
            Numeri(n) = Val(lbNumeri.Items.Item(n - 1).ToString)
        Next

        NumeriPrimi.SvuotaElborati()

        NumeriPrimi.TrovaFattori(Numeri(1))

        NumeroFattori = NumeriPrimi.quanti
        Stringa = ""
        ' The first number's factors seed basi and esponenti, the running common divisor; the code
        ' reads Ne row 0 as the prime and row 1 as its exponent.
        For i = 1 To NumeroFattori
            NumeriPrimi.basi(i) = NumeriPrimi.Ne(0, i)
            NumeriPrimi.esponenti(i) = NumeriPrimi.Ne(1, i)
            Stringa = Stringa & NumeriPrimi.Ne(0, i).ToString & "^" & NumeriPrimi.Ne(1, i).ToString & " * "
        Next
        ' Cuts the trailing " * "; the guard covers a number with no factors listed.
        If Stringa <> "" Then Stringa = Mid(Stringa, 1, Len(Stringa) - 3)
        lbFattori.Items.Add(Stringa)

        For n = 2 To QuantiNumeri

            Stringa = ""

            NumeriPrimi.TrovaFattori(Numeri(n))

            For i = 1 To NumeriPrimi.quanti
                Stringa = Stringa & NumeriPrimi.Ne(0, i).ToString & "^" & NumeriPrimi.Ne(1, i).ToString & " * "
            Next

            ' For 12 (2^2 * 3^1) then 18 (2^1 * 3^2), primes 2 and 3 each keep exponent 1, giving
            ' 6. A prime missing from a later number gets base 0 and, matching no later factor,
            ' stays out.
            For num = 1 To NumeroFattori ' Numeri primi del primo numero
                j = 0

                For g = 1 To NumeriPrimi.quanti
                    If NumeriPrimi.basi(num) = NumeriPrimi.Ne(0, g) Then
                        j = g
                    End If
                Next

                If j > 0 Then
                    If NumeriPrimi.Ne(1, j) < NumeriPrimi.esponenti(num) Then
                        NumeriPrimi.esponenti(num) = NumeriPrimi.Ne(1, j)
                    End If
                Else
                    NumeriPrimi.basi(num) = 0
                    NumeriPrimi.esponenti(num) = 0
                End If
            Next

            If Stringa <> "" Then Stringa = Mid(Stringa, 1, Len(Stringa) - 3)
            lbFattori.Items.Add(Stringa)
        Next

        Mcd = ""
        Risultato = 1

        For nn = 1 To NumeroFattori
            ' Bases zeroed above are skipped, so with no shared prime Risultato stays 1.
            If NumeriPrimi.basi(nn) > 0 Then
                Mcd = Mcd & NumeriPrimi.basi(nn).ToString & "^" & NumeriPrimi.esponenti(nn).ToString & " * "
                ' ^ yields a Double, converted back to Long on assignment.
                Risultato = Risultato * (NumeriPrimi.basi(nn) ^ NumeriPrimi.esponenti(nn))
            End If
        Next

        Try
            ' Drops the trailing " * ". When no prime is shared, Mcd is empty, Mid throws, the
            ' catch leaves Mcd empty and Risultato stays 1.
            Mcd = Mid(Mcd, 1, Len(Mcd) - 3)
        Catch ex As Exception

        End Try

        Me.TB2.Text = Mcd
        Me.TB1.Text = Risultato.ToString

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmMenu.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Azzera()
    End Sub

    Private Sub lbNumeri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbNumeri.Click
        Selezionato = lbNumeri.SelectedIndex
        Try
            ' Before CALCOLA lbFattori may have fewer rows, so an out-of-range index throws and is
            ' ignored.
            lbFattori.SelectedIndex = Selezionato
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lbFattori_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbFattori.Click
        Selezionato = lbFattori.SelectedIndex
        lbNumeri.SelectedIndex = Selezionato
    End Sub

    Private Sub Play3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play3.Click
        VoceSP.SenzaEco(NumeriPrimi.CreaMessaggio(Me.txtNumero.Text))
    End Sub

    Private Sub Play1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play1.Click
        VoceSP.SenzaEco(NumeriPrimi.CreaMessaggio(Me.TB1.Text))
    End Sub

    Private Sub Play2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play2.Click
        VoceSP.SenzaEco(NumeriPrimi.CreaMessaggio(Me.TB2.Text))
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One-shot: the timer turns itself off and moves focus to txtNumero once Load has
        ' finished.
        Timer1.Enabled = False
        Me.txtNumero.Focus()
    End Sub

End Class

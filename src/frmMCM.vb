''' <summary>
''' Collects positive whole numbers in lbNumeri and computes their least common multiple by merging
''' prime factorizations. For each number, the factor string goes into lbFattori at the same index.
''' For each base, the highest exponent seen is kept in basi and esponenti. The result is shown as a
''' product of powers in TB2 and as an exact BigInteger in TB1. Selezionato links rows of the two
''' lists for selection and removal. Three buttons pass txtNumero, TB1 or TB2 through CreaMessaggio
''' to VoceSP.SenzaEco.
''' </summary>
Public Class frmmcm
    ''' <summary>
    ''' -1 means no row is selected, and Button4 then does nothing.
    ''' </summary>
    Dim Selezionato As Integer = -1
    Dim Numeri() As Long
    Dim QuantiNumeri As Integer
    ''' <summary>
    ''' Counts the distinct bases in basi and esponenti; Calcola resets it to 0 before merging.
    ''' </summary>
    Dim NumeroFattori As Integer = 1

    Private Sub frmmcm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Azzera()
        Timer1.Enabled = True
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        Aggiungi()
    End Sub

    Sub Aggiungi()
        Dim N As Double = 0
        Dim Indice As Integer = 0
        Dim cf As String = ""
        Dim Stringa$ = ""
        ' Only digit characters are kept, so a sign or decimal point is dropped: "-1.5" becomes
        ' 15.
        For Indice = 1 To Len(txtNumero.Text)
            cf = Mid(txtNumero.Text, Indice, 1)
            If InStr("0123456789", cf) <> 0 Then
                Stringa = Stringa & cf
            End If
        Next
        N = Val(Stringa)

        ' On rejection the text stays in txtNumero, so it can be corrected; zero is silently
        ' ignored.
        If N > 10000 Then
            MsgBox("Numeri non oltre il 10.000", vbCritical)
            Exit Sub
        End If
        If N = 0 Then Exit Sub
        lbNumeri.Items.Add(N)
        txtNumero.Clear()
    End Sub

    Sub Azzera()
        lbNumeri.Items.Clear()
        lbFattori.Items.Clear()
        Selezionato = -1
        txtNumero.Focus()
        TB1.Clear()
        TB2.Clear()
    End Sub

    Private Sub txtNumero_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNumero.KeyDown
        If e.KeyCode = Keys.Enter Then
            Aggiungi()
        End If
    End Sub

    Private Sub btnCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcola.Click
        lbFattori.Items.Clear()
        Calcola()
    End Sub

    Sub Calcola()
        Dim Ind As Integer = 0
        Dim I As Integer = 0
        Dim J As Integer = 0
        Dim k As Integer = 0
        Dim Stringa$ = ""
        Dim IndFattTrovato As Integer = 0
        Dim chk As Integer = 0
        Dim Ris As Numerics.BigInteger = 0
        Dim Mcm$ = ""

        QuantiNumeri = lbNumeri.Items.Count()
        ' Fewer than two numbers computes nothing, leaving lbFattori empty because btnCalcola
        ' cleared it.
        If QuantiNumeri < 2 Then
            Exit Sub
        End If
        NumeroFattori = 0
        ' Numeri is used from index 1, matching list row Ind - 1, so element 0 is unused.
        ReDim Numeri(QuantiNumeri)
        For Ind = 1 To QuantiNumeri
            Numeri(Ind) = Val(lbNumeri.Items(Ind - 1).ToString)
        Next

        Call SvuotaElborati()
        ' The first number's pairs seed basi and esponenti directly; later numbers are merged into
        ' them.
        Call TrovaFattori(Numeri(1))

        NumeroFattori = NumeriPrimi.quanti
        Stringa$ = ""
        For J = 1 To NumeroFattori
            basi(J) = NE(0, J)
            esponenti(J) = NE(1, J)
            Stringa$ = Stringa & NE(0, J).ToString & "^" & _
            NE(1, J).ToString & " * "
        Next
        ' Drops the trailing " * " left by the loop.
        If Stringa <> "" Then Stringa = Mid(Stringa, 1, Len(Stringa) - 3)
        lbFattori.Items.Add(Stringa)

        For Ind = 2 To QuantiNumeri
            Stringa$ = ""
            Call TrovaFattori(Numeri(Ind))
            For J = 1 To NumeriPrimi.quanti
                Stringa$ = Stringa & NE(0, J).ToString & _
                "^" & NE(1, J).ToString & " * "
            Next
            ' For each base of the current number, chk holds the index of the matching entry in
            ' basi, or 0 if none. A match keeps the larger exponent; otherwise the pair is
            ' appended. Example: 12 seeds 2^2 and 3^1, then 18 (2^1 * 3^2) raises 3's exponent to
            ' 2.
            For J = 1 To NumeriPrimi.quanti
                chk = 0
                For I = 1 To NumeroFattori
                    If basi(I) = NE(0, J) Then
                        chk = I
                    End If
                Next
                If chk > 0 Then
                    If NE(1, J) > esponenti(chk) Then esponenti(chk) = NE(1, J)
                Else
                    NumeroFattori += 1
                    basi(NumeroFattori) = NE(0, J)
                    esponenti(NumeroFattori) = NE(1, J)
                End If
            Next
            If Stringa <> "" Then Stringa = Mid(Stringa, 1, Len(Stringa) - 3)
            lbFattori.Items.Add(Stringa)
        Next

        Dim AppoScambio As Long = 0
        ' An insertion sort on basi in ascending order, swapping esponenti in step so each base
        ' keeps its exponent.
        For k = 2 To NumeroFattori
            For i = k To 2 Step -1
                If basi(i) < basi(i - 1) Then
                    AppoScambio = basi(i)
                    basi(i) = basi(i - 1)
                    basi(i - 1) = AppoScambio
                    AppoScambio = esponenti(i)
                    esponenti(i) = esponenti(i - 1)
                    esponenti(i - 1) = AppoScambio
                End If
            Next
        Next

        Mcm$ = ""
        Ris = 1
        For I = 1 To NumeroFattori
            If basi(I) > 0 Then
                Mcm$ = Mcm$ & basi(I).ToString & "^" & esponenti(I).ToString & " * "
                ' BigInteger keeps the product exact however large it grows. Continuing the
                ' example, 2^2 * 3^2 = 36.
                Ris = Ris * Numerics.BigInteger.Pow(basi(I), esponenti(I))
            End If
        Next
        ' When no factors were collected, Mcm is empty and Len - 3 is negative, so Mid throws; the
        ' message then shows NumeroFattori.
        Try
            Mcm = Mid(Mcm, 1, Len(Mcm) - 3)
        Catch ex As Exception
            MsgBox(NumeroFattori)
        End Try

        TB2.Text = Mcm$
        TB1.Text = Ris.ToString

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmPrimi.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Azzera()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Removing the same index from both lists relies on lbFattori rows matching lbNumeri rows,
        ' which only holds after Calcola.
        If Selezionato = -1 Then Exit Sub
        Try
            lbNumeri.Items.RemoveAt(Selezionato)
            ' Removes the matching factor row. Resetting to -1, even when lbFattori lacks the row
            ' before CALCOLA, stops a second click from removing another row.
            lbFattori.Items.RemoveAt(Selezionato)
        Catch ex As Exception

        Finally
            Selezionato = -1
        End Try
    End Sub

    Private Sub lbNumeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbNumeri.Click
        Selezionato = lbNumeri.SelectedIndex
        Try
            ' lbFattori may hold fewer rows, for example before Calcola, so an invalid index is
            ' ignored here.
            lbFattori.SelectedIndex = Selezionato
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lbFattori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbFattori.Click
        Selezionato = lbFattori.SelectedIndex
        lbNumeri.SelectedIndex = Selezionato
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmMenu.Show()
        Me.Close()
    End Sub

    Private Sub Play2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play2.Click
        VoceSP.SenzaEco(CreaMessaggio(txtNumero.Text))
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        VoceSP.SenzaEco(CreaMessaggio(TB1.Text))
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        VoceSP.SenzaEco(CreaMessaggio(TB2.Text))
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs once, moving focus to txtNumero after the form has finished loading.
        Timer1.Enabled = False
        txtNumero.Focus()
    End Sub
End Class

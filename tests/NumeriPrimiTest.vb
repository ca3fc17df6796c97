''' <summary>
''' Tests the factorization tools both through their forms and by calling NumeriPrimi directly.
''' frmPrimi factors a single number. frmMCD and frmmcm collect numbers with AGGIUNGI, or with Enter
''' in txtNumero, and combine them on CALCOLA. They show each number's factorization in lbFattori,
''' the result's factorization in TB2 and its value in TB1. The last two tests need no form. Because
''' Ne and quanti are shared module state, each check reads them straight after its own TrovaFattori
''' call.
''' </summary>
Public Class NumeriPrimiTest

    <Fact>
    Sub ScomponiDiceIFattoriESeENumeroPrimo()
        Esegui(
            Sub()
                Menu().Button3.PerformClick()
                Dim f As frmPrimi = MyProject.Forms.frmPrimi
                f.TextBox1.Text = "360"
                f.Button2.PerformClick()
                ' 360 = 2^3 * 3^2 * 5 gives one item per prime with its exponent, in the ascending
                ' order in which TrovaFattori finds the primes.
                Assert.Equal({"2^3", "3^2", "5^1"}, f.lbPrimi.Items.Cast(Of String))
                Assert.Equal("360" & vbCrLf & " non è un numero primo", f.Label1.Text)
                f.TextBox1.Text = "97"
                f.Button2.PerformClick()
                Assert.Equal({"97^1"}, f.lbPrimi.Items.Cast(Of String))
                Assert.Equal("97" & vbCrLf & " è un numero primo", f.Label1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub MCDDeiNumeriAggiunti()
        Esegui(
            Sub()
                Menu().Button2.PerformClick()
                Dim f As frmMCD = MyProject.Forms.frmMCD
                f.txtNumero.Text = "12"
                f.btnAggiungi.PerformClick()
                f.txtNumero.Text = "18"
                ' Enter in the text box is expected to add the number as AGGIUNGI does. Evento
                ' calls the protected OnKeyDown directly.
                Evento(f.txtNumero, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                f.btnCalcola.PerformClick()
                Assert.Equal({"2^2 * 3^1", "2^1 * 3^2"}, f.lbFattori.Items.Cast(Of String))
                ' The MCD keeps each prime common to all the numbers at its lowest exponent: 12 =
                ' 2^2*3 and 18 = 2*3^2 give 2^1*3^1 = 6.
                Assert.Equal("2^1 * 3^1", f.TB2.Text)
                Assert.Equal("6", f.TB1.Text)

                f.Button3.PerformClick()
                Calcola(f.txtNumero, f.btnAggiungi, f.btnCalcola, "8", "9")
                ' 8 = 2^3 and 9 = 3^2 share no prime, so the factorization stays empty and the
                ' value is 1.
                Assert.Equal("", f.TB2.Text)
                Assert.Equal("1", f.TB1.Text)

                ' Only the digits count, empty text adds nothing, and 1 has no factors.
                f.Button3.PerformClick()
                Calcola(f.txtNumero, f.btnAggiungi, f.btnCalcola, "-12", "", "1")
                ' The two rows are 12 and 1. Since 1 shares no prime with 12, the expected MCD is
                ' 1.
                Assert.Equal({"12", "1"}, f.lbNumeri.Items.Cast(Of Object).Select(Function(n) n.ToString))
                Assert.Equal({"2^2 * 3^1", ""}, f.lbFattori.Items.Cast(Of String))
                Assert.Equal("1", f.TB1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub McmDeiNumeriAggiunti()
        Esegui(
            Sub()
                Menu().Button1.PerformClick()
                Dim f As frmmcm = MyProject.Forms.frmmcm
                f.txtNumero.Text = "12"
                f.btnAggiungi.PerformClick()
                f.txtNumero.Text = "18"
                Evento(f.txtNumero, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                f.btnCalcola.PerformClick()
                Assert.Equal({"2^2 * 3^1", "2^1 * 3^2"}, f.lbFattori.Items.Cast(Of String))
                ' The mcm keeps every prime at its highest exponent, 2^2 from 12 and 3^2 from 18,
                ' so 4 x 9 = 36.
                Assert.Equal("2^2 * 3^2", f.TB2.Text)
                Assert.Equal("36", f.TB1.Text)

                ' 25 seeds 5 first: the primes that 6 and 4 add are sorted in before it.
                f.Button3.PerformClick()
                Calcola(f.txtNumero, f.btnAggiungi, f.btnCalcola, "25", "6", "4")
                Assert.Equal("2^2 * 3^1 * 5^2", f.TB2.Text)
                ' 25 = 5^2, 6 = 2*3 and 4 = 2^2 give 2^2 * 3 * 5^2 = 4 x 3 x 25 = 300.
                Assert.Equal("300", f.TB1.Text)

                ' Letters add nothing, a 1 first or later has no factors, and five large primes
                ' give a product beyond Long.
                f.Button3.PerformClick()
                Calcola(f.txtNumero, f.btnAggiungi, f.btnCalcola, "1", "abc", "-9973", "9967", "9949", "9941", "9931", "1")
                ' Seven rows: both 1s and the five primes, with -9973 counted as 9973 and abc
                ' adding none.
                Assert.Equal(7, f.lbNumeri.Items.Count)
                ' The five primes multiply to about 9,76 x 10^19, above Long's maximum of
                ' 9223372036854775807, yet all twenty digits are expected.
                Assert.Equal("97632129913824699689", f.TB1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub OltreIlDiecimilaERifiutato()
        Esegui(
            Sub()
                Dim m As frmMenu = Menu()
                m.Button3.PerformClick()
                Dim p As frmPrimi = MyProject.Forms.frmPrimi
                p.TextBox1.Text = "12000"
                ' The message box would keep the click from returning, so Messaggio reads and
                ' closes it from a timer. No factor is listed for the rejected number.
                Assert.Equal("Numeri non oltre il 10.000", Messaggio(AddressOf p.Button2.PerformClick))
                Assert.Equal(0, p.lbPrimi.Items.Count)
                p.Button5.PerformClick()

                m.Button2.PerformClick()
                Dim d As frmMCD = MyProject.Forms.frmMCD
                d.txtNumero.Text = "10001"
                Assert.Equal("Numeri non oltre il 10.000", Messaggio(AddressOf d.btnAggiungi.PerformClick))
                Assert.Equal(0, d.lbNumeri.Items.Count)
                d.Button1.PerformClick()

                m.Button1.PerformClick()
                Dim c As frmmcm = MyProject.Forms.frmmcm
                c.txtNumero.Text = "10001"
                Assert.Equal("Numeri non oltre il 10.000", Messaggio(AddressOf c.btnAggiungi.PerformClick))
                Assert.Equal(0, c.lbNumeri.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Sub EliminaTogliNumeroEFattoriENuovoSvuota()
        Esegui(
            Sub()
                Dim m As frmMenu = Menu()
                m.Button2.PerformClick()
                Dim d As frmMCD = MyProject.Forms.frmMCD
                Calcola(d.txtNumero, d.btnAggiungi, d.btnCalcola, "12", "18", "30")
                Clic(d.lbNumeri, 1)
                ' Clic selects row 1, so ELIMINA removes 18 together with its factorization,
                ' keeping the two lists aligned row by row.
                d.Button2.PerformClick()
                Assert.Equal({"12", "30"}, d.lbNumeri.Items.Cast(Of Object).Select(Function(n) n.ToString))
                Assert.Equal({"2^2 * 3^1", "2^1 * 3^1 * 5^1"}, d.lbFattori.Items.Cast(Of String))
                ' A second ELIMINA without a new click removes nothing.
                d.Button2.PerformClick()
                Assert.Equal(2, d.lbNumeri.Items.Count)
                d.Button3.PerformClick()
                Assert.Equal(0, d.lbNumeri.Items.Count + d.lbFattori.Items.Count)
                Assert.Equal("", d.TB1.Text & d.TB2.Text)
                d.Button1.PerformClick()

                m.Button1.PerformClick()
                Dim c As frmmcm = MyProject.Forms.frmmcm
                Calcola(c.txtNumero, c.btnAggiungi, c.btnCalcola, "12", "18", "30")
                Clic(c.lbFattori, 0)
                ' On the mcm form the row is chosen in lbFattori, and Button4 removes it together
                ' with the number in the same row.
                c.Button4.PerformClick()
                Assert.Equal({"18", "30"}, c.lbNumeri.Items.Cast(Of Object).Select(Function(n) n.ToString))
                Assert.Equal({"2^1 * 3^2", "2^1 * 3^1 * 5^1"}, c.lbFattori.Items.Cast(Of String))
                c.Button4.PerformClick()
                Assert.Equal(2, c.lbNumeri.Items.Count)
                c.Button3.PerformClick()
                Assert.Equal(0, c.lbNumeri.Items.Count + c.lbFattori.Items.Count)
                Assert.Equal("", c.TB1.Text & c.TB2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub RegoleDeiFattori()
        NumeriPrimi.TrovaFattori(1)
        ' 1 and 0 never enter TrovaFattori's loop, which runs only while n >= 2, so no prime is
        ' recorded.
        Assert.Equal(0, NumeriPrimi.quanti)
        NumeriPrimi.TrovaFattori(0)
        Assert.Equal(0, NumeriPrimi.quanti)
        Assert.False(NumeriPrimi.IsPrime(0))
        Assert.False(NumeriPrimi.IsPrime(1))
        ' Any n below 2, negatives included, returns False before any trial division.
        Assert.False(NumeriPrimi.IsPrime(-7))
        Assert.True(NumeriPrimi.IsPrime(2))
        ' For 9973 every d up to 99 is tried, since 99 x 99 = 9801 fits under it and 100 x 100
        ' does not.
        Assert.True(NumeriPrimi.IsPrime(9973))

        ' A prime power: one prime with its exponent, and no prime.
        NumeriPrimi.TrovaFattori(1024)
        Assert.Equal(1, NumeriPrimi.quanti)
        ' 1024 = 2^10: the inner loop divides by 2 ten times and leaves n = 1, which ends the
        ' outer loop.
        Assert.Equal({2L, 10L}, {NumeriPrimi.Ne(0, 1), NumeriPrimi.Ne(1, 1)})
        Assert.False(NumeriPrimi.IsPrime(49))

        ' The most distinct primes a number up to 10.000 can have.
        NumeriPrimi.TrovaFattori(2310)
        ' 2310 = 2*3*5*7*11 fills Ne up to index 5, its last column.
        Assert.Equal(5, NumeriPrimi.quanti)
        Assert.Equal(11L, NumeriPrimi.Ne(0, 5))
    End Sub

    <Fact>
    Sub CreaMessaggioLeggeLaScomposizione()
        ' Each * becomes " per " between the spaces already around it, leaving two spaces on each
        ' side.
        Assert.Equal("2 elevato alla 2  per  3 elevato alla 2", NumeriPrimi.CreaMessaggio("2^2 * 3^2"))
        ' A text without ^ or * comes back unchanged.
        Assert.Equal("360", NumeriPrimi.CreaMessaggio("360"))
        Assert.Equal("", NumeriPrimi.CreaMessaggio(""))
    End Sub
End Class

''' <summary>
''' Checks the menu. The first test starts the program through MyApplication.Run and inspects and
''' closes the menu from a timer tick. The second opens each tool from its menu button, checks its
''' title, and leaves through the tool's exit button. Afterwards the tool must be disposed and the
''' menu visible again.
''' </summary>
Public Class MenuTest

    <Fact>
    Sub LAvvioApreIlMenuEChiuderloFinisceIlProgramma()
        Esegui(
            Sub()
                Dim visto As frmMenu = Nothing
                Dim orologio As New System.Windows.Forms.Timer With {.Interval = 200}
                AddHandler orologio.Tick,
                    Sub()
                        ' Run blocks until the main form closes, so the check and the closing must
                        ' happen inside its message loop. Stopping the timer first makes the tick
                        ' act only once.
                        orologio.Stop()
                        visto = Application.OpenForms.OfType(Of frmMenu).Single()
                        Assert.True(visto.Visible)
                        visto.Close()
                    End Sub
                orologio.Start()
                Call New MyApplication().Run(New String() {})
                Assert.Equal("MENU'", visto.Label1.Text)
                Assert.Equal({"mcm", "MCD", "Numeri Primi", "Equi valenze", "Calcola trice"},
                             {visto.Button1.Text, visto.Button2.Text, visto.Button3.Text, visto.Button4.Text, visto.Button5.Text})
                ' Closing the menu is expected to end Run and dispose the form.
                Assert.True(visto.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub OgniStrumentoSiApreDalMenuEVITorna()
        Esegui(
            Sub()
                Dim m As frmMenu = Menu()
                ApriEChiudi(m, m.Button1, "mcm", Function(f) CType(f, frmmcm).Button2)
                ApriEChiudi(m, m.Button2, "MCD", Function(f) CType(f, frmMCD).Button1)
                ApriEChiudi(m, m.Button3, "NUMERI PRIMI", Function(f) CType(f, frmPrimi).Button5)
                ApriEChiudi(m, m.Button4, "EquivalenzeXme -  di A. Bianchi", Function(f) CType(f, frmEquivalenze).btnChiudi)
                ApriEChiudi(m, m.Button5, "CALCOLATRICE", Function(f) CType(f, frmCalcolatrice).btnEsci)
            End Sub)
    End Sub

    Private Sub ApriEChiudi(ByVal m As frmMenu, ByVal voce As Button, ByVal titolo As String, ByVal esci As Func(Of Form, Button))
        voce.PerformClick()
        ' Single demands exactly one visible form, so the menu must be hidden while a tool is
        ' shown.
        Dim strumento As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Visible)
        Assert.Equal(titolo, strumento.Text)
        esci(strumento).PerformClick()
        Assert.True(strumento.IsDisposed)
        Assert.True(m.Visible)
    End Sub
End Class

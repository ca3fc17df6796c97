''' <summary>
''' Checks the unit conversion form through its controls. A value typed in txtValore and a unit
''' chosen in lbUnita (through Clic) or in cbUnita are expected to fill lbValori with that value in
''' each unit. lbCampo switches the quantity being converted. The helpers open the form from the
''' menu's fourth button and read lbValori back as strings.
''' </summary>
Public Class EquivalenzeTest

    Private Function Equivalenze() As frmEquivalenze
        Menu().Button4.PerformClick()
        Return MyProject.Forms.frmEquivalenze
    End Function

    Private Function Valori(ByVal f As frmEquivalenze) As String()
        Return f.lbValori.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Sub UnaLunghezzaInOgniUnita()
        Esegui(
            Sub()
                Dim f As frmEquivalenze = Equivalenze()
                f.txtValore.Text = "5"
                ' Clic selects row 3 and also raises the list's click, as a user's click does. The
                ' seven expected values step by a factor of ten, and the chosen unit's row, 3, is
                ' expected to be selected in lbValori.
                Clic(f.lbUnita, 3)
                Assert.Equal({"5", "50", "500", "5000", "50000", "500000", "5000000"}, Valori(f))
                Assert.Equal(3, f.lbValori.SelectedIndex)

                ' A point is read as the decimal point, as a comma is.
                f.txtValore.Text = "0.5"
                Clic(f.lbUnita, 3)
                Assert.Equal({"0,5", "5", "50", "500", "5000", "50000", "500000"}, Valori(f))
            End Sub)
    End Sub

    <Fact>
    Sub SuperficieEPesoConILoroPasso()
        Esegui(
            Sub()
                Dim f As frmEquivalenze = Equivalenze()
                f.lbCampo.SelectedIndex = 1
                f.txtValore.Text = "1"
                f.cbUnita.SelectedIndex = 3
                ' For the field at index 1 the expected values step by a factor of 100 per unit,
                ' with 1 at row 3, the unit chosen in cbUnita.
                Assert.Equal({"0,000001", "0,0001", "0,01", "1", "100", "10000", "1000000"}, Valori(f))

                f.lbCampo.SelectedIndex = 3
                ' Field 3 is expected to list ten units, so only the first seven values are
                ' compared.
                Assert.Equal(10, f.lbUnita.Items.Count)
                f.txtValore.Text = "1"
                Clic(f.lbUnita, 3)
                Assert.Equal({"1", "10", "100", "1000", "10000", "100000", "1000000"}, Valori(f).Take(7))
            End Sub)
    End Sub

    <Fact>
    Sub TempoDaUnUnitaEDaGiorniEOre()
        Esegui(
            Sub()
                Dim f As frmEquivalenze = Equivalenze()
                f.lbCampo.SelectedIndex = 5
                f.txtValore.Text = "1,5"
                f.cbUnita.SelectedIndex = 1
                ' 1,5 in unit 1 is expected as 1 h 30', and in lbValori as 1,5 / 24 = 0,0625 in
                ' the first row and 1,5 x 60 = 90 in the third.
                Assert.Equal(" 0 g  1 h  30'  0""", f.txtTempo.Text)
                Assert.Equal({"0,0625", "1,5", "90", "5400", "54000", "540000", "5400000"}, Valori(f))

                f.lbCampo.SelectedIndex = 6
                f.txGiorni.Text = "1"
                f.txOre.Text = "2"
                Clic(f.lbUnita, 1)
                ' 1 day and 2 hours make 26 hours, and 26 / 24 = 1,083333 is expected to six
                ' decimals.
                Assert.Equal({"1,083333", "26", "1560", "93600", "936000", "9360000", "93600000"}, Valori(f))
                Assert.Equal(1, f.lbValori.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Sub CopiaIlValoreEDLEquivalenza()
        Esegui(
            Sub()
                Dim f As frmEquivalenze = Equivalenze()
                f.txtValore.Text = "5"
                Clic(f.lbUnita, 3)
                Clic(f.lbValori, 6)
                ' Clicking a row of lbValori is expected to copy its value to the clipboard.
                ' btnCopia1T copies the whole equivalence, each value preceded by its unit symbol.
                Assert.Equal("5000000", Clipboard.GetText())
                f.btnCopia1T.PerformClick()
                Assert.Equal("km 5 = mm 5000000", Clipboard.GetText())
            End Sub)
    End Sub
End Class

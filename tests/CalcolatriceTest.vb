''' <summary>
''' Drives the calculator as a user would. Premi clicks, for each character, the button whose text
''' equals it, and returns the display, so each assertion checks the display after a run of keys.
''' Each test opens a fresh form from the menu's fifth button inside Esegui.
''' </summary>
Public Class CalcolatriceTest

    ''' <summary>
    ''' Presses the keys of the calculator one by one, as their texts spell them.
    ''' </summary>
    Private Function Premi(ByVal f As frmCalcolatrice, ByVal tasti As String) As String
        For Each t As Char In tasti
            ' Single fails the test unless exactly one button carries that text, so every
            ' character must be an exact key label such as "x" or ":".
            f.Controls.OfType(Of Button).Single(Function(b) b.Text = t).PerformClick()
        Next
        Return f.txtVisore.Text
    End Function

    Private Function Calcolatrice() As frmCalcolatrice
        Menu().Button5.PerformClick()
        Return MyProject.Forms.frmCalcolatrice
    End Function

    <Fact>
    Sub LeQuattroOperazioni()
        Esegui(
            Sub()
                Dim f As frmCalcolatrice = Calcolatrice()
                Assert.Equal("0", f.txtVisore.Text)
                Assert.Equal("19,75", Premi(f, "12,5+7,25="))
                Assert.Equal("2,5", Premi(f, "10:4="))
                Assert.Equal("6", Premi(f, "9-3="))
                ' 1 : 3 is rounded to MaxDecimali, three digits, and its point is shown as a
                ' comma.
                Assert.Equal("0,333", Premi(f, "1:3="))
                Assert.Equal("0", Premi(f, "C"))
            End Sub)
    End Sub

    <Fact>
    Sub OperazioneInSospesoVirgolaDoppiaEUgualeSenzaOperazione()
        Esegui(
            Sub()
                Dim f As frmCalcolatrice = Calcolatrice()
                ' Pressing x first carries out the pending 2 + 3 and shows 5; then 4 = gives 5 x 4
                ' = 20.
                Assert.Equal("5", Premi(f, "2+3x"))
                Assert.Equal("20", Premi(f, "4="))
                Assert.Equal("1,5", Premi(f, "C1,,5"))
                Assert.Equal("1,5", Premi(f, "="))
                Assert.Equal("1,57", Premi(f, "7"))
            End Sub)
    End Sub
End Class

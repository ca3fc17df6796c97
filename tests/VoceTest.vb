Imports System.IO

''' <summary>
''' The read-aloud jobs, heard through an espeak-ng put first on PATH that records its arguments
''' and the text it is given.
''' </summary>
Public Class VoceTest

    ''' <summary>
    ''' One folder per test process, named after its process id, so two runs at the same time never
    ''' share the recorded file.
    ''' </summary>
    Private Shared ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "MateXme-voce-" & Process.GetCurrentProcess().Id)

    Shared Sub New()
        Directory.CreateDirectory(Cartella)
        Dim espeak As String = Path.Combine(Cartella, "espeak-ng")
        ' The script writes its arguments and then the text read from stdin to a .tmp file. It
        ' renames that file to .letto only once both are written, so Ascolta never reads a
        ' half-written record.
        File.WriteAllText(espeak, "#!/bin/sh" & vbLf & "{ echo ""$*""; cat; } > ""$0.tmp"" && mv ""$0.tmp"" ""$0.letto""" & vbLf)
        ' The script must be executable before Process.Start can run it by name, so chmod is
        ' awaited here, before any test speaks.
        Process.Start("chmod", "+x " & espeak).WaitForExit()
        ' With the folder first on PATH, the "espeak-ng" that SpVoice.Speak starts is this script.
        ' The change holds for the whole test process.
        Environment.SetEnvironmentVariable("PATH", Cartella & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>
    ''' Presses the button and returns what espeak-ng was asked to say, with its arguments on the
    ''' first line.
    ''' </summary>
    Private Function Ascolta(ByVal azione As Action) As String
        Dim letto As String = Path.Combine(Cartella, "espeak-ng.letto")
        ' Deleting the previous record means the wait below sees only the file that this press
        ' writes.
        File.Delete(letto)
        azione()
        Dim attesa As Stopwatch = Stopwatch.StartNew()
        ' Speak starts the process without waiting for it, so the file is polled every 20 ms for
        ' up to five seconds. If it never appears, ReadAllText throws and the test fails.
        While Not File.Exists(letto) AndAlso attesa.ElapsedMilliseconds < 5000
            Threading.Thread.Sleep(20)
        End While
        ' TrimEnd drops the trailing line break, so the expected strings end with the spoken text
        ' itself.
        Return File.ReadAllText(letto).TrimEnd()
    End Function

    <Fact>
    Sub MCDLeggeNumeroFattoriComuniERisultato()
        Esegui(
            Sub()
                Menu().Button2.PerformClick()
                Dim f As frmMCD = MyProject.Forms.frmMCD
                Calcola(f.txtNumero, f.btnAggiungi, f.btnCalcola, "12", "18")
                ' The expected speech is CreaMessaggio applied to the MCD factorization 2^1 * 3^1.
                ' The first line is the arguments that SpVoice.Speak passes to espeak-ng.
                Assert.Equal("-v it --stdin" & vbLf & "2 elevato alla 1  per  3 elevato alla 1", Ascolta(AddressOf f.Play2.PerformClick))
                Assert.Equal("-v it --stdin" & vbLf & "6", Ascolta(AddressOf f.Play1.PerformClick))
                f.txtNumero.Text = "25"
                ' Play3 is expected to speak txtNumero as it stands, even a number not yet added.
                Assert.Equal("-v it --stdin" & vbLf & "25", Ascolta(AddressOf f.Play3.PerformClick))
            End Sub)
    End Sub

    <Fact>
    Sub McmLeggeNumeroFattoriERisultato()
        Esegui(
            Sub()
                Menu().Button1.PerformClick()
                Dim f As frmmcm = MyProject.Forms.frmmcm
                Calcola(f.txtNumero, f.btnAggiungi, f.btnCalcola, "12", "18")
                ' On the mcm form Button5 is expected to speak the factorization 2^2 * 3^2, and
                ' Button1 the result 36.
                Assert.Equal("-v it --stdin" & vbLf & "2 elevato alla 2  per  3 elevato alla 2", Ascolta(AddressOf f.Button5.PerformClick))
                Assert.Equal("-v it --stdin" & vbLf & "36", Ascolta(AddressOf f.Button1.PerformClick))
                f.txtNumero.Text = "25"
                Assert.Equal("-v it --stdin" & vbLf & "25", Ascolta(AddressOf f.Play2.PerformClick))
            End Sub)
    End Sub

    <Fact>
    Sub EquivalenzeLeggeEquivalenzaTempoESuggerimento()
        Esegui(
            Sub()
                Menu().Button4.PerformClick()
                Dim f As frmEquivalenze = MyProject.Forms.frmEquivalenze
                f.txtValore.Text = "5"
                Clic(f.lbUnita, 3)
                Assert.Equal("-v it --stdin" & vbLf & " chilometri, 5. uguale.  metri, 5000", Ascolta(AddressOf f.Play1.PerformClick))

                f.lbCampo.SelectedIndex = 5
                f.txtValore.Text = "90"
                f.cbUnita.SelectedIndex = 2
                ' 90 minutes is expected to be spoken as 0 days, 1 hour, 30 minutes and 0 seconds,
                ' in the form's own wording.
                Assert.Equal("-v it --stdin" & vbLf & " minuti, 90. uguale.  0 giorni  1 ore  30minuti  0secondi", Ascolta(AddressOf f.Play2.PerformClick))

                ' A right-button release on btnAzzera, raised through OnMouseUp, is expected to
                ' speak a short hint naming what the button does.
                Assert.Equal("-v it --stdin" & vbLf & "azzera la tabella.", Ascolta(Sub() Evento(f.btnAzzera, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))))
            End Sub)
    End Sub
End Class

Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a UI thread of its own, where the program's default forms live, and
''' acts on the controls as a user does.
''' </summary>
Module Interfaccia

    Sub Esegui(ByVal passi As Action)
        Dim errore As Exception = Nothing
        Dim filo As New Thread(
            Sub()
                Try
                    passi()
                Catch ex As Exception
                    errore = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        filo.SetApartmentState(ApartmentState.STA)
        filo.Start()
        filo.Join()
        If errore IsNot Nothing Then ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>
    ''' The menu, shown as the program shows it at the start.
    ''' </summary>
    Function Menu() As frmMenu
        MyProject.Forms.frmMenu.Show()
        Return MyProject.Forms.frmMenu
    End Function

    ''' <summary>
    ''' Raises a control's event as a click, a key or a mouse button would: Evento(lista, "OnClick").
    ''' </summary>
    Sub Evento(ByVal controllo As Control, ByVal nome As String, Optional ByVal dati As EventArgs = Nothing)
        GetType(Control).GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controllo, New Object() {If(dati, EventArgs.Empty)})
    End Sub

    Sub Clic(ByVal lista As ListBox, ByVal riga As Integer)
        lista.SelectedIndex = riga
        Evento(lista, "OnClick")
    End Sub

    ''' <summary>
    ''' Adds the numbers one by one with AGGIUNGI, then presses CALCOLA.
    ''' </summary>
    Sub Calcola(ByVal numero As TextBox, ByVal aggiungi As Button, ByVal calcola As Button, ByVal ParamArray valori() As String)
        For Each n As String In valori
            numero.Text = n
            aggiungi.PerformClick()
        Next
        calcola.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs azione and returns the text of the message box it opens, which it then closes.
    ''' </summary>
    Function Messaggio(ByVal azione As Action) As String
        Dim testo As String = Nothing
        Dim orologio As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler orologio.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = "MessageBoxForm" Then
                        orologio.Stop()
                        testo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        orologio.Start()
        azione()
        orologio.Dispose()
        Return testo
    End Function
End Module

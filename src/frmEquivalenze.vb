' Converts a value between the units of one quantity (length, area, volume, weight, capacity or
' time) and shows every equivalent at once in two side-by-side lists. Choosing a quantity in
' lbCampo rebuilds the unit lists in lbUnita and cbUnita. SistemaEquivalenze then sizes lbValori
' and fills it with one "0" per unit, so row i of lbValori holds the value for row i of lbUnita.
' SistemaValori reads txtValore in the cbUnita unit, fills ValEqui by stepping a fixed factor up
' and down the list, and writes the formatted results into lbValori; for time it uses
' FormattaLeOre or FormattaLeOre2 instead. Other handlers copy results to the clipboard or build
' Italian sentences for Leggi to speak, and right-clicking a button speaks what that button does.
Imports System.Runtime.InteropServices
Partial Friend Class frmEquivalenze
	Inherits System.Windows.Forms.Form

    Dim blnCifre As Boolean
    Dim blnNumeri As Boolean
	Private Const EM_LINEFROMCHAR As Integer = 201
	Private Const EM_GETLINECOUNT As Integer = 186
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" _
           (ByVal winHandle As Integer, _
           ByVal wMsg As Integer, _
           ByVal wParam As Integer, _
           ByVal lParam As Integer) As Integer
    Public Declare Function SetCaretPos Lib "User32" (ByVal x As Integer, ByVal y As Integer) As Integer
    Public Declare Function HideCaret Lib "User32" (ByVal hwnd As Integer) As Integer

    Private Operazione() As String

    Private numOperazioni As Integer
    Private nOperazione As Integer

    Public strmsg As String
    Public tmp As String

    Public i As Short
    Public DaCancellare As Boolean

    Public UltimoOperando As String
    Public UltimoOperatore As String

    Public CeCalcolatrice As Boolean

    Public Operatore As Short

    Public Operando1 As Double
    Public Operando2 As Double
    Public dblE As Double

    Public blnOperando1 As Boolean
    Public blnOperando2 As Boolean

    Public FineOperazione As Boolean = False
    Dim TastoNumero(9) As String

    Dim MaxDecimali As Integer = 3 'numero massimo di cifre decimali visualizzabili nella calcolatrice

    Public xxCalc, xCalc, yyCalc, yCalc As Integer
    ''' <summary>
    ''' Each list runs from the largest unit to the smallest, so moving one row down multiplies by
    ''' one fixed factor: 10 for length, weight and capacity, 100 for area and 1000 for volume. The
    ''' stepping loops in SistemaValori rely on this order.
    ''' </summary>
    Dim uniLunghezza As Object = New String() {"km", "hm", "dam", "m", "dm", "cm", "mm"}
    Dim uniSuperficie As Object = New String() {"km" & ChrW(178), "hm" & ChrW(178), "dam" & ChrW(178), "m" & ChrW(178), "dm" & ChrW(178), "cm" & ChrW(178), "mm" & ChrW(178)}
    Dim uniVolume As Object = New String() {"km" & ChrW(179), "hm" & ChrW(179), "dam" & ChrW(179), "m" & ChrW(179), "dm" & ChrW(179), "cm" & ChrW(179), "mm" & ChrW(179)}
    ''' <summary>
    ''' The empty entry sits between q and kg, where a quintal is 100 kg. It keeps every pair of
    ''' neighbours a factor of 10 apart, and Espandi turns it into an empty spoken name.
    ''' </summary>
    Dim uniPeso As Object = New String() {"t", "q", "", "kg", "hg", "dag", "g", "dg", "cg", "mg"}
    Dim uniCapacita As Object = New String() {"hl", "dal", "l", "dl", "cl", "ml"}
    ''' <summary>
    ''' Both time fields share this list. Its steps are not one uniform factor, so FormattaLeOre and
    ''' FormattaLeOre2 compute each row directly instead of using the stepping loops.
    ''' </summary>
    Dim uniTempo As Object = New String() {"g", "h", "min", "s", "ds", "cs", "ms"}

    ''' <summary>
    ''' Holds the last input parsed by SistemaValori, in the cbUnita unit; FormattaLeOre reads it
    ''' afterwards to do the time conversion.
    ''' </summary>
    Dim valore As Double = 0
    Dim valore1 As Double = 0

    ''' <summary>
    ''' Holds the equivalents in lbUnita order. SistemaValori ReDims it to the unit count before
    ''' each fill, and the two time routines write indices 0 to 6, one for each of the seven time
    ''' units.
    ''' </summary>
    Dim ValEqui() As Double
    ''' <summary>
    ''' Copy of lbCampo.SelectedIndex, taken when the quantity changes; Espandi reads it to tell
    ''' days from grams for "g".
    ''' </summary>
    Dim CheCampo As Integer = 0
    Dim CheUnita As Integer = 0

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Application.EnableVisualStyles()
    End Sub

    ''' <summary>
    ''' SistemaEquivalenze lays out the panel first. Setting lbCampo to index 0 then lets
    ''' lbCampo_SelectedIndexChanged load the length units when the index changes, and index 3 of
    ''' lbUnita is "m".
    ''' </summary>
    Private Sub frmEquivalenze_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        For i = 0 To 9
            Me.TastoNumero(i) = CStr(i)
        Next i

        SistemaEquivalenze()

        lbCampo.SelectedIndex = 0
        lbUnita.SelectedIndex = 3
        Me.Height = 400
    End Sub
	Function MettiDecimali(ByVal n As String) As String
        Return n
	End Function
	''' <summary>
	''' SistemaValori runs first because it ends by selecting the lbValori row of the clicked unit,
	''' and the copy then takes that row. Clipboard.SetText throws on missing or empty text; that
	''' failure, like any other here, is ignored.
	''' </summary>
	Private Sub lbUnita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbUnita.Click
        SistemaValori()
        Try
            Clipboard.SetText(lbValori.SelectedItem)
        Catch ex As Exception
        End Try
    End Sub
	''' <summary>
	''' Fills ValEqui from the input and writes it into lbValori. For field 6 it first builds
	''' ValEqui from the day, hour, minute and second boxes, because txtValore is hidden there and
	''' holds "0".
	''' </summary>
	Private Sub SistemaValori()
		Dim c1 As Integer
		Dim n As Integer
        Dim s As String
		If lbCampo.SelectedIndex = 6 Then
			ReDim ValEqui(lbUnita.Items.Count - 1) 'dimensiona l'array
			FormattaLeOre2()
		End If
		' From here on, any failure, such as text Single.Parse cannot read or too many seconds in
		' FormattaLeOre, shows a message box instead of raising an exception.
		On Error GoTo L6
		c1 = 0
        s = txtValore.Text.Replace(",", ".")
        ' Val stops at the first character it cannot read, so empty or non-numeric text gives 0
        ' here and no conversion is done.
        If Val(s) <> 0 Then
            c1 = 0
            ReDim ValEqui(lbUnita.Items.Count - 1) 'dimensiona l'array
            lbValori.SelectedIndex = cbUnita.SelectedIndex
            ' Like the test above, '.' and ',' are both the decimal point whatever the culture;
            ' Single keeps single precision even though valore is a Double.
            valore = Single.Parse(s, Globalization.CultureInfo.InvariantCulture) 'converte il testo  del valore  in singolo
            lbValori.SelectedItem = valore 'metto il valore sul posto giusto
            ' This row, in the input's own unit, is the seed: the two loops below derive every
            ' other row from it.
            ValEqui(lbValori.SelectedIndex) = valore 'lo metto anche nell'array

            'calcola i valori fino all'inizio della lista delle unita'
            If cbUnita.SelectedIndex > 0 Then
                ' Walks toward larger units, dividing at each step. Example: for length, 2 in m
                ' (index 3) gives 0,2 dam, then 0,02 hm, then 0,002 km.
                c1 = cbUnita.SelectedIndex - 1
                While c1 >= 0
                    Select Case lbCampo.SelectedIndex
                        Case 0, 3, 4
                            ValEqui(c1) = ValEqui(c1 + 1) / 10
                        Case 1
                            ValEqui(c1) = ValEqui(c1 + 1) / 100
                        Case 2
                            ValEqui(c1) = ValEqui(c1 + 1) / 1000
                        Case 5 'l'ora  viene trasformata con minuti , secondi, decimi di secondo ecc.
                    End Select
                    c1 -= 1
                End While 'prosegue finche o= 0
            End If

            'calcola i valori dopo quello selezionato
            If cbUnita.SelectedIndex < cbUnita.Items.Count - 1 Then
                ' Walks toward smaller units, multiplying at each step. Continuing the example, 2
                ' m gives 20 dm, 200 cm and 2000 mm; for area the factor is 100, so 2 m² gives 200
                ' dm².
                c1 = cbUnita.SelectedIndex + 1 ' aggiunge 1 al testo dell'unita' misure selezionata
                n = cbUnita.Items.Count - 1
                While c1 <= n
                    Select Case lbCampo.SelectedIndex
                        'lunghezza  superficie volume e peso
                        Case 0, 3, 4
                            ValEqui(c1) = ValEqui(c1 - 1) * 10 'moltiplica per 10 e memorizza il risultato nell'array
                        Case 1
                            ValEqui(c1) = ValEqui(c1 - 1) * 100 'moltiplica per 100 e memorizza il risultato nell'array
                        Case 2
                            ValEqui(c1) = ValEqui(c1 - 1) * 1000 'moltiplica per 1000 e memorizza il risultato nell'array
                        Case 5 'l'ora  viene trasformata con minuti , secondi, decimi di secondo ecc.
                    End Select
                    c1 += 1
                End While
            End If

            ' Time steps (24, 60, 60, 10 and so on) are not one factor, so both loops leave the
            ' time rows alone, and FormattaLeOre then replaces all of ValEqui from valore.
            If lbCampo.SelectedIndex = 5 Then FormattaLeOre()

        Else
            ' A zero input with txtValore visible means a field other than 6, so nothing is
            ' redrawn. In field 6 the box is hidden, so control falls through and the loop shows
            ' the values FormattaLeOre2 computed.
            If txtValore.Visible Then Exit Sub
        End If
        ' Each row passes through Formattato, which narrows the value to Single and keeps at most
        ' six decimals, so very small equivalents show as 0.
        For c1 = 0 To lbUnita.Items.Count - 1
            lbValori.Items(c1) = Formattato(ValEqui(c1))
        Next

        ' Puts the highlight on the value row that matches the unit selected on the left;
        ' lbUnita_Click then copies that row.
        lbValori.SelectedIndex = lbUnita.SelectedIndex
        Exit Sub
L6:
        MsgBox("errore: " & Err.Description)

    End Sub
    ''' <summary>
    ''' Totals the four boxes in seconds and derives each time unit from that total. Val reads only
    ''' a leading number with a dot, so "1,5" in a box counts as 1. Example: 1 day and 2 hours give
    ''' t = 93600, so 26 h and 1560 min. ValEqui must already have seven entries.
    ''' </summary>
    Sub FormattaLeOre2()
        Dim t As Double = Val(txGiorni.Text) * 24 * 3600 + Val(txOre.Text) * 3600 + Val(txMinuti.Text) * 60 + Val(txSecondi.Text)
        ValEqui(0) = t / 24 / 3600
        ValEqui(1) = t / 3600
        ValEqui(2) = t / 60
        ValEqui(3) = t
        ValEqui(4) = t * 10
        ValEqui(5) = t * 100
        ValEqui(6) = t * 1000
    End Sub
    ''' <summary>
    ''' Converts valore from the cbUnita unit into hours (ta) and fills every ValEqui row from those
    ''' hours. It then splits the seconds row into days, hours, minutes and seconds for txtTempo.
    ''' Because ta is a Single, long times lose precision before the split.
    ''' </summary>
    Sub FormattaLeOre()
        Dim ta As Single = 0
        Dim tb, tgi, tor, tmi As Integer
        ' Each case divides by how many of that unit make one hour; days instead multiply by 24.
        Select Case cbUnita.SelectedIndex
            Case 0
                ta = valore * 24
            Case 1
                ta = valore
            Case 2
                ta = valore / 60
            Case 3
                ta = valore / (3600)
            Case 4
                ta = valore / (36000)
            Case 5
                ta = valore / (360000)
            Case 6
                ta = valore / (3600000)
        End Select
        ValEqui(0) = ta / 24
        ValEqui(1) = ta
        ValEqui(2) = ta * 60
        ValEqui(3) = ta * 3600
        ValEqui(4) = ta * (36000)
        ValEqui(5) = ta * (360000)
        ValEqui(6) = ta * (3600000)

        ' Assigning the Double to an Integer rounds to whole seconds, so txtTempo never shows
        ' fractions of a second. Example: 1,25 days give ta = 30 and 108000 s, leaving 1 day plus
        ' 21600 s, which split into 6 h, 0' and 0".
        tb = ValEqui(3)
        tgi = Int(ValEqui(0))
        tb -= tgi * 24 * 3600
        ' tb ends as the leftover seconds. For example, 1,5 h gives " 0 g  1 h  30'  0"".
        tor = Int(tb / 3600)
        tb -= tor * 3600

        tmi = Int(tb / 60)
        tb -= tmi * 60
        txtTempo.Text = " " & tgi.ToString & " g  " & tor.ToString & " h  " & tmi.ToString & "'  " & tb.ToString & """"
    End Sub
	''' <summary>
	''' Shows up to six decimals with no trailing zeros, so 0.5 gives "0,5" and 2000 gives "2000".
	''' Any dot is then turned into a comma, so the result uses a comma whatever the culture.
	''' </summary>
	Function Formattato(ByVal n As Single) As String
        Dim tmp As String = Format(n, "#0.######")
        tmp = tmp.Replace(".", ",")

        Return tmp
	End Function
    ''' <summary>
    ''' Rebuilds the form for a new quantity. It resets the input and time controls and loads that
    ''' quantity's units into lbUnita, then copies them into cbUnita so both offer the same units in
    ''' the same order.
    ''' </summary>
    Private Sub lbCampo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbCampo.SelectedIndexChanged

        Dim c As Integer = 0

        CheCampo = lbCampo.SelectedIndex
        lbUnita.Items.Clear()
        lbValori.Items.Clear()
        txtTempo.Visible = False
        cbUnita.Visible = True
        txtValore.Visible = True
        ' Setting "0" before cbUnita.SelectedIndex is set below makes cbUnita_SelectedIndexChanged
        ' stop at once, so no conversion runs while lbValori is still empty.
        txtValore.Text = "0"
        Play2.Visible = False
        btnCopia2.Visible = False
        btnCopia2T.Visible = False
		Select Case CheCampo
			Case 0
				For c = 0 To UBound(uniLunghezza) 'unita misure
					lbUnita.Items.Add(uniLunghezza(c))
				Next
			Case 1
				For c = 0 To UBound(uniSuperficie) 'unita misure
					lbUnita.Items.Add(uniSuperficie(c))
				Next
			Case 2
				For c = 0 To UBound(uniVolume) 'unita misure
					lbUnita.Items.Add(uniVolume(c))
				Next
			Case 3
				For c = 0 To UBound(uniPeso) 'unita misure
					lbUnita.Items.Add(uniPeso(c))
				Next
			Case 4
				For c = 0 To UBound(uniCapacita) 'unita misure
					lbUnita.Items.Add(uniCapacita(c))
				Next
            ' Field 5 converts a single value and also shows it split into days, hours, minutes
            ' and seconds in txtTempo, with its own speak and copy buttons.
            Case 5
                For c = 0 To UBound(uniTempo) 'unita misure
                    lbUnita.Items.Add(uniTempo(c))
                Next
                txtTempo.Visible = True
                txtTempo.Text = ""
                Play2.Visible = True
                btnCopia2.Visible = True
				btnCopia2T.Visible = True
            ' Field 6 takes its input from the four time boxes instead of txtValore, so the unit
            ' combo and the value box are hidden.
            Case 6
                For c = 0 To UBound(uniTempo) 'unita misure
                    lbUnita.Items.Add(uniTempo(c))
                Next
                'curva per il tempo
                cbUnita.Visible = False
                txtValore.Visible = False
                txGiorni.Text = "0"
                txOre.Text = "0"
                txMinuti.Text = "0"
                txSecondi.Text = "0"
        End Select

        cbUnita.Items.Clear()
        For c = 0 To lbUnita.Items.Count - 1 'aggiunge le unita' alla combo
            cbUnita.Items.Add(lbUnita.Items(c))
        Next
        cbUnita.SelectedIndex = 0
        ' Must run after the unit lists are filled, since it sizes both lists and adds one "0" per
        ' unit.
        SistemaEquivalenze() 'sistema le posizioni approprriate

    End Sub
	''' <summary>
	''' The height is rows times ItemHeight plus twice the top margin, so every unit shows without
	''' scrolling; for example, 7 rows of 13 pixels with a 3-pixel margin give 97. lbValori gets the
	''' same height and one placeholder per unit so its rows line up with lbUnita.
	''' </summary>
	Sub SistemaEquivalenze()
        pnEquivalenze.Left = 0
        pnEquivalenze.Top = 0
        lbUnita.Height = lbUnita.Items.Count * lbUnita.ItemHeight + (lbUnita.Margin.Top * 2)
        lbValori.Items.Clear()
		lbValori.Height = lbUnita.Height
		Dim i As Integer = 0
		For i = 0 To lbUnita.Items.Count - 1 'aggiunge le unita' alla lista
			lbValori.Items.Add("0")
		Next
	End Sub
    ''' <summary>
    ''' Mirrors the clicked value row onto the unit list, then copies the value; clipboard failures
    ''' are ignored.
    ''' </summary>
    Private Sub lbValori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbValori.Click
        lbUnita.SelectedIndex = lbValori.SelectedIndex
        Try
            Clipboard.SetText(lbValori.SelectedItem)
        Catch ex As Exception
        End Try
    End Sub
	''' <summary>
	''' Shows frmMenu before closing, so the menu is back on screen as this form goes.
	''' </summary>
	Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        frmMenu.Show()
        Me.Close()
    End Sub
	Private Sub btnAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAzzera.Click
        Azzera()
    End Sub
    ''' <summary>
    ''' Resets the inputs and the displayed values to "0"; ValEqui keeps its old numbers until
    ''' SistemaValori runs again.
    ''' </summary>
    Private Sub Azzera()
        Dim i As Integer = 0
        txtValore.Text = "0"
        For i = 0 To lbValori.Items.Count - 1
            lbValori.Items(i) = "0"
        Next
        txGiorni.Text = "0"
        txOre.Text = "0"
        txMinuti.Text = "0"
        txSecondi.Text = "0"
    End Sub
	Private Sub txtTempo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTempo.Click
        Try
            Clipboard.SetText(txtTempo.Text)
        Catch ex As Exception
        End Try
    End Sub
	''' <summary>
	''' Empty text, such as CreaMessaggio1's result when no row is selected, is dropped before it
	''' reaches VoceSP.SenzaEco.
	''' </summary>
	Public Sub Leggi(ByVal t As String)
        ' eventualmente qua metto il sistema di lettura 
        If t = "" Then Exit Sub
        VoceSP.SenzaEco(t)
    End Sub
	Sub FermaLettura()
        Try
            VoceSP.FermaVoce()
        Catch ex As Exception
        End Try
	End Sub
    Private Sub Play1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play1.Click

        Leggi(CreaMessaggio1)

    End Sub
    ''' <summary>
    ''' Builds a "source, uguale, target" sentence for speech. Example: 2 m with the cm row selected
    ''' gives " metri, 2. uguale.  centimetri, 200". In field 6 the source is made of the non-zero
    ''' time boxes, each followed by its name.
    ''' </summary>
    Function CreaMessaggio1() As String
        Dim s As String = ""
        If txtValore.Visible Then
            s = Espandi(CStr(cbUnita.SelectedItem)) & txtValore.Text
        Else
            If Val(txGiorni.Text) <> 0 Then s = txGiorni.Text & " giorni, "
            If Val(txOre.Text) <> 0 Then s = s & txOre.Text & " ore, "
            If Val(txMinuti.Text) <> 0 Then s = s & txMinuti.Text & " minuti, "
            If Val(txSecondi.Text) <> 0 Then s = s & txSecondi.Text & " secondi, "
        End If
        ' With no lbValori row selected the index is -1, so Items(-1) throws and the whole message
        ' becomes empty; nothing is then spoken.
        Try
            s += ". uguale. " & Espandi(CStr(lbUnita.Items(lbValori.SelectedIndex))) & lbValori.SelectedItem
        Catch ex As Exception
            s = ""
            'nessuna selezione
        End Try
        Return s
    End Function
    ''' <summary>
    ''' Maps a unit abbreviation to its spoken Italian plural, with a leading space and a trailing
    ''' comma so it can be joined to a number. Any unknown text, including the empty weight entry,
    ''' gives an empty string.
    ''' </summary>
    Function Espandi(ByVal t As String) As String
        Dim s As String = ""
        Select Case t
            Case "km"
                s = " chilometri, "
            Case "hm"
                s = " ettometri, "
            Case "dam"
                s = " decametri, "
            Case "m"
                s = " metri, "
            Case "dm"
                s = " decimetri, "
            Case "cm"
                s = " centimetri, "
            Case "mm"
                s = " millimetri, "
            Case "km" & ChrW(178) 'per superfici
                s = " chilometri quadrati, "
            Case "hm" & ChrW(178)
                s = " ettometri quadrati, "
            Case "dam" & ChrW(178)
                s = " decametri quadrati, "
            Case "m" & ChrW(178)
                s = " metri quadrati, "
            Case "dm" & ChrW(178)
                s = " decimetri quadrati, "
            Case "cm" & ChrW(178)
                s = " centimetri quadrati, "
            Case "mm" & ChrW(178)
                s = " millimetri quadrati, "
            Case "km" & ChrW(179) 'per volume
                s = " chilometri cubi, "
            Case "hm" & ChrW(179)
                s = " ettometri cubi, "
            Case "dam" & ChrW(179)
                s = " decametri cubi, "
            Case "m" & ChrW(179)
                s = " metri cubi, "
            Case "dm" & ChrW(179)
                s = " decimetri cubi, "
            Case "cm" & ChrW(179)
                s = " centimetri cubi, "
            Case "mm" & ChrW(179)
                s = " millimetri cubi, "

            Case "t" 'peso
                s = " tonnellate, "
            Case "q"
                s = " quintali, "
            Case "kg"
                s = " chilogrammi, "
            Case "hg"
                s = " ettogrammi, "
            Case "dg"
                s = " decigrammi, "
            Case "dag"
                s = " decagrammi, "
            Case "cg"
                s = " centigrammi, "
            Case "mg"
                s = " milligrammi, "
            Case "hl" 'capacita'
                s = " ettolitri, "
            Case "dal"
                s = " decalitri, "
            Case "l"
                s = " litri, "
            Case "dl"
                s = " decilitri, "
            Case "cl"
                s = " centilitri, "
            Case "ml"
                s = " millilitri, "
            Case "g" 'tempo
                ' "g" stands for both days and grams; CheCampo settles which, since 5 and 6 are
                ' the two time fields.
                If CheCampo = 5 Or CheCampo = 6 Then
                    s = " giorni, "
                Else
                    s = " grammi, "
                End If
            Case "h"
                s = " ore, "
            Case "min"
                s = " minuti, "
            Case "s"
                s = " secondi, "
            Case "ds"
                s = " decimi di secondo, "
            Case "cs"
                s = " centesimi di secondo, "
            Case "ms"
                s = " millesimi di secondo, "
            Case Else
                s = ""
        End Select
        Return s

    End Function
	Private Sub Play2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play2.Click
		' A missing selection also compares equal to "" here, so nothing is spoken when there is
		' no source unit.
		If cbUnita.SelectedItem = "" Then Exit Sub
		Leggi(CreaMessaggio2)
	End Sub

    ''' <summary>
    ''' Turns the compact txtTempo text into words by replacing each marker. No inserted word
    ''' contains a later marker, so the order of replacements is safe. Example: " 0 g  1 h  30'  0""
    ''' becomes " 0 giorni  1 ore  30minuti  0secondi".
    ''' </summary>
    Function CreaMessaggio2() As String
        Dim s As String = txtTempo.Text
        s = s.Replace("g", "giorni")
        s = s.Replace("h", "ore")
        s = s.Replace("'", "minuti")
        s = s.Replace("""", "secondi")
        s = Espandi(CStr(cbUnita.SelectedItem)) & txtValore.Text & ". uguale. " & s
        Return s
    End Function
	''' <summary>
	''' Recalculates when the source unit changes, but only for a non-zero value, the same test
	''' SistemaValori applies.
	''' </summary>
	Private Sub cbUnita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUnita.SelectedIndexChanged
        Dim s As String = txtValore.Text.Replace(",", ".")
        If Val(s) = 0 Then Exit Sub
        SistemaValori()
    End Sub

	''' <summary>
	''' Right-clicking a button speaks what that button does; the MouseUp handlers below follow the
	''' same pattern.
	''' </summary>
	Private Sub btnChiudi_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnChiudi.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("nascondi le equivalenze.")
        End If
	End Sub

	Private Sub frmEquivalenze_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
	End Sub

	''' <summary>
	''' Copies the unit and value of the selected row, for example "cm 200".
	''' </summary>
	Private Sub btnCopia1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopia1.Click
        Try
            Clipboard.SetText(lbUnita.SelectedItem & " " & (lbValori.SelectedItem))
        Catch ex As Exception
        End Try
    End Sub

	Private Sub btnCopia2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopia2.Click
        Try
            Clipboard.SetText(txtTempo.Text)
        Catch ex As Exception
        End Try
    End Sub

	''' <summary>
	''' Copies the whole equivalence, for example "m 2 = cm 200".
	''' </summary>
	Private Sub btnCopia1T_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopia1T.Click
        Try
            Dim s As String = cbUnita.SelectedItem & " " & txtValore.Text & " = " & lbUnita.SelectedItem & " " & (lbValori.SelectedItem)
            Clipboard.SetText(s)
        Catch ex As Exception
        End Try
    End Sub

	''' <summary>
	''' Copies the input together with its time split, for example "h 1,5 =  0 g  1 h  30'  0"".
	''' </summary>
	Private Sub btnCopia2T_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopia2T.Click
        Try
            Dim s As String = cbUnita.SelectedItem & " " & txtValore.Text & " = " & txtTempo.Text
            Clipboard.SetText(s)
        Catch ex As Exception
        End Try
    End Sub

	Private Sub btnAzzera_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAzzera.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("azzera la tabella.")
        End If
    End Sub

	Private Sub btnCopia1T_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCopia1T.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Copia l'equivalenza negli appunti.")
        End If
    End Sub

	Private Sub btnCopia2T_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCopia2T.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Copia l'equivalenza negli appunti.")
        End If
    End Sub
    Private Sub btnCopia1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCopia1.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Copia il risultato negli appunti.")
        End If
    End Sub

    Private Sub btnCopia2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCopia2.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Copia la trasformazione negli appunti.")
        End If
    End Sub
    Private Sub Play1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Play1.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then

            Leggi("ascolta, l'equivalenza.")
        End If
    End Sub
    Private Sub Play2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Play2.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then

            Leggi("ascolta, l'equivalenza.")
        End If
    End Sub
    Private Sub btnStrAu_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Regola la voce.")
        End If
    End Sub
    Private Sub btnChiudiAudio_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Chiudi il pannello per la voce.")
        End If
    End Sub
    Private Sub lbUnita_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbUnita.DrawItem

        ' Draw the background of the ListBox control for each item.
        e.DrawBackground()

        ' Determine the color of the brush to draw each item based on 
        ' the index of the item to draw.
        ' Even rows are green and odd rows use the default background. The selection is filled
        ' afterwards, so it covers the stripe. lbValori uses the same scheme so the two lists read
        ' as one table.
        Select Case (e.Index Mod 2)
            ' Row 0.
            Case 0
                Using pennello As New SolidBrush(Color.LightGreen)
                    e.Graphics.FillRectangle(pennello, e.Bounds)
                End Using

                ' Row 1.
            Case 1

                e.DrawBackground()

        End Select

        ' If the item is selected, fill it with a salmon background.
        If (((e.State And DrawItemState.Selected) = DrawItemState.Selected)) Then
            e.Graphics.FillRectangle(Brushes.LightSalmon, e.Bounds)
        End If

        ' Draw the current item text based on the current Font and the
        ' custom brush settings.
        e.Graphics.DrawString(lbUnita.Items(e.Index), e.Font, Brushes.Black, _
        e.Bounds)

        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' Uses the same stripe and selection scheme as lbUnita_DrawItem, so the rows of the two lists
    ''' match.
    ''' </summary>
    Private Sub lbValori_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbValori.DrawItem

        ' Draw the background of the ListBox control for each item.
        e.DrawBackground()

        ' Determine the color of the brush to draw each item based on 
        ' the index of the item to draw.
        Select Case (e.Index Mod 2)
            ' Row 0.
            Case 0
                Using pennello As New SolidBrush(Color.LightGreen)
                    e.Graphics.FillRectangle(pennello, e.Bounds)
                End Using

                ' Row 1.
            Case 1

                e.DrawBackground()

        End Select

        ' If the item is selected, fill it with a salmon background.
        If (((e.State And DrawItemState.Selected) = DrawItemState.Selected)) Then
            e.Graphics.FillRectangle(Brushes.LightSalmon, e.Bounds)
        End If

        ' Draw the current item text based on the current Font and the
        ' custom brush settings.
        e.Graphics.DrawString(lbValori.Items(e.Index), e.Font, Brushes.Black, _
        e.Bounds)

        e.DrawFocusRectangle()
    End Sub
    Private Sub btnRegolaAudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegolaAudio.Click
    End Sub
    Private Sub btnRegolaAudio_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRegolaAudio.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Leggi("Regola la voce.")
        End If
    End Sub

    Private Sub lbUnita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbUnita.SelectedIndexChanged

    End Sub
End Class

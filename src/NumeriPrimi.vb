''' <summary>
''' Prime factorization shared by Numeri Primi, MCD and mcm.
''' </summary>
Module NumeriPrimi

    ''' <summary>
    ''' Number of distinct primes found by TrovaFattori.
    ''' </summary>
    Public quanti As Integer
    ''' <summary>
    ''' Row 0 holds the primes in ascending order and row 1 their exponents, from index 1 to
    ''' quanti. A number up to 10.000 has at most five distinct primes (2*3*5*7*11*13 = 30030).
    ''' </summary>
    Public Ne(1, 5) As Long
    ''' <summary>
    ''' Running result of MCD and mcm, used from index 1: room for the 1229 primes below 10.000.
    ''' </summary>
    Public basi(1229) As Long
    Public esponenti(1229) As Long

    Sub TrovaFattori(ByVal n As Long)
        Dim p As Long = 2
        quanti = 0
        While n >= 2
            If n Mod p = 0 Then
                quanti += 1
                Ne(0, quanti) = p
                Ne(1, quanti) = 0
                While n Mod p = 0
                    Ne(1, quanti) += 1
                    n \= p
                End While
            End If
            p += 1
        End While
    End Sub

    Sub SvuotaElborati()
        Array.Clear(basi, 0, basi.Length)
        Array.Clear(esponenti, 0, esponenti.Length)
    End Sub

    Function IsPrime(ByVal n As Long) As Boolean
        Dim d As Long = 2
        If n < 2 Then Return False
        While d * d <= n
            If n Mod d = 0 Then Return False
            d += 1
        End While
        Return True
    End Function

    ''' <summary>
    ''' The sentence the voice reads for a box: "2^2 * 3^1" becomes "2 elevato alla 2  per  3
    ''' elevato alla 1".
    ''' </summary>
    Function CreaMessaggio(ByVal t As String) As String
        Return t.Replace("^", " elevato alla ").Replace("*", " per ")
    End Function
End Module

''' <summary>
''' Encrypts each character as a four-digit number (key character-code sum plus character code plus
''' position), written as two characters, low two digits first, each offset by SHIFT; DECRIPTA
''' reverses these steps and needs the same key. Both report their outcome in CRI_DE_MESSAGE.
''' </summary>
Module CRI_DE
    Const KK As Integer = +1
    Const SHIFT As Integer = 64
    Public CRI_DE_MESSAGE As String
    'encryption algorithm
    Public Function CRIPTA(ByVal Stringa As String, ByVal Key As String) As String
        ' An empty input is encrypted as one null character, and CRI_DE_MESSAGE becomes "NULL"
        ' instead of "OK".
        If Stringa = "" Then Stringa = vbNullChar
        Dim LenS As Integer = Stringa.Length
        Dim DC As String = ""
        Dim C() As Char = Stringa.ToArray
        Dim CH() As Char = Key.ToArray
        Dim S As Long = 0
        Dim I As Integer
        Dim nChar() As String
        For I = 0 To Len(Key) - 1
            S = S + Asc(CH(I))
        Next I
        Dim W(LenS) As Long, B(LenS) As String
        For I = 0 To LenS - 1
            ' With key sum 100, "A" (65) at position 0 gives 165, formatted "0165" and output as
            ' ChrW(129) then ChrW(65).
            W(I) = S + KK * AscW(C(I)) + I
            B(I) = Format(W(I), "0000")
        Next I
        Dim J As Integer
        J = 0
        ReDim nChar(2 * LenS)
        For I = 0 To LenS - 1
            nChar(J + 1) = Left(B(I), 2)
            nChar(J) = Right(B(I), 2)
            J = J + 2
        Next I
        For I = 0 To (2 * Len(Stringa) - 1)
            DC = DC & ChrW(SHIFT + Val(nChar(I)))
        Next I
        If Stringa = vbNullChar Then CRI_DE_MESSAGE = "NULL" Else CRI_DE_MESSAGE = "OK"
        Return DC
    End Function

    'Decryption algorithm
    Public Function DECRIPTA(ByVal Stringa As String, ByVal Key As String) As String
        Dim DC As String = ""
        Dim C() As Char = Stringa.ToArray
        Dim G As Integer
        Dim CH() As Char = Key.ToArray
        Dim S As Long = 0
        Dim N As Integer = Stringa.Length
        Dim B(N) As String
        Dim I As Integer
        For I = 0 To Len(Key) - 1
            S = S + Asc(CH(I))
        Next I
        Dim W(CInt(N / 2)) As Long, P(CInt(N / 2)) As String
        Dim J As Integer
        J = 0
        Try
            For I = 0 To N - 1
                B(I) = Format(AscW(C(I)) - SHIFT, "00")
            Next
            For G = 0 To (P.GetUpperBound(0) - 1)
                ' The pair is rejoined high half first, so "65","01" becomes "0165"; 165 minus key
                ' sum 100 minus position 0 gives 65.
                P(G) = B(J + 1) & B(J)
                W(G) = ((Val(P(G)) - S - G) / KK)
                DC = DC & ChrW(W(G))
                J = J + 2
            Next G
        Catch ex As Exception
            CRI_DE_MESSAGE = "Error decrypting"
        End Try
        Return DC
    End Function
End Module

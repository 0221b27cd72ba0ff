Module basFunzioni

    ' Letters that replace the digits 0..9 of a tax code (omocodia).
    Private Const LettereOmocodia As String = "LMNPQRSTUV"
    ' Month letters, January to December.
    Private Const LettereMese As String = "ABCDEHLMPRST"
    ' Values of the characters in odd positions for the check character: 0-9 then A-Z.
    Private ReadOnly ValoriDispari() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, _
        1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}

    ''' <summary>
    ''' Turns the omocodia letters of a tax code part back into digits.
    ''' </summary>
    Private Function TogliOmocodia(ByVal Parte As String) As String
        Dim i As Integer, p As Integer
        TogliOmocodia = ""
        For i = 1 To Len(Parte)
            p = InStr(LettereOmocodia, Mid(Parte, i, 1))
            If p > 0 Then
                TogliOmocodia = TogliOmocodia & CStr(p - 1)
            Else
                TogliOmocodia = TogliOmocodia & Mid(Parte, i, 1)
            End If
        Next
    End Function

    ''' <summary>
    ''' True when the 16-character tax code has the right layout and check character.
    ''' </summary>
    Public Function CheckCodFiscale(ByVal CodFiscale As String) As Boolean
        Dim cf As String = UCase(Trim(CodFiscale))
        Dim i As Integer, c As String, n As Integer, Somma As Integer = 0
        CheckCodFiscale = False
        If Not cf Like "[A-Z][A-Z][A-Z][A-Z][A-Z][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][ABCDEHLMPRST][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z]" Then Exit Function
        For i = 1 To 15
            c = Mid(cf, i, 1)
            If IsNumeric(c) Then n = CInt(c) Else n = Asc(c) - Asc("A") + 10
            If i Mod 2 = 1 Then
                Somma = Somma + ValoriDispari(n)
            Else
                ' Even positions: digits 0-9 and letters A-Z count 0-9 and 0-25.
                If n > 9 Then n = n - 10
                Somma = Somma + n
            End If
        Next
        CheckCodFiscale = (Chr(Asc("A") + Somma Mod 26) = Mid(cf, 16, 1))
    End Function

    ''' <summary>
    ''' True when the code is a valid partita IVA: 11 digits and the check digit. Only the Italian
    ''' rule ("IT") is known.
    ''' </summary>
    Public Function CheckPartitaIVA(ByVal PartitaIVA As String, ByVal Paese As String) As Boolean
        Dim pi As String = Trim(PartitaIVA)
        Dim i As Integer, n As Integer, Somma As Integer = 0
        CheckPartitaIVA = False
        If Not pi Like "###########" Then Exit Function
        For i = 1 To 11
            n = CInt(Mid(pi, i, 1))
            If i Mod 2 = 0 Then
                n = n * 2
                If n > 9 Then n = n - 9
            End If
            Somma = Somma + n
        Next
        CheckPartitaIVA = (Somma Mod 10 = 0)
    End Function

    ''' <summary>
    ''' "F" when the birth day of the tax code is over 40, otherwise "M".
    ''' </summary>
    Public Function SessoDaCodiceFiscale(ByVal CodFiscale As String) As String
        If Val(TogliOmocodia(Mid(UCase(Trim(CodFiscale)), 10, 2))) > 40 Then
            SessoDaCodiceFiscale = "F"
        Else
            SessoDaCodiceFiscale = "M"
        End If
    End Function

    ''' <summary>
    ''' Birth date of the tax code as dd/MM/yyyy; the century is the one that keeps the date from
    ''' being in a future year. "" when the month letter is unknown.
    ''' </summary>
    Public Function DataNascitaDaCodiceFicale(ByVal CodFiscale As String) As String
        Dim cf As String = UCase(Trim(CodFiscale))
        Dim Anno As Integer = Val(TogliOmocodia(Mid(cf, 7, 2)))
        Dim Mese As Integer = InStr(LettereMese, Mid(cf, 9, 1))
        Dim Giorno As Integer = Val(TogliOmocodia(Mid(cf, 10, 2)))
        DataNascitaDaCodiceFicale = ""
        If Mese = 0 Then Exit Function
        If Giorno > 40 Then Giorno = Giorno - 40
        If Anno <= Today.Year Mod 100 Then Anno = 2000 + Anno Else Anno = 1900 + Anno
        DataNascitaDaCodiceFicale = Format(Giorno, "00") & "/" & Format(Mese, "00") & "/" & Format(Anno, "0000")
    End Function

    ''' <summary>
    ''' Birth town of the tax code, found by its cadastral code in _COMUNI; "" when unknown.
    ''' </summary>
    Public Function ComuneNascitaDaCodiceFiscale(ByVal CodFiscale As String) As String
        Dim cf As String = UCase(Trim(CodFiscale))
        ComuneNascitaDaCodiceFiscale = LeggiComuni("COMUNE", "CODICECOMUNE", Mid(cf, 12, 1) & TogliOmocodia(Mid(cf, 13, 3)))
    End Function

    ''' <summary>
    ''' Province (2 letters) of the town; "" when unknown.
    ''' </summary>
    Public Function ProvinciaDaComune(ByVal Comune As String) As String
        ProvinciaDaComune = LeggiComuni("PROVINCIA", "COMUNE", UCase(Trim(Comune)))
    End Function

    ''' <summary>
    ''' Cadastral code of the town; "" when unknown.
    ''' </summary>
    Public Function CodiceComuneDaComune(ByVal Comune As String) As String
        CodiceComuneDaComune = LeggiComuni("CODICECOMUNE", "COMUNE", UCase(Trim(Comune)))
    End Function

    ''' <summary>
    ''' Reads one column of the first _COMUNI row whose Chiave column equals Valore.
    ''' </summary>
    Private Function LeggiComuni(ByVal Campo As String, ByVal Chiave As String, ByVal Valore As String) As String
        Using Comando As New Mono.Data.Sqlite.SqliteCommand("SELECT " & Campo & " FROM _COMUNI WHERE " & Chiave & "=@Valore", Base.SqliteConnection)
            Comando.Parameters.AddWithValue("@Valore", Valore)
            LeggiComuni = CStr(If(Comando.ExecuteScalar(), ""))
        End Using
    End Function

End Module

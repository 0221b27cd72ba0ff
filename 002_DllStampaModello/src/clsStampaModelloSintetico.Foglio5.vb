' Fills one page of a form: it opens the PDF template "5.pdf" from PathModelli, writes values at
' fixed points and passes the filled document to SalvaFile. Values come from the Dato array at
' fixed indices. The five DatoG arrays each hold 12 single-box entries that are written left to
' right. Rows are placed by absolute coordinates: the y value grows from the header (27) to the
' totals (772), so any move of the template means changing these numbers. The method changes some
' Dato elements in place, blanking or normalising them before printing.
Imports ADODB
Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Dato must have elements up to index 920, and each DatoG array up to index 12, or an
    ''' out-of-range exception stops the page before SalvaFile runs. Because arrays are passed by
    ''' reference, the caller sees the changes made to Dato here (defaults, blanked zeros, slashes
    ''' removed).
    ''' </summary>
    Public Sub CreaFoglio5(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG1() As String, ByVal DatoG2() As String, ByVal DatoG3() As String, ByVal DatoG4() As String, ByVal DatoG5() As String)
        Dim pdfdoc As PDFCreatorPilotLib.PDFDocument4
        Dim n As Integer
        Dim ind2 As Short
        Dim Modulo1, Modulo2 As String

        pdfdoc = New PDFCreatorPilotLib.PDFDocument4Class
        Modulo1 = ""
        Modulo2 = ""

        pdfdoc.SetLicenseData("Example Licensee", "YOUR-LICENSE-KEY")

        ' The template must exist under PathModelli. All later ShowTextAt calls draw over this
        ' opened page.
        pdfdoc.Open(PathModelli & "\5.pdf", "")

        n = pdfdoc.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        n = pdfdoc.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        ' Text is written at size 8 with the font index returned by the last AddFont call.
        pdfdoc.UseFont(n, 8)
        'CODICE FISCALE
        pdfdoc.ShowTextAt(128, 27, CF)
        ' A two-character MODULO is split across two boxes, so "12" puts "1" at x=544 and "2" at
        ' x=560. A single character goes only in the right box at 560, and any other length prints
        ' nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            pdfdoc.ShowTextAt(544, 27, Modulo1)
            pdfdoc.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            pdfdoc.ShowTextAt(560, 27, Modulo1)
        End If
        'RIGO 1
        Dim RigoAttuale As Short = 76
        pdfdoc.ShowTextAt(126, RigoAttuale, Dato(1))
        ' Empty flags are set to "0" so that DaBooleanAX always gets a non-empty value. The same
        ' defaulting is repeated for every flag passed to DaBooleanAX below.
        If Len(Dato(2)) = 0 Then Dato(2) = "0"
        If Len(Dato(3)) = 0 Then Dato(3) = "0"
        pdfdoc.ShowTextAt(228, RigoAttuale, DaBooleanAX(Dato(2)))
        pdfdoc.ShowTextAt(270, RigoAttuale, DaBooleanAX(Dato(3)))
        ' The three amounts on this row go through FormattaADestra with 13 and 2. Later rows use
        ' 11 and 2.
        pdfdoc.ShowTextAt(303, RigoAttuale, FormattaADestra(Dato(4), 13, 2))
        pdfdoc.ShowTextAt(404, RigoAttuale, FormattaADestra(Dato(5), 13, 2))
        pdfdoc.ShowTextAt(490, RigoAttuale, FormattaADestra(Dato(6), 13, 2))
        RigoAttuale = 112
        If Len(Dato(7)) = 0 Then Dato(7) = "0"
        pdfdoc.ShowTextAt(373, RigoAttuale, DaBooleanAX(Dato(7)))

        Dim ColonnaAttuale As Short = 394
        ' The 12 boxes are 14 points apart, so for this row they run from x=394 to
        ' x=394+11*14=548.
        For ind2 = 1 To 12
            pdfdoc.ShowTextAt(ColonnaAttuale, RigoAttuale, DatoG1(ind2))
            ColonnaAttuale = ColonnaAttuale + 14
        Next

        'RIGO 2
        RigoAttuale = 161
        pdfdoc.ShowTextAt(126, RigoAttuale, Dato(9))
        pdfdoc.ShowTextAt(248, RigoAttuale, Dato(10))
        pdfdoc.ShowTextAt(342, RigoAttuale, Dato(11))
        ' A stored "0" (and "00" for the next two fields) is blanked so that these boxes stay
        ' empty instead of showing zero.
        If Dato(12) = "0" Then Dato(12) = ""
        pdfdoc.ShowTextAt(404, RigoAttuale, Dato(12))
        If Dato(13) = "00" Then Dato(13) = ""
        If Dato(13) = "0" Then Dato(13) = ""
        pdfdoc.ShowTextAt(430, RigoAttuale, Dato(13))
        If Dato(14) = "00" Then Dato(14) = ""
        If Dato(14) = "0" Then Dato(14) = ""
        pdfdoc.ShowTextAt(460, RigoAttuale, Dato(14))
        If Dato(15) = "0" Then Dato(15) = ""
        pdfdoc.ShowTextAt(471, RigoAttuale, Dato(15))
        If Dato(16) = "0" Then Dato(16) = ""
        pdfdoc.ShowTextAt(485, RigoAttuale, Dato(16))
        pdfdoc.ShowTextAt(521, RigoAttuale, Dato(17))
        RigoAttuale = 197
        pdfdoc.ShowTextAt(126, RigoAttuale, FormattaADestra(Dato(18), 11, 2))
        pdfdoc.ShowTextAt(223, RigoAttuale, FormattaADestra(Dato(19), 11, 2))
        pdfdoc.ShowTextAt(313, RigoAttuale, FormattaADestra(Dato(20), 11, 2))
        pdfdoc.ShowTextAt(402, RigoAttuale, FormattaADestra(Dato(21), 11, 2))
        pdfdoc.ShowTextAt(493, RigoAttuale, FormattaADestra(Dato(22), 11, 2))
        RigoAttuale = 232
        pdfdoc.ShowTextAt(126, RigoAttuale, FormattaADestra(Dato(23), 11, 2))
        pdfdoc.ShowTextAt(223, RigoAttuale, FormattaADestra(Dato(24), 11, 2))
        pdfdoc.ShowTextAt(313, RigoAttuale, FormattaADestra(Dato(25), 11, 2))
        pdfdoc.ShowTextAt(402, RigoAttuale, FormattaADestra(Dato(26), 11, 2))
        pdfdoc.ShowTextAt(493, RigoAttuale, FormattaADestra(Dato(27), 11, 2))
        RigoAttuale = 269
        pdfdoc.ShowTextAt(126, RigoAttuale, FormattaADestra(Dato(28), 11, 2))
        pdfdoc.ShowTextAt(223, RigoAttuale, FormattaADestra(Dato(29), 11, 2))
        pdfdoc.ShowTextAt(313, RigoAttuale, FormattaADestra(Dato(30), 11, 2))
        pdfdoc.ShowTextAt(402, RigoAttuale, FormattaADestra(Dato(31), 11, 2))
        pdfdoc.ShowTextAt(493, RigoAttuale, FormattaADestra(Dato(32), 11, 2))
        RigoAttuale = 304
        pdfdoc.ShowTextAt(126, RigoAttuale, FormattaADestra(Dato(33), 11, 2))
        pdfdoc.ShowTextAt(223, RigoAttuale, FormattaADestra(Dato(34), 11, 2))
        pdfdoc.ShowTextAt(311, RigoAttuale, FormattaADestra(Dato(35), 11, 2))
        pdfdoc.ShowTextAt(403, RigoAttuale, FormattaADestra(Dato(36), 11, 2))
        'RIGO 3
        RigoAttuale = 338
        If Len(Dato(37)) = 0 Then Dato(37) = "0"
        pdfdoc.ShowTextAt(128, RigoAttuale, DaBooleanAX(Dato(37)))

        ' Same 14-point spacing as before, starting further left: the boxes run from x=150 to
        ' x=304.
        ColonnaAttuale = 150
        For ind2 = 1 To 12
            pdfdoc.ShowTextAt(ColonnaAttuale, RigoAttuale, DatoG2(ind2))
            ColonnaAttuale = ColonnaAttuale + 14
        Next

        pdfdoc.ShowTextAt(348, RigoAttuale, Dato(39))
        'RIGO 4
        RigoAttuale = 375
        ' This row's 12 boxes start at x=128 and end at x=282.
        ColonnaAttuale = 128
        For ind2 = 1 To 12
            pdfdoc.ShowTextAt(ColonnaAttuale, RigoAttuale, DatoG3(ind2))
            ColonnaAttuale = ColonnaAttuale + 14
        Next

        pdfdoc.ShowTextAt(348, RigoAttuale, Dato(41))
        'RIGO 5
        RigoAttuale = 411
        pdfdoc.ShowTextAt(126, RigoAttuale, FormattaADestra(Dato(42), 11, 2))
        pdfdoc.ShowTextAt(229, RigoAttuale, Dato(43))

        ' These boxes start after the amount and the value at x=229, running from x=328 to x=482.
        ColonnaAttuale = 328
        For ind2 = 1 To 12
            pdfdoc.ShowTextAt(ColonnaAttuale, RigoAttuale, DatoG4(ind2))
            ColonnaAttuale = ColonnaAttuale + 14
        Next

        'RIGO 6
        RigoAttuale = 447
        pdfdoc.ShowTextAt(126, RigoAttuale, FormattaADestra(Dato(45), 11, 2))
        pdfdoc.ShowTextAt(240, RigoAttuale, FormattaADestra(Dato(46), 11, 2))
        pdfdoc.ShowTextAt(355, RigoAttuale, FormattaADestra(Dato(47), 11, 2))
        pdfdoc.ShowTextAt(471, RigoAttuale, FormattaADestra(Dato(48), 11, 2))
        'RIGO 7
        RigoAttuale = 483
        If Len(Dato(49)) = 0 Then Dato(49) = "0"
        pdfdoc.ShowTextAt(129, RigoAttuale, DaBooleanAX(Dato(49)))

        ColonnaAttuale = 150
        ' Same layout as the boxes in row 3, from x=150 to x=304.
        For ind2 = 1 To 12
            pdfdoc.ShowTextAt(ColonnaAttuale, RigoAttuale, DatoG5(ind2))
            ColonnaAttuale = ColonnaAttuale + 14
        Next

        pdfdoc.ShowTextAt(340, RigoAttuale, Dato(51))
        pdfdoc.ShowTextAt(378, RigoAttuale, Dato(52))
        'RIGO 8
        RigoAttuale = 531
        ' Slashes are removed before the length test. For example, "ab/cdef" becomes "abcdef" and
        ' prints "ab" at x=131 and "cdef" at x=160. The value "1" fills both boxes with "XX". Any
        ' other length prints nothing.
        Dato(53) = Replace(Dato(53), "/", "")
        Dato(54) = Replace(Dato(54), "/", "")
        If Dato(53) = "1" Then
            pdfdoc.ShowTextAt(131, RigoAttuale, "XX")
            pdfdoc.ShowTextAt(160, RigoAttuale, "XX")
        ElseIf Len(Dato(53)) = 6 Then
            pdfdoc.ShowTextAt(131, RigoAttuale, Mid(Dato(53), 1, 2))
            pdfdoc.ShowTextAt(160, RigoAttuale, Mid(Dato(53), 3, 4))
        End If
        ' Same rule as the value above, placed at x=205 and x=230.
        If Dato(54) = "1" Then
            pdfdoc.ShowTextAt(205, RigoAttuale, "XX")
            pdfdoc.ShowTextAt(230, RigoAttuale, "XX")
        ElseIf Len(Dato(54)) = 6 Then
            pdfdoc.ShowTextAt(205, RigoAttuale, Mid(Dato(54), 1, 2))
            pdfdoc.ShowTextAt(230, RigoAttuale, Mid(Dato(54), 3, 4))
        End If
        pdfdoc.ShowTextAt(285, RigoAttuale, FormattaADestra(Dato(55), 11, 2))
        'RIGO 9
        RigoAttuale = 570
        pdfdoc.ShowTextAt(130, RigoAttuale, Dato(56))
        pdfdoc.ShowTextAt(249, RigoAttuale, Dato(57))
        'RIGO 10
        RigoAttuale = 593
        pdfdoc.ShowTextAt(130, RigoAttuale, Dato(58))
        pdfdoc.ShowTextAt(233, RigoAttuale, Dato(59))
        pdfdoc.ShowTextAt(292, RigoAttuale, FormattaADestra(Dato(60), 11, 2))
        pdfdoc.ShowTextAt(391, RigoAttuale, FormattaADestra(Dato(61), 11, 2))
        'RIGO 11
        RigoAttuale = 617
        pdfdoc.ShowTextAt(130, RigoAttuale, FormattaADestra(Dato(62), 11, 2))
        pdfdoc.ShowTextAt(233, RigoAttuale, FormattaADestra(Dato(63), 11, 2))
        If Len(Dato(64)) = 0 Then Dato(64) = "0"
        pdfdoc.ShowTextAt(343, RigoAttuale, DaBooleanAX(Dato(64)))
        pdfdoc.ShowTextAt(391, RigoAttuale, FormattaADestra(Dato(65), 11, 2))
        'RIGO 12
        RigoAttuale = 662

        pdfdoc.ShowTextAt(126, RigoAttuale, Dato(71))
        ' "0" means nothing to print, while "1" is replaced by eleven X so that every box is
        ' filled. Each character goes into its own box at uneven x positions. A shorter value
        ' leaves the later boxes empty because Mid returns "" past the end, and characters after
        ' the eleventh are never printed.
        If Dato(72) = "0" Then Dato(72) = ""
        If Dato(72) = "1" Then Dato(72) = "XXXXXXXXXXX"
        If Len(Dato(72)) > 0 Then
            pdfdoc.ShowTextAt(164, RigoAttuale, Mid(Dato(72), 1, 1))
            pdfdoc.ShowTextAt(175, RigoAttuale, Mid(Dato(72), 2, 1))
            pdfdoc.ShowTextAt(193, RigoAttuale, Mid(Dato(72), 3, 1))
            pdfdoc.ShowTextAt(209, RigoAttuale, Mid(Dato(72), 4, 1))
            pdfdoc.ShowTextAt(222, RigoAttuale, Mid(Dato(72), 5, 1))
            pdfdoc.ShowTextAt(237, RigoAttuale, Mid(Dato(72), 6, 1))
            pdfdoc.ShowTextAt(251, RigoAttuale, Mid(Dato(72), 7, 1))
            pdfdoc.ShowTextAt(265, RigoAttuale, Mid(Dato(72), 8, 1))
            pdfdoc.ShowTextAt(278, RigoAttuale, Mid(Dato(72), 9, 1))
            pdfdoc.ShowTextAt(294, RigoAttuale, Mid(Dato(72), 10, 1))
            pdfdoc.ShowTextAt(307, RigoAttuale, Mid(Dato(72), 11, 1))
        End If
        ' Like row 8, but the accepted length after removing slashes is 4, split 2 + 2. For
        ' example, "ab/cd" prints "ab" at x=341 and "cd" at x=360. "1" prints "XX" in both boxes.
        Dato(73) = Replace(Dato(73), "/", "")
        Dato(74) = Replace(Dato(74), "/", "")
        If Dato(73) = "1" Then
            pdfdoc.ShowTextAt(341, RigoAttuale, "XX")
            pdfdoc.ShowTextAt(360, RigoAttuale, "XX")
        ElseIf Len(Dato(73)) = 4 Then
            pdfdoc.ShowTextAt(341, RigoAttuale, Mid(Dato(73), 1, 2))
            pdfdoc.ShowTextAt(360, RigoAttuale, Mid(Dato(73), 3, 2))
        End If
        If Dato(74) = "1" Then
            pdfdoc.ShowTextAt(412, RigoAttuale, "XX")
            pdfdoc.ShowTextAt(430, RigoAttuale, "XX")
        ElseIf Len(Dato(74)) = 4 Then
            pdfdoc.ShowTextAt(412, RigoAttuale, Mid(Dato(74), 1, 2))
            pdfdoc.ShowTextAt(430, RigoAttuale, Mid(Dato(74), 3, 2))
        End If
        pdfdoc.ShowTextAt(480, RigoAttuale, Dato(75))
        ' The last flag of the row, defaulted to "0" when empty like the others.
        If Len(Dato(76)) = 0 Then Dato(76) = "0"
        pdfdoc.ShowTextAt(548, RigoAttuale, DaBooleanAX(Dato(76)))
        'TOTALI
        pdfdoc.ShowTextAt(125, 724, FormattaADestra(Dato(801), 11, 2))
        pdfdoc.ShowTextAt(211, 724, FormattaADestra(Dato(802), 11, 2))
        pdfdoc.ShowTextAt(298, 724, FormattaADestra(Dato(803), 11, 2))
        pdfdoc.ShowTextAt(384, 724, FormattaADestra(Dato(804), 11, 2))
        pdfdoc.ShowTextAt(471, 724, FormattaADestra(Dato(805), 11, 2))

        pdfdoc.ShowTextAt(125, 748, FormattaADestra(Dato(806), 11, 2))
        pdfdoc.ShowTextAt(211, 748, FormattaADestra(Dato(807), 11, 2))
        pdfdoc.ShowTextAt(298, 748, FormattaADestra(Dato(808), 11, 2))
        pdfdoc.ShowTextAt(384, 748, FormattaADestra(Dato(809), 11, 2))
        pdfdoc.ShowTextAt(471, 748, FormattaADestra(Dato(810), 11, 2))

        pdfdoc.ShowTextAt(125, 772, FormattaADestra(Dato(811), 11, 2))
        pdfdoc.ShowTextAt(211, 772, FormattaADestra(Dato(812), 11, 2))
        pdfdoc.ShowTextAt(298, 772, FormattaADestra(Dato(813), 11, 2))
        pdfdoc.ShowTextAt(384, 772, FormattaADestra(Dato(920), 11, 2))

        ' The filled document is passed to SalvaFile as the last step. Nothing is saved if any
        ' earlier line throws.
        SalvaFile(pdfdoc)
    End Sub

End Class

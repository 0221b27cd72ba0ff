' Fills one page of a PDF form by opening the template "4.pdf" from PathModelli and writing text
' at fixed page coordinates. It writes the header first (CF and the MODULO digits) and then a
' series of rows, each at its own castPosY, with values taken from fixed Dato indexes. Amounts go
' through FormattaADestra, flag fields through DaBooleanAX, and date fields are split into day,
' month and year. The filled document is then handed to SalvaFile, the class's save helper.
Option Strict Off
Option Explicit On

Imports ADODB
Imports ZallaFenGestioneErrore
Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read up to index 166, so it must have at least 167 elements or an
    ''' IndexOutOfRangeException is raised partway through, before SalvaFile runs. The method reads
    ''' only some indexes, in blocks with gaps such as 15 to 20.
    ''' </summary>
    Public Sub CreaFoglio4(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        Dim Documento As New PDFCreatorPilotLib.PDFDocument4
        Dim indiceFonte As Integer
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""


        Documento.SetLicenseData("ZallaFen", "YOUR-LICENSE-KEY")
        ' The template must be opened before any font or text call, because every later call draws
        ' on this document.
        Documento.Open(PathModelli & "\4.pdf")

        ' The font is added once and set at size 8, so every ShowTextAt below uses it. Lucida
        ' Console is monospaced, which means strings of equal length take equal width in a column.
        indiceFonte = Documento.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        Documento.UseFont(indiceFonte, 8)


        Documento.ShowTextAt(128, 27, CF)


        ' A two-character MODULO fills both boxes: "12" puts "1" at x 544 and "2" at x 560. A
        ' single character goes only in the right box: "7" lands at x 560. Any other length,
        ' including empty, prints nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)

            Documento.ShowTextAt(544, 27, Modulo1)
            Documento.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Documento.ShowTextAt(560, 27, Modulo1)
        End If

        ' castPosY holds the vertical position of the current row and is reassigned before each
        ' row. The x values pick the column within that row.
        Dim castPosY As Integer = 101
        ' The second argument to FormattaADestra changes by column in this method: 18 here, 13 in
        ' most later rows and 11 in the two rows at 567 and 604.
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(1), 18, 2)) '                                  PRIMO RIGO


        Documento.ShowTextAt(242, castPosY, FormattaADestra(Dato(2), 18, 2))
        Documento.ShowTextAt(352, castPosY, FormattaADestra(Dato(3), 18, 2))
        Documento.ShowTextAt(462, castPosY, FormattaADestra(Dato(4), 18, 2))


        castPosY = 148
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(5), 18, 2)) '                                  SECONDO RIGO
        ' A value of "0" is replaced with an empty string so the box is left blank. The assignment
        ' writes into the caller's array element, so the caller sees the change after the call.
        If Dato(6) = "0" Then Dato(6) = ""

        Documento.ShowTextAt(242, castPosY, Dato(6))
        If Dato(7) = "0" Then Dato(7) = ""

        Documento.ShowTextAt(290, castPosY, Dato(7))

        ' A date is printed only if it is non-empty and passes IsDate; otherwise the three boxes
        ' stay blank and no error is raised. For 5 March 2020 the code prints "05", "03" and
        ' "2020" at x 342, 366 and 380. Parsing follows the current culture's date format.
        If Len(Dato(8)) > 0 Then
            If IsDate(Dato(8)) Then
                Documento.ShowTextAt(342, castPosY, Format(CDate(Dato(8)).Day, "00"))
                Documento.ShowTextAt(366, castPosY, Format(CDate(Dato(8)).Month, "00"))
                Documento.ShowTextAt(380, castPosY, CDate(Dato(8)).Year)
            End If
        End If

        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) Then
                Documento.ShowTextAt(428, castPosY, Format(CDate(Dato(9)).Day, "00"))
                Documento.ShowTextAt(450, castPosY, Format(CDate(Dato(9)).Month, "00"))
                Documento.ShowTextAt(476, castPosY, CDate(Dato(9)).Year)
            End If
        End If

        ' Flag fields go through DaBooleanAX instead of being printed as they are.
        Documento.ShowTextAt(514, castPosY, DaBooleanAX(Dato(10)))
        If Dato(11) = "0" Then Dato(11) = ""
        Documento.ShowTextAt(542, castPosY, Dato(11))

        castPosY = 184
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(12), 13, 2)) '                                 TERZO RIGO

        Documento.ShowTextAt(242, castPosY, Dato(13))

        Documento.ShowTextAt(290, castPosY, Dato(14))


        ' The next indexes jump from 14 to 21. The rows from here on each read their own block of
        ' Dato, usually starting at a multiple of ten plus one.
        castPosY = 220
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(21), 13, 2)) '                                 PRIMO RIGO - AXIR - RESIDENTI /ITALIANI ALL'ESTERO
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(22), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(23), 13, 2))
        Documento.ShowTextAt(396, castPosY, FormattaADestra(Dato(24), 13, 2))

        castPosY = 256
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(25), 13, 2)) '                                 SECONDO RIGO - AXIR - NON RESIDENTI ALL'ESTERO
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(26), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(27), 13, 2))
        Documento.ShowTextAt(396, castPosY, FormattaADestra(Dato(28), 13, 2))
        Documento.ShowTextAt(485, castPosY, FormattaADestra(Dato(29), 13, 2))


        castPosY = 292
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(30), 13, 2)) '                                 3 RIGO - LOCAL BOX
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(31), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(32), 13, 2))


        castPosY = 327
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(33), 13, 2)) '                                 4 RIGO - DEFIS
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(34), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(35), 13, 2))
        Documento.ShowTextAt(396, castPosY, FormattaADestra(Dato(36), 13, 2))

        castPosY = 351
        ' This row mixes a raw value (Dato(51)) with three flags. Index 53 is not read.
        Documento.ShowTextAt(132, castPosY, Dato(51)) '                                                         4a RIGO - SPORT PROFESSIONALI
        Documento.ShowTextAt(190, castPosY, DaBooleanAX(Dato(52)))
        Documento.ShowTextAt(258, castPosY, DaBooleanAX(Dato(54)))
        Documento.ShowTextAt(308, castPosY, DaBooleanAX(Dato(55)))


        castPosY = 387
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(61), 13, 2)) '                                 5 RIGO - FONDI PENSIONE CHIUSI
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(62), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(63), 13, 2))
        ' The last column of this row uses width 18 where the other columns use 13, and it sits at
        ' x 406 rather than 396.
        Documento.ShowTextAt(406, castPosY, FormattaADestra(Dato(64), 18, 2))

        castPosY = 423
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(71), 13, 2)) '                                 6 RIGO - FONDI PENSIONE CHIUSI riduzione

        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(72), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(73), 13, 2))
        Documento.ShowTextAt(396, castPosY, FormattaADestra(Dato(74), 18, 2))
        If Dato(75) = "0" Then Dato(75) = ""
        ' Dato(75) gets the same "0"-to-blank treatment as Dato(6), Dato(7) and Dato(11).
        Documento.ShowTextAt(515, castPosY, Dato(75))

        castPosY = 459
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(81), 13, 2)) '                                 6 RIGO - DI CUI relativo agli immobili sottoposti a sequestro
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(82), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(83), 13, 2))
        Documento.ShowTextAt(396, castPosY, FormattaADestra(Dato(84), 18, 2))
        Documento.ShowTextAt(515, castPosY, Dato(85))

        castPosY = 496
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(91), 13, 2)) '                                 7 RIGO - FONDI PENSIONE APERTI
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(92), 13, 2))
        Documento.ShowTextAt(310, castPosY, FormattaADestra(Dato(93), 13, 2))
        Documento.ShowTextAt(396, castPosY, FormattaADestra(Dato(94), 18, 2))

        castPosY = 532
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(101), 13, 2)) '                                8 RIGO - SOCIETA OI PERSONE

        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(102), 13, 2))
        ' After Dato(102) the row jumps to indexes 111 and 112, which are placed further right at
        ' x 370 and 475.
        Documento.ShowTextAt(370, castPosY, FormattaADestra(Dato(111), 13, 2))
        Documento.ShowTextAt(475, castPosY, FormattaADestra(Dato(112), 13, 2))

        castPosY = 567
        ' The two rows at 567 and 604 use width 11 and narrower column spacing than the rows
        ' around them.
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(121), 11, 2)) '                                10 RIGO - RENDITE CATASTALI MODELLO IRE
        Documento.ShowTextAt(214, castPosY, FormattaADestra(Dato(122), 11, 2))
        Documento.ShowTextAt(300, castPosY, DaBooleanAX(Dato(123)))
        Documento.ShowTextAt(338, castPosY, FormattaADestra(Dato(124), 11, 2))
        Documento.ShowTextAt(424, castPosY, Dato(125))
        Documento.ShowTextAt(494, castPosY, FormattaADestra(Dato(126), 11, 2))


        castPosY = 604
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(127), 11, 2)) '                                11 RIGO - RENDITE CATASTALI MODELLO IRE 2
        Documento.ShowTextAt(237, castPosY, DaBooleanAX(Dato(128)))
        Documento.ShowTextAt(288, castPosY, FormattaADestra(Dato(131), 11, 2))
        Documento.ShowTextAt(393, castPosY, FormattaADestra(Dato(132), 11, 2))
        Documento.ShowTextAt(494, castPosY, FormattaADestra(Dato(133), 11, 2))

        castPosY = 639
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(141), 13, 2)) '                                12 RIGO - ALTRI REDDITI ASSOGGETTABILI A TASSZAZIONE SEPARATA
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(142), 13, 2))
        Documento.ShowTextAt(315, castPosY, FormattaADestra(Dato(143), 13, 2))


        castPosY = 675
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(151), 13, 2)) '                                13 RIGO - CANONI DI LOCAZIONE SOGGETTI A CEDOLARE SECCA O A TASSAZIONE SEPARATA
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(152), 13, 2))
        Documento.ShowTextAt(315, castPosY, FormattaADestra(Dato(153), 13, 2))

        castPosY = 701
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(161), 13, 2)) '                                12 RIGO - REDDITI DI FABBRICATI A TASSAZIONE ORDINARIA PER EFFETTO DELLE AD HOC
        Documento.ShowTextAt(220, castPosY, FormattaADestra(Dato(162), 13, 2))
        Documento.ShowTextAt(315, castPosY, FormattaADestra(Dato(163), 13, 2))
        Documento.ShowTextAt(400, castPosY, FormattaADestra(Dato(164), 13, 2))
        Documento.ShowTextAt(476, castPosY, FormattaADestra(Dato(165), 13, 2))


        castPosY = 723
        Documento.ShowTextAt(132, castPosY, FormattaADestra(Dato(166), 13, 2)) '                                14 RIGO - CANONI DI LOCAZIONE SOGGETTI A CEDOLARE SECCA O A TASSAZIONE SEPARATA

        ' Saving comes last, after every ShowTextAt, so the output file holds all the text written
        ' above.
        SalvaFile(Documento)

    End Sub

End Class

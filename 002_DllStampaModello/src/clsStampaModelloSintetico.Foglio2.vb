' Fills one page of a summary form by writing values onto the PDF template 2.pdf and saving the
' result. CreaFoglio2 opens the template, selects a fixed-width font, writes the tax code and form
' number in the header, and then moves down the page one row at a time. For each row it sets Rigo
' to that row's vertical position and draws chosen elements of Dato at fixed horizontal positions.
' Amounts go through FormattaADestra, flags go through DaBooleanAX, dates are split into separate
' boxes, and some code fields are blanked when they hold "0".
Imports ADODB
Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato is read at fixed indexes from 1 up to 402 and many are skipped, so the array's upper
    ''' bound must be at least 402 or an IndexOutOfRangeException is thrown partway through drawing.
    ''' Elements that are blanked below are changed in the caller's own array, because only the
    ''' array reference is passed by value.
    ''' </summary>
    Public Sub CreaFoglio2(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        Dim Documento As New PDFCreatorPilotLib.PDFDocument4
        Dim idfont As Integer
        Dim Modulo1 As String
        Dim Modulo2 As String

        Modulo1 = ""
        Modulo2 = ""

        Documento.SetLicenseData("ZallaFen", "XXXXX-XXXXX-XXXXX-XXXXX")
        ' Text is drawn over the existing pages of the template, so every coordinate below depends
        ' on that template's layout. The font must be chosen after Open and before the first
        ' ShowTextAt.
        Documento.Open(PathModelli & "\2.pdf", "")
        ' Lucida Console is monospaced, so every character takes the same width. Strings padded to
        ' a fixed length therefore line up under the printed boxes at size 8.
        idfont = Documento.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        Documento.UseFont(idfont, 8)

        Call Documento.ShowTextAt(128, 27, CF)
        ' The form number fills two boxes from right to left. For "12", "1" goes at x=544 and "2"
        ' at x=560. For "7", the single character goes in the right box at x=560. An empty value
        ' or one longer than two characters prints nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)

            Documento.ShowTextAt(544, 27, Modulo1)
            Call Documento.ShowTextAt(560, 27, Modulo2)
        Else
            If Len(MODULO) = 1 Then
                Modulo1 = Mid(MODULO, 1, 1)
                Call Documento.ShowTextAt(560, 27, Modulo1)
            End If
        End If

        'I QUADRO
        Dim Rigo As Integer
        ' Rigo holds the vertical coordinate shared by every field on the current row. It is
        ' reassigned before each new row, and the values increase steadily from 101 to 758 as the
        ' rows move down the page.
        Rigo = 101

        'SEZIONE I B
        '1.
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(1), 18, 2))
        '4
        Call Documento.ShowTextAt(242, Rigo, FormattaADestra(Dato(2), 18, 2))
        Call Documento.ShowTextAt(352, Rigo, FormattaADestra(Dato(3), 18, 2))
        Call Documento.ShowTextAt(462, Rigo, FormattaADestra(Dato(4), 18, 2))

        'QUADRO IIA
        'Contratti di lavoro a tempo determinato contabilizzati da particolari società

        Rigo = 148
        '1
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(5), 18, 2))

        '2

        If Dato(6) = "0" Then Dato(6) = ""
        ' Only an exact "0" is turned into an empty string before drawing, so a zero code leaves
        ' the box blank. A value such as "00" or " 0" would still be printed as it is.
        Call Documento.ShowTextAt(242, Rigo, Dato(6))

        '3
        If Dato(7) = "0" Then Dato(7) = ""
        Call Documento.ShowTextAt(290, Rigo, Dato(7))

        '4
        If Len(Dato(8)) > 0 Then
            ' IsDate makes invalid or non-date text leave all three boxes empty instead of raising
            ' an error from CDate. Both IsDate and CDate parse using the current culture, so the
            ' same string can be read with day and month in a different order on another system.
            If IsDate(Dato(8)) Then
                ' The day and month are padded to two digits and the year is printed in full. For
                ' example, a date of 5 March 2020 prints "05" at x=342, "03" at x=366 and "2020"
                ' at x=380.
                Call Documento.ShowTextAt(342, Rigo, Format(CDate(Dato(8)).Day, "00"))
                Call Documento.ShowTextAt(366, Rigo, Format(CDate(Dato(8)).Month, "00"))
                Call Documento.ShowTextAt(380, Rigo, CStr(CDate(Dato(8)).Year))
            End If
        End If
        '5
        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) Then
                Call Documento.ShowTextAt(428, Rigo, Format(CDate(Dato(9)).Day, "00"))
                Call Documento.ShowTextAt(450, Rigo, Format(CDate(Dato(9)).Month, "00"))
                Call Documento.ShowTextAt(476, Rigo, CStr(CDate(Dato(9)).Year))
            End If
        End If
        '6
        Call Documento.ShowTextAt(514, Rigo, DaBooleanAX(Dato(10)))

        '7
        If Dato(11) = "0" Then Dato(11) = ""
        ' The same zero-to-blank rule applies here. By contrast, Dato(13) and Dato(14) on the next
        ' row are printed without this check, so a "0" there does appear on the page.
        Call Documento.ShowTextAt(542, Rigo, Dato(11))


        'QUADRO IIB

        'Rapporti di lavoro a part time verticle negli addetti ad attività stagionali che effettuano lavoro 
        'supplementare e rapporti di lavoro a tempo determinato per l'esecuzione di specifici servizi 
        ' supplementari

        Rigo = 184

        '1

        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(12), 11, 2))

        '2
        Call Documento.ShowTextAt(242, Rigo, Dato(13))

        '3
        Call Documento.ShowTextAt(290, Rigo, Dato(14))

        'Lavoratori extracomunitari a tempo determinato
        Rigo = 220

        '4.2
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(21), 11, 2))


        '4.3
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(22), 11, 2))

        'Rapporti di lavoro a tempo parziale 
        'Alternato tra periodi nei quali la prestazione di lavoro non è eseguita anche a tempo indeterminato
        '5.2

        Call Documento.ShowTextAt(316, Rigo, FormattaADestra(Dato(26), 11, 2))

        '5.3
        Call Documento.ShowTextAt(390, Rigo, FormattaADestra(Dato(27), 11, 2))
        '6
        Call Documento.ShowTextAt(481, Rigo, FormattaADestra(Dato(29), 11, 2))

        'Rapporti di lavoro contratto di lavoro intermittente 
        'art. 13, comma 1, Dlgs 81/15

        Rigo = 255

        '7
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(30), 11, 2))
        '8
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(31), 11, 2))
        '9.2
        Call Documento.ShowTextAt(410, Rigo, FormattaADestra(Dato(33), 11, 2))
        '10
        Call Documento.ShowTextAt(491, Rigo, FormattaADestra(Dato(34), 11, 2))


        ' On this row, Dato(54) and Dato(55) are drawn through DaBooleanAX. The four amounts come
        ' from indexes 63, 73, 83 and 93, so they are ten apart and not next to each other in the
        ' array.
        Rigo = 290

        Call Documento.ShowTextAt(151, Rigo, DaBooleanAX(Dato(54)))
        Call Documento.ShowTextAt(193, Rigo, DaBooleanAX(Dato(55)))
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(63), 11, 2))
        Call Documento.ShowTextAt(327, Rigo, FormattaADestra(Dato(73), 11, 2))
        Call Documento.ShowTextAt(405, Rigo, FormattaADestra(Dato(83), 11, 2))
        Call Documento.ShowTextAt(483, Rigo, FormattaADestra(Dato(93), 11, 2))

        ' This row continues the ten-apart pattern one index higher, using 64, 74, 84 and 94 at
        ' narrower horizontal spacing.
        Rigo = 326

        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(64), 11, 2))
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(74), 11, 2))
        Call Documento.ShowTextAt(293, Rigo, FormattaADestra(Dato(84), 11, 2))
        Call Documento.ShowTextAt(372, Rigo, FormattaADestra(Dato(94), 11, 2))

        Rigo = 364
        'QUADRO IIIB

        '1
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(121), 11, 2))

        '2
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(122), 11, 2))

        '3
        Call Documento.ShowTextAt(293, Rigo, FormattaADestra(Dato(124), 11, 2))

        '4.2
        Call Documento.ShowTextAt(372, Rigo, FormattaADestra(Dato(126), 11, 2))

        '5
        Call Documento.ShowTextAt(452, Rigo, FormattaADestra(Dato(127), 11, 2))

        'SEZIONE IIIC
        Rigo = 387

        '1
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(131), 11, 2))

        '2.3
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(132), 11, 2))

        '3

        Call Documento.ShowTextAt(293, Rigo, FormattaADestra(Dato(133), 11, 2))


        'Quadro IV
        Rigo = 421

        'Apprendistato professionalizzante
        '1
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(263), 11, 2))

        '2.2
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(273), 11, 2))
        '3.2
        Call Documento.ShowTextAt(293, Rigo, FormattaADestra(Dato(283), 11, 2))

        '4.3
        Call Documento.ShowTextAt(396, Rigo, FormattaADestra(Dato(293), 11, 2))

        'Apprendistato di primo livello
        Rigo = 461

        '1
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(264), 11, 2))

        '2.2
        Call Documento.ShowTextAt(220, Rigo, FormattaADestra(Dato(274), 11, 2))
        '3.2
        Call Documento.ShowTextAt(293, Rigo, FormattaADestra(Dato(284), 11, 2))

        '4.3
        Call Documento.ShowTextAt(396, Rigo, FormattaADestra(Dato(294), 11, 2))


        'QUADRO V assunzioni B
        'Distribuzione Geografica 1


        Rigo = 496

        '1
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(321), 11, 2))

        '2
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(322), 11, 2))
        '3
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(324), 11, 2))
        '4.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(326), 11, 2))

        'Assunzioni Distribuzione Geografica 2
        Rigo = 519

        '5
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(327), 11, 2))
        '6
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(331), 11, 2))
        '7.2
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(332), 11, 2))
        '8.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(333), 11, 2))

        ' Each pair on this row is a code printed as it is, blanked when it equals "0", followed
        ' by an amount just to its right. The pairs are 341/342, 343/344 and 345/346, at the same
        ' x positions that the next row uses.
        Rigo = 544

        If Dato(341) = "0" Then Dato(341) = ""
        Call Documento.ShowTextAt(132, Rigo, Dato(341))
        Call Documento.ShowTextAt(169, Rigo, FormattaADestra(Dato(342), 11, 2))

        If Dato(343) = "0" Then Dato(343) = ""
        Call Documento.ShowTextAt(253, Rigo, Dato(343))
        Call Documento.ShowTextAt(283, Rigo, FormattaADestra(Dato(344), 11, 2))

        If Dato(345) = "0" Then Dato(345) = ""
        Call Documento.ShowTextAt(366, Rigo, Dato(345))
        Call Documento.ShowTextAt(405, Rigo, FormattaADestra(Dato(346), 11, 2))

        ' This row repeats the code-and-amount layout of the row above with indexes 347 to 352.
        ' This keeps each code and its amount in the same columns.
        Rigo = 567
        '3.1
        If Dato(347) = "0" Then Dato(347) = ""
        Call Documento.ShowTextAt(132, Rigo, Dato(347))

        Call Documento.ShowTextAt(169, Rigo, FormattaADestra(Dato(348), 11, 2))
        '4.1
        If Dato(349) = "0" Then Dato(349) = ""
        Call Documento.ShowTextAt(253, Rigo, Dato(349))

        Call Documento.ShowTextAt(283, Rigo, FormattaADestra(Dato(350), 11, 2))

        If Dato(351) = "0" Then Dato(351) = ""

        Call Documento.ShowTextAt(366, Rigo, Dato(351))

        Call Documento.ShowTextAt(405, Rigo, FormattaADestra(Dato(352), 11, 2))

        Rigo = 591
        'V.C. ASSUNZIONI DISTRIBUZIONE GEOGRAFICA 4
        '5
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(361), 11, 2))

        '6
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(362), 11, 2))
        '7
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(363), 11, 2))

        '8.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(364), 11, 2))

        ' This row and the three rows after it use the four-column layout at x 132, 246, 364 and
        ' 478. They read consecutive indexes, four per row, from 365 up to 376.
        Rigo = 617

        '9
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(365), 11, 2))

        '10
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(366), 11, 2))
        '11
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(367), 11, 2))

        '12.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(368), 11, 2))

        Rigo = 641

        '13
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(369), 11, 2))

        '14
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(370), 11, 2))
        '15
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(371), 11, 2))

        '16.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(372), 11, 2))

        Rigo = 665

        '17
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(373), 11, 2))

        '18
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(374), 11, 2))
        '19
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(375), 11, 2))

        '20.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(376), 11, 2))

        ' Dato(377) and Dato(378) are printed directly, without FormattaADestra or the zero
        ' blanking. Whatever text they hold appears exactly as it is.
        Rigo = 689
        '21
        Call Documento.ShowTextAt(132, Rigo, Dato(377))

        '22
        Call Documento.ShowTextAt(246, Rigo, Dato(378))

        '23
        Call Documento.ShowTextAt(364, Rigo, FormattaADestra(Dato(379), 11, 2))

        '24.2
        Call Documento.ShowTextAt(478, Rigo, FormattaADestra(Dato(380), 11, 2))

        ' This row has five fields instead of four, so its last three columns sit at x 360, 428
        ' and 505. They do not match the 364/478 grid used by the rows above.
        Rigo = 725

        '25
        Call Documento.ShowTextAt(132, Rigo, FormattaADestra(Dato(381), 11, 2))

        '26
        Call Documento.ShowTextAt(246, Rigo, FormattaADestra(Dato(382), 11, 2))
        '27.2
        Call Documento.ShowTextAt(360, Rigo, FormattaADestra(Dato(383), 11, 2))
        '28
        Call Documento.ShowTextAt(428, Rigo, FormattaADestra(Dato(384), 11, 2))

        '29.2
        Call Documento.ShowTextAt(505, Rigo, FormattaADestra(Dato(385), 11, 2))

        ' The last row mixes codes blanked on "0" (Dato(391) and Dato(400)) with amounts, and
        ' skips indexes 394 to 399.
        Rigo = 758

        '1
        If Dato(391) = "0" Then Dato(391) = ""
        Call Documento.ShowTextAt(132, Rigo, Dato(391))
        Call Documento.ShowTextAt(175, Rigo, FormattaADestra(Dato(392), 11, 2))
        '2.1
        Call Documento.ShowTextAt(269, Rigo, FormattaADestra(Dato(393), 11, 2))

        '4
        If Dato(400) = "0" Then Dato(400) = ""
        ' The code at x=364 and its amount at x=404 form a pair like the ones on rows 544 and 567.
        ' The amount from Dato(402) then follows at x=494.
        Call Documento.ShowTextAt(364, Rigo, Dato(400))

        Call Documento.ShowTextAt(404, Rigo, FormattaADestra(Dato(401), 11, 2))
        '3.1
        Call Documento.ShowTextAt(494, Rigo, FormattaADestra(Dato(402), 11, 2))

        ' All text must be drawn before this call, because the finished Documento is handed to
        ' SalvaFile here, as the final step.
        SalvaFile(Documento)

    End Sub

End Class

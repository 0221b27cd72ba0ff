' Fills three PDF templates (11.pdf, 12.pdf and 13.pdf in the PathModelli folder) with values
' taken from a string array, one sheet per method, and hands each finished document to SalvaFile.
' Each CreaFoglio method builds its own PDFDocument4, opens its template, selects an 8-point
' Lucida Console font, prints CF and MODULO in the same header positions, then writes Dato entries
' at fixed x/y coordinates. The methods do not pass anything to one another; each uses only the
' class members PathModelli, FormattaADestra, DaBooleanAX and SalvaFile, so they can be called in
' any order. Dato is read by fixed index, so the array must reach the highest index a sheet reads,
' or VB raises IndexOutOfRangeException.
Imports PDFCreatorPilotLib.PDFDocument4
Imports PDFCreatorPilotLib.fontCharset
Imports ADODB.CursorTypeEnum
Imports PDFCreatorPilotLib.eventCode

Partial Public Class clsStampaModelloOrdinario


    'ENTE LOCALE

    Public Sub CreaFoglio11(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' A new document object is created on every call, so nothing drawn on one sheet can carry
        ' over into the next.
        Dim docPDF As PDFCreatorPilotLib.PDFDocument4 = New PDFCreatorPilotLib.PDFDocument4Class
        Dim fontIndex As Integer
        'array dato
        '894-Somme da liquidare a seguito di aggregazione/semplificazione Importo
        '895-Somme da liquidare a seguito di aggregazione/semplificazione Flag Appuntamento
        '896-Somme da liquidare a seguito di aggregazione/semplificazione Deliberazione
        '897-Somme da liquidare a seguito di aggregazione/semplificazione Determinazione
        '898-Somme da liquidare a seguito di aggregazione/semplificazione Spesa complessiva
        '899-Costituzione di fondi a seguito di aggregazione/semplificazione 31/12/n-2
        '900-Costituzione di fondi a seguito di aggregazione/semplificazione 31/12/n-1
        '901-Costituzione di fondi a seguito di aggregazione/semplificazione 31/12/n
        '902-Costituzione di fondi a seguito di aggregazione/semplificazione 31/12/n-1 di integrazione
        '903-Costituzione di fondi a seguito di aggregazione/semplificazione Totale
        '904-Costituzione di fondi a seguito di aggregazione/semplificazione Economie imputate al 31/12/n-1
        '905-Costituzione di fondi a seguito di aggregazione/semplificazione Economie reimputate all'esercizio finanziario di riferimento
        '906-Costituzione di fondi a seguito di aggregazione/semplificazione Totale iscritto nel conto del bilancio
        '907-Costituzione di fondi a seguito di aggregazione/semplificazione Compreso vincolato
        '908-Costituzione di fondi a seguito di aggregazione/semplificazione Totale Istituzione per aggregazione/semplificazione
        '909-Somme vincolate nette da liquidare al 31/12     Importo
        '910-Somme vincolate nette da liquidare al 31/12        Determinazione
        '911-Somme vincolate nette da liquidare al 31/12        Spesa complessiva
        '912-Somme vincolate nette da liquidare al 31/12        Flag di appuntamento
        '913-Somme vincolate nette da liquidare al 31/12        Reimputate esercizio finanziario
        '914-Somme vincolate nette da liquidare al 31/12        Residui dell'anno
        '915-ID prenotazione in XBRL
        '916-Causale del vincolato cancellato in corso d'anno
        '917-Somme cancellate in corso d'anno
        Dim PosAppoggio As Short = 0
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""
        Dim RigaNum As Integer = 0


        ' The steps run in this order because ShowTextAt writes over the page that Open loads, and
        ' AddFont returns the index that UseFont activates for every later text call.
        docPDF.SetLicenseData("Licensee Name", "LICENSE-KEY-PLACEHOLDER")
        docPDF.Open(PathModelli & "\11.pdf", "")
        fontIndex = docPDF.AddFont("Lucida Console", False, False, False, False, CType(1, PDFCreatorPilotLib.fontCharset))
        docPDF.UseFont(fontIndex, 8) 'necessario per stampare le note

        ' The header block (CF at x 128, MODULO at y 27) is repeated identically in all three
        ' methods, so a layout change there must be copied to each of them.
        docPDF.ShowTextAt(128, 27, CF)
        ' MODULO is right-aligned in two single-character boxes. For example, "07" prints "0" at x
        ' 544 and "7" at x 560, while "7" prints only at x 560. An empty string or one longer than
        ' two characters prints nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            docPDF.ShowTextAt(544, 27, Modulo1)
            docPDF.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            docPDF.ShowTextAt(560, 27, Modulo1)
        End If

        'Total Riepilogo

        RigaNum = 87
        ' The second FormattaADestra argument changes by column: 23 here, 20 for Dato(898) and 11
        ' for the fund rows below, so each field stays inside its own box on the template.
        docPDF.ShowTextAt(137, RigaNum, FormattaADestra(Dato(894), 23, 2))
        ' An empty flag is replaced by "0" before DaBooleanAX sees it. The array reference is
        ' shared with the caller, so this replacement is also visible in the caller's Dato after
        ' the call.
        If Len(Dato(895)) = 0 Then
            Dato(895) = "0"
        End If
        docPDF.ShowTextAt(275, RigaNum, DaBooleanAX(Dato(895)))

        ' Dato(896) holds two parts joined by "-". Traced with "12-ABC": InStr returns 3, so "12"
        ' is formatted into the x 303 box, and because 3 < 6 the text "ABC" from position 4 on is
        ' trimmed and printed at x 333. A value of exactly "-" skips both parts.
        If Dato(896) <> "-" Then
            PosAppoggio = InStr(1, Dato(896), "-")
            If PosAppoggio > 0 Then
                docPDF.ShowTextAt(303, RigaNum, FormattaADestra(Mid(Dato(896), 1, PosAppoggio - 1), 4, 2))
            End If
            ' Edge cases: with no "-", PosAppoggio is 0, so only the second box gets the whole
            ' string. If "-" is the last character, only the first box is filled. An empty string
            ' fills neither box, because 0 < 0 is false.
            If PosAppoggio < Len(Dato(896)) Then
                docPDF.ShowTextAt(333, RigaNum, Trim(Mid(Dato(896), PosAppoggio + 1, 255)))
            End If
        End If

        ' Same split as Dato(896), but the parts go to x 364 and x 399.
        If Dato(897) <> "-" Then
            PosAppoggio = InStr(1, Dato(897), "-")
            If PosAppoggio > 0 Then
                docPDF.ShowTextAt(364, RigaNum, FormattaADestra(Mid(Dato(897), 1, PosAppoggio - 1), 4, 2))
            End If
            If PosAppoggio < Len(Dato(897)) Then
                docPDF.ShowTextAt(399, RigaNum, Trim(Mid(Dato(897), PosAppoggio + 1, 255)))
            End If
        End If


        docPDF.ShowTextAt(445, RigaNum, FormattaADestra(Dato(898), 20, 2))


        ' Rows 125 and 161 use the same five x positions (137, 223, 312, 397, 482), so indices
        ' 899–903 and 904–908 line up column by column.
        RigaNum = 125
        docPDF.ShowTextAt(137, RigaNum, FormattaADestra(Dato(899), 11, 2))
        docPDF.ShowTextAt(223, RigaNum, FormattaADestra(Dato(900), 11, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(901), 11, 2))
        docPDF.ShowTextAt(397, RigaNum, FormattaADestra(Dato(902), 11, 2))
        docPDF.ShowTextAt(482, RigaNum, FormattaADestra(Dato(903), 11, 2))

        RigaNum = 161
        docPDF.ShowTextAt(137, RigaNum, FormattaADestra(Dato(904), 11, 2))
        docPDF.ShowTextAt(223, RigaNum, FormattaADestra(Dato(905), 11, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(906), 11, 2))
        docPDF.ShowTextAt(397, RigaNum, FormattaADestra(Dato(907), 11, 2))
        docPDF.ShowTextAt(482, RigaNum, FormattaADestra(Dato(908), 11, 2))

        ' Row 196 has its own column positions. Dato(912) is printed as given, without the
        ' DaBooleanAX conversion used for the flag in Dato(895).
        RigaNum = 196
        docPDF.ShowTextAt(137, RigaNum, FormattaADestra(Dato(909), 11, 2))
        docPDF.ShowTextAt(230, RigaNum, FormattaADestra(Dato(910), 11, 2))
        docPDF.ShowTextAt(298, RigaNum, FormattaADestra(Dato(911), 11, 2))
        docPDF.ShowTextAt(384, RigaNum, Dato(912))
        docPDF.ShowTextAt(406, RigaNum, FormattaADestra(Dato(913), 11, 2))
        docPDF.ShowTextAt(485, RigaNum, FormattaADestra(Dato(914), 11, 2))

        ' Dato(915) and Dato(916) are free text, so they are printed without formatting. Only the
        ' amount in Dato(917) goes through FormattaADestra.
        RigaNum = 243
        docPDF.ShowTextAt(137, RigaNum, Dato(915))
        docPDF.ShowTextAt(312, RigaNum, Dato(916))
        docPDF.ShowTextAt(475, RigaNum, FormattaADestra(Dato(917), 11, 2))

        ' This reads index 920, past the indices listed above, so the array passed in must have at
        ' least 921 elements.
        docPDF.ShowTextAt(137, 280, FormattaADestra(Dato(920), 11, 2))


        ' SalvaFile receives the document only after every field has been drawn.
        SalvaFile(docPDF)

    End Sub

    ''' <summary>
    ''' Uses the same setup and header as CreaFoglio11, on template 12.pdf. The body copies
    ''' Dato(1)–Dato(53) to the page exactly as given, with no formatting or conversion.
    ''' </summary>
    Public Sub CreaFoglio12(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        'DICHIARAZIONE EX ART. 2 COMMI 2 DEL DLGS 118/2011 

        Dim docPDF As PDFCreatorPilotLib.PDFDocument4 = New PDFCreatorPilotLib.PDFDocument4Class
        Dim fontIndex As Integer
        Dim PosAppoggio As Short = 0
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""
        Dim RigaNum As Integer = 0

        docPDF.SetLicenseData("Licensee Name", "LICENSE-KEY-PLACEHOLDER")
        docPDF.Open(PathModelli & "\12.pdf", "")
        fontIndex = docPDF.AddFont("Lucida Console", False, False, False, False, CType(1, PDFCreatorPilotLib.fontCharset))
        docPDF.UseFont(fontIndex, 8) 'necessario per stampare le note

        docPDF.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            docPDF.ShowTextAt(544, 27, Modulo1)
            docPDF.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            docPDF.ShowTextAt(560, 27, Modulo1)
        End If

        'dichiarazione

        RigaNum = 64
        ' Row 64 takes indices 1–19, one per position, stepping about 20–24 points from x 154 to x
        ' 544.
        docPDF.ShowTextAt(154, RigaNum, Dato(1))
        docPDF.ShowTextAt(176, RigaNum, Dato(2))
        docPDF.ShowTextAt(199, RigaNum, Dato(3))
        docPDF.ShowTextAt(221, RigaNum, Dato(4))
        docPDF.ShowTextAt(243, RigaNum, Dato(5))
        docPDF.ShowTextAt(263, RigaNum, Dato(6))
        docPDF.ShowTextAt(285, RigaNum, Dato(7))
        docPDF.ShowTextAt(307, RigaNum, Dato(8))
        docPDF.ShowTextAt(327, RigaNum, Dato(9))
        docPDF.ShowTextAt(349, RigaNum, Dato(10))
        docPDF.ShowTextAt(373, RigaNum, Dato(11))
        docPDF.ShowTextAt(394, RigaNum, Dato(12))
        docPDF.ShowTextAt(415, RigaNum, Dato(13))
        docPDF.ShowTextAt(438, RigaNum, Dato(14))
        docPDF.ShowTextAt(458, RigaNum, Dato(15))
        docPDF.ShowTextAt(481, RigaNum, Dato(16))
        docPDF.ShowTextAt(501, RigaNum, Dato(17))
        docPDF.ShowTextAt(523, RigaNum, Dato(18))
        docPDF.ShowTextAt(544, RigaNum, Dato(19))

        RigaNum = 88
        ' Row 88 takes indices 20–39 and starts one position further left (x 130), so it holds
        ' twenty values against nineteen in the row above.
        docPDF.ShowTextAt(130, RigaNum, Dato(20))
        docPDF.ShowTextAt(154, RigaNum, Dato(21))
        docPDF.ShowTextAt(176, RigaNum, Dato(22))
        docPDF.ShowTextAt(199, RigaNum, Dato(23))
        docPDF.ShowTextAt(221, RigaNum, Dato(24))
        docPDF.ShowTextAt(243, RigaNum, Dato(25))
        docPDF.ShowTextAt(263, RigaNum, Dato(26))
        docPDF.ShowTextAt(285, RigaNum, Dato(27))
        docPDF.ShowTextAt(307, RigaNum, Dato(28))
        docPDF.ShowTextAt(327, RigaNum, Dato(29))
        docPDF.ShowTextAt(349, RigaNum, Dato(30))
        docPDF.ShowTextAt(373, RigaNum, Dato(31))
        docPDF.ShowTextAt(394, RigaNum, Dato(32))
        docPDF.ShowTextAt(415, RigaNum, Dato(33))
        docPDF.ShowTextAt(438, RigaNum, Dato(34))
        docPDF.ShowTextAt(458, RigaNum, Dato(35))
        docPDF.ShowTextAt(481, RigaNum, Dato(36))
        docPDF.ShowTextAt(501, RigaNum, Dato(37))
        docPDF.ShowTextAt(523, RigaNum, Dato(38))
        docPDF.ShowTextAt(544, RigaNum, Dato(39))

        RigaNum = 109
        ' Row 109 takes indices 40–53 and stops at x 415. Two of its positions (198, 220) sit one
        ' point left of the matching ones in the rows above.
        docPDF.ShowTextAt(130, RigaNum, Dato(40))
        docPDF.ShowTextAt(154, RigaNum, Dato(41))
        docPDF.ShowTextAt(176, RigaNum, Dato(42))
        docPDF.ShowTextAt(198, RigaNum, Dato(43))
        docPDF.ShowTextAt(220, RigaNum, Dato(44))
        docPDF.ShowTextAt(243, RigaNum, Dato(45))
        docPDF.ShowTextAt(263, RigaNum, Dato(46))
        docPDF.ShowTextAt(285, RigaNum, Dato(47))
        docPDF.ShowTextAt(307, RigaNum, Dato(48))
        docPDF.ShowTextAt(327, RigaNum, Dato(49))
        docPDF.ShowTextAt(349, RigaNum, Dato(50))
        docPDF.ShowTextAt(373, RigaNum, Dato(51))
        docPDF.ShowTextAt(394, RigaNum, Dato(52))
        docPDF.ShowTextAt(415, RigaNum, Dato(53))


        ' The document is saved only after all three rows are written.
        SalvaFile(docPDF)

    End Sub

    ''' <summary>
    ''' Uses the same setup and header as the other sheets, on template 13.pdf. Part 1 places
    ''' amounts in three columns (x 168, 312, 466) with FormattaADestra width 18. Part 2 uses width
    ''' 13 and then 11. Indices not named below are not printed.
    ''' </summary>
    Public Sub CreaFoglio13(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        'Verifica riaccertamento straordinario 
        Dim docPDF As PDFCreatorPilotLib.PDFDocument4 = New PDFCreatorPilotLib.PDFDocument4Class
        Dim fontIndex As Integer
        Dim PosAppoggio As Short = 0
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""
        Dim RigaNum As Integer = 0
        docPDF.SetLicenseData("Licensee Name", "LICENSE-KEY-PLACEHOLDER")
        docPDF.Open(PathModelli & "\13.pdf", "")
        fontIndex = docPDF.AddFont("Lucida Console", False, False, False, False, CType(1, PDFCreatorPilotLib.fontCharset))
        docPDF.UseFont(fontIndex, 8) 'necessario per stampare le note

        docPDF.ShowTextAt(128, 27, CF)

        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            docPDF.ShowTextAt(544, 27, Modulo1)
            docPDF.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            docPDF.ShowTextAt(560, 27, Modulo1)
        End If

        'PARTE 1 ------  

        RigaNum = 100
        ' Dato(1) and Dato(6) are printed as given at x 131, left of the amount columns used by
        ' the other values in their rows.
        docPDF.ShowTextAt(131, RigaNum, Dato(1))
        RigaNum = 135
        docPDF.ShowTextAt(168, RigaNum, Dato(2))
        ' Dato(3) goes straight to DaBooleanAX. Unlike Dato(895) in CreaFoglio11, it gets no "0"
        ' default when empty.
        docPDF.ShowTextAt(225, RigaNum, DaBooleanAX(Dato(3)))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(4), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(5), 18, 2))

        RigaNum = 171
        docPDF.ShowTextAt(131, RigaNum, Dato(6))
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(7), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(8), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(9), 18, 2))

        RigaNum = 205
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(10), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(11), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(12), 18, 2))

        RigaNum = 241
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(13), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(14), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(15), 18, 2))

        RigaNum = 277
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(16), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(17), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(18), 18, 2))

        RigaNum = 314
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(19), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(20), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(21), 18, 2))


        ' Row 347 holds a single amount. Indices 23–28 are not printed anywhere on this sheet.
        RigaNum = 347
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(22), 18, 2))

        RigaNum = 385
        ' Rows 385 and 420 print Dato(29), Dato(30), Dato(32) and Dato(33) as given, with no
        ' amount formatting.
        docPDF.ShowTextAt(168, RigaNum, Dato(29))
        docPDF.ShowTextAt(312, RigaNum, Dato(30))

        RigaNum = 420
        docPDF.ShowTextAt(168, RigaNum, Dato(32))
        docPDF.ShowTextAt(312, RigaNum, Dato(33))
        RigaNum = 457
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(34), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(35), 18, 2))
        ' The third column of row 457 is a flag converted by DaBooleanAX, placed at x 464 instead
        ' of the usual 466.
        docPDF.ShowTextAt(464, RigaNum, DaBooleanAX(Dato(36)))
        RigaNum = 493
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(37), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(38), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(39), 18, 2))

        RigaNum = 533
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(41), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(42), 18, 2))
        RigaNum = 556
        ' Row 556 has no first column. Dato(52) is printed as given in the middle column, and
        ' Dato(53) is formatted as an amount.
        docPDF.ShowTextAt(312, RigaNum, Dato(52))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(53), 18, 2))
        RigaNum = 581
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(54), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(55), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(56), 18, 2))

        RigaNum = 605
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(57), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(58), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(59), 18, 2))

        RigaNum = 627
        docPDF.ShowTextAt(168, RigaNum, FormattaADestra(Dato(60), 18, 2))
        docPDF.ShowTextAt(312, RigaNum, FormattaADestra(Dato(61), 18, 2))
        docPDF.ShowTextAt(466, RigaNum, FormattaADestra(Dato(62), 18, 2))

        RigaNum = 661
        ' Row 661 switches to the x positions 140, 291 and 444 and prints Dato(71)–Dato(73) as
        ' given.
        docPDF.ShowTextAt(140, RigaNum, Dato(71))
        docPDF.ShowTextAt(291, RigaNum, Dato(72))
        docPDF.ShowTextAt(444, RigaNum, Dato(73))



        'PARTE 2 ------  
        RigaNum = 699
        ' In Part 2, rows 699 and 720 take groups of four indices each (101–104, then 105–108).
        ' The first value is printed as given, and the other three use width 13.
        docPDF.ShowTextAt(140, RigaNum, Dato(101))
        docPDF.ShowTextAt(291, RigaNum, FormattaADestra(Dato(102), 13, 2))
        docPDF.ShowTextAt(377, RigaNum, FormattaADestra(Dato(103), 13, 2))
        docPDF.ShowTextAt(477, RigaNum, FormattaADestra(Dato(104), 13, 2))
        RigaNum = 720
        docPDF.ShowTextAt(140, RigaNum, Dato(105))
        docPDF.ShowTextAt(291, RigaNum, FormattaADestra(Dato(106), 13, 2))
        docPDF.ShowTextAt(377, RigaNum, FormattaADestra(Dato(107), 13, 2))
        docPDF.ShowTextAt(477, RigaNum, FormattaADestra(Dato(108), 13, 2))
        RigaNum = 772
        ' Rows 772 and 808 take indices 131–138, four per row, at x 157, 257, 396 and 490 with
        ' width 11.
        docPDF.ShowTextAt(157, RigaNum, FormattaADestra(Dato(131), 11, 2))
        docPDF.ShowTextAt(257, RigaNum, FormattaADestra(Dato(132), 11, 2))
        docPDF.ShowTextAt(396, RigaNum, FormattaADestra(Dato(133), 11, 2))
        docPDF.ShowTextAt(490, RigaNum, FormattaADestra(Dato(134), 11, 2))
        RigaNum = 808
        docPDF.ShowTextAt(157, RigaNum, FormattaADestra(Dato(135), 11, 2))
        docPDF.ShowTextAt(257, RigaNum, FormattaADestra(Dato(136), 11, 2))
        docPDF.ShowTextAt(396, RigaNum, FormattaADestra(Dato(137), 11, 2))
        docPDF.ShowTextAt(490, RigaNum, FormattaADestra(Dato(138), 11, 2))

        ' The sheet is handed to SalvaFile once both parts are filled.
        SalvaFile(docPDF)

    End Sub


End Class

' Opens the 9.pdf template found under PathModelli, writes each field as text at fixed page
' coordinates in 8-point Lucida Console, and passes the document to SalvaFile. Dato is read by
' fixed index between 1 and 76, so the caller's array must reach at least index 76. DatoG1 to
' DatoG5 each need indexes 1 to 12 and are printed as rows of single cells. Several Dato entries
' are rewritten in place before printing, and because arrays are reference types these changes
' remain in the caller's array.
Imports ADODB


Partial Public Class clsStampaModelloOrdinario

#Region "Metodi per creazione modello F Allegato 6 ALL.05 al DM 160"

    ''' <summary>
    ''' Each DatoG array feeds exactly one twelve-cell row: DatoG1 goes to the second row, DatoG2 to
    ''' the first TFR row, DatoG3 and DatoG4 to the next two rows, and DatoG5 to the third TFR
    ''' block.
    ''' </summary>
    Public Sub CreaFoglio9(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, _
                           ByVal DatoG1() As String, ByVal DatoG2() As String, ByVal DatoG3() As String, ByVal DatoG4() As String, ByVal DatoG5() As String)

        'PDFCreatorPilotLib.PDFCreatorPilot - Object Library
        Dim MyPDF As New PDFCreatorPilotLib.PDFDocument4
        ' apri holds the font handle returned by AddFont, and UseFont needs that handle to select
        ' the face for every later ShowTextAt call.
        Dim apri As Integer
        Dim X As Short
        Dim Y As Short
        ' MODULO1 and MODULO2 hold the single characters of MODULO, one for each of the two boxes
        ' of the module number.
        Dim MODULO1 As String = ""
        Dim MODULO2 As String = ""

        MyPDF.SetLicenseData("Licenziatario Esempio", "YOUR-LICENSE-KEY")
        MyPDF.Open(PathModelli & "\9.pdf", "")


        ' Lucida Console is a fixed-width face, so padded or right-aligned strings keep their
        ' alignment inside the printed boxes.
        apri = MyPDF.AddFont("Lucida Console", False, False, False)
        MyPDF.UseFont(apri, 8)
        'MODULO N°
        MyPDF.ShowTextAt(128, 27, CF)
        ' A two-character MODULO is split across the boxes at x 544 and 560. A single character
        ' goes only in the right box, so "7" lands where the units digit of "17" would be. Any
        ' other length prints nothing.
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            MyPDF.ShowTextAt(544, 27, MODULO1)
            MyPDF.ShowTextAt(560, 27, MODULO2)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MyPDF.ShowTextAt(560, 27, MODULO1)
        End If

        'GRIGLIA RIQUADRO1
        Y = 76
        ' Every block sets Y once for its row and places its fields left to right at absolute x
        ' positions, so moving a single field means changing only its x value.
        MyPDF.ShowTextAt(126, Y, Dato(1)) '1.ORE LAVORO
        MyPDF.ShowTextAt(228, Y, DaBooleanAX(Dato(2))) '2.FREQUENZA axl=0,liv=1
        MyPDF.ShowTextAt(270, Y, DaBooleanAX(Dato(3))) '3. lavoro turni
        ' This row passes 13 as the second FormattaADestra argument, while the later amount rows
        ' pass 11.
        MyPDF.ShowTextAt(303, Y, FormattaADestra(Dato(4), 13, 2))  '4.Assenze
        MyPDF.ShowTextAt(404, Y, FormattaADestra(Dato(5), 13, 2))  '5.Straordinario
        MyPDF.ShowTextAt(490, Y, FormattaADestra(Dato(6), 13, 2))  '6.Giorni Ferie

        'RIQUADRO2
        Y = 112
        MyPDF.ShowTextAt(373, Y, DaBooleanAX(Dato(7))) '7.Congedo biennale per l'assistenza disabilità
        X = 394
        ' Prints DatoG1(1) to DatoG1(12) starting at x 394 and stepping 14 each time, so the
        ' twelfth cell lands at 394 + 11*14 = 548. Index 0 is never read.
        For i As Short = 1 To 12
            MyPDF.ShowTextAt(X, Y, DatoG1(i))
            X = X + 14
        Next
        'DATI INDENNI ECC
        Y = 161
        MyPDF.ShowTextAt(126, Y, Dato(9))  '9.%1
        MyPDF.ShowTextAt(248, Y, Dato(10)) '10.%2
        MyPDF.ShowTextAt(342, Y, Dato(11)) '11.%3
        ' A zero year or month is replaced by an empty string so the box prints blank instead of
        ' showing 0. Entries 13 and 14 also treat the two-digit "00" as zero.
        If Dato(12) = "0" Then Dato(12) = ""
        MyPDF.ShowTextAt(405, Y, Dato(12))    '12.ANNO mese1
        If Dato(13) = "0" Then Dato(13) = ""
        If Dato(13) = "00" Then Dato(13) = ""
        MyPDF.ShowTextAt(430, Y, Dato(13))    '13.MESE  mese1
        If Dato(14) = "00" Then Dato(14) = ""
        If Dato(14) = "0" Then Dato(14) = ""
        MyPDF.ShowTextAt(461, Y, Dato(14))    '14.ANNO    mese2
        If Dato(15) = "0" Then Dato(15) = ""
        MyPDF.ShowTextAt(470, Y, Dato(15))    '15.MESE mese3
        If Dato(16) = "0" Then Dato(16) = ""
        MyPDF.ShowTextAt(484, Y, Dato(16))    '16.ANNO mesi3
        MyPDF.ShowTextAt(521, Y, Dato(17))    '17.MESI      
        'RIQUADRO2
        Y = 197
        MyPDF.ShowTextAt(126, Y, FormattaADestra(Dato(18), 11, 2))      '18.
        MyPDF.ShowTextAt(223, Y, FormattaADestra(Dato(19), 11, 2))         '19.
        MyPDF.ShowTextAt(313, Y, FormattaADestra(Dato(20), 11, 2))         '20.
        MyPDF.ShowTextAt(402, Y, FormattaADestra(Dato(21), 11, 2))       '21
        MyPDF.ShowTextAt(493, Y, FormattaADestra(Dato(22), 11, 2))         '22.
        'RIQUADRO3
        Y = 232
        MyPDF.ShowTextAt(126, Y, FormattaADestra(Dato(23), 11, 2))      '23.
        MyPDF.ShowTextAt(223, Y, FormattaADestra(Dato(24), 11, 2))         '24.
        MyPDF.ShowTextAt(313, Y, FormattaADestra(Dato(25), 11, 2))         '25.
        MyPDF.ShowTextAt(402, Y, FormattaADestra(Dato(26), 11, 2))       '26.
        MyPDF.ShowTextAt(493, Y, FormattaADestra(Dato(27), 11, 2))        '27
        'RIQUADRO4
        Y = 269
        MyPDF.ShowTextAt(126, Y, FormattaADestra(Dato(28), 11, 2))       '28.
        MyPDF.ShowTextAt(223, Y, FormattaADestra(Dato(29), 11, 2))        '29.
        MyPDF.ShowTextAt(313, Y, FormattaADestra(Dato(30), 11, 2))        '30.
        MyPDF.ShowTextAt(402, Y, FormattaADestra(Dato(31), 11, 2))      '31.
        MyPDF.ShowTextAt(493, Y, FormattaADestra(Dato(32), 11, 2))       '32.
        'RIQUADRO5
        Y = 304
        MyPDF.ShowTextAt(126, Y, FormattaADestra(Dato(33), 11, 2))       '33.
        MyPDF.ShowTextAt(223, Y, FormattaADestra(Dato(34), 11, 2))         '34.
        MyPDF.ShowTextAt(311, Y, FormattaADestra(Dato(35), 11, 2))        '35.
        MyPDF.ShowTextAt(403, Y, FormattaADestra(Dato(36), 11, 2))      '36.

        'TFR1
        Y = 338
        MyPDF.ShowTextAt(128, Y, DaBooleanAX(Dato(37)))      ' 37. TFR Maturazione? axl=0,liv=1
        X = 150
        ' Same twelve-cell pattern as above, with DatoG2 running from x 150 to 304.
        For i As Short = 1 To 12
            MyPDF.ShowTextAt(X, Y, DatoG2(i))
            X = X + 14
        Next
        MyPDF.ShowTextAt(348, Y, Dato(39))      '39.anno
        'TF2
        Y = 375
        X = 128
        ' DatoG3 starts further left, at x 128, and ends at 282.
        For i As Short = 1 To 12
            MyPDF.ShowTextAt(X, Y, DatoG3(i))
            X = X + 14
        Next
        MyPDF.ShowTextAt(348, Y, Dato(41))  '41.anno
        Y = 411
        MyPDF.ShowTextAt(126, Y, FormattaADestra(Dato(42), 11, 2))      '42.
        MyPDF.ShowTextAt(229, Y, Dato(43))         '43.
        X = 328
        ' DatoG4 shares the row of entries 42 and 43 and runs from x 328 to 482.
        For i As Short = 1 To 12
            MyPDF.ShowTextAt(X, Y, DatoG4(i))
            X = X + 14
        Next

        'TFR2
        Y = 447
        MyPDF.ShowTextAt(126, Y, FormattaADestra(Dato(45), 11, 2))      '45.
        MyPDF.ShowTextAt(240, Y, FormattaADestra(Dato(46), 11, 2))         '46.
        MyPDF.ShowTextAt(355, Y, FormattaADestra(Dato(47), 11, 2))         '47.
        MyPDF.ShowTextAt(471, Y, FormattaADestra(Dato(48), 11, 2))       '48.
        'TFR3
        Y = 483
        MyPDF.ShowTextAt(129, Y, DaBooleanAX(Dato(49)))    '49.  TFR  axl=0,liv=1
        X = 150
        ' DatoG5 repeats the DatoG2 layout from x 150 to 304 on its own row.
        For i As Short = 1 To 12
            MyPDF.ShowTextAt(X, Y, DatoG5(i))
            X = X + 14
        Next
        MyPDF.ShowTextAt(340, Y, Dato(51))      '51.anno
        MyPDF.ShowTextAt(378, Y, Dato(52))      '52.Progressivo

        'TFR4
        Y = 531
        ' Slashes are removed before the length test, so "12/2023" becomes "122023". Its first two
        ' characters print at x 131 and the remaining four at x 158. A value of "1" fills both
        ' boxes with XX instead, and any other length leaves them empty.
        Dato(53) = Replace(Dato(53), "/", "")
        Dato(54) = Replace(Dato(54), "/", "")
        If Dato(53) = "1" Then
            MyPDF.ShowTextAt(131, Y, "XX")
            MyPDF.ShowTextAt(162, Y, "XX")
        ElseIf Len(Dato(53)) = 6 Then
            MyPDF.ShowTextAt(131, Y, Mid(Dato(53), 1, 2))
            MyPDF.ShowTextAt(158, Y, Mid(Dato(53), 3, 4))
        End If
        ' Same rule as entry 53, but the boxes are at x 205 and 229, and XX goes at 205 and 233.
        If Dato(54) = "1" Then
            MyPDF.ShowTextAt(205, Y, "XX")
            MyPDF.ShowTextAt(233, Y, "XX")
        ElseIf Len(Dato(54)) = 6 Then
            MyPDF.ShowTextAt(205, Y, Mid(Dato(54), 1, 2))
            MyPDF.ShowTextAt(229, Y, Mid(Dato(54), 3, 4))
        End If

        MyPDF.ShowTextAt(285, Y, FormattaADestra(Dato(55), 11, 2))       '55.Montante TFR al 31/12/

        'TFR8
        Y = 570
        MyPDF.ShowTextAt(130, Y, Dato(56)) '56.Data inizio rapporto in azienda gg
        MyPDF.ShowTextAt(249, Y, Dato(57)) '57.Data inizio rapporto in azienda mm
        'TFR9
        Y = 593
        MyPDF.ShowTextAt(130, Y, Dato(58)) '58.Data inizio rapporto di lavoro  gg
        MyPDF.ShowTextAt(233, Y, Dato(59)) '59.Data inizio rapporto di lavoro  mm
        MyPDF.ShowTextAt(292, Y, FormattaADestra(Dato(60), 11, 2))    '60.Ore settimanali
        MyPDF.ShowTextAt(391, Y, FormattaADestra(Dato(61), 11, 2))       '61.Percentuale di P.T.

        'TFR10
        Y = 617
        MyPDF.ShowTextAt(130, Y, FormattaADestra(Dato(62), 11, 2))        '62.Paga base
        MyPDF.ShowTextAt(233, Y, FormattaADestra(Dato(63), 11, 2))           '63.Superminimo
        MyPDF.ShowTextAt(343, Y, DaBooleanAX(Dato(64)))      '64.Ricostituzione TFR
        MyPDF.ShowTextAt(391, Y, FormattaADestra(Dato(65), 11, 2))   '65.Importo TFR al netto al31/12/ 
        'RIQUADRO1
        'Voce di costo 1

        Y = 662 'prima era a 652 portato a 662 + 10 per inserimento tfr 2024
        MyPDF.ShowTextAt(126, Y, Dato(71)) 'Voce di costo 1
        ' Entry 72 holds up to eleven characters, one per box. "0" blanks the field and "1"
        ' becomes eleven X so that every box is marked. Each character has its own hand-set x
        ' position because the boxes are unevenly spaced. Mid yields nothing past the end of the
        ' string, so a shorter value fills only the leading boxes.
        If Dato(72) = "0" Then Dato(72) = ""  '72.Codice oraio 1 da 1 a 11
        If Dato(72) = "1" Then Dato(72) = "XXXXXXXXXXX"
        If Len(Dato(72)) > 0 Then
            MyPDF.ShowTextAt(164, Y, Mid(Dato(72), 1, 1))
            MyPDF.ShowTextAt(175, Y, Mid(Dato(72), 2, 1))
            MyPDF.ShowTextAt(193, Y, Mid(Dato(72), 3, 1))
            MyPDF.ShowTextAt(209, Y, Mid(Dato(72), 4, 1))
            MyPDF.ShowTextAt(222, Y, Mid(Dato(72), 5, 1))
            MyPDF.ShowTextAt(237, Y, Mid(Dato(72), 6, 1))
            MyPDF.ShowTextAt(251, Y, Mid(Dato(72), 7, 1))
            MyPDF.ShowTextAt(265, Y, Mid(Dato(72), 8, 1))
            MyPDF.ShowTextAt(278, Y, Mid(Dato(72), 9, 1))
            MyPDF.ShowTextAt(294, Y, Mid(Dato(72), 10, 1))
            MyPDF.ShowTextAt(307, Y, Mid(Dato(72), 11, 1))
        End If

        ' Here the expected length after removing slashes is 4, not 6: "03/24" becomes "0324",
        ' which prints "03" at x 341 and "24" at 361. "1" puts XX in both boxes.
        Dato(73) = Replace(Dato(73), "/", "")
        Dato(74) = Replace(Dato(74), "/", "")
        If Dato(73) = "1" Then
            MyPDF.ShowTextAt(341, Y, "XX")
            MyPDF.ShowTextAt(361, Y, "XX")
        ElseIf Len(Dato(73)) = 4 Then
            MyPDF.ShowTextAt(341, Y, Mid(Dato(73), 1, 2))
            MyPDF.ShowTextAt(361, Y, Mid(Dato(73), 3, 2))
        End If
        ' Same four-character rule as entry 73, using the boxes at x 412 and 432.
        If Dato(74) = "1" Then
            MyPDF.ShowTextAt(412, Y, "XX")
            MyPDF.ShowTextAt(432, Y, "XX")
        ElseIf Len(Dato(74)) = 4 Then
            MyPDF.ShowTextAt(412, Y, Mid(Dato(74), 1, 2))
            MyPDF.ShowTextAt(432, Y, Mid(Dato(74), 3, 2))
        End If

        MyPDF.ShowTextAt(480, Y, Dato(75))      '75.Costo orario 1
        MyPDF.ShowTextAt(548, Y, DaBooleanAX(Dato(76))) '76.visualizza cedolino axl=0,liv=1 2024

        ' Saving is the last step and runs only after every field has been written to the
        ' document.
        SalvaFile(MyPDF)

    End Sub

#End Region
End Class

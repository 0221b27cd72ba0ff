Imports Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32
Imports ADODB
Imports ZallaFenGestioneErrore

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Fills the page-7 template. Dato is read by field number, 531 to 643, so it must reach index
    ''' 643; DatoG is read at 1 to 67. Both arrays are edited in place, so the caller sees the
    ''' blanked codes and the X flags afterwards.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)
        ' BD receives the font handle that AddFont returns, and UseFont needs that handle to
        ' select Lucida Console for the text drawn after it.
        Dim BD As Integer
        ' Each call builds its own document object, so the page-7 and page-8 methods share no
        ' drawing state and can be called in either order.
        Dim OBJpdf As PDFCreatorPilotLib.PDFDocument4
        Dim Riga As Integer
        Dim i As Short

        Dim Modulo1 As String
        Dim Modulo2 As String

        OBJpdf = New PDFCreatorPilotLib.PDFDocument4
        OBJpdf.SetLicenseData("LICENSEE_NAME", "LICENSE_KEY")
        ' The template path joins PathModelli, a class-level value, with "\7.pdf". For PathModelli
        ' = "C:\Modelli" the template opened is "C:\Modelli\7.pdf".
        OBJpdf.Open(PathModelli & "\7.pdf")

        ' A fixed-width font keeps right-aligned amounts lined up in their boxes, since every
        ' character takes the same width.
        BD = OBJpdf.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        ' One font at size 8 is selected once here and used for every later ShowTextAt call on
        ' this page, header and body alike.
        OBJpdf.UseFont(BD, 8)

        ' Both parts start empty, but they are drawn only inside the branch that sets them, so a
        ' MODULO of another length leaves the two boxes blank.
        Modulo1 = ""
        Modulo2 = ""

        ' CF is drawn raw at the header row, y = 27, at the same position that CreaFoglio8 uses,
        ' so both pages carry the same identifier.
        OBJpdf.ShowTextAt(128, 27, CF)

        ' The form number goes into two one-character boxes. For "12", "1" is drawn at 544 and "2"
        ' at 560. A single character goes in the right box, so "7" lands at 560. An empty or
        ' longer MODULO prints nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid$(MODULO, 1, 1)
            Modulo2 = Mid$(MODULO, 2, 1)
            OBJpdf.ShowTextAt(544, 27, Modulo1)
            OBJpdf.ShowTextAt(560, 27, Modulo2)

        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid$(MODULO, 1, 1)
            OBJpdf.ShowTextAt(560, 27, Modulo1)

        End If

        ' Riga holds the vertical coordinate shared by every field of one printed row. Moving a
        ' row on the template means changing only this assignment, not each ShowTextAt call.
        Riga = 88
        ' Amounts in this row pass width 11 and 2 to FormattaADestra. The x values (126, 220, 312,
        ' 398, 488) are the left edges of the template's boxes.
        OBJpdf.ShowTextAt(126, Riga, FormattaADestra(Dato(531), 11, 2))
        OBJpdf.ShowTextAt(220, Riga, FormattaADestra(Dato(532), 11, 2))
        OBJpdf.ShowTextAt(312, Riga, FormattaADestra(Dato(533), 11, 2))
        OBJpdf.ShowTextAt(398, Riga, FormattaADestra(Dato(534), 11, 2))
        OBJpdf.ShowTextAt(488, Riga, FormattaADestra(Dato(535), 11, 2))

        Riga = 113
        ' Printed as given, with no zero blanking or alignment.
        OBJpdf.ShowTextAt(128, Riga, Dato(536))
        ' Dato(537) is a flag column and goes through DaBooleanAX. The DatoG flags further down
        ' are instead normalized inline by the loop.
        OBJpdf.ShowTextAt(360, Riga, DaBooleanAX(Dato(537)))
        OBJpdf.ShowTextAt(398, Riga, FormattaADestra(Dato(538), 11, 2))
        OBJpdf.ShowTextAt(484, Riga, FormattaADestra(Dato(539), 11, 2))

        ' Rows do not all have the same number of boxes. This row has four amounts, the next has
        ' three, and the x positions shift by a point or two against row 88.
        Riga = 137
        OBJpdf.ShowTextAt(125, Riga, FormattaADestra(Dato(540), 11, 2))
        OBJpdf.ShowTextAt(220, Riga, FormattaADestra(Dato(541), 11, 2))
        OBJpdf.ShowTextAt(312, Riga, FormattaADestra(Dato(542), 11, 2))
        OBJpdf.ShowTextAt(398, Riga, FormattaADestra(Dato(543), 11, 2))

        Riga = 161
        OBJpdf.ShowTextAt(125, Riga, FormattaADestra(Dato(544), 11, 2))
        OBJpdf.ShowTextAt(220, Riga, FormattaADestra(Dato(545), 11, 2))
        OBJpdf.ShowTextAt(312, Riga, FormattaADestra(Dato(546), 11, 2))

        Riga = 185
        OBJpdf.ShowTextAt(125, Riga, FormattaADestra(Dato(547), 11, 2))
        OBJpdf.ShowTextAt(220, Riga, FormattaADestra(Dato(548), 11, 2))
        OBJpdf.ShowTextAt(312, Riga, FormattaADestra(Dato(549), 11, 2))
        OBJpdf.ShowTextAt(398, Riga, FormattaADestra(Dato(550), 11, 2))

        ' Only the code boxes, 551 and 553, are blanked. The amounts beside them always go through
        ' FormattaADestra.
        Riga = 220
        ' Only the exact string "0" is blanked, so "00" or " 0" still prints. This also overwrites
        ' the caller's element.
        If Dato(551) = "0" Then Dato(551) = ""
        OBJpdf.ShowTextAt(128, Riga, Dato(551))
        OBJpdf.ShowTextAt(162, Riga, FormattaADestra(Dato(552), 11, 2))
        If Dato(553) = "0" Then Dato(553) = ""
        OBJpdf.ShowTextAt(241, Riga, Dato(553))
        OBJpdf.ShowTextAt(270, Riga, FormattaADestra(Dato(554), 11, 2))

        ' Indices 555 to 560 are never read, so their contents do not matter, but the array must
        ' still be long enough. From this row on the amount width grows to 13.
        Riga = 256
        OBJpdf.ShowTextAt(125, Riga, FormattaADestra(Dato(561), 13, 2))
        OBJpdf.ShowTextAt(223, Riga, FormattaADestra(Dato(562), 13, 2))
        OBJpdf.ShowTextAt(355, Riga, FormattaADestra(Dato(563), 13, 2))
        OBJpdf.ShowTextAt(484, Riga, FormattaADestra(Dato(564), 13, 2))

        Riga = 280
        ' Row 280 has only two amounts. Indices 567 to 570 are skipped.
        OBJpdf.ShowTextAt(125, Riga, FormattaADestra(Dato(565), 11, 2))
        OBJpdf.ShowTextAt(223, Riga, FormattaADestra(Dato(566), 11, 2))

        ' Rows 314 and 389 share one layout: a code blanked on "0" at x = 128, then five width-13
        ' amounts at the same x positions. Rows 353 and 425 likewise share theirs.
        Riga = 314
        If Dato(571) = "0" Then Dato(571) = ""
        OBJpdf.ShowTextAt(128, Riga, Dato(571))
        OBJpdf.ShowTextAt(167, Riga, FormattaADestra(Dato(572), 13, 2))
        OBJpdf.ShowTextAt(247, Riga, FormattaADestra(Dato(573), 13, 2))
        OBJpdf.ShowTextAt(336, Riga, FormattaADestra(Dato(574), 13, 2))
        OBJpdf.ShowTextAt(401, Riga, FormattaADestra(Dato(575), 13, 2))
        OBJpdf.ShowTextAt(481, Riga, FormattaADestra(Dato(576), 13, 2))

        Riga = 353
        OBJpdf.ShowTextAt(118, Riga, FormattaADestra(Dato(577), 13, 2))
        OBJpdf.ShowTextAt(202, Riga, FormattaADestra(Dato(578), 13, 2))
        OBJpdf.ShowTextAt(281, Riga, FormattaADestra(Dato(579), 13, 2))
        OBJpdf.ShowTextAt(360, Riga, FormattaADestra(Dato(580), 13, 2))
        OBJpdf.ShowTextAt(455, Riga, FormattaADestra(Dato(581), 13, 2))

        ' This block repeats row 314 with indices shifted by 20 (591 to 601 against 571 to 581).
        ' Adding a column to one block means mirroring it in the other.
        Riga = 389
        If Dato(591) = "0" Then Dato(591) = ""
        OBJpdf.ShowTextAt(128, Riga, Dato(591))
        OBJpdf.ShowTextAt(167, Riga, FormattaADestra(Dato(592), 13, 2))
        OBJpdf.ShowTextAt(247, Riga, FormattaADestra(Dato(593), 13, 2))
        OBJpdf.ShowTextAt(336, Riga, FormattaADestra(Dato(594), 13, 2))
        OBJpdf.ShowTextAt(401, Riga, FormattaADestra(Dato(595), 13, 2))
        OBJpdf.ShowTextAt(481, Riga, FormattaADestra(Dato(596), 13, 2))

        Riga = 425
        OBJpdf.ShowTextAt(118, Riga, FormattaADestra(Dato(597), 13, 2))
        OBJpdf.ShowTextAt(202, Riga, FormattaADestra(Dato(598), 13, 2))
        OBJpdf.ShowTextAt(281, Riga, FormattaADestra(Dato(599), 13, 2))
        OBJpdf.ShowTextAt(360, Riga, FormattaADestra(Dato(600), 13, 2))
        OBJpdf.ShowTextAt(455, Riga, FormattaADestra(Dato(601), 13, 2))

        ' Dato(613) is drawn raw between two amounts. Only Dato(614) is zero-blanked, and it
        ' prints at x = 536 at the far right of the row.
        Riga = 472
        OBJpdf.ShowTextAt(118, Riga, FormattaADestra(Dato(611), 13, 2))
        OBJpdf.ShowTextAt(240, Riga, FormattaADestra(Dato(612), 13, 2))
        OBJpdf.ShowTextAt(346, Riga, Dato(613))
        If Dato(614) = "0" Then Dato(614) = ""
        OBJpdf.ShowTextAt(536, Riga, Dato(614))

        Riga = 509
        OBJpdf.ShowTextAt(128, Riga, FormattaADestra(Dato(615), 13, 2))
        OBJpdf.ShowTextAt(240, Riga, FormattaADestra(Dato(616), 13, 2))
        OBJpdf.ShowTextAt(347, Riga, FormattaADestra(Dato(617), 13, 2))
        OBJpdf.ShowTextAt(457, Riga, FormattaADestra(Dato(618), 13, 2))

        Riga = 545
        OBJpdf.ShowTextAt(128, Riga, FormattaADestra(Dato(619), 13, 2))
        OBJpdf.ShowTextAt(240, Riga, FormattaADestra(Dato(620), 13, 2))

        ' Indices 621 to 630 and 633 to 640 are never read.
        Riga = 581
        OBJpdf.ShowTextAt(130, Riga, FormattaADestra(Dato(631), 13, 2))
        OBJpdf.ShowTextAt(257, Riga, FormattaADestra(Dato(632), 13, 2))

        Riga = 616
        ' Dato(641) is printed raw. The two flags after it are converted by DaBooleanAX.
        OBJpdf.ShowTextAt(134, Riga, Dato(641))
        OBJpdf.ShowTextAt(380, Riga, DaBooleanAX(Dato(642)))
        OBJpdf.ShowTextAt(468, Riga, DaBooleanAX(Dato(643)))

        ' This pass must run before the DatoG fields are drawn, because the drawing below prints
        ' the normalized values.
        For i = 1 To 67
            ' Only the indices listed in the cases are changed. The others (2, 4, 5, 6, 11 to 14,
            ' 19 to 22 and so on, plus 67) are printed exactly as the caller passed them.
            Select Case i
                ' Codes whose value is "0" are left blank on the form.
                Case 3, 7, 8, 9, 15, 16, 17, 23, 24, 25, 31, 32, 33, 39, 40, 41
                    ' Apart from 3, the blanked indices come in runs of three every 8 positions: 7
                    ' to 9, 15 to 17, up to 63 to 65. Each run fills the boxes at x = 435, 473 and
                    ' 500 of one row. For example, 15, 16 and 17 land on row 677.
                    If DatoG(i) = "0" Then DatoG(i) = ""

                ' This case does exactly what the one above does. The indices are split over two
                ' Case lines, but any of them is blanked on "0".
                Case 47, 48, 49, 55, 56, 57, 63, 64, 65
                    If DatoG(i) = "0" Then DatoG(i) = ""

                ' Flag columns. Empty stays empty and "X" is kept. Any other value goes through
                ' CBool: "True" or a non-zero number gives X, and "False" or "0" gives blank. Text
                ' CBool cannot read throws InvalidCastException and stops the page.
                Case 1, 10, 18, 26, 34, 42, 50, 58, 66
                    ' The "0" here is converted to a number, so this tests for a non-empty value.
                    If Len(DatoG(i)) > "0" Then
                        ' The "X" check must come before CBool, because CBool("X") cannot convert
                        ' and would throw. A value that is already normalized is left untouched.
                        If DatoG(i) <> "X" Then
                            ' Worked values: "2" or "-1" becomes "X", "True" becomes "X", "0" or
                            ' "False" becomes empty, and "abc" throws before any DatoG field is
                            ' drawn.
                            If CBool(DatoG(i)) Then
                                DatoG(i) = "X"
                            Else
                                DatoG(i) = ""
                            End If
                        End If
                    End If

            End Select
        Next i

        ' The first two DatoG rows differ from the rest. Row 653 has only three fields, and row
        ' 665 has no box at x = 176.
        Riga = 653
        ' DatoG(1) is a flag normalized by the loop, but it prints at x = 140. The other flags
        ' (10, 18, and so on up to 66) print at x = 545.
        OBJpdf.ShowTextAt(140, Riga, DatoG(1))
        OBJpdf.ShowTextAt(242, Riga, DatoG(2))
        OBJpdf.ShowTextAt(435, Riga, DatoG(3))

        ' From this row on, each row takes eight consecutive DatoG indices. The row at y = 665
        ' starts at 4, and each later row starts 8 higher, so it draws indices n to n+7.
        Riga = 665
        OBJpdf.ShowTextAt(140, Riga, DatoG(4))
        OBJpdf.ShowTextAt(214, Riga, DatoG(5))
        OBJpdf.ShowTextAt(242, Riga, DatoG(6))
        OBJpdf.ShowTextAt(435, Riga, DatoG(7))
        OBJpdf.ShowTextAt(473, Riga, DatoG(8))
        ' Zero blanking has already run, so a "0" reaches FormattaADestra as an empty string.
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(9), 1, 3))
        ' The x = 545 column of every row from here to y = 748 holds a flag already reduced to "X"
        ' or empty.
        OBJpdf.ShowTextAt(545, Riga, DatoG(10))

        Riga = 677
        OBJpdf.ShowTextAt(140, Riga, DatoG(11))
        OBJpdf.ShowTextAt(176, Riga, DatoG(12))
        OBJpdf.ShowTextAt(214, Riga, DatoG(13))
        OBJpdf.ShowTextAt(242, Riga, DatoG(14))
        OBJpdf.ShowTextAt(435, Riga, DatoG(15))
        OBJpdf.ShowTextAt(473, Riga, DatoG(16))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(17), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(18))

        ' Rows 689 to 748 repeat the row-677 layout exactly. Only the DatoG indices and the y
        ' value change, and the gap between rows is 11 or 12 points.
        Riga = 689
        OBJpdf.ShowTextAt(140, Riga, DatoG(19))
        OBJpdf.ShowTextAt(176, Riga, DatoG(20))
        OBJpdf.ShowTextAt(214, Riga, DatoG(21))
        OBJpdf.ShowTextAt(242, Riga, DatoG(22))
        OBJpdf.ShowTextAt(435, Riga, DatoG(23))
        OBJpdf.ShowTextAt(473, Riga, DatoG(24))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(25), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(26))

        Riga = 701
        OBJpdf.ShowTextAt(140, Riga, DatoG(27))
        OBJpdf.ShowTextAt(176, Riga, DatoG(28))
        OBJpdf.ShowTextAt(214, Riga, DatoG(29))
        OBJpdf.ShowTextAt(242, Riga, DatoG(30))
        OBJpdf.ShowTextAt(435, Riga, DatoG(31))
        OBJpdf.ShowTextAt(473, Riga, DatoG(32))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(33), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(34))

        Riga = 712
        OBJpdf.ShowTextAt(140, Riga, DatoG(35))
        OBJpdf.ShowTextAt(176, Riga, DatoG(36))
        OBJpdf.ShowTextAt(214, Riga, DatoG(37))
        OBJpdf.ShowTextAt(242, Riga, DatoG(38))
        OBJpdf.ShowTextAt(435, Riga, DatoG(39))
        OBJpdf.ShowTextAt(473, Riga, DatoG(40))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(41), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(42))

        Riga = 725
        OBJpdf.ShowTextAt(140, Riga, DatoG(43))
        OBJpdf.ShowTextAt(176, Riga, DatoG(44))
        OBJpdf.ShowTextAt(214, Riga, DatoG(45))
        OBJpdf.ShowTextAt(242, Riga, DatoG(46))
        OBJpdf.ShowTextAt(435, Riga, DatoG(47))
        OBJpdf.ShowTextAt(473, Riga, DatoG(48))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(49), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(50))

        Riga = 737
        OBJpdf.ShowTextAt(140, Riga, DatoG(51))
        OBJpdf.ShowTextAt(176, Riga, DatoG(52))
        OBJpdf.ShowTextAt(214, Riga, DatoG(53))
        OBJpdf.ShowTextAt(242, Riga, DatoG(54))
        OBJpdf.ShowTextAt(435, Riga, DatoG(55))
        OBJpdf.ShowTextAt(473, Riga, DatoG(56))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(57), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(58))

        Riga = 748
        OBJpdf.ShowTextAt(140, Riga, DatoG(59))
        OBJpdf.ShowTextAt(176, Riga, DatoG(60))
        OBJpdf.ShowTextAt(214, Riga, DatoG(61))
        OBJpdf.ShowTextAt(242, Riga, DatoG(62))
        OBJpdf.ShowTextAt(435, Riga, DatoG(63))
        OBJpdf.ShowTextAt(473, Riga, DatoG(64))
        OBJpdf.ShowTextAt(500, Riga, FormattaADestra(DatoG(65), 1, 3))
        OBJpdf.ShowTextAt(545, Riga, DatoG(66))

        Riga = 761
        ' DatoG(67) has its own row. The loop leaves it alone, so it prints exactly as passed in.
        OBJpdf.ShowTextAt(388, Riga, DatoG(67))

        ' New fields must be drawn above this call so they are already on the page when SalvaFile
        ' receives the document.
        SalvaFile(OBJpdf)

    End Sub

    ''' <summary>
    ''' Fills the page-8 template with the same header as page 7. Dato is read at 701 to 775, so it
    ''' must reach index 775, and its zero codes are blanked in the caller's array.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' The setup follows CreaFoglio7, but it takes no DatoG array and needs no loop counter.
        Dim BD As Integer
        Dim OBJpdf As PDFCreatorPilotLib.PDFDocument4
        Dim Riga As Integer

        Dim Modulo1 As String
        Dim Modulo2 As String

        OBJpdf = New PDFCreatorPilotLib.PDFDocument4
        OBJpdf.SetLicenseData("LICENSEE_NAME", "LICENSE_KEY")
        ' The same PathModelli prefix is used, with "\8.pdf" as the template.
        OBJpdf.Open(PathModelli & "\8.pdf")

        BD = OBJpdf.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        OBJpdf.UseFont(BD, 8)

        Modulo1 = ""
        Modulo2 = ""

        OBJpdf.ShowTextAt(128, 27, CF)

        ' The header boxes use the same coordinates as page 7. For example, "12" puts "1" at 544
        ' and "2" at 560, and "7" alone lands at 560.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid$(MODULO, 1, 1)
            Modulo2 = Mid$(MODULO, 2, 1)
            OBJpdf.ShowTextAt(544, 27, Modulo1)
            OBJpdf.ShowTextAt(560, 27, Modulo2)

        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid$(MODULO, 1, 1)
            OBJpdf.ShowTextAt(560, 27, Modulo1)

        End If

        ' Dato(701) is printed raw. The two codes after it are blanked on "0", and the row ends
        ' with a width-11 amount at x = 356.
        Riga = 76
        OBJpdf.ShowTextAt(132, Riga, Dato(701))
        ' Only the exact string "0" is blanked. The amount next to it is still formatted and
        ' drawn.
        If Dato(702) = "0" Then Dato(702) = ""
        OBJpdf.ShowTextAt(226, Riga, Dato(702))
        If Dato(703) = "0" Then Dato(703) = ""
        OBJpdf.ShowTextAt(298, Riga, Dato(703))
        OBJpdf.ShowTextAt(356, Riga, FormattaADestra(Dato(704), 11, 2))

        ' Rows 100 and 184 pair a raw value at x = 132 with a DaBooleanAX flag near x = 355.
        Riga = 100
        OBJpdf.ShowTextAt(132, Riga, Dato(705))
        OBJpdf.ShowTextAt(356, Riga, DaBooleanAX(Dato(706)))

        ' Dato(707) is the only field on this row, and it is printed unformatted.
        Riga = 135
        OBJpdf.ShowTextAt(132, Riga, Dato(707))

        ' Three codes are blanked here, not two as on row 76. The amount sits at x = 354 instead
        ' of 356.
        Riga = 160
        If Dato(708) = "0" Then Dato(708) = ""
        OBJpdf.ShowTextAt(132, Riga, Dato(708))
        If Dato(709) = "0" Then Dato(709) = ""
        OBJpdf.ShowTextAt(223, Riga, Dato(709))
        If Dato(710) = "0" Then Dato(710) = ""
        OBJpdf.ShowTextAt(295, Riga, Dato(710))
        OBJpdf.ShowTextAt(354, Riga, FormattaADestra(Dato(711), 11, 2))

        Riga = 184
        OBJpdf.ShowTextAt(132, Riga, Dato(712))
        OBJpdf.ShowTextAt(353, Riga, DaBooleanAX(Dato(713)))

        Riga = 220
        ' Each code/amount pair is handled separately, so a blank code can sit beside a printed
        ' amount.
        If Dato(741) = "0" Then Dato(741) = ""
        OBJpdf.ShowTextAt(130, Riga, Dato(741))
        OBJpdf.ShowTextAt(168, Riga, FormattaADestra(Dato(742), 11, 2))
        If Dato(743) = "0" Then Dato(743) = ""
        OBJpdf.ShowTextAt(262, Riga, Dato(743))
        OBJpdf.ShowTextAt(299, Riga, FormattaADestra(Dato(744), 11, 2))
        If Dato(745) = "0" Then Dato(745) = ""
        OBJpdf.ShowTextAt(393, Riga, Dato(745))
        OBJpdf.ShowTextAt(429, Riga, FormattaADestra(Dato(746), 11, 2))

        ' Indices 714 to 740 and 747 to 760 are never read.
        Riga = 256
        ' These amounts use width 18, where the page-7 amounts use 11 or 13.
        OBJpdf.ShowTextAt(132, Riga, FormattaADestra(Dato(761), 18, 2))
        OBJpdf.ShowTextAt(242, Riga, FormattaADestra(Dato(762), 18, 2))
        OBJpdf.ShowTextAt(352, Riga, FormattaADestra(Dato(763), 18, 2))
        OBJpdf.ShowTextAt(462, Riga, FormattaADestra(Dato(764), 18, 2))

        ' Indices 767 to 770 are skipped between this row and the next. The x columns 132, 242,
        ' 352 and 462 stay the same in all four amount rows.
        Riga = 292
        OBJpdf.ShowTextAt(132, Riga, FormattaADestra(Dato(765), 18, 2))
        OBJpdf.ShowTextAt(242, Riga, FormattaADestra(Dato(766), 18, 2))

        Riga = 328
        OBJpdf.ShowTextAt(132, Riga, FormattaADestra(Dato(771), 18, 2))
        OBJpdf.ShowTextAt(242, Riga, FormattaADestra(Dato(772), 18, 2))
        OBJpdf.ShowTextAt(352, Riga, FormattaADestra(Dato(773), 18, 2))

        Riga = 362
        OBJpdf.ShowTextAt(132, Riga, FormattaADestra(Dato(774), 18, 2))
        OBJpdf.ShowTextAt(242, Riga, FormattaADestra(Dato(775), 18, 2))

        ' As on page 7, saving is the final step, and any field drawn after it would not be part
        ' of what SalvaFile receives.
        SalvaFile(OBJpdf)

    End Sub

End Class

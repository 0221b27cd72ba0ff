' Fills page three of a printed form from a template PDF. It opens "3.pdf" under PathModelli,
' selects one font, and writes the tax code and module number in the header. It then writes values
' taken from fixed indices of Dato at fixed page coordinates, and hands the document to SalvaFile.
' The calls must run in this order: licence and Open first, then font selection before any
' ShowTextAt, and SalvaFile last. Amounts go through FormattaADestra and flags through DaBooleanAX
' before drawing, and some "0" codes are blanked.
Imports PDFCreatorPilotLib
Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato is read at fixed indices from 411 to 632, so it needs at least 633 elements, or an
    ''' IndexOutOfRangeException stops the page partway through. Entries equal to "0" are
    ''' overwritten with "" in place, and index 478 may be set to "0". Arrays are references, so the
    ''' caller's Dato keeps these changes.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim RIGA As Integer
        Dim Modulo1 As String

        Dim objPdf As PDFDocument4
        Dim newFontIdx As Integer

        Dim Modulo2 As String

        Modulo2 = ""

        objPdf = New PDFDocument4
        RIGA = 0
        ' Licence registration comes before Open, so the document object is set up before the
        ' template is loaded.
        objPdf.SetLicenseData("Studio Esempio", "XXXXX-XXXXX-XXXXX-XXXXX")
        ' Every later font and text call acts on this template, so Open must succeed first; there
        ' is no check here that the file exists.
        objPdf.Open(PathModelli & "\3.pdf", "")
        ' One font at size 8 is selected once and used for every string on the page. Lucida
        ' Console is fixed-width, so strings of equal length take equal width on the page.
        newFontIdx = objPdf.AddFont("Lucida Console", False, False, False, False, fontCharset.DEFAULT_CHARSET)
        objPdf.UseFont(newFontIdx, 8)

        objPdf.ShowTextAt(128, 27, CF)


        '1) SITUAZIONE PRIMARIO
        '************************************
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            objPdf.ShowTextAt(544, 27, Modulo1)
            objPdf.ShowTextAt(560, 27, Modulo2)

        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            objPdf.ShowTextAt(560, 27, Modulo1)

        End If


        ' RIGA carries the y coordinate only for the first six rows; from the row at 316 onward
        ' the y values are literals, so moving those rows means editing each call.
        RIGA = 77

        ' A code of "0" is drawn as an empty box rather than a zero. The same blanking is repeated
        ' below for indices 420, 432, 434, 436, 462, 464, 571 and 591.
        If Dato(411) = "0" Then
            Dato(411) = ""
        End If
        objPdf.ShowTextAt(134, RIGA, Dato(411))
        objPdf.ShowTextAt(188, RIGA, FormattaADestra(Dato(412), 10, 2))
        objPdf.ShowTextAt(288, RIGA, FormattaADestra(Dato(413), 10, 2))

        ' The date boxes stay blank when Dato(415) is empty or IsDate rejects it under the current
        ' culture. Otherwise day 5 and month 3 print as "05" and "03", and the year prints in full
        ' through CStr.
        If Len(Dato(415)) > 0 Then
            If IsDate(Dato(415)) Then
                objPdf.ShowTextAt(487, RIGA, Format(CDate(Dato(415)).Day, "00"))
                objPdf.ShowTextAt(509, RIGA, Format(CDate(Dato(415)).Month, "00"))
                objPdf.ShowTextAt(529, RIGA, CStr(CDate(Dato(415)).Year))
            End If
        End If

        RIGA = 125
        objPdf.ShowTextAt(142, RIGA, FormattaADestra(Dato(416), 13, 2))
        objPdf.ShowTextAt(244, RIGA, FormattaADestra(Dato(417), 13, 2))
        objPdf.ShowTextAt(344, RIGA, FormattaADestra(Dato(418), 13, 2))
        objPdf.ShowTextAt(448, RIGA, FormattaADestra(Dato(419), 13, 2))

        If Dato(420) = "0" Then
            Dato(420) = ""
        End If
        objPdf.ShowTextAt(544, RIGA, Dato(420))

        RIGA = 160
        objPdf.ShowTextAt(142, RIGA, FormattaADestra(Dato(421), 13, 2))
        objPdf.ShowTextAt(244, RIGA, FormattaADestra(Dato(422), 13, 2))
        objPdf.ShowTextAt(344, RIGA, FormattaADestra(Dato(423), 13, 2))


        RIGA = 198
        objPdf.ShowTextAt(142, RIGA, FormattaADestra(Dato(431), 13, 2))

        If Dato(432) = "0" Then
            Dato(432) = ""
        End If
        objPdf.ShowTextAt(231, RIGA, Dato(432))
        objPdf.ShowTextAt(268, RIGA, FormattaADestra(Dato(433), 10, 2))

        If Dato(434) = "0" Then
            Dato(434) = ""
        End If
        objPdf.ShowTextAt(347, RIGA, Dato(434))
        objPdf.ShowTextAt(386, RIGA, FormattaADestra(Dato(435), 10, 2))

        If Dato(436) = "0" Then
            Dato(436) = ""
        End If
        objPdf.ShowTextAt(463, RIGA, Dato(436))

        objPdf.ShowTextAt(500, RIGA, FormattaADestra(Dato(437), 10, 2))

        RIGA = 232

        objPdf.ShowTextAt(142, RIGA, FormattaADestra(Dato(440), 13, 2))
        objPdf.ShowTextAt(235, RIGA, FormattaADestra(Dato(441), 13, 2))
        objPdf.ShowTextAt(332, RIGA, FormattaADestra(Dato(442), 13, 2))
        ' Flag fields go through DaBooleanAX rather than FormattaADestra, here and at indices 472
        ' and 478.
        objPdf.ShowTextAt(440, RIGA, DaBooleanAX(Dato(444)))

        RIGA = 278
        ' This row uses narrower width arguments (8, then 4 for indices 463 and 465) than the 10
        ' and 13 used elsewhere.
        objPdf.ShowTextAt(125, RIGA, FormattaADestra(Dato(455), 8, 2))
        objPdf.ShowTextAt(190, RIGA, FormattaADestra(Dato(456), 8, 2))
        objPdf.ShowTextAt(254, RIGA, FormattaADestra(Dato(457), 8, 2))

        If Dato(462) = "0" Then
            Dato(462) = ""
        End If
        objPdf.ShowTextAt(333, RIGA, Dato(462))
        objPdf.ShowTextAt(362, RIGA, FormattaADestra(Dato(463), 4, 2))

        If Dato(464) = "0" Then
            Dato(464) = ""
        End If
        objPdf.ShowTextAt(414, RIGA, Dato(464))
        objPdf.ShowTextAt(440, RIGA, FormattaADestra(Dato(465), 4, 2))

        objPdf.ShowTextAt(500, RIGA, FormattaADestra(Dato(469), 10, 2))

        objPdf.ShowTextAt(125, 316, FormattaADestra(Dato(471), 10, 2))
        objPdf.ShowTextAt(219, 316, DaBooleanAX(Dato(472)))
        ' Dato(473) is drawn as it stands, with no zero blanking, so a "0" here is printed.
        objPdf.ShowTextAt(247, 316, Dato(473))
        objPdf.ShowTextAt(276, 316, FormattaADestra(Dato(474), 10, 2))
        ' An empty flag becomes "0" before DaBooleanAX sees it, and that "0" stays in the caller's
        ' array.
        If Len(Dato(478)) = 0 Then Dato(478) = "0"
        objPdf.ShowTextAt(363, 316, DaBooleanAX(Dato(478)))
        objPdf.ShowTextAt(399, 316, FormattaADestra(Dato(479), 10, 2))
        objPdf.ShowTextAt(485, 316, FormattaADestra(Dato(480), 10, 2))

        objPdf.ShowTextAt(125, 352, FormattaADestra(Dato(481), 10, 2))
        objPdf.ShowTextAt(240, 352, FormattaADestra(Dato(482), 10, 2))
        objPdf.ShowTextAt(363, 352, FormattaADestra(Dato(483), 10, 2))

        objPdf.ShowTextAt(125, 388, FormattaADestra(Dato(496), 10, 2))
        objPdf.ShowTextAt(234, 388, FormattaADestra(Dato(497), 10, 2))
        objPdf.ShowTextAt(356, 388, FormattaADestra(Dato(498), 10, 2))
        objPdf.ShowTextAt(464, 388, FormattaADestra(Dato(499), 10, 2))

        objPdf.ShowTextAt(125, 412, FormattaADestra(Dato(500), 10, 2))
        objPdf.ShowTextAt(234, 412, FormattaADestra(Dato(501), 10, 2))

        objPdf.ShowTextAt(125, 448, FormattaADestra(Dato(511), 10, 2))
        objPdf.ShowTextAt(239, 448, FormattaADestra(Dato(512), 10, 2))
        objPdf.ShowTextAt(354, 448, FormattaADestra(Dato(513), 10, 2))
        objPdf.ShowTextAt(470, 448, FormattaADestra(Dato(514), 10, 2))

        objPdf.ShowTextAt(125, 484, FormattaADestra(Dato(515), 10, 2))
        objPdf.ShowTextAt(212, 484, FormattaADestra(Dato(516), 10, 2))

        objPdf.ShowTextAt(125, 532, FormattaADestra(Dato(531), 10, 2))
        objPdf.ShowTextAt(219, 532, FormattaADestra(Dato(532), 10, 2))
        objPdf.ShowTextAt(305, 532, FormattaADestra(Dato(533), 10, 2))
        objPdf.ShowTextAt(391, 532, FormattaADestra(Dato(534), 10, 2))
        objPdf.ShowTextAt(478, 532, FormattaADestra(Dato(535), 10, 2))

        ' Dato(536) is printed raw, and index 537 is skipped; the row continues with 538 and 539.
        objPdf.ShowTextAt(130, 556, Dato(536))
        objPdf.ShowTextAt(391, 556, FormattaADestra(Dato(538), 10, 2))
        objPdf.ShowTextAt(477, 556, FormattaADestra(Dato(539), 10, 2))

        objPdf.ShowTextAt(125, 580, FormattaADestra(Dato(540), 10, 2))
        objPdf.ShowTextAt(219, 580, FormattaADestra(Dato(541), 10, 2))
        objPdf.ShowTextAt(305, 580, FormattaADestra(Dato(542), 10, 2))
        objPdf.ShowTextAt(391, 580, FormattaADestra(Dato(543), 10, 2))

        objPdf.ShowTextAt(124, 604, FormattaADestra(Dato(544), 10, 2))
        objPdf.ShowTextAt(218, 604, FormattaADestra(Dato(545), 10, 2))
        objPdf.ShowTextAt(304, 604, FormattaADestra(Dato(546), 10, 2))

        objPdf.ShowTextAt(125, 640, FormattaADestra(Dato(561), 10, 2))
        objPdf.ShowTextAt(236, 640, FormattaADestra(Dato(562), 10, 2))
        objPdf.ShowTextAt(346, 640, FormattaADestra(Dato(563), 10, 2))
        objPdf.ShowTextAt(457, 640, FormattaADestra(Dato(564), 10, 2))

        If Dato(571) = "0" Then
            Dato(571) = ""
        End If
        objPdf.ShowTextAt(130, 676, Dato(571))
        objPdf.ShowTextAt(177, 676, FormattaADestra(Dato(572), 10, 2))
        objPdf.ShowTextAt(257, 676, FormattaADestra(Dato(573), 10, 2))
        objPdf.ShowTextAt(333, 676, FormattaADestra(Dato(574), 10, 2))
        objPdf.ShowTextAt(412, 676, FormattaADestra(Dato(575), 10, 2))
        objPdf.ShowTextAt(491, 676, FormattaADestra(Dato(576), 10, 2))

        objPdf.ShowTextAt(125, 700, FormattaADestra(Dato(577), 10, 2))
        objPdf.ShowTextAt(204, 700, FormattaADestra(Dato(578), 10, 2))
        objPdf.ShowTextAt(283, 700, FormattaADestra(Dato(579), 10, 2))
        objPdf.ShowTextAt(363, 700, FormattaADestra(Dato(580), 10, 2))
        objPdf.ShowTextAt(456, 700, FormattaADestra(Dato(581), 10, 2))

        If Dato(591) = "0" Then
            Dato(591) = ""
        End If
        objPdf.ShowTextAt(130, 736, Dato(591))
        objPdf.ShowTextAt(177, 736, FormattaADestra(Dato(592), 10, 2))
        objPdf.ShowTextAt(257, 736, FormattaADestra(Dato(593), 10, 2))
        objPdf.ShowTextAt(333, 736, FormattaADestra(Dato(594), 10, 2))
        objPdf.ShowTextAt(412, 736, FormattaADestra(Dato(595), 10, 2))
        objPdf.ShowTextAt(491, 736, FormattaADestra(Dato(596), 10, 2))

        objPdf.ShowTextAt(125, 760, FormattaADestra(Dato(597), 10, 2))
        objPdf.ShowTextAt(204, 760, FormattaADestra(Dato(598), 10, 2))
        objPdf.ShowTextAt(283, 760, FormattaADestra(Dato(599), 10, 2))
        objPdf.ShowTextAt(363, 760, FormattaADestra(Dato(600), 10, 2))
        objPdf.ShowTextAt(456, 760, FormattaADestra(Dato(601), 10, 2))

        objPdf.ShowTextAt(124, 808, FormattaADestra(Dato(611), 10, 2))
        objPdf.ShowTextAt(225, 808, FormattaADestra(Dato(612), 10, 2))
        ' The indices jump from 612 to 631 within this row, so 613–630 are not printed on this
        ' page.
        objPdf.ShowTextAt(341, 808, FormattaADestra(Dato(631), 10, 2))
        objPdf.ShowTextAt(463, 808, FormattaADestra(Dato(632), 10, 2))

        ' SalvaFile runs only after every field has been drawn, and objPdf is not touched after it
        ' in this method.
        SalvaFile(objPdf)
    End Sub

End Class

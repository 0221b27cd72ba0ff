' Fills one fixed page of a PDF form: it opens the template 10.pdf from PathModelli, writes CF,
' the MODULO characters and the values Dato(801) through Dato(893) at hard-coded page coordinates,
' then passes the document to SalvaFile. Fields are grouped into rows, and each row sets RigaY
' once so every field in it shares one vertical position. Values are written raw, through
' FormattaADestra, through DaBooleanAX, split into day, month and year, or split into two halves
' around a dash. Several steps blank zero values by overwriting the Dato element itself, so the
' caller's array is changed by the call.
Imports PDFCreatorPilotLib
Partial Public Class clsStampaModelloOrdinario
    ''' <summary>
    ''' Foglio 10 
    ''' </summary>
    ''' <param name="Dato"></param>
    ''' <param name="PROGRESSIVO"></param>
    Public Sub CreaFoglio10(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' A new document object is created on each call, so nothing carries over from a previous
        ' page.
        Dim objPDF As New PDFCreatorPilotLib.PDFDocument4
        Dim intFontID As Integer
        Dim intContaMODULO As Short
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""
        Dim RigaY As Integer = 0

        objPDF.SetLicenseData("<LICENSE_NAME>", "<LICENSE_KEY>")
        ' Text is drawn over the opened template, so every coordinate below depends on that file's
        ' layout.
        objPDF.Open(PathModelli & "\10.pdf", "")

        ' One font, Lucida Console at size 8, is selected before any text is placed and is used by
        ' every ShowTextAt call below; it is a fixed-width font, so every character takes the same
        ' horizontal space.
        intFontID = objPDF.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        objPDF.UseFont(intFontID, 8)
        
        objPDF.ShowTextAt(128, 27, CF)

        ' MODULO is printed one character per box. With two characters, such as "12", "1" goes at
        ' x 544 and "2" at x 560. With one character, such as "3", only the right box at x 560 is
        ' used, so a single value sits right-aligned. Empty or longer values print nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            objPDF.ShowTextAt(544, 27, Modulo1)
            objPDF.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            objPDF.ShowTextAt(560, 27, Modulo1)
        End If

        '*********************************************************************
        'SEZIONE 1
        '*********************************************************************

        'Riga 1
        RigaY = 87

        ' Section 1 places Dato(801) to Dato(813) on three rows that share the x columns 137, 223,
        ' 309, 396 and 482. Row 3 fills only the first three columns.
        objPDF.ShowTextAt(137, RigaY, FormattaADestra(Dato(801), 11, 2))
        objPDF.ShowTextAt(223, RigaY, FormattaADestra(Dato(802), 11, 2))
        objPDF.ShowTextAt(309, RigaY, FormattaADestra(Dato(803), 11, 2))
        objPDF.ShowTextAt(396, RigaY, FormattaADestra(Dato(804), 11, 2))
        objPDF.ShowTextAt(482, RigaY, FormattaADestra(Dato(805), 11, 2))

        'Riga 2
        RigaY = 112
        objPDF.ShowTextAt(137, RigaY, FormattaADestra(Dato(806), 11, 2))
        objPDF.ShowTextAt(223, RigaY, FormattaADestra(Dato(807), 11, 2))
        objPDF.ShowTextAt(309, RigaY, FormattaADestra(Dato(808), 11, 2))
        objPDF.ShowTextAt(396, RigaY, FormattaADestra(Dato(809), 11, 2))
        objPDF.ShowTextAt(482, RigaY, FormattaADestra(Dato(810), 11, 2))

        'Riga 3
        RigaY = 136
        objPDF.ShowTextAt(137, RigaY, FormattaADestra(Dato(811), 11, 2))
        objPDF.ShowTextAt(223, RigaY, FormattaADestra(Dato(812), 11, 2))
        objPDF.ShowTextAt(309, RigaY, FormattaADestra(Dato(813), 11, 2))

        '*********************************************************************
        'SEZIONE 2
        '*********************************************************************

        'Riga 5
        RigaY = 181

        'Date
        If Len(Dato(814)) > 0 Then

            ' IsDate guards CDate, which would throw on text it cannot parse; a value that fails
            ' the check is skipped and its boxes stay empty. Parsing follows the current culture.
            ' Format "00" pads day and month, so 5 March gives "05" and "03", while the year is
            ' written as its number.
            If IsDate(Dato(814)) = True Then
                objPDF.ShowTextAt(135, RigaY, Format(CDate(Dato(814)).Day, "00"))
                objPDF.ShowTextAt(157, RigaY, Format(CDate(Dato(814)).Month, "00"))
                objPDF.ShowTextAt(176, RigaY, CDate(Dato(814)).Year)
            End If
        End If

        ' Same date layout as above, shifted right to x 218, 241 and 263.
        If Len(Dato(815)) > 0 Then
            If IsDate(Dato(815)) = True Then
                objPDF.ShowTextAt(218, RigaY, Format(CDate(Dato(815)).Day, "00"))
                objPDF.ShowTextAt(241, RigaY, Format(CDate(Dato(815)).Month, "00"))
                objPDF.ShowTextAt(263, RigaY, CDate(Dato(815)).Year)
            End If
        End If


        objPDF.ShowTextAt(308, RigaY, FormattaADestra(Dato(816), 11, 2))
        ' Only a literal "0" is blanked in the array before printing, so its box stays empty.
        ' Values such as "00" or " 0" are printed as they are.
        If Dato(817) = "0" Then Dato(817) = ""
        objPDF.ShowTextAt(393, RigaY, Dato(817))
        objPDF.ShowTextAt(438, RigaY, DaBooleanAX(Dato(818)))
        objPDF.ShowTextAt(469, RigaY, Dato(819))


        'Riga 6
        RigaY = 232

        ' Splits a value of the form "left-right" at its first dash into two boxes. For "3-12",
        ' InStr returns 2, so "3" goes at x 131 and "12" at x 153. With no dash, as in "7", InStr
        ' returns 0, so the left box is skipped and the test 0 < 1 sends the whole trimmed value
        ' to the right box. A lone "-" or an empty value prints nothing. A left part of "0" blanks
        ' the whole element, so the left box gets an empty string and Len becomes 0, which also
        ' skips the right box.
        If Dato(820) <> "-" Then
            intContaMODULO = InStr(1, Dato(820), "-")
            If (intContaMODULO > 0) Then
                If Mid(Dato(820), 1, intContaMODULO - 1) = "0" Then Dato(820) = ""
                objPDF.ShowTextAt(131, RigaY, Mid(Dato(820), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(820)) Then
                If Trim(Mid(Dato(820), intContaMODULO + 1, 255)) = "0" Then Dato(820) = ""
                objPDF.ShowTextAt(153, RigaY, Trim(Mid(Dato(820), intContaMODULO + 1, 255)))
            End If
        End If
        ' Same dash split as Dato(820), with boxes at x 176 and 204.
        If Dato(821) <> "-" Then
            intContaMODULO = InStr(1, Dato(821), "-")
            If (intContaMODULO > 0) Then
                If Mid(Dato(821), 1, intContaMODULO - 1) = "0" Then Dato(821) = ""
                objPDF.ShowTextAt(176, RigaY, Mid(Dato(821), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(821)) Then
                If Trim(Mid(Dato(821), intContaMODULO + 1, 255)) = "0" Then Dato(821) = ""
                objPDF.ShowTextAt(204, RigaY, Trim(Mid(Dato(821), intContaMODULO + 1, 255)))
            End If
        End If

        ' Same dash split, with boxes at x 227 and 254.
        If Dato(822) <> "-" Then
            intContaMODULO = InStr(1, Dato(822), "-")
            If (intContaMODULO > 0) Then
                If Mid(Dato(822), 1, intContaMODULO - 1) = "0" Then Dato(822) = ""
                objPDF.ShowTextAt(227, RigaY, Mid(Dato(822), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(822)) Then
                If Trim(Mid(Dato(822), intContaMODULO + 1, 255)) = "0" Then Dato(822) = ""
                objPDF.ShowTextAt(254, RigaY, Trim(Mid(Dato(822), intContaMODULO + 1, 255)))
            End If
        End If

        objPDF.ShowTextAt(274, RigaY, FormattaADestra(Dato(823), 4, 3))
        objPDF.ShowTextAt(332, RigaY, FormattaADestra(Dato(824), 11, 2))

        objPDF.ShowTextAt(418, RigaY, Dato(825))
        ' Dato(826) and Dato(827) follow the zero-blanking rule, while Dato(825) beside them is
        ' printed unchanged.
        If Dato(826) = "0" Then Dato(826) = ""
        objPDF.ShowTextAt(439, RigaY, Dato(826))
        If Dato(827) = "0" Then Dato(827) = ""
        objPDF.ShowTextAt(458, RigaY, Dato(827))

        objPDF.ShowTextAt(488, RigaY, FormattaADestra(Dato(828), 11, 2))


        'Riga 7
        RigaY = 280
        ' Row 7 alternates raw and FormattaADestra values; raw ones such as Dato(829) are printed
        ' exactly as received, including "0".
        objPDF.ShowTextAt(135, RigaY, Dato(829))
        objPDF.ShowTextAt(170, RigaY, FormattaADestra(Dato(830), 11, 2))
        objPDF.ShowTextAt(264, RigaY, Dato(831))
        objPDF.ShowTextAt(294, RigaY, FormattaADestra(Dato(832), 11, 2))
        objPDF.ShowTextAt(387, RigaY, Dato(833))
        objPDF.ShowTextAt(431, RigaY, Dato(834))

        'Riga 8
        RigaY = 341

        ' Row 8 repeats the dash split three times: Dato(835) at x 135/157, Dato(836) at 178/212
        ' and Dato(837) at 238/261.
        If Dato(835) <> "-" Then
            intContaMODULO = InStr(1, Dato(835), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(835), 1, intContaMODULO - 1) = "0" Then Dato(835) = ""
                objPDF.ShowTextAt(135, RigaY, Mid(Dato(835), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(835)) Then
                If Trim(Mid(Dato(835), intContaMODULO + 1, 255)) = "0" Then Dato(835) = ""
                objPDF.ShowTextAt(157, RigaY, Trim(Mid(Dato(835), intContaMODULO + 1, 255)))
            End If
        End If

        If Dato(836) <> "-" Then
            intContaMODULO = InStr(1, Dato(836), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(836), 1, intContaMODULO - 1) = "0" Then Dato(836) = ""
                objPDF.ShowTextAt(178, RigaY, Mid(Dato(836), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(836)) Then
                If Trim(Mid(Dato(836), intContaMODULO + 1, 255)) = "0" Then Dato(836) = ""
                objPDF.ShowTextAt(212, RigaY, Trim(Mid(Dato(836), intContaMODULO + 1, 255)))
            End If
        End If
        If Dato(837) <> "-" Then
            intContaMODULO = InStr(1, Dato(837), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(837), 1, intContaMODULO - 1) = "0" Then Dato(837) = ""
                objPDF.ShowTextAt(238, RigaY, Mid(Dato(837), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(837)) Then
                If Trim(Mid(Dato(837), intContaMODULO + 1, 255)) = "0" Then Dato(837) = ""
                objPDF.ShowTextAt(261, RigaY, Trim(Mid(Dato(837), intContaMODULO + 1, 255)))
            End If
        End If

        objPDF.ShowTextAt(281, RigaY, FormattaADestra(Dato(838), 4, 3))
        objPDF.ShowTextAt(336, RigaY, FormattaADestra(Dato(839), 11, 2))

        objPDF.ShowTextAt(423, RigaY, FormattaADestra(Dato(840), 11, 2))

        objPDF.ShowTextAt(500, RigaY, Dato(841))

        If Dato(842) = "0" Then Dato(842) = ""
        objPDF.ShowTextAt(523, RigaY, Dato(842))

        If Dato(843) = "0" Then Dato(843) = ""
        objPDF.ShowTextAt(543, RigaY, Dato(843))


        'Riga 9
        RigaY = 377
        ' Row 9 passes 13 rather than 11 as the first FormattaADestra argument for Dato(844),
        ' Dato(846) and Dato(848).
        objPDF.ShowTextAt(135, RigaY, FormattaADestra(Dato(844), 13, 2))

        objPDF.ShowTextAt(243, RigaY, Dato(845))

        objPDF.ShowTextAt(286, RigaY, FormattaADestra(Dato(846), 13, 2))

        ' The blanking runs before FormattaADestra, so that function receives an empty string
        ' instead of "0".
        If Dato(847) = "0" Then Dato(847) = ""
        objPDF.ShowTextAt(379, RigaY, FormattaADestra(Dato(847), 4, 3))


        objPDF.ShowTextAt(433, RigaY, FormattaADestra(Dato(848), 13, 2))

        'Riga 10
        RigaY = 425
        objPDF.ShowTextAt(135, RigaY, FormattaADestra(Dato(849), 11, 2))

        objPDF.ShowTextAt(217, RigaY, Dato(850))

        objPDF.ShowTextAt(251, RigaY, FormattaADestra(Dato(851), 11, 2))

        objPDF.ShowTextAt(339, RigaY, Dato(852))

        objPDF.ShowTextAt(384, RigaY, Dato(853))

        'Riga 11 
        RigaY = 473

        ' Dato(854) and Dato(855) are written as DaBooleanAX returns them, with no further
        ' handling here.
        objPDF.ShowTextAt(134, RigaY, DaBooleanAX(Dato(854)))
        objPDF.ShowTextAt(184, RigaY, DaBooleanAX(Dato(855)))
        objPDF.ShowTextAt(237, RigaY, Dato(856))

        'Riga 12
        RigaY = 509
        ' Dato(857) to Dato(859) use the same dash split as row 6, at x 135/157, 211/231 and
        ' 291/310.
        If Dato(857) <> "-" Then
            intContaMODULO = InStr(1, Dato(857), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(857), 1, intContaMODULO - 1) = "0" Then Dato(857) = ""
                objPDF.ShowTextAt(135, RigaY, Mid(Dato(857), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(857)) Then
                If Trim(Mid(Dato(857), intContaMODULO + 1, 255)) = "0" Then Dato(857) = ""
                objPDF.ShowTextAt(157, RigaY, Trim(Mid(Dato(857), intContaMODULO + 1, 255)))
            End If
        End If

        If Dato(858) <> "-" Then
            intContaMODULO = InStr(1, Dato(858), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(858), 1, intContaMODULO - 1) = "0" Then Dato(858) = ""
                objPDF.ShowTextAt(211, RigaY, Mid(Dato(858), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(858)) Then
                If Trim(Mid(Dato(858), intContaMODULO + 1, 255)) = "0" Then Dato(858) = ""
                objPDF.ShowTextAt(231, RigaY, Trim(Mid(Dato(858), intContaMODULO + 1, 255)))
            End If
        End If

        If Dato(859) <> "-" Then
            intContaMODULO = InStr(1, Dato(859), "-")

            If intContaMODULO > 0 Then
                If Mid(Dato(859), 1, intContaMODULO - 1) = "0" Then Dato(859) = ""
                objPDF.ShowTextAt(291, RigaY, Mid(Dato(859), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(859)) Then
                If Trim(Mid(Dato(859), intContaMODULO + 1, 255)) = "0" Then Dato(859) = ""
                objPDF.ShowTextAt(310, RigaY, Trim(Mid(Dato(859), intContaMODULO + 1, 255)))
            End If
        End If
        ' As with Dato(847), a zero is blanked before it reaches FormattaADestra.
        If Dato(860) = "0" Then Dato(860) = ""
        objPDF.ShowTextAt(334, RigaY, FormattaADestra(Dato(860), 4, 3))
        objPDF.ShowTextAt(416, RigaY, FormattaADestra(Dato(861), 11, 2))

        objPDF.ShowTextAt(496, RigaY, FormattaADestra(Dato(862), 11, 2))

        'Riga 13 
        RigaY = 545
        objPDF.ShowTextAt(133, RigaY, Dato(863))
        ' Dato(863) is printed raw, while the two values next to it drop a "0".
        If Dato(864) = "0" Then Dato(864) = ""
        objPDF.ShowTextAt(154, RigaY, Dato(864))
        If Dato(865) = "0" Then Dato(865) = ""
        objPDF.ShowTextAt(169, RigaY, Dato(865))

        objPDF.ShowTextAt(215, RigaY, FormattaADestra(Dato(866), 11, 2))
        objPDF.ShowTextAt(415, RigaY, Dato(867))
        objPDF.ShowTextAt(476, RigaY, FormattaADestra(Dato(868), 11, 2))

        'Riga 14 
        RigaY = 593
        objPDF.ShowTextAt(135, RigaY, FormattaADestra(Dato(869), 11, 2))

        objPDF.ShowTextAt(222, RigaY, Dato(870))

        objPDF.ShowTextAt(254, RigaY, FormattaADestra(Dato(871), 11, 2))
        objPDF.ShowTextAt(342, RigaY, Dato(872))
        objPDF.ShowTextAt(418, RigaY, Dato(873))

        ' This unlabelled row follows row 14 at y 651. Dato(874) blanks a zero, and Dato(875) uses
        ' the dash split at x 193/217.
        RigaY = 651
        If Dato(874) = "0" Then Dato(874) = ""
        objPDF.ShowTextAt(132, RigaY, Dato(874))
        If Dato(875) <> "-" Then
            intContaMODULO = InStr(1, Dato(875), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(875), 1, intContaMODULO - 1) = "0" Then Dato(875) = ""
                objPDF.ShowTextAt(193, RigaY, Mid(Dato(875), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(875)) Then
                If Trim(Mid(Dato(875), intContaMODULO + 1, 255)) = "0" Then Dato(875) = ""
                objPDF.ShowTextAt(217, RigaY, Trim(Mid(Dato(875), intContaMODULO + 1, 255)))
            End If
        End If

        objPDF.ShowTextAt(296, RigaY, FormattaADestra(Dato(876), 11, 2))
        objPDF.ShowTextAt(421, RigaY, Dato(877))
        objPDF.ShowTextAt(482, RigaY, FormattaADestra(Dato(878), 11, 2))

        'Riga 15 
        RigaY = 678
        objPDF.ShowTextAt(135, RigaY, Dato(879))

        objPDF.ShowTextAt(203, RigaY, Dato(880))

        objPDF.ShowTextAt(421, RigaY, DaBooleanAX(Dato(881)))
        objPDF.ShowTextAt(482, RigaY, FormattaADestra(Dato(882), 11, 2))


        'Riga 16
        RigaY = 736
        ' Dato(883) is the only dash-split field in this row, at x 133/155. The rest of the row
        ' mixes raw, formatted and DaBooleanAX values.
        If Dato(883) <> "-" Then
            intContaMODULO = InStr(1, Dato(883), "-")
            If intContaMODULO > 0 Then
                If Mid(Dato(883), 1, intContaMODULO - 1) = "0" Then Dato(883) = ""
                objPDF.ShowTextAt(133, RigaY, Mid(Dato(883), 1, intContaMODULO - 1))
            End If
            If intContaMODULO < Len(Dato(883)) Then
                If Trim(Mid(Dato(883), intContaMODULO + 1, 255)) = "0" Then Dato(883) = ""
                objPDF.ShowTextAt(155, RigaY, Trim(Mid(Dato(883), intContaMODULO + 1, 255)))
            End If
        End If
        objPDF.ShowTextAt(170, RigaY, FormattaADestra(Dato(884), 11, 2))
        objPDF.ShowTextAt(282, RigaY, Dato(885))
        objPDF.ShowTextAt(312, RigaY, FormattaADestra(Dato(886), 11, 2))
        objPDF.ShowTextAt(409, RigaY, Dato(887))
        objPDF.ShowTextAt(453, RigaY, FormattaADestra(Dato(888), 11, 2))
        objPDF.ShowTextAt(544, RigaY, DaBooleanAX(Dato(889)))


        'Riga 17
        RigaY = 783
        ' Dato(891) is blanked two lines before it is printed, with Dato(890) written in between.
        ' Moving the check below the ShowTextAt for Dato(891) would let "0" reach FormattaADestra.
        If Dato(891) = "0" Then Dato(891) = ""
        objPDF.ShowTextAt(135, RigaY, FormattaADestra(Dato(890), 11, 2))
        objPDF.ShowTextAt(232, RigaY, FormattaADestra(Dato(891), 7, 3))
        objPDF.ShowTextAt(389, RigaY, FormattaADestra(Dato(892), 11, 2))
        objPDF.ShowTextAt(483, RigaY, FormattaADestra(Dato(893), 11, 2))

        ' SalvaFile receives the filled document as the last step, after every field has been
        ' written.
        SalvaFile(objPDF)


    End Sub


End Class

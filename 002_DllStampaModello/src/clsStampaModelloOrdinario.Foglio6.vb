' Fills a one-page PDF form by opening the template "6.pdf" under PathModelli and writing values
' at fixed page coordinates. The header gets CF and MODULO. The body gets entries 411 to 526 of
' Dato, row by row. Amounts go through FormattaADestra, some flags through DaBooleanAX, and dates
' are split into day, month and year boxes. The order matters: open the template, then add and
' select the font, then write all text, then pass the document to SalvaFile.
Imports System.Net.Mail
Imports ADODB
Imports ZallaFenGestioneErrore
Partial Public Class clsStampaModelloOrdinario


	''' <summary>
	''' Dato must have at least 527 elements because index 526 is read, or an
	''' IndexOutOfRangeException is thrown. The array is passed ByVal, but arrays are reference
	''' types, so entries this method blanks or fills stay changed for the caller.
	''' </summary>
	Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
		Dim THIS_PDF As PDFCreatorPilotLib.PDFDocument4 = New PDFCreatorPilotLib.PDFDocument4Class
		Dim NP, i As Integer
		Dim Modulo1, Modulo2 As String
		Dim App As String
		Dim P, Y As Short
		Dim ddd As String
		Dim CoordY As Integer
		Dim C As Char
		Dim Pag As String
		Modulo1 = ""
		Modulo2 = ""

		With THIS_PDF
			.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
			.Open(PathModelli & "\6.pdf", "")
			' The Lucida Console font is added and selected at size 8 before any ShowTextAt call.
			' Every field on the page is written in this font and size.
			NP = .AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
			.UseFont(NP, 8)

			.ShowTextAt(128, 27, CF)

			' A two-character MODULO such as "12" puts "1" at x 544 and "2" at x 560. A single
			' character goes to x 560, the right-hand box. An empty MODULO, or one of three or
			' more characters, prints nothing.
			If Len(MODULO) = 2 Then
				Modulo1 = Mid(MODULO, 1, 1)
				Modulo2 = Mid(MODULO, 2, 1)
				.ShowTextAt(544, 27, Modulo1)
				.ShowTextAt(560, 27, Modulo2)
			ElseIf Len(MODULO) = 1 Then
				Modulo1 = Mid(MODULO, 1, 1)
				.ShowTextAt(560, 27, Modulo1)
			End If

			' CoordY is the baseline of the current row of boxes. Each block below sets it once
			' and reuses it for every box on that row.
			CoordY = 75
			' A code of "0" is replaced by an empty string, so its box stays blank instead of
			' showing a zero.
			If Dato(411) = "0" Then Dato(411) = ""
			.ShowTextAt(129, CoordY, Dato(411))
			.ShowTextAt(173, CoordY, FormattaADestra(Dato(412), 11, 2))
			.ShowTextAt(270, CoordY, FormattaADestra(Dato(413), 11, 2))
			' Each date part is written only if the text is non-empty and IsDate accepts it, and
			' IsDate follows the current culture. Day and month use the "00" format, so 5 prints
			' as "05". The year is printed in full.
			If Len(Dato(415)) > 0 Then
				If IsDate(Dato(415)) Then
					.ShowTextAt(481, CoordY, Format(CDate(Dato(415)).Day, "00"))
					.ShowTextAt(512, CoordY, Format(CDate(Dato(415)).Month, "00"))
					.ShowTextAt(536, CoordY, CStr(CDate(Dato(415)).Year))
				End If
			End If

			CoordY = 125
			.ShowTextAt(125, CoordY, FormattaADestra(Dato(416), 11, 2))
			.ShowTextAt(228, CoordY, FormattaADestra(Dato(417), 11, 2))
			.ShowTextAt(330, CoordY, FormattaADestra(Dato(418), 11, 2))
			.ShowTextAt(433, CoordY, FormattaADestra(Dato(419), 11, 2))
			If Dato(420) = "0" Then Dato(420) = ""
			.ShowTextAt(537, CoordY, Dato(420))

			CoordY = 160
			.ShowTextAt(125, CoordY, FormattaADestra(Dato(421), 11, 2))
			.ShowTextAt(228, CoordY, FormattaADestra(Dato(422), 11, 2))
			.ShowTextAt(330, CoordY, FormattaADestra(Dato(423), 11, 2))
			.ShowTextAt(433, CoordY, Dato(424))

			CoordY = 197
			.ShowTextAt(130, CoordY, Dato(425))
			.ShowTextAt(266, CoordY, Dato(426))
			.ShowTextAt(404, CoordY, Dato(427))

			CoordY = 231
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(431), 11, 2))
			If Dato(432) = "0" Then Dato(432) = ""
			.ShowTextAt(238, CoordY, Dato(432))
			.ShowTextAt(274, CoordY, FormattaADestra(Dato(433), 11, 2))
			If Dato(434) = "0" Then Dato(434) = ""
			.ShowTextAt(353, CoordY, Dato(434))
			.ShowTextAt(392, CoordY, FormattaADestra(Dato(435), 11, 2))
			If Dato(436) = "0" Then Dato(436) = ""
			.ShowTextAt(468, CoordY, Dato(436))
			.ShowTextAt(503, CoordY, FormattaADestra(Dato(437), 11, 2))

			CoordY = 268
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(438), 11, 2))
			.ShowTextAt(239, CoordY, FormattaADestra(Dato(439), 11, 2))
			.ShowTextAt(337, CoordY, FormattaADestra(Dato(440), 13, 2))
			.ShowTextAt(438, CoordY, FormattaADestra(Dato(441), 13, 2))

			CoordY = 303
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(442), 11, 2))
			.ShowTextAt(240, CoordY, Dato(443))
			.ShowTextAt(340, CoordY, DaBooleanAX(Dato(444)))

			CoordY = 340
			.ShowTextAt(125, CoordY, FormattaADestra(Dato(455), 11, 2))
			.ShowTextAt(190, CoordY, FormattaADestra(Dato(456), 11, 2))
			.ShowTextAt(255, CoordY, FormattaADestra(Dato(457), 11, 2))
			If Dato(458) = "0" Then Dato(458) = ""
			.ShowTextAt(336, CoordY, Dato(458))
			.ShowTextAt(392, CoordY, FormattaADestra(Dato(459), 11, 2))
			If Dato(461) = "0" Then Dato(461) = ""
			.ShowTextAt(470, CoordY, Dato(461))

			CoordY = 377
			If Dato(462) = "0" Then Dato(462) = ""
			.ShowTextAt(125, CoordY, Dato(462))
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(463), 8, 2))
			If Dato(464) = "0" Then Dato(464) = ""
			.ShowTextAt(212, CoordY, Dato(464))
			.ShowTextAt(240, CoordY, FormattaADestra(Dato(465), 8, 2))
			If Dato(466) = "0" Then Dato(466) = ""
			.ShowTextAt(306, CoordY, Dato(466))
			.ShowTextAt(347, CoordY, FormattaADestra(Dato(467), 8, 2))
			.ShowTextAt(420, CoordY, FormattaADestra(Dato(468), 8, 2))

			CoordY = 412
			.ShowTextAt(132, CoordY, FormattaADestra(Dato(469), 8, 2))
			.ShowTextAt(218, CoordY, FormattaADestra(Dato(470), 8, 2))
			.ShowTextAt(305, CoordY, FormattaADestra(Dato(471), 8, 2))
			.ShowTextAt(397, CoordY, DaBooleanAX(Dato(472)))
			.ShowTextAt(434, CoordY, Dato(473))
			.ShowTextAt(474, CoordY, FormattaADestra(Dato(474), 3, 2))
			.ShowTextAt(530, CoordY, FormattaADestra(Dato(475), 3, 2))

			CoordY = 448
			.ShowTextAt(132, CoordY, FormattaADestra(Dato(476), 8, 2))
			' An empty entry 478 is set to "0" before it is passed to DaBooleanAX, so that call
			' never gets an empty string.
			If Len(Dato(478)) = 0 Then Dato(478) = "0"
			.ShowTextAt(262, CoordY, DaBooleanAX(Dato(478)))
			.ShowTextAt(313, CoordY, FormattaADestra(Dato(479), 8, 2))
			.ShowTextAt(423, CoordY, FormattaADestra(Dato(480), 8, 2))

			CoordY = 484
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(481), 13, 2))
			.ShowTextAt(253, CoordY, FormattaADestra(Dato(482), 13, 2))
			.ShowTextAt(375, CoordY, FormattaADestra(Dato(483), 13, 2))

			CoordY = 509
			If Dato(484) = "0" Then Dato(484) = ""
			.ShowTextAt(136, CoordY, Dato(484))
			.ShowTextAt(176, CoordY, FormattaADestra(Dato(485), 11, 2))
			.ShowTextAt(270, CoordY, Dato(486))
			.ShowTextAt(307, CoordY, FormattaADestra(Dato(487), 11, 2))
			.ShowTextAt(398, CoordY, FormattaADestra(Dato(488), 11, 2))
			' Entry 489 holds two parts split at the first hyphen. The text before the hyphen goes
			' at x 497, and the trimmed text after it goes at x 519. For example, "3-ABC" prints
			' "3" and "ABC". A lone "-", or text with no hyphen, prints nothing.
			If Dato(489) <> "-" Then
				Y = CShort(InStr(1, Dato(489), "-"))
				If Y > 0 Then
					If Mid(Dato(489), 1, Y - 1) = "0" Then Dato(489) = ""
					.ShowTextAt(497, CoordY, Mid(Dato(489), 1, Y - 1))
					.ShowTextAt(519, CoordY, Trim(Mid(Dato(489), Y + 1, 255)))
				End If
			End If

			CoordY = 546
			If Dato(490) = "0" Then Dato(490) = ""
			' Unlike the other blanked codes, entry 490 still passes through FormattaADestra after
			' a "0" is cleared.
			.ShowTextAt(129, CoordY, FormattaADestra(Dato(490), 5, 2))
			.ShowTextAt(165, CoordY, FormattaADestra(Dato(491), 11, 2))
			If Dato(492) = "0" Then Dato(492) = ""
			.ShowTextAt(240, CoordY, Dato(492))
			If Len(Dato(493)) > 0 Then
				If IsDate(Dato(493)) Then
					.ShowTextAt(281, CoordY, Format(CDate(Dato(493)).Day, "00"))
					.ShowTextAt(301, CoordY, Format(CDate(Dato(493)).Month, "00"))
					.ShowTextAt(317, CoordY, CStr(CDate(Dato(493)).Year))
				End If
			End If
			' The second date on this row uses the same checks as the first one, with its own x
			' positions.
			If Len(Dato(494)) > 0 Then
				If IsDate(Dato(494)) Then
					.ShowTextAt(355, CoordY, Format(CDate(Dato(494)).Day, "00"))
					.ShowTextAt(375, CoordY, Format(CDate(Dato(494)).Month, "00"))
					.ShowTextAt(389, CoordY, CStr(CDate(Dato(494)).Year))
				End If
			End If
			.ShowTextAt(429, CoordY, Dato(495))

			CoordY = 580
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(496), 13, 2))
			.ShowTextAt(250, CoordY, FormattaADestra(Dato(497), 13, 2))
			.ShowTextAt(369, CoordY, FormattaADestra(Dato(498), 13, 2))
			.ShowTextAt(475, CoordY, FormattaADestra(Dato(499), 13, 2))
			' This row follows 24 points below the previous one and fills only two of its boxes.
			CoordY = 604
			.ShowTextAt(137, CoordY, FormattaADestra(Dato(500), 13, 2))
			.ShowTextAt(250, CoordY, FormattaADestra(Dato(501), 13, 2))

			CoordY = 651
			.ShowTextAt(126, CoordY, FormattaADestra(Dato(511), 13, 2))
			.ShowTextAt(239, CoordY, FormattaADestra(Dato(512), 13, 2))
			.ShowTextAt(356, CoordY, FormattaADestra(Dato(513), 13, 2))
			.ShowTextAt(470, CoordY, FormattaADestra(Dato(514), 13, 2))

			CoordY = 688
			.ShowTextAt(126, CoordY, FormattaADestra(Dato(515), 13, 2))
			.ShowTextAt(219, CoordY, FormattaADestra(Dato(516), 13, 2))
			' Entries 517 and 518 are skipped on this row. Entry 519 is printed as it is, without
			' formatting.
			.ShowTextAt(368, CoordY, Dato(519))
			.ShowTextAt(470, CoordY, FormattaADestra(Dato(520), 13, 2))

			CoordY = 725
			.ShowTextAt(126, CoordY, FormattaADestra(Dato(521), 13, 2))
			.ShowTextAt(239, CoordY, FormattaADestra(Dato(522), 13, 2))
			.ShowTextAt(356, CoordY, FormattaADestra(Dato(523), 13, 2))
			.ShowTextAt(470, CoordY, FormattaADestra(Dato(524), 13, 2))

			CoordY = 748
			.ShowTextAt(148, CoordY, Dato(525))
			.ShowTextAt(252, CoordY, Dato(526))

			' SalvaFile is the last step, so every field is already on the page when the document
			' is handed over.
			SalvaFile(THIS_PDF)

		End With

	End Sub


End Class

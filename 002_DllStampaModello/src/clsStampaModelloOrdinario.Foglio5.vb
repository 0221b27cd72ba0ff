' Fills the fifth page of a printed form by opening a PDF template and writing values from the
' Dato string array at fixed page coordinates. CreaFoglio5 reads the template from PathModelli and
' sets one 8‑point font. It then writes the CF and MODULO header fields, followed by rows of
' values taken at fixed Dato indexes, mostly through FormattaADestra. It finishes by passing the
' document to SalvaFile. Several code cells in Dato are changed in place, and those changes remain
' visible in the caller's array afterwards.
Imports PDFCreatorPilotLib.PDFDocument4
Imports PDFCreatorPilotLib
Imports ADODB
Imports System.Security

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Every Dato index from 261 to 410 that this method reads must exist in the array, or an
    ''' IndexOutOfRangeException is raised partway through the page. The caller must fill the array
    ''' before calling.
    ''' </summary>
    Public Sub CreaFoglio5(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        Dim NuovoDocumento As New PDFCreatorPilotLib.PDFDocument4Class
        Dim font_f3 As Integer
        Dim Modulo1, Modulo2 As String
        'apro il modello
        NuovoDocumento.SetLicenseData("Licensee Example", "YOUR-LICENSE-KEY")
        NuovoDocumento.Open(PathModelli & "\5.pdf", "")
        ' Lucida Console is monospaced, so each character has the same advance width. This keeps
        ' strings produced by FormattaADestra aligned inside their boxes.
        font_f3 = NuovoDocumento.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        Modulo1 = ""
        Modulo2 = ""
        NuovoDocumento.UseFont(font_f3, 8)
        NuovoDocumento.ShowTextAt(128, 27, CF)
        ' MODULO is drawn one character per cell, ending at x=560. "12" puts "1" at 544 and "2" at
        ' 560, while "7" puts "7" at 560. An empty or longer value prints nothing in these cells.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            NuovoDocumento.ShowTextAt(544, 27, Modulo1)
            NuovoDocumento.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            NuovoDocumento.ShowTextAt(560, 27, Modulo1)
        End If
        ' The variable y holds the vertical position of the current row and is reset before each
        ' group of fields. Moving a row means changing only this assignment.
        Dim y As Integer = 76
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(261), 11, 2))
        NuovoDocumento.ShowTextAt(224, y, FormattaADestra(Dato(262), 11, 2))
        NuovoDocumento.ShowTextAt(314, y, FormattaADestra(Dato(263), 13, 2))
        NuovoDocumento.ShowTextAt(417, y, FormattaADestra(Dato(264), 13, 2))
        y = 112
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(271), 11, 2))
        NuovoDocumento.ShowTextAt(224, y, FormattaADestra(Dato(272), 11, 2))
        NuovoDocumento.ShowTextAt(314, y, FormattaADestra(Dato(273), 13, 2))
        NuovoDocumento.ShowTextAt(417, y, FormattaADestra(Dato(274), 13, 2))
        ' Only the exact string "0" is cleared, so a value such as "00" or " 0" is still printed.
        ' Because Dato is an array, the caller also sees the cleared element.
        If Dato(275) = "0" Then Dato(275) = ""
        NuovoDocumento.ShowTextAt(518, y, Dato(275))
        y = 149
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(281), 11, 2))
        NuovoDocumento.ShowTextAt(224, y, FormattaADestra(Dato(282), 11, 2))
        NuovoDocumento.ShowTextAt(314, y, FormattaADestra(Dato(283), 13, 2))
        NuovoDocumento.ShowTextAt(417, y, FormattaADestra(Dato(284), 13, 2))
        If Dato(285) = "0" Then Dato(285) = ""
        NuovoDocumento.ShowTextAt(518, y, Dato(285))
        y = 184
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(291), 11, 2))
        NuovoDocumento.ShowTextAt(224, y, FormattaADestra(Dato(292), 11, 2))
        ' This row passes 11 as the second argument in all four columns, while the rows above pass
        ' 13 in the third and fourth columns. Each box uses its own value.
        NuovoDocumento.ShowTextAt(314, y, FormattaADestra(Dato(293), 11, 2))
        NuovoDocumento.ShowTextAt(417, y, FormattaADestra(Dato(294), 11, 2))
        y = 220
        ' The indexes jump from 302 to 311 within this row, so the last two cells take a different
        ' group of Dato entries from the first two.
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(301), 13, 2))
        NuovoDocumento.ShowTextAt(224, y, FormattaADestra(Dato(302), 13, 2))
        NuovoDocumento.ShowTextAt(370, y, FormattaADestra(Dato(311), 13, 2))
        NuovoDocumento.ShowTextAt(474, y, FormattaADestra(Dato(312), 13, 2))
        y = 255
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(321), 11, 2))
        NuovoDocumento.ShowTextAt(218, y, FormattaADestra(Dato(322), 11, 2))
        ' Dato(323) is turned into printable text by DaBooleanAX rather than printed directly. The
        ' same applies to Dato(328) in the next row.
        NuovoDocumento.ShowTextAt(300, y, DaBooleanAX(Dato(323)))
        NuovoDocumento.ShowTextAt(338, y, FormattaADestra(Dato(324), 11, 2))
        ' Dato(325) is printed as received, with no formatting and no clearing of "0".
        NuovoDocumento.ShowTextAt(424, y, Dato(325))
        NuovoDocumento.ShowTextAt(494, y, FormattaADestra(Dato(326), 11, 2))
        y = 292
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(327), 11, 2))
        NuovoDocumento.ShowTextAt(239, y, DaBooleanAX(Dato(328)))
        NuovoDocumento.ShowTextAt(288, y, FormattaADestra(Dato(331), 11, 2))
        NuovoDocumento.ShowTextAt(391, y, FormattaADestra(Dato(332), 11, 2))
        NuovoDocumento.ShowTextAt(497, y, FormattaADestra(Dato(333), 11, 2))
        y = 316
        ' In each triple on this row and the next, the code cell is cleared when it is "0", and
        ' the amount beside it is formatted.
        If Dato(341) = "0" Then Dato(341) = ""
        NuovoDocumento.ShowTextAt(133, y, Dato(341))
        NuovoDocumento.ShowTextAt(168, y, FormattaADestra(Dato(342), 13, 2))
        If Dato(343) = "0" Then Dato(343) = ""
        NuovoDocumento.ShowTextAt(252, y, Dato(343))
        NuovoDocumento.ShowTextAt(287, y, FormattaADestra(Dato(344), 13, 2))
        If Dato(345) = "0" Then Dato(345) = ""
        NuovoDocumento.ShowTextAt(370, y, Dato(345))
        NuovoDocumento.ShowTextAt(407, y, FormattaADestra(Dato(346), 13, 2))
        y = 340
        If Dato(347) = "0" Then Dato(347) = ""
        NuovoDocumento.ShowTextAt(133, y, Dato(347))
        NuovoDocumento.ShowTextAt(168, y, FormattaADestra(Dato(348), 13, 2))
        If Dato(349) = "0" Then Dato(349) = ""
        NuovoDocumento.ShowTextAt(252, y, Dato(349))
        NuovoDocumento.ShowTextAt(287, y, FormattaADestra(Dato(350), 13, 2))
        If Dato(351) = "0" Then Dato(351) = ""
        NuovoDocumento.ShowTextAt(370, y, Dato(351))
        NuovoDocumento.ShowTextAt(407, y, FormattaADestra(Dato(352), 13, 2))
        y = 364
        ' Indexes 361 to 385 run in order across a grid of four columns per row, all formatted
        ' with 16. The rows at y=542 and y=580 are shorter, with two and three cells.
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(361), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(362), 16, 2))
        NuovoDocumento.ShowTextAt(361, y, FormattaADestra(Dato(363), 16, 2))
        NuovoDocumento.ShowTextAt(474, y, FormattaADestra(Dato(364), 16, 2))
        y = 400
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(365), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(366), 16, 2))
        NuovoDocumento.ShowTextAt(361, y, FormattaADestra(Dato(367), 16, 2))
        NuovoDocumento.ShowTextAt(474, y, FormattaADestra(Dato(368), 16, 2))
        y = 436
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(369), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(370), 16, 2))
        NuovoDocumento.ShowTextAt(361, y, FormattaADestra(Dato(371), 16, 2))
        NuovoDocumento.ShowTextAt(474, y, FormattaADestra(Dato(372), 16, 2))
        y = 470
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(373), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(374), 16, 2))
        NuovoDocumento.ShowTextAt(361, y, FormattaADestra(Dato(375), 16, 2))
        NuovoDocumento.ShowTextAt(474, y, FormattaADestra(Dato(376), 16, 2))
        y = 508
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(377), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(378), 16, 2))
        NuovoDocumento.ShowTextAt(361, y, FormattaADestra(Dato(379), 16, 2))
        NuovoDocumento.ShowTextAt(474, y, FormattaADestra(Dato(380), 16, 2))
        y = 542
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(381), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(382), 16, 2))
        y = 580
        NuovoDocumento.ShowTextAt(134, y, FormattaADestra(Dato(383), 16, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(384), 16, 2))
        NuovoDocumento.ShowTextAt(361, y, FormattaADestra(Dato(385), 16, 2))
        y = 616
        ' This row mixes cleared code cells (391, 395) with formatted amounts that use different
        ' second arguments: 12, 15 and 11.
        If Dato(391) = "0" Then Dato(391) = ""
        NuovoDocumento.ShowTextAt(129, y, Dato(391))
        NuovoDocumento.ShowTextAt(173, y, FormattaADestra(Dato(392), 12, 2))
        NuovoDocumento.ShowTextAt(248, y, FormattaADestra(Dato(393), 15, 2))
        NuovoDocumento.ShowTextAt(353, y, FormattaADestra(Dato(394), 11, 2))
        If Dato(395) = "0" Then Dato(395) = ""
        NuovoDocumento.ShowTextAt(446, y, Dato(395))
        NuovoDocumento.ShowTextAt(483, y, FormattaADestra(Dato(396), 11, 2))
        y = 640
        If Dato(397) = "0" Then Dato(397) = ""
        NuovoDocumento.ShowTextAt(134, y, Dato(397))
        NuovoDocumento.ShowTextAt(218, y, FormattaADestra(Dato(398), 11, 2))
        ' Dato(399) is printed raw, unlike the amount at 398 on the same row.
        NuovoDocumento.ShowTextAt(333, y, Dato(399))
        y = 700
        ' The rows at y=700 and y=737 follow the same pattern. A code cell is cleared when it is
        ' "0", followed by four amounts formatted with 11.
        If Dato(400) = "0" Then Dato(400) = ""
        NuovoDocumento.ShowTextAt(133, y, Dato(400))
        NuovoDocumento.ShowTextAt(180, y, FormattaADestra(Dato(401), 11, 2))
        NuovoDocumento.ShowTextAt(280, y, FormattaADestra(Dato(402), 11, 2))
        NuovoDocumento.ShowTextAt(381, y, FormattaADestra(Dato(403), 11, 2))
        NuovoDocumento.ShowTextAt(481, y, FormattaADestra(Dato(404), 11, 2))
        y = 737
        If Dato(405) = "0" Then Dato(405) = ""
        NuovoDocumento.ShowTextAt(133, y, Dato(405))
        NuovoDocumento.ShowTextAt(180, y, FormattaADestra(Dato(406), 11, 2))
        NuovoDocumento.ShowTextAt(280, y, FormattaADestra(Dato(407), 11, 2))
        NuovoDocumento.ShowTextAt(381, y, FormattaADestra(Dato(408), 11, 2))
        NuovoDocumento.ShowTextAt(481, y, FormattaADestra(Dato(409), 11, 2))
        y = 759
        ' Dato(410) is written unformatted on the last line of the page.
        NuovoDocumento.ShowTextAt(133, y, Dato(410))

        ' Writing the output is left to SalvaFile. No text is added to the page after this call.
        SalvaFile(NuovoDocumento)

    End Sub


End Class

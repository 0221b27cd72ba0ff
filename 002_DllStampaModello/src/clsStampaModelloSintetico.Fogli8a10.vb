' Fills three fixed PDF templates, 8.pdf, 9.pdf and 10.pdf, taken from the PathModelli folder, by
' writing string values at hard-coded page coordinates. Each method runs the same sequence: create
' a PDFDocument4, set license data, open the template, register and select 8-point Lucida Console,
' place text with ShowTextAt, then pass the document to SalvaFile. The font is selected before any
' ShowTextAt call because every text call draws with the current font. CreaFoglio8 and CreaFoglio9
' do nothing, and save nothing, when Dato(1) is empty. CreaFoglio10 always produces its sheet.
Imports System.IO
Imports PDFCreatorPilotLib
Imports ZallaFenGestioneErrore

Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Draws a header with CF and the module number, then five repeated blocks of fields taken from
    ''' Dato indices 1–16, 101–116, 201–216, 301–316 and 401–416. Each block sits about 120 points
    ''' below the previous one. Dato must reach at least index 416.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim PDFDOC As PDFCreatorPilotLib.PDFDocument4
        Dim IndiceFont As Integer
        Dim Modulo1 As String
        Dim Modulo2 As String

        PDFDOC = New PDFCreatorPilotLib.PDFDocument4Class
        Modulo1 = ""
        Modulo2 = ""

        ' An empty first field means the sheet is not produced, so neither text nor SalvaFile is
        ' reached.
        If Len(Dato(1)) = 0 Then Exit Sub

        PDFDOC.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFDOC.Open(PathModelli & "\8.pdf", "")

        'Aggiungo i campi
        IndiceFont = PDFDOC.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        PDFDOC.UseFont(IndiceFont, 8)
        PDFDOC.ShowTextAt(128, 27, CF)
        ' The module number is placed in two boxes, right-aligned. "12" puts "1" at x 544 and "2"
        ' at x 560, while "7" goes only to x 560. Any other length prints no module number.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            PDFDOC.ShowTextAt(544, 27, Modulo1)
            PDFDOC.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            PDFDOC.ShowTextAt(560, 27, Modulo1)
        End If


        ' Values equal to "0" become empty strings so their boxes print blank. Arrays are
        ' reference types, so these writes also change the caller's array even though Dato is
        ' passed ByVal.
        If Dato(5) = "0" Then Dato(5) = ""
        If Dato(14) = "0" Then Dato(14) = ""
        If Dato(15) = "0" Then Dato(15) = ""
        If Dato(101) = "0" Then Dato(101) = ""
        If Dato(105) = "0" Then Dato(105) = ""
        If Dato(114) = "0" Then Dato(114) = ""
        If Dato(115) = "0" Then Dato(115) = ""
        If Dato(201) = "0" Then Dato(201) = ""
        If Dato(205) = "0" Then Dato(205) = ""
        If Dato(214) = "0" Then Dato(214) = ""
        If Dato(215) = "0" Then Dato(215) = ""
        If Dato(301) = "0" Then Dato(301) = ""
        If Dato(305) = "0" Then Dato(305) = ""
        If Dato(314) = "0" Then Dato(314) = ""
        If Dato(315) = "0" Then Dato(315) = ""
        If Dato(401) = "0" Then Dato(401) = ""
        If Dato(405) = "0" Then Dato(405) = ""
        If Dato(413) = "0" Then Dato(413) = ""
        If Dato(414) = "0" Then Dato(414) = ""
        If Dato(415) = "0" Then Dato(415) = ""

        PDFDOC.ShowTextAt(118, 108, Dato(1))
        ' Flag fields are blanked when "0" before DaBooleanAX receives them. The same pattern
        ' repeats for indices 3 and 16 and for their counterparts in every later block.
        If Dato(2) = "0" Then Dato(2) = ""
        PDFDOC.ShowTextAt(190, 108, DaBooleanAX(Dato(2)))
        If Dato(3) = "0" Then Dato(3) = ""
        PDFDOC.ShowTextAt(247, 108, DaBooleanAX(Dato(3)))
        PDFDOC.ShowTextAt(305, 108, Dato(4))
        PDFDOC.ShowTextAt(384, 108, Dato(5))

        PDFDOC.ShowTextAt(118, 145, Dato(6))
        PDFDOC.ShowTextAt(449, 145, Dato(7))
        PDFDOC.ShowTextAt(492, 145, Dato(8))

        PDFDOC.ShowTextAt(118, 170, Dato(9))
        PDFDOC.ShowTextAt(197, 170, Dato(10))
        PDFDOC.ShowTextAt(485, 170, Dato(11))
        PDFDOC.ShowTextAt(514, 170, Dato(12))
        PDFDOC.ShowTextAt(543, 170, Dato(13))

        ' Indices 14 and 15 go through FormattaADestra with 11 and 2. A value that was "0" reaches
        ' it already emptied by the blanking above.
        PDFDOC.ShowTextAt(118, 195, FormattaADestra(Dato(14), 11, 2))
        PDFDOC.ShowTextAt(213, 195, FormattaADestra(Dato(15), 11, 2))
        If Dato(16) = "0" Then Dato(16) = ""
        PDFDOC.ShowTextAt(332, 195, DaBooleanAX(Dato(16)))

        ' The second block uses the first block's layout, with indices offset by 100 and rows
        ' shifted down about 120 points. A few x or y positions differ by two or three points
        ' between blocks.
        PDFDOC.ShowTextAt(120, 228, Dato(101))
        If Dato(102) = "0" Then Dato(102) = ""
        PDFDOC.ShowTextAt(190, 228, DaBooleanAX(Dato(102)))
        If Dato(103) = "0" Then Dato(103) = ""
        PDFDOC.ShowTextAt(247, 228, DaBooleanAX(Dato(103)))
        PDFDOC.ShowTextAt(305, 228, Dato(104))
        PDFDOC.ShowTextAt(384, 228, Dato(105))

        PDFDOC.ShowTextAt(118, 266, Dato(106))
        PDFDOC.ShowTextAt(449, 266, Dato(107))
        PDFDOC.ShowTextAt(492, 263, Dato(108))

        PDFDOC.ShowTextAt(118, 290, Dato(109))
        PDFDOC.ShowTextAt(197, 290, Dato(110))
        PDFDOC.ShowTextAt(485, 290, Dato(111))
        PDFDOC.ShowTextAt(514, 290, Dato(112))
        PDFDOC.ShowTextAt(543, 290, Dato(113))

        PDFDOC.ShowTextAt(118, 312, FormattaADestra(Dato(114), 11, 2))
        PDFDOC.ShowTextAt(213, 312, FormattaADestra(Dato(115), 11, 2))
        If Dato(116) = "0" Then Dato(116) = ""
        PDFDOC.ShowTextAt(332, 312, DaBooleanAX(Dato(116)))

        PDFDOC.ShowTextAt(120, 348, Dato(201))
        If Dato(202) = "0" Then Dato(202) = ""
        PDFDOC.ShowTextAt(190, 348, DaBooleanAX(Dato(202)))
        If Dato(203) = "0" Then Dato(203) = ""
        PDFDOC.ShowTextAt(247, 348, DaBooleanAX(Dato(203)))
        PDFDOC.ShowTextAt(305, 348, Dato(204))
        PDFDOC.ShowTextAt(384, 348, Dato(205))

        PDFDOC.ShowTextAt(120, 384, Dato(206))
        PDFDOC.ShowTextAt(451, 384, Dato(207))
        PDFDOC.ShowTextAt(492, 384, Dato(208))

        PDFDOC.ShowTextAt(120, 409, Dato(209))
        PDFDOC.ShowTextAt(200, 409, Dato(210))
        PDFDOC.ShowTextAt(485, 409, Dato(211))
        PDFDOC.ShowTextAt(514, 409, Dato(212))
        PDFDOC.ShowTextAt(543, 409, Dato(213))

        PDFDOC.ShowTextAt(118, 432, FormattaADestra(Dato(214), 11, 2))
        PDFDOC.ShowTextAt(213, 432, FormattaADestra(Dato(215), 11, 2))
        If Dato(216) = "0" Then Dato(216) = ""
        PDFDOC.ShowTextAt(332, 432, DaBooleanAX(Dato(216)))

        PDFDOC.ShowTextAt(120, 468, Dato(301))
        If Dato(302) = "0" Then Dato(302) = ""
        PDFDOC.ShowTextAt(190, 468, DaBooleanAX(Dato(302)))
        If Dato(303) = "0" Then Dato(303) = ""
        PDFDOC.ShowTextAt(247, 468, DaBooleanAX(Dato(303)))
        PDFDOC.ShowTextAt(305, 468, Dato(304))
        PDFDOC.ShowTextAt(386, 468, Dato(305))

        PDFDOC.ShowTextAt(120, 505, Dato(306))
        PDFDOC.ShowTextAt(451, 505, Dato(307))
        PDFDOC.ShowTextAt(494, 505, Dato(308))

        PDFDOC.ShowTextAt(118, 529, Dato(309))
        PDFDOC.ShowTextAt(197, 529, Dato(310))
        PDFDOC.ShowTextAt(485, 529, Dato(311))
        PDFDOC.ShowTextAt(514, 529, Dato(312))
        PDFDOC.ShowTextAt(543, 529, Dato(313))

        PDFDOC.ShowTextAt(118, 551, FormattaADestra(Dato(314), 11, 2))
        PDFDOC.ShowTextAt(213, 551, FormattaADestra(Dato(315), 11, 2))
        If Dato(316) = "0" Then Dato(316) = ""
        PDFDOC.ShowTextAt(332, 551, DaBooleanAX(Dato(316)))

        PDFDOC.ShowTextAt(120, 589, Dato(401))
        If Dato(402) = "0" Then Dato(402) = ""
        PDFDOC.ShowTextAt(190, 589, DaBooleanAX(Dato(402)))
        If Dato(403) = "0" Then Dato(403) = ""
        PDFDOC.ShowTextAt(247, 589, DaBooleanAX(Dato(403)))
        PDFDOC.ShowTextAt(305, 589, Dato(404))
        PDFDOC.ShowTextAt(384, 589, Dato(405))

        PDFDOC.ShowTextAt(118, 625, Dato(406))
        PDFDOC.ShowTextAt(454, 625, Dato(407))
        PDFDOC.ShowTextAt(494, 625, Dato(408))

        PDFDOC.ShowTextAt(118, 649, Dato(409))
        PDFDOC.ShowTextAt(197, 649, Dato(410))
        PDFDOC.ShowTextAt(485, 649, Dato(411))
        PDFDOC.ShowTextAt(514, 649, Dato(412))
        PDFDOC.ShowTextAt(543, 649, Dato(413))

        PDFDOC.ShowTextAt(118, 672, FormattaADestra(Dato(414), 11, 2))
        PDFDOC.ShowTextAt(213, 672, FormattaADestra(Dato(415), 11, 2))
        If Dato(416) = "0" Then Dato(416) = ""
        PDFDOC.ShowTextAt(332, 672, DaBooleanAX(Dato(416)))

        'Salvo il file
        SalvaFile(PDFDOC)
    End Sub

    ''' <summary>
    ''' Fills the sheet from Dato(1) and Dato(12) through Dato(20). Indices 2 to 11 are never read,
    ''' and the array needs at least 21 elements.
    ''' </summary>
    Public Sub CreaFoglio9(ByVal Dato() As String)
        Dim PDFDOC As PDFCreatorPilotLib.PDFDocument4
        Dim IndiceFont As Integer

        PDFDOC = New PDFCreatorPilotLib.PDFDocument4Class

        If Len(Dato(1)) = 0 Then Exit Sub

        PDFDOC.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFDOC.Open(PathModelli & "\9.pdf", "")

        'Aggiungo i campi
        IndiceFont = PDFDOC.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        PDFDOC.UseFont(IndiceFont, 8)


        PDFDOC.ShowTextAt(108, 158, Dato(1))
        PDFDOC.ShowTextAt(108, 230, Dato(12))
        PDFDOC.ShowTextAt(108, 280, Dato(13))
        PDFDOC.ShowTextAt(320, 280, Dato(14))
        PDFDOC.ShowTextAt(542, 280, Dato(15))
        ' Indices 16 to 19 share row 330 at x 108, 151, 180 and 223, so their values print side by
        ' side on one line.
        PDFDOC.ShowTextAt(108, 330, Dato(16))
        PDFDOC.ShowTextAt(151, 330, Dato(17))
        PDFDOC.ShowTextAt(180, 330, Dato(18))
        PDFDOC.ShowTextAt(223, 330, Dato(19))
        PDFDOC.ShowTextAt(519, 330, Dato(20))

        'Salvo il file
        SalvaFile(PDFDOC)
    End Sub

    ''' <summary>
    ''' Prints CFSPEZZATO indices 1 to 16 in the header row at y 31. Index 0 is never read, and each
    ''' entry is drawn in its own box.
    ''' </summary>
    Public Sub CreaFoglio10(ByVal CFSPEZZATO() As String)
        Dim PDFDOC As PDFCreatorPilotLib.PDFDocument4
        Dim IndiceFont As Integer

        PDFDOC = New PDFCreatorPilotLib.PDFDocument4Class

        PDFDOC.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFDOC.Open(PathModelli & "\10.pdf", "")

        'Aggiungo i campi
        IndiceFont = PDFDOC.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        PDFDOC.UseFont(IndiceFont, 8)

        ' x starts at 92 and advances 14 points per entry, so the sixteenth entry lands at 92 + 15
        ' × 14 = 302.
        Dim xpos As Short = 92
        For k As Integer = 1 To 16
            PDFDOC.ShowTextAt(xpos, 31, CFSPEZZATO(k))
            ' The sum is an Integer, so CShort converts it back to Short for the assignment.
            ' Sixteen steps keep the value far below the limit of Short.
            xpos = CShort(xpos + 14)
        Next

        'Salvo il file
        SalvaFile(PDFDOC)
    End Sub
End Class

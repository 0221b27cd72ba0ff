' Fills one page of a printed form by opening the PDF template "14.pdf" from PathModelli and
' writing text at fixed page coordinates, then handing the document to SalvaFile. The form has a
' header (tax code and module number) and five identical blocks of 16 fields. Block k reads
' Dato(k*100+1) to Dato(k*100+16) for k = 0 to 4 and prints them 120 points lower than the block
' before, starting at y = 106. Each value is first adjusted (zeros blanked, empties turned into
' "0"), then placed.
Option Strict Off
Option Explicit On
Imports PDFCreatorPilotLib
Imports ZallaFenGestioneErrore
Imports ADODB
Imports System.Drawing.Printing


Partial Public Class clsStampaModelloOrdinario
	
	''' <summary>
	''' Dato must reach at least index 416. Arrays are reference types, so the in-place edits below
	''' to Dato are visible to the caller after this returns.
	''' </summary>
	Public Sub CreaFoglio14(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
		
		Dim Pdf As New PDFCreatorPilotLib.PDFDocument4Class
		Dim fontNumberTitoloRosso As Integer
		
		Dim Modulo1 As String
		Dim Modulo2 As String
		
		Modulo1 = ""
		Modulo2 = ""
		
		Pdf.SetLicenseData("Example Licensee", "LICENSE-KEY-PLACEHOLDER")
		
		' The template must be opened before any font or text call, because all later text is
		' drawn onto its page.
		Pdf.Open(PathModelli & "\14.pdf", "")
		
		' A monospaced face at size 8 is used for every value on the page, since no other font is
		' selected later.
		fontNumberTitoloRosso = Pdf.AddFont("Lucida Console", False, False, False, False, fontCharset.DEFAULT_CHARSET)
		Pdf.UseFont(fontNumberTitoloRosso, 8)
		
		'***************INSERIMENTO DATI***************
		
		Pdf.ShowTextAt(128, 27, CF)
		
		' A two-character module number is split into one character per box (x 544 and 560). A
		' single character goes into the right box only, e.g. "7" prints at 560 and "12" prints
		' "1" at 544 and "2" at 560. Any other length, including empty, prints nothing.
		If Len(MODULO) = 2 Then
			Modulo1 = Mid(MODULO, 1, 1)
			Modulo2 = Mid(MODULO, 2, 1)
			Pdf.ShowTextAt(544, 27, Modulo1)
			Pdf.ShowTextAt(560, 27, Modulo2)
		ElseIf Len(MODULO) = 1 Then 
			Modulo1 = Mid(MODULO, 1, 1)
			Pdf.ShowTextAt(560, 27, Modulo1)
		End If
		
		
		' A value of exactly "0" in these fields becomes an empty string, so those boxes stay
		' blank instead of showing a zero. Only the literal "0" matches, so "0.00" or "00" are
		' still printed.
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
		
		
		Pdf.ShowTextAt(118, 106, Dato(1))
		
		' An empty input here becomes "0" before it goes to DaBooleanAX, so that call never
		' receives an empty string. The same step is used for fields 2, 3 and 16 of every block.
		If Len(Dato(2)) = 0 Then Dato(2) = "0"
		Pdf.ShowTextAt(190, 106, DaBooleanAX(Dato(2)))
		If Len(Dato(3)) = 0 Then Dato(3) = "0"
		Pdf.ShowTextAt(247, 106, DaBooleanAX(Dato(3)))
		
		Pdf.ShowTextAt(305, 106, Dato(4))
		Pdf.ShowTextAt(384, 106, Dato(5))
		' The second row of each block sits 37 points below the first. Field 8 is drawn 3 points
		' higher than the rest of its row.
		Pdf.ShowTextAt(118, 143, Dato(6))
		Pdf.ShowTextAt(449, 143, Dato(7))
		Pdf.ShowTextAt(492, 140, Dato(8))
		Pdf.ShowTextAt(118, 167, Dato(9))
		Pdf.ShowTextAt(197, 167, Dato(10))
		Pdf.ShowTextAt(485, 167, Dato(11))
		Pdf.ShowTextAt(514, 167, Dato(12))
		Pdf.ShowTextAt(543, 167, Dato(13))
		' Fields 14 and 15 go through FormattaADestra with arguments 11 and 2 before printing.
		' Fields blanked above therefore reach it as empty strings.
		Pdf.ShowTextAt(118, 190, FormattaADestra(Dato(14), 11, 2))
		Pdf.ShowTextAt(213, 190, FormattaADestra(Dato(15), 11, 2))
		If Len(Dato(16)) = 0 Then Dato(16) = "0"
		Pdf.ShowTextAt(332, 190, DaBooleanAX(Dato(16)))
		
		
		' The second block repeats the first block's layout with indices offset by 100 and y
		' offset by 120 (106 becomes 226).
		Pdf.ShowTextAt(118, 226, Dato(101))
		
		If Len(Dato(102)) = 0 Then Dato(102) = "0"
		Pdf.ShowTextAt(190, 226, DaBooleanAX(Dato(102)))
		If Len(Dato(103)) = 0 Then Dato(103) = "0"
		Pdf.ShowTextAt(247, 226, DaBooleanAX(Dato(103)))
		
		Pdf.ShowTextAt(305, 226, Dato(104))
		Pdf.ShowTextAt(384, 226, Dato(105))
		Pdf.ShowTextAt(118, 263, Dato(106))
		Pdf.ShowTextAt(449, 263, Dato(107))
		Pdf.ShowTextAt(492, 260, Dato(108))
		Pdf.ShowTextAt(118, 287, Dato(109))
		Pdf.ShowTextAt(197, 287, Dato(110))
		Pdf.ShowTextAt(485, 287, Dato(111))
		Pdf.ShowTextAt(514, 287, Dato(112))
		Pdf.ShowTextAt(543, 287, Dato(113))
		Pdf.ShowTextAt(118, 310, FormattaADestra(Dato(114), 11, 2))
		Pdf.ShowTextAt(213, 310, FormattaADestra(Dato(115), 11, 2))
		If Len(Dato(116)) = 0 Then Dato(116) = "0"
		Pdf.ShowTextAt(332, 310, DaBooleanAX(Dato(116)))
		
		Pdf.ShowTextAt(118, 346, Dato(201))
		
		If Len(Dato(202)) = 0 Then Dato(202) = "0"
		Pdf.ShowTextAt(190, 346, DaBooleanAX(Dato(202)))
		If Len(Dato(203)) = 0 Then Dato(203) = "0"
		Pdf.ShowTextAt(247, 346, DaBooleanAX(Dato(203)))
		
		Pdf.ShowTextAt(305, 346, Dato(204))
		Pdf.ShowTextAt(384, 346, Dato(205))
		Pdf.ShowTextAt(118, 382, Dato(206))
		Pdf.ShowTextAt(449, 382, Dato(207))
		Pdf.ShowTextAt(492, 379, Dato(208))
		Pdf.ShowTextAt(118, 407, Dato(209))
		Pdf.ShowTextAt(197, 407, Dato(210))
		Pdf.ShowTextAt(485, 407, Dato(211))
		Pdf.ShowTextAt(514, 407, Dato(212))
		Pdf.ShowTextAt(543, 407, Dato(213))
		Pdf.ShowTextAt(118, 430, FormattaADestra(Dato(214), 11, 2))
		Pdf.ShowTextAt(213, 430, FormattaADestra(Dato(215), 11, 2))
		If Len(Dato(216)) = 0 Then Dato(216) = "0"
		Pdf.ShowTextAt(332, 430, DaBooleanAX(Dato(216)))
		
		Pdf.ShowTextAt(118, 466, Dato(301))
		
		If Len(Dato(302)) = 0 Then Dato(302) = "0"
		Pdf.ShowTextAt(190, 466, DaBooleanAX(Dato(302)))
		If Len(Dato(303)) = 0 Then Dato(303) = "0"
		Pdf.ShowTextAt(247, 466, DaBooleanAX(Dato(303)))
		
		Pdf.ShowTextAt(305, 466, Dato(304))
		Pdf.ShowTextAt(384, 466, Dato(305))
		Pdf.ShowTextAt(118, 503, Dato(306))
		Pdf.ShowTextAt(449, 503, Dato(307))
		Pdf.ShowTextAt(492, 500, Dato(308))
		Pdf.ShowTextAt(118, 527, Dato(309))
		Pdf.ShowTextAt(197, 527, Dato(310))
		Pdf.ShowTextAt(485, 527, Dato(311))
		Pdf.ShowTextAt(514, 527, Dato(312))
		Pdf.ShowTextAt(543, 527, Dato(313))
		Pdf.ShowTextAt(118, 549, FormattaADestra(Dato(314), 11, 2))
		Pdf.ShowTextAt(213, 549, FormattaADestra(Dato(315), 11, 2))
		If Len(Dato(316)) = 0 Then Dato(316) = "0"
		Pdf.ShowTextAt(332, 549, DaBooleanAX(Dato(316)))
		
		Pdf.ShowTextAt(118, 586, Dato(401))
		
		If Len(Dato(402)) = 0 Then Dato(402) = "0"
		Pdf.ShowTextAt(190, 586, DaBooleanAX(Dato(402)))
		If Len(Dato(403)) = 0 Then Dato(403) = "0"
		Pdf.ShowTextAt(247, 586, DaBooleanAX(Dato(403)))
		
		Pdf.ShowTextAt(305, 586, Dato(404))
		Pdf.ShowTextAt(384, 586, Dato(405))
		Pdf.ShowTextAt(118, 622, Dato(406))
		Pdf.ShowTextAt(449, 622, Dato(407))
		Pdf.ShowTextAt(492, 619, Dato(408))
		Pdf.ShowTextAt(118, 647, Dato(409))
		Pdf.ShowTextAt(197, 647, Dato(410))
		Pdf.ShowTextAt(485, 647, Dato(411))
		Pdf.ShowTextAt(514, 647, Dato(412))
		Pdf.ShowTextAt(543, 647, Dato(413))
		Pdf.ShowTextAt(118, 670, FormattaADestra(Dato(414), 11, 2))
		Pdf.ShowTextAt(213, 670, FormattaADestra(Dato(415), 11, 2))
		If Len(Dato(416)) = 0 Then Dato(416) = "0"
		Pdf.ShowTextAt(332, 670, DaBooleanAX(Dato(416)))
		
		' Saving happens only after all five blocks are written, so every field placed above ends
		' up in the document passed to SalvaFile.
		SalvaFile(Pdf)
		
	End Sub
	
	
End Class

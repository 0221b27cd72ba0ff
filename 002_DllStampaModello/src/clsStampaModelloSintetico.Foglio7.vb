Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Sheet 7 prints one quadro H module: Dato(n) holds AU001n, cells 1 to 138, as IniziaStampa
    ''' gathers them. The cells sit as on the ordinario's quadro H sheet.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' No error handler is set in this sub, so a failure here goes to the active handler of the
        ' caller, IniziaStampa, and the rest of this page, including SalvaFile, is skipped.
        Dim PDFDOC As PDFCreatorPilotLib.PDFDocument4 = New PDFCreatorPilotLib.PDFDocument4Class
        Dim IndiceFont As Integer
        Dim RigaNum As Integer = 0

        PDFDOC.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFDOC.Open(PathModelli & "\7.pdf", "")
        IndiceFont = PDFDOC.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        PDFDOC.UseFont(IndiceFont, 8)
        PDFDOC.ShowTextAt(128, 27, CF)
        ' Example: "12" prints 1 at x=544 and 2 at x=560, "3" prints only at x=560, and "" or
        ' "123" prints nothing.
        If Len(MODULO) = 2 Then
            PDFDOC.ShowTextAt(544, 27, Mid(MODULO, 1, 1))
            PDFDOC.ShowTextAt(560, 27, Mid(MODULO, 2, 1))
        ElseIf Len(MODULO) = 1 Then
            PDFDOC.ShowTextAt(560, 27, MODULO)
        End If

        'PARTE 1 ------  

        RigaNum = 100
        ' Each Dato(n) is placed by index, so the cell numbers here must match the AU001n numbers
        ' that IniziaStampa copies into UI.
        PDFDOC.ShowTextAt(131, RigaNum, Dato(1))
        ' The y steps vary (100, 135, 171, 205, 241, 277, 314, 347), so each row keeps its own
        ' fixed value instead of a constant step as on page 6.
        RigaNum = 135
        PDFDOC.ShowTextAt(168, RigaNum, Dato(2))
        ' Dato(3) and Dato(36) go through DaBooleanAX, while the other numeric cells go through
        ' FormattaADestra.
        PDFDOC.ShowTextAt(225, RigaNum, DaBooleanAX(Dato(3)))
        ' FormattaADestra gets 18 in part 1, 13 in the rows at y=699 and 720, and 11 in the rows
        ' at y=772 and 808.
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(4), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(5), 18, 2))

        RigaNum = 171
        PDFDOC.ShowTextAt(131, RigaNum, Dato(6))
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(7), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(8), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(9), 18, 2))

        RigaNum = 205
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(10), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(11), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(12), 18, 2))

        RigaNum = 241
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(13), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(14), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(15), 18, 2))

        RigaNum = 277
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(16), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(17), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(18), 18, 2))

        RigaNum = 314
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(19), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(20), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(21), 18, 2))


        RigaNum = 347
        ' Cells 23 to 28 are not placed. IniziaStampa never reads AU001023 to AU001028, so those
        ' cells stay empty anyway.
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(22), 18, 2))

        RigaNum = 385
        ' Dato(29) and Dato(30) are printed without formatting. Cell 31 is skipped and stays empty
        ' in UI.
        PDFDOC.ShowTextAt(168, RigaNum, Dato(29))
        PDFDOC.ShowTextAt(312, RigaNum, Dato(30))

        RigaNum = 420
        PDFDOC.ShowTextAt(168, RigaNum, Dato(32))
        PDFDOC.ShowTextAt(312, RigaNum, Dato(33))
        RigaNum = 457
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(34), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(35), 18, 2))
        PDFDOC.ShowTextAt(464, RigaNum, DaBooleanAX(Dato(36)))
        RigaNum = 493
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(37), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(38), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(39), 18, 2))

        RigaNum = 533
        ' Cell 40 is skipped here, as it is in IniziaStampa. Cells 43 to 51 are also skipped, so
        ' the next cell placed is Dato(52).
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(41), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(42), 18, 2))
        RigaNum = 556
        ' Dato(52) is printed without formatting, and only Dato(53) beside it is formatted.
        PDFDOC.ShowTextAt(312, RigaNum, Dato(52))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(53), 18, 2))
        RigaNum = 581
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(54), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(55), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(56), 18, 2))

        RigaNum = 605
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(57), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(58), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(59), 18, 2))

        RigaNum = 627
        PDFDOC.ShowTextAt(168, RigaNum, FormattaADestra(Dato(60), 18, 2))
        PDFDOC.ShowTextAt(312, RigaNum, FormattaADestra(Dato(61), 18, 2))
        PDFDOC.ShowTextAt(466, RigaNum, FormattaADestra(Dato(62), 18, 2))

        RigaNum = 661
        ' These three cells are printed without formatting at x=140, 291 and 444. The next cell
        ' placed is Dato(101).
        PDFDOC.ShowTextAt(140, RigaNum, Dato(71))
        PDFDOC.ShowTextAt(291, RigaNum, Dato(72))
        PDFDOC.ShowTextAt(444, RigaNum, Dato(73))



        'PARTE 2 ------  
        RigaNum = 699
        ' Part 2 has two rows of four cells, 101 to 104 and 105 to 108. The first cell of each row
        ' is printed without formatting.
        PDFDOC.ShowTextAt(140, RigaNum, Dato(101))
        PDFDOC.ShowTextAt(291, RigaNum, FormattaADestra(Dato(102), 13, 2))
        PDFDOC.ShowTextAt(377, RigaNum, FormattaADestra(Dato(103), 13, 2))
        PDFDOC.ShowTextAt(477, RigaNum, FormattaADestra(Dato(104), 13, 2))
        RigaNum = 720
        PDFDOC.ShowTextAt(140, RigaNum, Dato(105))
        PDFDOC.ShowTextAt(291, RigaNum, FormattaADestra(Dato(106), 13, 2))
        PDFDOC.ShowTextAt(377, RigaNum, FormattaADestra(Dato(107), 13, 2))
        PDFDOC.ShowTextAt(477, RigaNum, FormattaADestra(Dato(108), 13, 2))
        RigaNum = 772
        ' Cells 131 to 138 fill two rows of four at y=772 and 808, each using the same four x
        ' positions.
        PDFDOC.ShowTextAt(157, RigaNum, FormattaADestra(Dato(131), 11, 2))
        PDFDOC.ShowTextAt(257, RigaNum, FormattaADestra(Dato(132), 11, 2))
        PDFDOC.ShowTextAt(396, RigaNum, FormattaADestra(Dato(133), 11, 2))
        PDFDOC.ShowTextAt(490, RigaNum, FormattaADestra(Dato(134), 11, 2))
        RigaNum = 808
        PDFDOC.ShowTextAt(157, RigaNum, FormattaADestra(Dato(135), 11, 2))
        PDFDOC.ShowTextAt(257, RigaNum, FormattaADestra(Dato(136), 11, 2))
        PDFDOC.ShowTextAt(396, RigaNum, FormattaADestra(Dato(137), 11, 2))
        PDFDOC.ShowTextAt(490, RigaNum, FormattaADestra(Dato(138), 11, 2))

        ' SalvaFile runs once per call, so each H row read by IniziaStampa produces one saved page
        ' 7.
        SalvaFile(PDFDOC)

    End Sub
End Class

' Fills a fixed PDF form page, opened from PathModelli as 4.pdf, by writing text at hard-coded
' coordinates and then passing the document to SalvaFile. CreaFoglio4 first prints the header (CF
' and a one- or two-character MODULO), then normalises blank-as-zero and checkbox cells of DatoG
' in place. It then prints nine rows of DatoG and a second block taken from Dato indexes 701–775.
' The zero-blanking writes back into the caller's arrays, because arrays are passed by reference
' even when the parameter is ByVal.
Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' DatoG must allow index 67 and Dato index 775, or the indexing throws; PROGRESSIVO is not
    ''' read here.
    ''' </summary>
    Public Sub CreaFoglio4(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String, DatoG() As String)
        Dim Fs As New PDFCreatorPilotLib.PDFDocument4
        Dim Font As Integer
        Dim k As Short
        Dim Modulo1, Modulo2 As String
        Dim i As Integer

        Modulo1 = ""
        Modulo2 = ""

        Fs.SetLicenseData("Licenziatario Esempio", "LICENSE_KEY")
        Fs.Open(PathModelli & "\4.pdf", "")

        ' The font must be registered and selected before any ShowTextAt call, so every field uses
        ' Lucida Console at size 8.
        Font = Fs.AddFont("Lucida Console", False, False, False, False, 1)

        Fs.UseFont(Font, 8)
        Fs.ShowTextAt(128, 27, CF)
        ' A two-character MODULO is split across two boxes. For example, "12" puts "1" at x=544
        ' and "2" at x=560, while "7" goes only into the right box at 560. Any other length prints
        ' nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            Fs.ShowTextAt(544, 27, Modulo1)
            Fs.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Fs.ShowTextAt(560, 27, Modulo1)
        End If

        For k = 1 To 67
            Select Case k
                ' These indexes are the x=435, 473 and 500 cells of each row, so a literal "0"
                ' there prints as an empty box.
                Case 3, 7, 8, 9, 15, 16, 17, 23, 24, 25, 31, 32, 33, 39, 40, 41, 47, 48, 49, 55, 56, 57, 63, 64, 65
                    If DatoG(k) = "0" Then
                        DatoG(k) = ""
                    End If
                ' These indexes feed the x=545 column, which is drawn as a checkbox; empty values
                ' and values already "X" stay as they are.
                Case 1, 10, 18, 26, 34, 42, 50, 58, 66
                    If Len(DatoG(k)) > "0" Then
                        If DatoG(k) <> "X" Then
                            ' Relies on implicit String-to-Boolean conversion. "1" or "True"
                            ' becomes "X", and "0" or "False" becomes "". Non-numeric text other
                            ' than True/False raises a cast exception.
                            If DatoG(k) Then
                                DatoG(k) = "X"
                            Else
                                DatoG(k) = ""
                            End If
                        End If
                    End If
            End Select
        Next k

        ' Row y values step by about 12 points from 73 to 170. From the third row on, row r uses
        ' DatoG(11+8*(r-3)) through DatoG(18+8*(r-3)) across x = 139, 175, 213, 242, 435, 473,
        ' 500, 545.
        i = 73
        Fs.ShowTextAt(139, i, DatoG(1))
        Fs.ShowTextAt(242, i, DatoG(2))
        Fs.ShowTextAt(435, i, DatoG(3))
        i = 85
        Fs.ShowTextAt(139, i, DatoG(4))
        Fs.ShowTextAt(213, i, DatoG(5))
        Fs.ShowTextAt(242, i, DatoG(6))
        Fs.ShowTextAt(435, i, DatoG(7))
        Fs.ShowTextAt(473, i, DatoG(8))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(9), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(10))
        i = 98
        Fs.ShowTextAt(139, i, DatoG(11))
        Fs.ShowTextAt(175, i, DatoG(12))
        Fs.ShowTextAt(213, i, DatoG(13))
        Fs.ShowTextAt(242, i, DatoG(14))
        Fs.ShowTextAt(435, i, DatoG(15))
        Fs.ShowTextAt(473, i, DatoG(16))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(17), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(18))
        i = 110
        Fs.ShowTextAt(139, i, DatoG(19))
        Fs.ShowTextAt(175, i, DatoG(20))
        Fs.ShowTextAt(213, i, DatoG(21))
        Fs.ShowTextAt(242, i, DatoG(22))
        Fs.ShowTextAt(435, i, DatoG(23))
        Fs.ShowTextAt(473, i, DatoG(24))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(25), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(26))
        i = 122
        Fs.ShowTextAt(139, i, DatoG(27))
        Fs.ShowTextAt(175, i, DatoG(28))
        Fs.ShowTextAt(213, i, DatoG(29))
        Fs.ShowTextAt(242, i, DatoG(30))
        Fs.ShowTextAt(435, i, DatoG(31))
        Fs.ShowTextAt(473, i, DatoG(32))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(33), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(34))
        i = 134
        Fs.ShowTextAt(139, i, DatoG(35))
        Fs.ShowTextAt(175, i, DatoG(36))
        Fs.ShowTextAt(213, i, DatoG(37))
        Fs.ShowTextAt(242, i, DatoG(38))
        Fs.ShowTextAt(435, i, DatoG(39))
        Fs.ShowTextAt(473, i, DatoG(40))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(41), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(42))
        i = 146
        Fs.ShowTextAt(139, i, DatoG(43))
        Fs.ShowTextAt(175, i, DatoG(44))
        Fs.ShowTextAt(213, i, DatoG(45))
        Fs.ShowTextAt(242, i, DatoG(46))
        Fs.ShowTextAt(435, i, DatoG(47))
        Fs.ShowTextAt(473, i, DatoG(48))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(49), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(50))
        i = 158
        Fs.ShowTextAt(139, i, DatoG(51))
        Fs.ShowTextAt(175, i, DatoG(52))
        Fs.ShowTextAt(213, i, DatoG(53))
        Fs.ShowTextAt(242, i, DatoG(54))
        Fs.ShowTextAt(435, i, DatoG(55))
        Fs.ShowTextAt(473, i, DatoG(56))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(57), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(58))
        i = 170
        Fs.ShowTextAt(139, i, DatoG(59))
        Fs.ShowTextAt(175, i, DatoG(60))
        Fs.ShowTextAt(213, i, DatoG(61))
        Fs.ShowTextAt(242, i, DatoG(62))
        Fs.ShowTextAt(435, i, DatoG(63))
        Fs.ShowTextAt(473, i, DatoG(64))
        Fs.ShowTextAt(500, i, FormattaADestra(DatoG(65), 1, 3))
        Fs.ShowTextAt(545, i, DatoG(66))
        i = 182
        ' The single total-like cell gets the same zero-to-blank treatment as the row cells.
        If DatoG(67) = "0" Then
            DatoG(67) = ""
        End If
        Fs.ShowTextAt(388, i, DatoG(67))

        'pg.2
        i = 219 'mod.f.24
        ' Dato(701) to Dato(703) are blanked when "0"; unlike DatoG, this overwrites the caller's
        ' main data array.
        If Dato(701) = "0" Then
            Dato(701) = ""
        End If
        Fs.ShowTextAt(135, i, Dato(701))
        If Dato(702) = "0" Then
            Dato(702) = ""
        End If
        Fs.ShowTextAt(228, i, Dato(702))
        If Dato(703) = "0" Then
            Dato(703) = ""
        End If
        Fs.ShowTextAt(300, i, Dato(703))
        Fs.ShowTextAt(358, i, FormattaADestra(Dato(704), 11, 2))
        i = 242
        Fs.ShowTextAt(135, i, Dato(705))
        ' Dato(706) is rendered through DaBooleanAX, in the same column as Dato(704) on the row
        ' above.
        Fs.ShowTextAt(358, i, DaBooleanAX(Dato(706)))
        i = 281
        ' The amounts 761–766 and 771–775 are all formatted with FormattaADestra(...,16,2) and
        ' placed on four lines in up to four columns.
        Fs.ShowTextAt(125, i, FormattaADestra(Dato(761), 16, 2))
        Fs.ShowTextAt(240, i, FormattaADestra(Dato(762), 16, 2))
        Fs.ShowTextAt(362, i, FormattaADestra(Dato(763), 16, 2))
        Fs.ShowTextAt(464, i, FormattaADestra(Dato(764), 16, 2))
        i = 315
        Fs.ShowTextAt(125, i, FormattaADestra(Dato(765), 16, 2))
        Fs.ShowTextAt(240, i, FormattaADestra(Dato(766), 16, 2))
        i = 353
        Fs.ShowTextAt(125, i, FormattaADestra(Dato(771), 16, 2))
        Fs.ShowTextAt(240, i, FormattaADestra(Dato(772), 16, 2))
        Fs.ShowTextAt(362, i, FormattaADestra(Dato(773), 16, 2))
        i = 387
        Fs.ShowTextAt(125, i, FormattaADestra(Dato(774), 16, 2))
        Fs.ShowTextAt(240, i, FormattaADestra(Dato(775), 16, 2))

        ' The document is only written out here, so every field must be drawn before this call.
        SalvaFile(Fs)

    End Sub

End Class

' Fills a page from the template "6.pdf" in the PathModelli folder. CreaFoglio6 selects a
' fixed-width font and writes the CF value and the digits of MODULO in the header row. It then
' splits the annotation text into 89-character rows at a fixed pitch and hands the document to
' SalvaFile. The PDF document is local to the call, while PathModelli, SalvaFile and
' GestioneERRORE come from the rest of the class. The calls must run in order: open, choose the
' font, place the text, then save.
Imports System.Windows.Forms

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' The parameters go onto the page as plain text. PROGRESSIVO is accepted but never read in
    ''' this method.
    ''' </summary>
    Public Sub CreaFoglio6(ByVal datoANNOTAZIONI As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        Dim pdfDoc As PDFCreatorPilotLib.PDFDocument4
        Dim valfont As Integer
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""

        pdfDoc = New PDFCreatorPilotLib.PDFDocument4
        ' The handler is armed only after the document object exists, so a failure in the
        ' constructor is not routed to GestioneERRORE. After this point, a Resume Next from the
        ' handler lets the remaining text calls carry on past a single failed statement.
        On Error GoTo errorhandler

        pdfDoc.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")

        ' Every ShowTextAt below draws onto this opened template, so it must succeed first.
        pdfDoc.Open(PathModelli & "\6.pdf", "")

        'FONT
        valfont = pdfDoc.AddFont("Lucida Console", False, False, False, False, 1)
        ' Size 8 in a monospaced face gives each character the same width. This is what lets a
        ' fixed count of 89 characters per row fit the annotation box.
        pdfDoc.UseFont(valfont, 8)

        pdfDoc.ShowTextAt(128, 27, CF)

        ' Only one- and two-character values are printed. Two characters fill the boxes at x=544
        ' and x=560, for example "12" gives 1 and 2. A single character goes into the right-hand
        ' box at x=560, so "7" is right-aligned. An empty value, or one of three or more
        ' characters, leaves both boxes blank.
        If Len(MODULO) = 2 Then

            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)

            pdfDoc.ShowTextAt(544, 27, Modulo1)
            pdfDoc.ShowTextAt(560, 27, Modulo2)

        Else

            If Len(MODULO) = 1 Then

                Modulo1 = Mid(MODULO, 1, 1)

                pdfDoc.ShowTextAt(560, 27, Modulo1)

            End If

        End If


        ' M1 is the 1-based start position in the text, M2 is the row length and R1 is the y
        ' position of the row. Each row advances M1 by 89 and R1 by 10. The rows therefore take
        ' characters 1-89 at y=66, then 90-178 at y=76, and so on.
        Dim M1 As Integer = 1
        Dim M2 As Integer = 89
        Dim R1 As Integer = 66

        ' Each line break becomes a single space, so the text flows across the fixed rows instead
        ' of carrying break characters into a row.
        datoANNOTAZIONI = Replace(datoANNOTAZIONI, Environment.NewLine, " ")

        ' Mid returns at most 89 characters and returns an empty string once M1 is past the end of
        ' the text. A short note therefore fills the first rows, and the later calls draw nothing
        ' visible.
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        ' The same three-step pattern repeats unchanged: write a row, then move the start position
        ' and the baseline. Changing M2 or the pitch of 10 shifts every row that follows.
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10
        ' This is the 73rd and last row, at y=66+72*10=786, covering characters 6409 to 6497. Text
        ' beyond 73*89=6497 characters, counted after the break replacement, is not printed.
        pdfDoc.ShowTextAt(130, R1, Mid(datoANNOTAZIONI, M1, M2))
        M1 = M1 + M2
        R1 = R1 + 10

        ' Saving must follow every ShowTextAt, because text placed after this call would not be
        ' included in what SalvaFile receives.
        SalvaFile(pdfDoc)

        Exit Sub
errorhandler:
        ' GestioneERRORE receives the error number, its description, a context label and False.
        ' Any answer other than "N" resumes at the statement after the one that failed, so the
        ' page can still reach SalvaFile. An answer of "N" skips the rest, and the document is not
        ' saved by this method.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - CreaFoglio5 Sintetico", False) <> "N" Then
            Resume Next
        End If
        ' This line runs only when the handler answers "N". It puts the Windows Forms cursor back
        ' to the default before leaving, which is why System.Windows.Forms is imported.
        Cursor.Current = Cursors.Default

    End Sub

End Class

' Fills the template pages 1.pdf, 2.pdf and 3.pdf from PathModelli with text at fixed positions.
' Each filled page is saved to a timestamp-named file in StrTmp, and all of them are then merged
' into one final PDF. Each CreaFoglio method writes its sheet and hands it to SalvaFile, which
' records the temporary path in frmL.lstvLista and advances the shared Pagine counter shown in the
' frmProg title as step 1/2. StampaDefinitivamente must run after the sheets are created: it reads
' that list, appends its files in order into PDFPrincipale, saves the result and closes both
' forms. Errors in these two methods go to GestioneERRORE, and execution resumes at the next
' statement unless it returns "N".
Partial Public Class clsStampaModelloOrdinario

    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)
        On Error GoTo L0
        Dim NomeSenzaExt As String
        Dim NomeConExt As String
        Dim Percorso As String

        Dim shell As New Process()
        Dim obj As Object
        Dim Scrivania As String
        Dim Progressivo As Integer
        Dim NomeFileConProgressivo As String
        Dim i As Integer
        Dim FileP As PDFCreatorPilotLib.PDFDocument4
        Dim Placeholders As String

        Scrivania = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

        Progressivo = 1
        Placeholders = ""
        Pagine = Pagine + 1
        frmProg.Text = "Creazione file PDF in corso, attendere  (2/2).... "

        Dim appoggio As String
        Dim OldNomeFile As String
        OldNomeFile = NomeFile
        ' The target is Modello_CU_2021.pdf on the desktop unless both a name and a destination
        ' folder are given. For example, NomeFile "ABC" with folder D:\Out gives D:\Out\ABC.pdf. A
        ' name given without a folder is ignored.
        If Len(NomeFile) = 0 Then
            NomeFile = Scrivania & "\Modello_CU_2021.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = Scrivania & "\Modello_CU_2021.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If
        End If
        OldNomeFile = NomeFile
        ' An existing file is never overwritten. While the path exists, a numbered suffix is
        ' tried: if Modello_CU_2021.pdf exists, Modello_CU_2021- Copia(1).pdf is tried next, then
        ' Copia(2) and so on. The base always comes from OldNomeFile, so suffixes do not stack.
        Do While System.IO.File.Exists(NomeFile) = True
            Placeholders = System.IO.Path.GetFileName(OldNomeFile)
            Placeholders = Replace(Placeholders, ".pdf", "")
            appoggio = System.IO.Path.GetDirectoryName(OldNomeFile) & "\"
            NomeFile = appoggio & Placeholders & "- Copia(" & Progressivo & ").pdf"
            Progressivo = Progressivo + 1
        Loop

        Call frmL.OrdinaLista()
        ' With no saved sheets there is nothing to merge, so the method returns before creating a
        ' PDF and leaves frmL and frmProg open.
        If frmL.lstvLista.Items.Count = 0 Then
            MsgBox("Nessuna stampa creata", MsgBoxStyle.Information, "Controllo:")
            Exit Sub
        End If

        ' Pagine is reset so the title counts appended files during the merge; when the loop ends
        ' it equals the list count minus one.
        Pagine = 0

        Progressivo = 1

        PDFPrincipale = New PDFCreatorPilotLib.PDFDocument4()
        PDFPrincipale.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        ' Item 0 becomes the base document, which is why the loop starts at 1 and appends every
        ' later file in list order.
        PDFPrincipale.Open(frmL.lstvLista.Items(0).Text, "")
        For Progressivo = 1 To frmL.lstvLista.Items.Count - 1
            PDFPrincipale.Append(frmL.lstvLista.Items(Progressivo).Text, "")

            Threading.Thread.Sleep(1000)
            Pagine = Pagine + 1

            frmProg.Text = "Creazione file PDF in corso, attendere (2/2).... " & Pagine.ToString

            frmProg.Refresh()
        Next

        PDFPrincipale.SaveToFile(NomeFile, False)

        ' After saving, the list form and the progress form are closed and disposed; the final
        ' path is announced only when StampaSingola is False.
        frmL.Close()
        frmL.Dispose()

        frmProg.Close()
        frmProg.Dispose()
        If StampaSingola = False Then
            MsgBox("Il file PDF è stato salvato nella cartella " + NomeFile + ".", MsgBoxStyle.Information, "Creazione file ultimata")
        End If


        On Error GoTo 0
        Exit Sub
L0:
        ' Unless GestioneERRORE returns "N", execution resumes after the failing statement, so a
        ' failed Open or Append does not stop the later steps.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente") <> "N" Then Resume Next
    End Sub
    Private Sub SalvaFile(ByVal FileP As PDFCreatorPilotLib.PDFDocument4)
        Dim NomeFile As String = ""
        Dim LsvItem As New ListViewItem
        Dim lsvSubItem As New ListViewItem.ListViewSubItem

        On Error GoTo L0

        ' The name is the current date and time as text, with separators and spaces removed and
        ' PDF00.pdf appended, placed in the StrTmp folder; its exact text follows the current
        ' culture's date format.
        NomeFile = Now
        NomeFile = Replace(NomeFile, "/", "")
        NomeFile = Replace(NomeFile, "\", "")
        NomeFile = Replace(NomeFile, ":", "")
        NomeFile = Replace(NomeFile, ".", "")
        NomeFile = Replace(NomeFile, ".", "")
        NomeFile = Replace(NomeFile, " ", "")
        NomeFile = Trim(NomeFile) & "PDF00.pdf"
        NomeFile = StrTmp & "\" & NomeFile
        ' A file with the same name is deleted first, so a name that repeats within the same
        ' second replaces the earlier file.
        If System.IO.File.Exists(NomeFile) = True Then
            Kill(NomeFile)
        End If

        FileP.SaveToFile(NomeFile, False)
        ' If saving left no file, the sheet is not listed and the counter is not advanced.
        If System.IO.File.Exists(NomeFile) = False Then Exit Sub

        LsvItem.Text = NomeFile
        ' The sub-item is the list count before this add, zero-padded: 000 for the first sheet,
        ' 001 for the second.
        lsvSubItem.Text = Format(frmL.lstvLista.Items.Count, "000")
        LsvItem.SubItems.Add(lsvSubItem)
        frmL.lstvLista.Items.Add(LsvItem)

        ' The one-second pause also puts the next call's Now at least one second later, so
        ' consecutive sheets get different names.
        Threading.Thread.Sleep(1000)
        Pagine = Pagine + 1

        frmProg.Text = "Stampa in corso, attendere (1/2).... " & Pagine.ToString

        frmProg.Refresh()

        On Error GoTo 0
        Exit Sub
L0:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - SalvaFile") <> "N" Then Resume Next
    End Sub
    ''' <summary>
    ''' Sets DatoS(Da) through DatoS(L) to empty text; the array is shared with the caller, so the
    ''' caller sees the change. An index outside the array raises an exception that is swallowed,
    ''' leaving the entries before it cleared. Da greater than L clears nothing.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Int16, ByVal L As Int16)
        Dim i As Int16

        Try
        For i = Da To L
            DatoS(i) = ""
        Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same range rule as SvuotaCampi, but fills each entry with "1".
    ''' </summary>
    Private Sub SvuotaCampiTest(ByVal DatoS() As String, ByVal Da As Int16, ByVal L As Int16)
        Dim i As Int16

        Try
            For i = Da To L
                DatoS(i) = "1"
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Sub CreaFoglio1(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String, ByVal RCFSPEZZATO() As String)
        Dim pdfFoglio As PDFCreatorPilotLib.PDFDocument4
        Dim NomeFileModello As String
        Dim FontID As Integer
        Dim Valore As String
        Dim A As Integer

        pdfFoglio = New PDFCreatorPilotLib.PDFDocument4

        ' With Dato(4) empty no sheet is written or listed, so this page is left out of the merged
        ' PDF.
        If Len(Dato(4)) = 0 Then
            Exit Sub
        End If

        pdfFoglio.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        pdfFoglio.Open(PathModelli & "\1.pdf", "")

        'Assegno FONT
        FontID = pdfFoglio.AddFont("Lucida Console")

        'Utilizzo FONTID appena creato
        pdfFoglio.UseFont(FontID, 8)

        Dim Posizioni As Integer
        ' The 16 characters CFAZSPEZZATO(1) to CFAZSPEZZATO(16) go one per box, 14 units apart, on
        ' row 111, from x 337 to 337 + 15 × 14 = 547; index 0 is not read.
        Posizioni = 337
        For A = 1 To 16
            pdfFoglio.ShowTextAt(Posizioni, 111, CFAZSPEZZATO(A))
            Posizioni = Posizioni + 14
        Next

        pdfFoglio.ShowTextAt(180, 143, Dato(1))
        pdfFoglio.ShowTextAt(355, 143, Dato(2))
        pdfFoglio.ShowTextAt(485, 143, Dato(3))

        pdfFoglio.ShowTextAt(121, 180, Dato(4))
        pdfFoglio.ShowTextAt(121, 216, Dato(5))
        pdfFoglio.ShowTextAt(360, 216, Dato(6))

        pdfFoglio.ShowTextAt(121, 254, Dato(7))
        pdfFoglio.ShowTextAt(249, 254, Dato(8))

        pdfFoglio.ShowTextAt(121, 290, Dato(9))
        pdfFoglio.ShowTextAt(339, 290, Dato(10))

        ' RCFSPEZZATO(1) to RCFSPEZZATO(11) fill row 290 the same way, from x 409 to 409 + 10 × 14
        ' = 549.
        Posizioni = 409
        For A = 1 To 11
            pdfFoglio.ShowTextAt(Posizioni, 290, RCFSPEZZATO(A))
            Posizioni = Posizioni + 14
        Next

        pdfFoglio.ShowTextAt(121, 324, Dato(12))
        pdfFoglio.ShowTextAt(358, 324, Dato(13))

        pdfFoglio.ShowTextAt(135, 361, Dato(14))
        pdfFoglio.ShowTextAt(260, 361, DaBooleanAX(Dato(15)))
        ' FIRMA here and FIRMAINT below are class-level values, not entries of Dato.
        pdfFoglio.ShowTextAt(377, 361, FIRMA)

        pdfFoglio.ShowTextAt(222, 394, Dato(17))
        pdfFoglio.ShowTextAt(550, 419, Dato(18))

        pdfFoglio.ShowTextAt(178, 445, Dato(19))
        pdfFoglio.ShowTextAt(200, 445, Dato(20))
        pdfFoglio.ShowTextAt(230, 445, Dato(21))
        pdfFoglio.ShowTextAt(377, 445, FIRMAINT)



        Call SalvaFile(pdfFoglio)

    End Sub

    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String)
        Dim pdfFoglio As PDFCreatorPilotLib.PDFDocument4
        Dim NomeFileModello As String
        Dim FontID As Integer
        Dim Valore As String
        Dim A As Integer

        pdfFoglio = New PDFCreatorPilotLib.PDFDocument4

        ' Unlike CreaFoglio1, no field is checked first, so this sheet is always written and
        ' listed.
        pdfFoglio.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        pdfFoglio.Open(PathModelli & "\2.pdf", "")

        'Assegno FONT
        FontID = pdfFoglio.AddFont("Lucida Console")

        'Utilizzo FONTID appena creato
        pdfFoglio.UseFont(FontID, 8)

        Dim Posizioni As Integer
        ' CFAZSPEZZATO(1) to CFAZSPEZZATO(16) go on row 158, from x 120 to 120 + 15 × 14 = 330.
        Posizioni = 120
        For A = 1 To 16
            pdfFoglio.ShowTextAt(Posizioni, 158, CFAZSPEZZATO(A))
            Posizioni = Posizioni + 14
        Next

        pdfFoglio.ShowTextAt(120, 193, Dato(1))
        pdfFoglio.ShowTextAt(280, 193, Dato(2))

        pdfFoglio.ShowTextAt(255, 266, Dato(3))

        pdfFoglio.ShowTextAt(480, 266, Dato(4))
        pdfFoglio.ShowTextAt(294, 325, Dato(5))
        pdfFoglio.ShowTextAt(488, 325, Dato(6))
        pdfFoglio.ShowTextAt(120, 360, Dato(7))
        pdfFoglio.ShowTextAt(281, 360, Dato(8))

        pdfFoglio.ShowTextAt(363, 432, Dato(9))

        Call SalvaFile(pdfFoglio)

    End Sub
    Public Sub CreaFoglio3(ByVal Dato() As String)
        Dim pdfFoglio As PDFCreatorPilotLib.PDFDocument4
        Dim NomeFileModello As String
        Dim FontID As Integer
        Dim Valore As String
        Dim A As Integer

        pdfFoglio = New PDFCreatorPilotLib.PDFDocument4

        pdfFoglio.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        pdfFoglio.Open(PathModelli & "\3.pdf", "")

        'Assegno FONT
        FontID = pdfFoglio.AddFont("Lucida Console")

        'Utilizzo FONTID appena creato
        pdfFoglio.UseFont(FontID, 8)

        ' This sheet reads Dato from index 0, unlike the other two sheets, which start at 1.
        pdfFoglio.ShowTextAt(475, 73, Dato(0))

        pdfFoglio.ShowTextAt(127, 146, Dato(1))
        pdfFoglio.ShowTextAt(270, 146, Dato(2))
        pdfFoglio.ShowTextAt(443, 146, Dato(3))

        pdfFoglio.ShowTextAt(127, 168, Dato(4))
        pdfFoglio.ShowTextAt(321, 168, Dato(5))
        ' A value of exactly "0" is blanked before printing, here and for entries 7, 13, 14 and
        ' 22. The blank is written back into the caller's array.
        If Dato(6) = "0" Then Dato(6) = ""
        pdfFoglio.ShowTextAt(351, 168, Dato(6))
        If Dato(7) = "0" Then Dato(7) = ""
        pdfFoglio.ShowTextAt(401, 168, Dato(7))

        pdfFoglio.ShowTextAt(127, 195, Dato(8))
        pdfFoglio.ShowTextAt(270, 195, Dato(9))

        pdfFoglio.ShowTextAt(478, 195, Dato(10))
        pdfFoglio.ShowTextAt(526, 195, Dato(11))

        pdfFoglio.ShowTextAt(127, 218, Dato(12))
        If Dato(13) = "0" Then Dato(13) = ""
        pdfFoglio.ShowTextAt(270, 218, Dato(13))
        If Dato(14) = "0" Then Dato(14) = ""
        pdfFoglio.ShowTextAt(443, 218, Dato(14))

        pdfFoglio.ShowTextAt(127, 255, Dato(15))
        pdfFoglio.ShowTextAt(152, 255, Dato(16))
        pdfFoglio.ShowTextAt(172, 255, Dato(17))
        pdfFoglio.ShowTextAt(192, 255, Dato(18))
        pdfFoglio.ShowTextAt(236, 255, Dato(19))
        pdfFoglio.ShowTextAt(368, 255, Dato(20))
        pdfFoglio.ShowTextAt(410, 255, Dato(21))
        If Dato(22) = "0" Then Dato(22) = ""
        pdfFoglio.ShowTextAt(445, 255, Dato(22))
        pdfFoglio.ShowTextAt(485, 255, Dato(23))
        pdfFoglio.ShowTextAt(530, 255, Dato(24))

        pdfFoglio.ShowTextAt(127, 291, Dato(25))
        pdfFoglio.ShowTextAt(444, 291, Dato(26))
        pdfFoglio.ShowTextAt(472, 291, Dato(27))
        pdfFoglio.ShowTextAt(519, 291, Dato(28))

        pdfFoglio.ShowTextAt(127, 325, Dato(29))
        pdfFoglio.ShowTextAt(444, 325, Dato(30))
        pdfFoglio.ShowTextAt(472, 325, Dato(31))
        pdfFoglio.ShowTextAt(519, 325, Dato(32))

        pdfFoglio.ShowTextAt(127, 362, Dato(33))

        pdfFoglio.ShowTextAt(127, 400, Dato(34))
        pdfFoglio.ShowTextAt(268, 400, Dato(35))

        pdfFoglio.ShowTextAt(127, 434, Dato(36))
        ' Entry 37 goes through DaBooleanAX before printing, as entry 15 does on the first sheet.
        pdfFoglio.ShowTextAt(482, 434, DaBooleanAX(Dato(37)))
        pdfFoglio.ShowTextAt(530, 434, Dato(38))

        pdfFoglio.ShowTextAt(132, 471, Dato(39))
        pdfFoglio.ShowTextAt(157, 471, Dato(40))
        pdfFoglio.ShowTextAt(175, 471, Dato(41))
        pdfFoglio.ShowTextAt(228, 471, FIRMA)

        Call SalvaFile(pdfFoglio)

    End Sub

End Class

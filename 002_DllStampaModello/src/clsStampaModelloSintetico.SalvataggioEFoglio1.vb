' Builds a multi-page PDF form by stamping strings onto template pages, saving each stamped page
' as a temporary file and then merging those files into one document. CreaFoglio1 opens the
' "1.pdf" template from PathModelli, draws each Dato entry at a fixed position in 8-point Lucida
' Console and passes the document to SalvaFile. SalvaFile saves the page under StrTmp and records
' its path in FrmL.lstvLista. StampaDefinitivamente sorts that list, opens the first file, appends
' the rest in list order and saves the result. Pagine and frmProg are shared progress state for
' step 1/2 (saving pages) and step 2/2 (merging). All pages must be saved before
' StampaDefinitivamente runs, because it closes and disposes FrmL and frmProg.
Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' NomeFile is taken without extension and is used only together with a non-empty
    ''' CartellaDestinazioneSingoliFile; StampaSingola only suppresses the final message box.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)

        On Error GoTo LeggeErrore

        Dim Processi As New Process
        Dim MSDOSPath As String
        Dim I As Integer
        Dim contatore As Integer
        Dim NomeFileTemp As String

        MSDOSPath = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        contatore = 1
        NomeFileTemp = ""
        Pagine = Pagine + 1
        frmProg.Text = "Creazione file PDF in corso, attendere  (2/2).... "

        Dim vecnome As String
        vecnome = NomeFile
        ' An empty name or an empty folder both fall back to the fixed desktop file; NomeFile
        ' "Rossi" with folder "C:\Out" gives "C:\Out\Rossi.pdf".
        If Len(NomeFile) = 0 Then
            NomeFile = MSDOSPath & "\" & "Modello_CU_2021.pdf"
        Else

            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = MSDOSPath & "\" & "Modello_CU_2021.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If

        End If
        vecnome = NomeFile
        ' Each candidate is rebuilt from vecnome, so suffixes do not pile up: if "X.pdf" and "X-
        ' Copia(1).pdf" both exist, the second pass yields "X- Copia(2).pdf".
        Do While (System.IO.File.Exists(NomeFile) = True)
            NomeFileTemp = System.IO.Path.GetFileName(vecnome)
            NomeFileTemp = Replace(NomeFileTemp, ".pdf", "")
            NomeFile = System.IO.Path.GetDirectoryName(vecnome) & "\"
            NomeFile = NomeFile & NomeFileTemp & "- Copia(" & contatore & ").pdf"
            contatore = contatore + 1
        Loop

        ' The merge follows the list's order after sorting, so the sort decides the page order in
        ' the final file.
        FrmL.OrdinaLista()

        ' With no saved pages the method returns here, writes no file and leaves both forms open.
        If FrmL.lstvLista.Items.Count = 0 Then
            MsgBox("Nessuna stampa creata", vbInformation, "Controllo:")
            Exit Sub
        End If
        ' Resets the counter so the merge progress starts again from zero.
        Pagine = 0
        PDFPrincipale = New PDFCreatorPilotLib.PDFDocument4Class
        PDFPrincipale.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        ' Item 0 becomes the base document, and every later item is appended to it.
        PDFPrincipale.Open(FrmL.lstvLista.Items(0).Text, "")


        ' Starts at 1 because item 0 is already open; the one-second pause per append makes ten
        ' pages take about nine seconds.
        For I = 1 To FrmL.lstvLista.Items.Count - 1


            PDFPrincipale.Append(FrmL.lstvLista.Items(I).Text, "")

            Threading.Thread.Sleep(1000)

            Pagine = Pagine + 1
            frmProg.Text = "Creazione file PDF in corso, attendere (2/2).... " & Pagine.ToString
            frmProg.Refresh()
        Next

        PDFPrincipale.SaveToFile(NomeFile, False)
        ' After this call both forms are disposed, so one call finishes one batch.
        FrmL.Close()
        FrmL.Dispose()
        frmProg.Close()
        frmProg.Dispose()
        If StampaSingola = False Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", vbInformation, "Creazione file ultimata")
        End If
        Exit Sub
' GestioneERRORE decides the outcome: any reply other than "N" resumes after the failing
' statement, while "N" restores the cursor and leaves.
LeggeErrore:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente Sintetico", False) <> "N" Then
            Resume Next
        End If
        Cursor.Current = Cursors.Default


    End Sub

    Private Sub SalvaFile(ByVal FileP As PDFCreatorPilotLib.PDFDocument4)
        Dim Percorso As String = ""
        Dim it As New ListViewItem
        Dim item As New ListViewItem.ListViewSubItem
        On Error GoTo LeggeErrore

        ' Now is turned into text using the current culture and stripped of separators, so the
        ' file name is timestamp digits to the second plus "PDF00.pdf".
        Percorso = Now
        Percorso = Replace(Percorso, "/", "")
        Percorso = Replace(Percorso, "\", "")
        Percorso = Replace(Percorso, ":", "")
        Percorso = Replace(Percorso, ".", "")
        Percorso = Replace(Percorso, ".", "")
        Percorso = Replace(Percorso, " ", "")

        Percorso = Trim(Percorso) & "PDF00.pdf"
        Percorso = StrTmp & "\" & Percorso

        ' Removes any existing file with the same name so that SaveToFile writes a fresh copy.
        If System.IO.File.Exists(Percorso) Then Kill(Percorso)

        FileP.SaveToFile(Percorso, False)

        ' The item text is the full path that StampaDefinitivamente opens, and the subitem is the
        ' list count before adding, padded to three digits: 0 gives "000", 12 gives "012".
        it.Text = Percorso
        item.Text = Format(FrmL.lstvLista.Items.Count, "000")
        it.SubItems.Add(item)
        FrmL.lstvLista.Items.Add(it)


        ' Waits up to about five seconds for the saved file to be visible on disk.
        Dim Attese As Integer = 0
        ' Polls up to 50 times at 100 ms, then always pauses one more second.
        Do While (System.IO.File.Exists(Percorso) = False) And Attese < 50
            Threading.Thread.Sleep(100)
            Attese = Attese + 1
        Loop
        Threading.Thread.Sleep(1000)
        ' Pagine counts the pages saved in step 1/2.
        Pagine = Pagine + 1
        frmProg.Text = "Stampa in corso, attendere (1/2).... " & Pagine.ToString
        frmProg.Refresh()


        Exit Sub
LeggeErrore:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - SalvaFile Sintetico", False) <> "N" Then
            Resume Next
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Blanks DatoS entries Da through L inclusive; the caller sees the change because the array is
    ''' shared. An index out of range ends the loop silently, and entries already blanked stay
    ''' blank.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Try
            Dim I As Short
            For I = Da To L
                DatoS(I) = ""
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as SvuotaCampi but fills the range with "1".
    ''' </summary>
    Private Sub SvuotaCampiTest(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Try
            Dim I As Short
            For I = Da To L
                DatoS(I) = "1"
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Dato must hold at least 41 entries (0–40), and each is drawn at its own fixed x,y position
    ''' in PDF units. Entries 22 and 36 may be rewritten in the caller's array.
    ''' </summary>
    Public Sub CreaFoglio1(ByVal Dato() As String)
        Dim PDFPrincipale As New PDFCreatorPilotLib.PDFDocument4Class
        PDFPrincipale.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")

        PDFPrincipale.Open(PathModelli & "\1.pdf", "")
        Dim Font As Integer
        Font = PDFPrincipale.AddFont("Lucida Console", False, False, False, False, 1)
        PDFPrincipale.UseFont(Font, 8)
        PDFPrincipale.ShowTextAt(475, 73, Dato(0))
        PDFPrincipale.ShowTextAt(127, 146, Dato(1))
        PDFPrincipale.ShowTextAt(270, 146, Dato(2))
        PDFPrincipale.ShowTextAt(443, 146, Dato(3))

        PDFPrincipale.ShowTextAt(127, 168, Dato(4))
        PDFPrincipale.ShowTextAt(321, 168, Dato(5))
        PDFPrincipale.ShowTextAt(351, 168, Dato(6))
        PDFPrincipale.ShowTextAt(401, 168, Dato(7))

        PDFPrincipale.ShowTextAt(127, 195, Dato(8))
        PDFPrincipale.ShowTextAt(270, 195, Dato(9))
        PDFPrincipale.ShowTextAt(478, 195, Dato(10))
        PDFPrincipale.ShowTextAt(526, 195, Dato(11))


        PDFPrincipale.ShowTextAt(127, 218, Dato(12))
        PDFPrincipale.ShowTextAt(270, 218, Dato(13))
        PDFPrincipale.ShowTextAt(443, 218, Dato(14))

        PDFPrincipale.ShowTextAt(127, 255, Dato(15))
        PDFPrincipale.ShowTextAt(152, 255, Dato(16))
        PDFPrincipale.ShowTextAt(172, 255, Dato(17))
        PDFPrincipale.ShowTextAt(192, 255, Dato(18))

        PDFPrincipale.ShowTextAt(235, 255, Dato(19))
        PDFPrincipale.ShowTextAt(365, 255, Dato(20))
        PDFPrincipale.ShowTextAt(445, 255, Dato(21))

        ' A "0" in entry 22 is printed as blank.
        If Dato(22) = "0" Then Dato(22) = ""
        PDFPrincipale.ShowTextAt(488, 255, Dato(22))
        PDFPrincipale.ShowTextAt(532, 255, Dato(23))

        PDFPrincipale.ShowTextAt(127, 291, Dato(24))
        PDFPrincipale.ShowTextAt(444, 291, Dato(25))
        PDFPrincipale.ShowTextAt(472, 291, Dato(26))
        PDFPrincipale.ShowTextAt(519, 291, Dato(27))

        PDFPrincipale.ShowTextAt(127, 325, Dato(28))
        PDFPrincipale.ShowTextAt(444, 325, Dato(29))
        PDFPrincipale.ShowTextAt(472, 325, Dato(30))
        PDFPrincipale.ShowTextAt(519, 325, Dato(31))

        PDFPrincipale.ShowTextAt(127, 362, Dato(32))

        PDFPrincipale.ShowTextAt(127, 400, Dato(33))
        PDFPrincipale.ShowTextAt(268, 400, Dato(34))

        PDFPrincipale.ShowTextAt(127, 434, Dato(35))

        ' An empty entry 36 becomes "0" before it is passed to DaBooleanAX.
        If Len(Dato(36)) = 0 Then Dato(36) = "0"

        PDFPrincipale.ShowTextAt(482, 434, DaBooleanAX(Dato(36)))
        PDFPrincipale.ShowTextAt(530, 434, Dato(37))

        PDFPrincipale.ShowTextAt(132, 471, Dato(38))
        PDFPrincipale.ShowTextAt(157, 471, Dato(39))
        PDFPrincipale.ShowTextAt(175, 471, Dato(40))

        'Firma modificata da intero
        PDFPrincipale.ShowTextAt(228, 471, FIRMA)

        ' Saving the page adds it to the list that StampaDefinitivamente later merges.
        SalvaFile(PDFPrincipale)
    End Sub
End Class

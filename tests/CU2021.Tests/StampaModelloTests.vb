Imports DllStampaModello

''' <summary>The print library through its public calls, as the program calls it.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StampaModelloTests
    ''' <summary>
    ''' Each test gets a fresh database from the setup, and its output folder sits inside that
    ''' database's folder.
    ''' </summary>
    Private Db As BancaDati
    Private Uscita As String

    <SetUp>
    Public Sub Prepara()
        ' The error handler answers S by itself instead of waiting on a dialog, and the last error
        ' is cleared so each test sees only its own.
        ZallaFenGestioneErrore.RispostaAutomatica = "S"
        ZallaFenGestioneErrore.UltimoErrore = ""
        Db = New BancaDati
        Uscita = Path.Combine(Db.Cartella, "pdf")
        Directory.CreateDirectory(Uscita)
        Db.Percipiente(1, "VRDGPP80A01F205Q", "VERDI", "GIUSEPPE", "A")
        Db.Percipiente(2, "BNCLRA01A41H501M", "BIANCHI", "LAURA", "B")
        ' Only the second recipient gets the G and H sections, each with one module, matched by
        ' the G1 and H rows inserted next for module 1.
        Db.Esegui("UPDATE D SET QUADROG = 1, QUADROH = 1, NMODULIG = 1, NMODULIH = 1 WHERE PROGRESSIVO = 2")
        Db.Esegui("INSERT INTO G1 (ID, CodiceAz, PROGRESSIVO, MODULO, DB001001) VALUES (1, '1', 2, 1, 12345.67)")
        Db.Esegui("INSERT INTO H (ID, CodiceAz, PROGRESSIVO, MODULO, AU001004) VALUES (1, '1', 2, 1, 2500.5)")
    End Sub

    Private Shared Function Modelli(ByVal Modello As String) As String
        Return Path.Combine(TestContext.CurrentContext.TestDirectory, "Modelli", Modello)
    End Function

    ''' <summary>
    ''' A progressive of 0 prints every recipient and a positive one only that recipient, as the
    ''' tests below show; the last two arguments pick the order and the group.
    ''' </summary>
    Private Function StampaOrdinario(ByVal Progressivo As Long, ByVal Ordine As String, ByVal Gruppo As String) As String
        Dim Stampa As New clsStampaModelloOrdinario
        Assert.IsTrue(Stampa.IniziaStampa(Modelli("Ordinario"), "1", Db.StringaConnessione, "1", Progressivo, Ordine, Gruppo))
        Stampa.StampaDefinitivamente("Modello_CU_2021", Uscita, True)
        Return BancaDati.TestoPdf(Path.Combine(Uscita, "Modello_CU_2021.pdf"))
    End Function

    <Test>
    Public Sub OrdinarioStampaIPercipientiNellOrdineEInUnaCopiaNumerata()
        Dim Testo As String = StampaOrdinario(0, "COGNOME", "")
        StringAssert.Contains("VRDGPP80A01F205Q", Testo)
        Assert.Less(Testo.IndexOf("BIANCHI"), Testo.IndexOf("VERDI"))
        StringAssert.Contains("12345,67", Testo)
        ' Amounts print with a comma and two decimals: 2500.5 in the H row comes out as 2500,50.
        StringAssert.Contains("2500,50", Testo)
        Assert.AreEqual("", ZallaFenGestioneErrore.UltimoErrore)

        Dim Stampa As New clsStampaModelloOrdinario
        ' A second print into the same folder with the same name is saved as a numbered copy
        ' instead of overwriting the first.
        Stampa.IniziaStampa(Modelli("Ordinario"), "1", Db.StringaConnessione, "1", 0, "CF", "")
        Stampa.StampaDefinitivamente("Modello_CU_2021", Uscita, True)
        Assert.IsTrue(File.Exists(Path.Combine(Uscita, "Modello_CU_2021- Copia(1).pdf")))
    End Sub

    <Test>
    Public Sub OrdinarioDiUnSoloPercipiente()
        Dim Testo As String = StampaOrdinario(1, "COGNOME", "")
        StringAssert.Contains("VERDI", Testo)
        StringAssert.DoesNotContain("BIANCHI", Testo)
    End Sub

    <Test>
    Public Sub OrdinarioDiUnGruppo()
        ' In this setup only the second recipient is in group B, so the grouped print holds only
        ' that name.
        Dim Testo As String = StampaOrdinario(0, "ORDINEINTERNO", "B")
        StringAssert.Contains("BIANCHI", Testo)
        StringAssert.DoesNotContain("VERDI", Testo)
    End Sub

    <Test>
    Public Sub SinteticoStampaIPercipientiConIQuadriGeH()
        Dim Stampa As New clsStampaModelloSintetico
        Assert.IsTrue(Stampa.IniziaStampa(Modelli("Sintetico"), "1", Db.StringaConnessione, "1", 0, "COGNOME", ""))
        Stampa.StampaDefinitivamente("Modello_CU_2021", Uscita, True)
        Dim Testo As String = BancaDati.TestoPdf(Path.Combine(Uscita, "Modello_CU_2021.pdf"))
        StringAssert.Contains("BNCLRA01A41H501M", Testo)
        StringAssert.Contains("VERDI", Testo)
        StringAssert.Contains("12345,67", Testo)
        StringAssert.Contains("2500,50", Testo)
        Assert.AreEqual("", ZallaFenGestioneErrore.UltimoErrore)
    End Sub

    <Test>
    Public Sub SinteticoUnCodiceFiscaleCortoNonTieneLeCifreDelPrecedente()
        ' Under surname order this 11-digit code is filled right after the 16-character one.
        Db.Percipiente(3, "00743110157", "ZETA", "SRL")
        Dim Stampa As New clsStampaModelloSintetico
        Assert.IsTrue(Stampa.IniziaStampa(Modelli("Sintetico"), "1", Db.StringaConnessione, "1", 0, "COGNOME", ""))
        Stampa.StampaDefinitivamente("Modello_CU_2021", Uscita, True)
        ' Whitespace is stripped so characters spread over separate boxes compare as one string.
        Dim Testo As String = Regex.Replace(BancaDati.TestoPdf(Path.Combine(Uscita, "Modello_CU_2021.pdf")), "\s", "")
        StringAssert.Contains("VRDGPP80A01F205Q", Testo)
        StringAssert.Contains("00743110157", Testo)
        ' This would be the 11 digits followed by the last five characters of the previous code,
        ' showing the field was not cleared.
        StringAssert.DoesNotContain("00743110157F205Q", Testo)
    End Sub

    <Test>
    Public Sub UnModelloMancanteNonStampaNulla()
        Dim Cartella As String = Path.Combine(Db.Cartella, "Sintetico")
        Directory.CreateDirectory(Cartella)
        For Each Pagina As String In Directory.GetFiles(Modelli("Sintetico"))
            ' Every template page but 7.pdf is copied, so the set is complete except for that
            ' page.
            If Path.GetFileName(Pagina) <> "7.pdf" Then File.Copy(Pagina, Path.Combine(Cartella, Path.GetFileName(Pagina)))
        Next
        Assert.IsFalse(New clsStampaModelloSintetico().IniziaStampa(Cartella, "1", Db.StringaConnessione, "1", 0, "COGNOME", ""))
        Assert.IsFalse(New clsStampaModelloOrdinario().IniziaStampa(Cartella, "1", Db.StringaConnessione, "1", 0, "COGNOME", ""))
        ' Both print classes refuse to start and nothing is written to the output folder.
        Assert.IsEmpty(Directory.GetFiles(Uscita))
    End Sub

    <Test>
    Public Sub UnErroreDiStampaVaAllaGestioneErrori()
        ' Dropping CT makes the print fail; the call is not wrapped in a try, so the test passes
        ' only if the error reaches the handler rather than escaping.
        Db.Esegui("DROP TABLE CT")
        Call New clsStampaModelloOrdinario().IniziaStampa(Modelli("Ordinario"), "1", Db.StringaConnessione, "1", 0, "COGNOME", "")
        StringAssert.Contains("CT", ZallaFenGestioneErrore.UltimoErrore)
    End Sub

    <Test>
    Public Sub ImportiEFlagSiStampanoComeNelModello()
        ' A whole number is right-aligned in the width with no decimals added, while a fractional
        ' one gets two decimals after a comma.
        Assert.AreEqual("     15", FormattaADestra("15", 7, 2))
        Assert.AreEqual("1234,50", FormattaADestra(CStr(1234.5D), 7, 2))
        ' Zero and empty both come out as blanks of the full width.
        Assert.AreEqual("       ", FormattaADestra("0", 7, 2))
        Assert.AreEqual("   ", FormattaADestra("", 3, 2))
        Assert.AreEqual("  AB", FormattaADestra("AB", 4, 2))
        ' Only True and 1 become X; False, 0 and empty give an empty string.
        Assert.AreEqual("X", DaBooleanAX("True"))
        Assert.AreEqual("X", DaBooleanAX("1"))
        Assert.AreEqual("", DaBooleanAX("False"))
        Assert.AreEqual("", DaBooleanAX("0"))
        Assert.AreEqual("", DaBooleanAX(""))
    End Sub
End Class

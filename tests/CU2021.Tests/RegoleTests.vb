Imports CU2021
Imports CU2021.My

''' <summary>The rules the certificate editor rests on: tax code checks and derivations, module rows.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class RegoleTests

    ''' <summary>
    ''' Valid codes pass; a wrong check character, a letter outside the month set and a 15-character
    ''' code fail.
    ''' </summary>
    <Test>
    Public Sub CodiceFiscaleEPartitaIVA()
        Assert.IsTrue(basFunzioni.CheckCodFiscale("BNCLRA01A41H501M"))
        ' The last digit of the place part is swapped for its substitution letter, and with the
        ' matching check character the code still passes.
        Assert.IsTrue(basFunzioni.CheckCodFiscale("BNCLRA01A41H50ME"))
        Assert.IsFalse(basFunzioni.CheckCodFiscale("BNCLRA01A41H501X"))
        Assert.IsFalse(basFunzioni.CheckCodFiscale("BNCLRA01Z41H501M"))
        Assert.IsFalse(basFunzioni.CheckCodFiscale("BNCLRA01A41H501"))
        Assert.IsTrue(basFunzioni.CheckPartitaIVA("00743110157", "IT"))
        Assert.IsFalse(basFunzioni.CheckPartitaIVA("00743110158", "IT"))
        ' Ten digits instead of eleven fail.
        Assert.IsFalse(basFunzioni.CheckPartitaIVA("0074311015", "IT"))
    End Sub

    <Test>
    Public Sub DatiDiNascitaDalCodiceFiscale()
        ' A day of 41 is the female form, day plus 40, so the sex is F while the date still reads
        ' day 01.
        Assert.AreEqual("F", basFunzioni.SessoDaCodiceFiscale("BNCLRA01A41H501M"))
        Assert.AreEqual("M", basFunzioni.SessoDaCodiceFiscale("VRDGPP80A01F205Q"))
        Assert.AreEqual("01/01/2001", basFunzioni.DataNascitaDaCodiceFicale("BNCLRA01A41H501M"))
        Assert.AreEqual("12/03/1975", basFunzioni.DataNascitaDaCodiceFicale("NREFNC75C12L219K"))
        ' Letters in the year positions are substitution digits and decode to the same date as the
        ' plain code two asserts above.
        Assert.AreEqual("01/01/2001", basFunzioni.DataNascitaDaCodiceFicale("BNCLRALMA41H501M"))
    End Sub

    <Test>
    Public Sub UnModuloScrittoERilettoRestituisceICampi()
        Dim Db As New BancaDati
        ' The default instance is cleared and the setting changed before the form is fetched, so
        ' the new form opens on the test database.
        MySettings.Default("StringaConnessione") = Db.StringaConnessione
        MyProject.Forms.frmModello = Nothing
        Dim Finestra As frmModello = MyProject.Forms.frmModello
        Finestra.Show()
        basModulo.AU001004 = 321.5D
        basModulo.DB001010 = True
        basModulo.DB001008 = "TESTO"
        Finestra.CreaRecordH(7, 2)
        Finestra.CreaRecordG1(7, 2)
        ' With the module fields cleared, the asserts below can only pass if RiempiDatiHGL reads
        ' the values back from the rows just created.
        basModulo.AU001004 = 0 : basModulo.DB001010 = False : basModulo.DB001008 = ""
        basGestTabelle.RiempiDatiHGL(7, True, 2, True, 2, False, 0)
        Assert.AreEqual(321.5D, basModulo.AU001004)
        Assert.IsTrue(basModulo.DB001010)
        Assert.AreEqual("TESTO", basModulo.DB001008)
        ' With 3 in place of 2 the read targets a module with no row, and the amount comes back
        ' zero rather than keeping 321.5.
        basGestTabelle.RiempiDatiHGL(7, True, 3, False, 0, False, 0)
        Assert.AreEqual(0D, basModulo.AU001004)
        ' The default instance is dropped again so later tests do not reuse the form shown here.
        MyProject.Forms.frmModello = Nothing
    End Sub
End Class

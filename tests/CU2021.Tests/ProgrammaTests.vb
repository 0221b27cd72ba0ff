Imports CU2021
Imports CU2021.My

''' <summary>The program's jobs from its main window, as a user drives them.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ProgrammaTests
    Inherits FinestraPrincipaleTest

    ''' <summary>Opens frmCU on a new payee (or the first listed), runs Azione on it and waits until it closes.</summary>
    Private Sub Scheda(ByVal Azione As Action(Of frmCU), Optional ByVal Esistente As Boolean = False)
        ' The action is registered before the click because Pilota's timer finds and drives frmCU
        ' only while it is open. Verifica afterwards throws again any assertion the action failed
        ' with. Pilota only stores that failure and disposes the window, so without this call the
        ' test would pass.
        Utente.Quando(Of frmCU)(Azione)
        If Esistente Then
            ' With Esistente, the first row of lstPercipienti is selected so that cmdModifica
            ' opens it. Callers rely on the payee saved just before being that first row.
            Finestra.lstPercipienti.Items(0).Selected = True
            Finestra.cmdModifica.PerformClick()
        Else
            Finestra.cmdNuovo.PerformClick()
        End If
        Utente.Verifica()
    End Sub

    Private Shared Sub Anagrafica(ByVal f As frmCU)
        ' The LostFocus is raised by hand because setting Text does not move focus. The later
        ' checks on COMUNENASCITA "ROMA", PRNASCITA "RM", birth date 01/01/2001 and sex "F" all
        ' rest on the form filling them in from this code when the field loses focus.
        f.txtCF.Text = "BNCLRA01A41H501M"
        Pilota.Solleva(f.txtCF, "LostFocus")
        f.txtCOGNOME.Text = "BIANCHI"
        f.txtNOME.Text = "LAURA"
    End Sub

    ''' <summary>Answers Yes to "Annullare le modifiche in corso?" and closes the form.</summary>
    Private Sub Annulla(ByVal f As frmCU)
        ' The answer is queued before the click because the confirmation box opens during
        ' PerformClick. Pilota then takes queued answers in order, and gives OK when the queue is
        ' empty.
        Utente.Risposte.Enqueue(DialogResult.Yes)
        f.cmdCancel.PerformClick()
    End Sub

    <Test>
    Public Sub J1_LaFinestraPrincipaleMostraLaDichiarazioneEISuoiPercipienti()
        Db.Percipiente(1, "VRDGPP80A01F205Q", "VERDI", "GIUSEPPE")
        ' The window is already shown by Prepara before this row is inserted, so the list only
        ' shows the payee after CaricaDati reloads it. Column 1 of the list holds the surname.
        Finestra.CaricaDati()
        Assert.AreEqual("1", Finestra.lblID.Text)
        Assert.AreEqual("VERDI", Finestra.lstPercipienti.Items(0).SubItems(1).Text)
    End Sub

    <Test>
    Public Sub J2_J3_J6_UnNuovoPercipienteSiSalvaESiRiapreConTuttiIDati()
        ' One payee is filled across the payee data and quadri G, H and L, then saved with OK. The
        ' reopening below checks that each of these values came back.
        Scheda(Sub(f)
                   Anagrafica(f)
                   f.txtORDINEINTERNO.Text = "REPARTO A"
                   f.chkQuadroG.Checked = True
                   f.txtDB001001.Value = 1234.56D
                   f.chkDB001010.Checked = True
                   f.txtDC001053.Text = "01/2020"
                   f.txtDC001054.Text = "12/2020"
                   f.chkQuadroH.Checked = True
                   f.txtAU001004.Value = 100D
                   f.chkQuadroL.Checked = True
                   f.txtLB001006.Text = "MILANO"
                   f.cmdOK.PerformClick()
               End Sub)
        Assert.AreEqual("BIANCHI", Finestra.lstPercipienti.Items(0).SubItems(1).Text)
        Assert.AreEqual("ROMA", Db.Leggi("SELECT COMUNENASCITA FROM D"))
        Assert.AreEqual(1234.56D, Db.Leggi("SELECT DB001001 FROM G1 WHERE MODULO = 1"))

        ' Riaperta proves the second action really ran. If frmCU never opened, none of the
        ' assertions inside it would run, and the test would pass without the later IsNotNull.
        Dim Riaperta As frmCU = Nothing
        Scheda(Sub(f)
                   Riaperta = f
                   Assert.AreEqual("BNCLRA01A41H501M", f.txtCF.Text)
                   Assert.AreEqual("RM", f.txtPRNASCITA.Text)
                   Assert.AreEqual("01/01/2001", f.txtDATANASCITA.Text)
                   Assert.AreEqual("F", f.cmbSESSO.SelectedValue)
                   Assert.AreEqual("REPARTO A", f.txtORDINEINTERNO.Text)
                   Assert.IsTrue(f.chkQuadroG.Checked And f.chkQuadroH.Checked And f.chkQuadroL.Checked)
                   Assert.AreEqual(1234.56D, f.txtDB001001.Value)
                   Assert.IsTrue(f.chkDB001010.Checked)
                   Assert.AreEqual("01/2020 12/2020", f.txtDC001053.Text & " " & f.txtDC001054.Text)
                   Assert.AreEqual(100D, f.txtAU001004.Value)
                   Assert.AreEqual("MILANO", f.txtLB001006.Text)
                   ' Annulla closes the reopened form without saving, so the saved row is left as
                   ' it was.
                   Annulla(f)
               End Sub, True)
        Assert.IsNotNull(Riaperta)
    End Sub

    <Test>
    Public Sub J4_IControlliAllOK()
        Scheda(Sub(f)
                   ' An empty CF gives the "obbligatorio" message, answered OK since nothing is
                   ' queued, and the form must stay open. A CF with a wrong last character then
                   ' gives "formalmente errato", and the queued No keeps the form open again.
                   f.cmdOK.PerformClick()
                   Assert.IsTrue(f.Visible)
                   f.txtCF.Text = "BNCLRA01A41H501X"
                   f.txtCOGNOME.Text = "BIANCHI"
                   f.txtNOME.Text = "LAURA"
                   Utente.Risposte.Enqueue(DialogResult.No)
                   f.cmdOK.PerformClick()
                   Assert.IsTrue(f.Visible)
                   ' An 11-digit numeric code gets the same "formalmente errato" message. This
                   ' time the queued Yes lets the save go on, and the row is stored with
                   ' DatoAnomalo set.
                   f.txtCF.Text = "00743110158"
                   Utente.Risposte.Enqueue(DialogResult.Yes)
                   f.cmdOK.PerformClick()
               End Sub)
        Assert.AreEqual("Campo 1 - Codice Fiscale obbligatorio.", Utente.Messaggi(0))
        StringAssert.StartsWith("Campo 1 - Codice fiscale formalmente errato", Utente.Messaggi(1))
        StringAssert.StartsWith("Campo 1 - Codice fiscale formalmente errato", Utente.Messaggi(2))
        Assert.AreEqual(True, Db.Leggi("SELECT DatoAnomalo FROM D WHERE CF = '00743110158'"))

        Utente.Messaggi.Clear()
        ' The setting is changed before the next frmCU opens. With TipoModello "1" the protocol
        ' field is checked, and an empty value gives the "17 numeri" message shown below.
        MySettings.Default("TipoModello") = "1"
        Scheda(Sub(f)
                   Anagrafica(f)
                   f.txtPROTOCOLLO_SOST_ANN.Text = ""
                   Utente.Risposte.Enqueue(DialogResult.No)
                   f.cmdOK.PerformClick()
                   Assert.IsTrue(f.Visible)
                   Annulla(f)
               End Sub)
        Assert.AreEqual("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", Utente.Messaggi(0))
        Assert.AreEqual("", ZallaFenGestioneErrore.UltimoErrore)
    End Sub

    <Test>
    Public Sub J4_IControlliSeguonoCategoriaConiugeECodiceDelQuadroH()
        ' A value in DB001021 together with a spouse code in DB601004, but no spouse box ticked,
        ' must raise both warnings. Contains is used so that the checks do not depend on message
        ' order or on other messages. Each box is answered OK by default.
        Scheda(Sub(f)
                   Anagrafica(f)
                   f.txtDB001021.Value = 100D
                   f.chkQuadroG.Checked = True
                   f.txtDB601004.Text = "VRDGPP80A01F205Q"
                   f.cmdOK.PerformClick()
               End Sub)
        CollectionAssert.Contains(Utente.Messaggi, "Campo 20 - Comune obbligatorio. Continuare?")
        CollectionAssert.Contains(Utente.Messaggi, "In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?")

        Utente.Messaggi.Clear()
        ' A second payee with category "N" and an amount in AU001013 must give no "diverso da 'N'"
        ' warning. The two rows in the list show that both saves went through.
        Scheda(Sub(f)
                   f.txtCF.Text = "VRDGPP80A01F205Q"
                   Pilota.Solleva(f.txtCF, "LostFocus")
                   f.txtCOGNOME.Text = "VERDI"
                   f.txtNOME.Text = "GIUSEPPE"
                   f.chkQuadroH.Checked = True
                   f.cmbAU001001.SelectedValue = "N"
                   f.txtAU001013.Value = 50D
                   f.cmdOK.PerformClick()
               End Sub)
        Assert.IsEmpty(Utente.Messaggi.Where(Function(m) m.Contains("diverso da 'N'")))
        Assert.AreEqual(2, Finestra.lstPercipienti.Items.Count)
    End Sub

    <Test>
    Public Sub J5_IModuliDelQuadroGSiAggiungonoEliminanoERinumerano()
        ' Worked example of the module counter. Module 1 gets 1 and "UNO", and adding a module
        ' gives udNModuliG 2 with the fields cleared. Module 2 gets 2 and "DUE", and a third,
        ' empty module is added. Deleting module 1 leaves Maximum 2. The old module 2 is
        ' renumbered as 1, so G1 and G3 hold it under MODULO 1 and NMODULIG is 2.
        Scheda(Sub(f)
                   Anagrafica(f)
                   f.chkQuadroG.Checked = True
                   f.cmdQuadroG.PerformClick()
                   f.txtDB001001.Value = 1D
                   f.txtANNOTAZIONI.Text = "UNO"
                   f.cmdNuovoModuloG.PerformClick()
                   Assert.AreEqual(2, f.udNModuliG.Value)
                   Assert.AreEqual(0D, f.txtDB001001.Value)
                   f.txtDB001001.Value = 2D
                   f.txtANNOTAZIONI.Text = "DUE"
                   f.cmdNuovoModuloG.PerformClick()
                   f.udNModuliG.Value = 1
                   ' Moving back to module 1 must reload the values it kept, not the ones last
                   ' typed for module 2.
                   Assert.AreEqual(1D, f.txtDB001001.Value)
                   f.cmdEliminaModuloG.PerformClick()
                   Assert.AreEqual(2, f.udNModuliG.Maximum)
                   f.cmdOK.PerformClick()
               End Sub)
        Assert.AreEqual(2L, Db.Leggi("SELECT COUNT(*) FROM G1"))
        Assert.AreEqual(2D, Db.Leggi("SELECT DB001001 FROM G1 WHERE MODULO = 1"))
        Assert.AreEqual("DUE", Db.Leggi("SELECT ANNOTAZIONI FROM G3 WHERE MODULO = 1"))
        Assert.AreEqual(2L, Db.Leggi("SELECT NMODULIG FROM D"))
    End Sub

    <Test>
    Public Sub J5_IModuliDeiQuadriHeLSiSalvanoInHeL()
        Scheda(Sub(f)
                   Anagrafica(f)
                   f.chkQuadroH.Checked = True
                   f.cmdQuadroH.PerformClick()
                   f.txtAU001004.Value = 10D
                   f.cmdNuovoModuloH.PerformClick()
                   f.txtAU001004.Value = 20D
                   ' The page is found by key, or else by name, and shown again before chkQuadroL
                   ' is ticked.
                   f.tabCertificazione.TabPages("tabPercipiente").Selected = True
                   f.chkQuadroL.Checked = True
                   f.cmdQuadroL.PerformClick()
                   ' The same renumbering applies to quadro L. Modules TORINO, GENOVA and an empty
                   ' third are added, and module 1 is deleted. GENOVA becomes MODULO 1 and two
                   ' rows remain. Quadro H keeps 20 in its second module.
                   f.txtLB001006.Text = "TORINO"
                   f.cmdNuovoModuloL.PerformClick()
                   f.txtLB001006.Text = "GENOVA"
                   f.cmdNuovoModuloL.PerformClick()
                   f.udNModuliL.Value = 1
                   f.cmdEliminaModuloL.PerformClick()
                   f.cmdOK.PerformClick()
               End Sub)
        Assert.AreEqual(20D, Db.Leggi("SELECT AU001004 FROM H WHERE MODULO = 2"))
        Assert.AreEqual(2L, Db.Leggi("SELECT COUNT(*) FROM L"))
        Assert.AreEqual("GENOVA", Db.Leggi("SELECT LB001006 FROM L WHERE MODULO = 1"))
    End Sub

    <Test>
    Public Sub J7_UnComuneRiempieProvinciaECodice()
        Scheda(Sub(f)
                   ' Leaving the town field fills province "BO" and code "A944". Any key typed
                   ' afterwards must clear both, so a stale code is never kept for a changed town.
                   f.txtCOMUNE2021.Text = "Bologna"
                   Pilota.Solleva(f.txtCOMUNE2021, "LostFocus")
                   Assert.AreEqual("BO", f.txtPR2021.Text)
                   Assert.AreEqual("A944", f.txtCODICECOMUNE2021.Text)
                   Pilota.Solleva(f.txtCOMUNE2021, "KeyPress", New KeyPressEventArgs("x"c))
                   Assert.AreEqual("", f.txtPR2021.Text & f.txtCODICECOMUNE2021.Text)
                   f.txtLB001306.Text = "FIRENZE"
                   Pilota.Solleva(f.txtLB001306, "LostFocus")
                   Assert.AreEqual("FI", f.txtLB001307.Text)
                   Annulla(f)
               End Sub)
    End Sub

    <Test>
    Public Sub J8_J9_AnnotazioniEPaesiDalleTabelle()
        ' Righe stays -1 unless a frmRicerca opened during the test. The final check therefore
        ' tells a search window that never appeared from one with no rows.
        Dim Righe As Integer = -1
        Utente.Quando(Of frmRicerca)(Sub(r)
                                         Righe = r.grdRicerca.Rows.Count
                                         r.Close()
                                     End Sub)
        Scheda(Sub(f)
                   Assert.AreEqual(7, CType(f.cmbECODICESTATO, ComboBox).Items.Count)
                   f.cmbECODICESTATO.SelectedValue = "029"
                   StringAssert.StartsWith("FRANCIA", f.cmbECODICESTATO.Text)
                   f.txtANNOTAZIONI.Text = ""
                   ' The double click appends a new line and the description of code AA from
                   ' _TCANNOTAZIONI to the empty notes. The code "ZZ" is not in the table and
                   ' gives the "Codice assente" message.
                   f.txtDN001001.Text = "AA"
                   Pilota.Solleva(f.txtDN001001, "DoubleClick")
                   Assert.AreEqual(vbNewLine & Db.Leggi("SELECT DESCRIZIONE FROM _TCANNOTAZIONI WHERE CODICE = 'AA'"), f.txtANNOTAZIONI.Text)
                   f.txtDN001002.Text = "ZZ"
                   Pilota.Solleva(f.txtDN001002, "DoubleClick")
                   f.chkQuadroG.Checked = True
                   f.cmdQuadroG.PerformClick()
                   f.UiTabPageG.TabPages("UiTabPageG16").Selected = True
                   f.cmdHelpAnnotazioni.PerformClick()
                   Annulla(f)
               End Sub)
        Assert.AreEqual("Codice assente in Tabella C annotazioni", Utente.Messaggi(0))
        Assert.AreEqual(6, Righe)
    End Sub

    <Test>
    Public Sub J10_RegoleDellaScheda()
        MySettings.Default("TipoModello") = "1"
        ' Under model "1" with CUAperta set to "1", the send-type group is shown. Choosing send
        ' type 2 must untick and disable quadro G.
        SaveSetting("CU2021", "Run", "CUAperta", "1")
        Scheda(Sub(f)
                   Assert.IsTrue(f.grpTIPOINVIO.Visible)
                   f.chkQuadroG.Checked = True
                   f.optTipoInvio_2.Checked = True
                   Assert.IsFalse(f.chkQuadroG.Checked Or f.chkQuadroG.Enabled)
                   f.chkDC001008_3.Checked = True
                   ' Ticking DC001007 must untick and disable DC001008_3.
                   f.chkDC001007.Checked = True
                   Assert.IsFalse(f.chkDC001008_3.Checked Or f.chkDC001008_3.Enabled)
                   f.txtAU001004.Value = 1000D
                   f.txtAU001005.Value = 200D
                   f.txtAU001007.Value = 50D
                   ' KeyUp makes the form compute again 1000 − 200 − 50 = 750 into AU001008.
                   Pilota.Solleva(f.txtAU001007, "KeyUp", New KeyEventArgs(Keys.D0))
                   Assert.AreEqual(750D, f.txtAU001008.Value)
                   ' The queued No to the cancel question keeps the form open. Annulla then closes
                   ' it with Yes.
                   Utente.Risposte.Enqueue(DialogResult.No)
                   f.cmdCancel.PerformClick()
                   Assert.IsTrue(f.Visible)
                   Annulla(f)
               End Sub)
        ' The default "?" is used only if the key is missing. An empty result therefore shows that
        ' closing the form wrote an empty CUAperta. The empty list shows that nothing was saved.
        Assert.AreEqual("", GetSetting("CU2021", "Run", "CUAperta", "?"))
        Assert.AreEqual(0, Finestra.lstPercipienti.Items.Count)
    End Sub
End Class

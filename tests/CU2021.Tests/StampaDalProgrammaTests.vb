Imports CU2021
Imports CU2021.My

''' <summary>The print commands of the main window: the order dialog and the call into the library.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StampaDalProgrammaTests
    Inherits FinestraPrincipaleTest
    ''' <summary>
    ''' Printed files land on the real desktop, so matching files there are cleared before each
    ''' test.
    ''' </summary>
    Private ReadOnly Scrivania As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

    Protected Overrides Sub Dati()
        Db.Percipiente(1, "VRDGPP80A01F205Q", "VERDI", "GIUSEPPE", "B")
        Db.Percipiente(2, "BNCLRA01A41H501M", "BIANCHI", "LAURA", "A")
        Db.Percipiente(3, "NREFNC75C12L219K", "NERI", "FRANCO", "B")
        ' Both template folders point at the Modelli folders under the test directory, so printing
        ' does not depend on installed templates.
        MySettings.Default("CartellaModelliOrdinario") = Path.Combine(TestContext.CurrentContext.TestDirectory, "Modelli", "Ordinario")
        MySettings.Default("CartellaModelliSintetico") = Path.Combine(TestContext.CurrentContext.TestDirectory, "Modelli", "Sintetico")
        Directory.CreateDirectory(Scrivania)
        ' Older outputs are removed so the empty-folder asserts hold and the first print gets the
        ' plain name rather than a numbered copy.
        For Each Vecchio As String In Directory.GetFiles(Scrivania, "Modello_CU_2021*.pdf")
            File.Delete(Vecchio)
        Next
    End Sub

    Private Function Stampato(ByVal Nome As String) As String
        Return BancaDati.TestoPdf(Path.Combine(Scrivania, Nome))
    End Function

    <Test>
    Public Sub J11_IlDialogoElencaIGruppiEAnnullandoNonStampaNulla()
        Dim Gruppi As New List(Of String)
        ' The handler runs when the print dialog opens; it records the group list and cancels.
        Utente.Quando(Of frmFitroStampa)(Sub(f)
                                             f.optOrdineCI.Checked = True
                                             For Each Voce As Janus.Windows.EditControls.UIComboBoxItem In CType(f.cmbRaggruppamento, ComboBox).Items
                                                 Gruppi.Add(Voce.Text)
                                             Next
                                             f.cmdCancel.PerformClick()
                                         End Sub)
        Finestra.cmdStampaOrdinario.PerformClick()
        Utente.Verifica()
        ' The list is Tutti followed by the groups of the seeded recipients, each once, A before
        ' B.
        CollectionAssert.AreEqual({"Tutti", "A", "B"}, Gruppi)
        Assert.IsEmpty(Directory.GetFiles(Scrivania, "Modello_CU_2021*.pdf"))
    End Sub

    <Test>
    Public Sub J12_OrdinarioDiUnGruppoSulDesktop()
        Utente.Quando(Of frmFitroStampa)(Sub(f)
                                             f.optOrdineCI.Checked = True
                                             ' Group B covers two of the three seeded recipients,
                                             ' so the print must hold both and leave out the group
                                             ' A one.
                                             f.cmbRaggruppamento.SelectedValue = "B"
                                             f.cmdOK.PerformClick()
                                         End Sub)
        Finestra.cmdStampaOrdinario.PerformClick()
        Utente.Verifica()
        Dim Testo As String = Stampato("Modello_CU_2021.pdf")
        StringAssert.Contains("VERDI", Testo)
        StringAssert.Contains("NERI", Testo)
        StringAssert.DoesNotContain("BIANCHI", Testo)
        StringAssert.Contains("Il file PDF è stato salvato", Utente.Messaggi.Last())
    End Sub

    <Test>
    Public Sub J12_LaDataDiNascitaInseritaSiStampaGiornoMeseAnno()
        Utente.Quando(Of frmCU)(Sub(f)
                                    f.txtCF.Text = "VRDLGU75C15F205O"
                                    ' Setting Text alone raises no event, so LostFocus is raised
                                    ' by hand to let the form fill the birth data from the code as
                                    ' it does when the user leaves the field.
                                    Pilota.Solleva(f.txtCF, "LostFocus")
                                    f.txtCOGNOME.Text = "VERDI"
                                    f.txtNOME.Text = "LUIGI"
                                    f.cmdOK.PerformClick()
                                End Sub)
        Finestra.cmdNuovo.PerformClick()
        Utente.Verifica()
        Utente.Quando(Of frmFitroStampa)(Sub(f) f.cmdOK.PerformClick())
        Finestra.cmdStampaOrdinario.PerformClick()
        Utente.Verifica()
        ' The date must appear as day, month and year in that order, separated only by whitespace.
        StringAssert.IsMatch("\b15\s+03\s+1975\b", Stampato("Modello_CU_2021.pdf"))
    End Sub

    <Test>
    Public Sub J13_SinteticoPerCodiceFiscaleInUnaCopiaNumerata()
        ' Printing twice makes the second file a numbered copy, and only that one is read.
        For Volta As Integer = 1 To 2
            Utente.Quando(Of frmFitroStampa)(Sub(f) f.cmdOK.PerformClick())
            Finestra.cmdStampaSintetico.PerformClick()
            Utente.Verifica()
        Next
        Dim Testo As String = Stampato("Modello_CU_2021- Copia(1).pdf")
        ' With the dialog left at its defaults the synthetic print follows tax code order, which
        ' here is alphabetical.
        Assert.Less(Testo.IndexOf("BNCLRA01A41H501M"), Testo.IndexOf("NREFNC75C12L219K"))
        Assert.Less(Testo.IndexOf("NREFNC75C12L219K"), Testo.IndexOf("VRDGPP80A01F205Q"))
    End Sub

    <Test>
    Public Sub J14_ConUnModelloMancanteLaStampaLoDiceENonScriveNulla()
        ' The database folder is given as the template folder; the asserts expect exactly one
        ' message about missing templates and no output.
        MySettings.Default("CartellaModelliOrdinario") = Db.Cartella
        Utente.Quando(Of frmFitroStampa)(Sub(f) f.cmdOK.PerformClick())
        Finestra.cmdStampaOrdinario.PerformClick()
        Utente.Verifica()
        StringAssert.StartsWith("Modelli PDF mancanti", Utente.Messaggi.Single())
        Assert.IsEmpty(Directory.GetFiles(Scrivania, "Modello_CU_2021*.pdf"))
    End Sub
End Class

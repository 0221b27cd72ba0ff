Imports CU2021
Imports CU2021.My

''' <summary>A fresh database and the program's main window on it, with a user to drive its dialogs.</summary>
Public MustInherit Class FinestraPrincipaleTest
    Protected Db As BancaDati
    Protected Utente As Pilota
    Protected Finestra As frmModello

    ''' <summary>Rows and settings a fixture needs before the window opens.</summary>
    Protected Overridable Sub Dati()
    End Sub

    <SetUp>
    Public Sub Prepara()
        ZallaFenGestioneErrore.RispostaAutomatica = "S"
        ZallaFenGestioneErrore.UltimoErrore = ""
        Db = New BancaDati
        MySettings.Default("StringaConnessione") = Db.StringaConnessione
        MySettings.Default("TipoModello") = "0"
        Dati()
        Utente = New Pilota
        MyProject.Forms.frmModello = Nothing
        Finestra = MyProject.Forms.frmModello
        Finestra.Show()
    End Sub

    <TearDown>
    Public Sub Chiudi()
        Utente.Dispose()
        MyProject.Forms.frmModello = Nothing
        Assert.AreEqual("", ZallaFenGestioneErrore.UltimoErrore)
    End Sub
End Class

Imports Mono.Data.Sqlite

''' <summary>
''' The main window: the payees of one declaration (settings CodiceAz and ID) of the database in
''' the settings. It keeps the declaration's rows of D, G1, G2, G3, H and L in DataSets that
''' frmCU edits, and writes them back to the database when a payee is confirmed.
''' </summary>
Public Class frmModello
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblID As New Label
    Friend WithEvents lstPercipienti As New ListView
    Friend WithEvents cmdNuovo As New Button
    Friend WithEvents cmdModifica As New Button
    Friend WithEvents cmdStampaOrdinario As New Button
    Friend WithEvents cmdStampaSintetico As New Button

    ''' <summary>
    ''' Each DataSet holds a single table named like its suffix. CaricaDati replaces all six, so a
    ''' reference kept across a reload still points at the old rows.
    ''' </summary>
    Public dsD, dsG1, dsG2, dsG3, dsH, dsL As DataSet
    ''' <summary>
    ''' Carica stores one adapter per table name here, replacing the previous one on each reload.
    ''' AggiungiRiga looks the adapters up by the TableName of each DataSet's only table, so the two
    ''' sets of names must match.
    ''' </summary>
    Private ReadOnly Adattatori As New Dictionary(Of String, SqliteDataAdapter)

    ''' <summary>The D column of each Dato slot, as SalvaG writes them; slot 0 and 31 have none.</summary>
    Private Shared ReadOnly CampiD() As String = {"", "CF", "COGNOME", "NOME", "SESSO", "DATANASCITA", "COMUNENASCITA", "PRNASCITA",
        "CATECORIEPARTICOLARI", "EVENTIECCEZ", "CASIDIESCLUSIONE", "COMUNE2020", "PR2020", "CODICECOMUNE2020", "COMUNE2021", "PR2021",
        "CODICECOMUNE2021", "RCF", "ECF", "ELOCALITA", "EINDIRIZZO", "ECODICESTATO", "QUADROG", "QUADROH", "DatoAnomalo", "ORDINEINTERNO",
        "NMODULIG", "NMODULIH", "TIPOINVIO", "PROTOCOLLO_SOST_ANN", "PROTOCOLLO", "", "ENORESSHUMAKER", "FUSIONECOMUNI2021",
        "FUSIONECOMUNI2020", "QUADROL", "NMODULIL", "STATOESTERO"}

    Public Sub New()
        Text = "Certificazione Unica 2021"
        ClientSize = New Size(900, 760)
        StartPosition = FormStartPosition.CenterScreen
        Dim lblDichiarazione As New Label With {.Text = "Dichiarazione n.", .Location = New Point(12, 15), .AutoSize = True}
        lblID.Location = New Point(110, 15)
        lblID.AutoSize = True
        lstPercipienti.SetBounds(12, 40, 876, 660)
        lstPercipienti.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lstPercipienti.View = View.Details
        lstPercipienti.FullRowSelect = True
        lstPercipienti.MultiSelect = False
        lstPercipienti.Columns.Add("Codice fiscale", 160)
        lstPercipienti.Columns.Add("Cognome", 200)
        lstPercipienti.Columns.Add("Nome", 180)
        lstPercipienti.Columns.Add("Ordine interno", 120)
        cmdNuovo.Text = "Nuovo percipiente"
        cmdModifica.Text = "Apri percipiente"
        cmdStampaOrdinario.Text = "Stampa modello ordinario"
        cmdStampaSintetico.Text = "Stampa modello sintetico"
        ' Buttons are 165 wide and start 177 apart: lefts 12, 189, 366 and 543, leaving a 12-pixel
        ' gap between them.
        Dim Sinistra As Integer = 12
        For Each Comando As Button In {cmdNuovo, cmdModifica, cmdStampaOrdinario, cmdStampaSintetico}
            Comando.SetBounds(Sinistra, 715, 165, 30)
            Comando.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
            Sinistra += 177
        Next
        Controls.AddRange({lblDichiarazione, lblID, lstPercipienti, cmdNuovo, cmdModifica, cmdStampaOrdinario, cmdStampaSintetico})
    End Sub

    Private Sub frmModello_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any answer other than "N" from GestioneERRORE resumes at the statement after the failing
        ' one. "N" reaches End, which terminates the application.
        On Error GoTo errore
        ' This must run before CaricaDati, because Carica builds its adapters on
        ' Base.SqliteConnection.
        Base.Open(My.Settings.StringaConnessione)
        ' lblID keeps the declaration ID; cmdStampa_Click passes its text to the print class.
        lblID.Text = My.Settings.ID
        CaricaDati()
        Exit Sub
errore:
        If GestioneERRORE(Err.Number, Err.Description, "frmModello_Load", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>Reads the declaration's rows of every table and lists its payees.</summary>
    Public Sub CaricaDati()
        ' Every call refills all six tables from the database, so changes not yet written by
        ' AggiungiRiga are discarded.
        dsD = Carica("D", "PROGRESSIVO")
        dsG1 = Carica("G1", "PROGRESSIVO, MODULO")
        dsG2 = Carica("G2", "PROGRESSIVO, MODULO")
        dsG3 = Carica("G3", "PROGRESSIVO, MODULO")
        dsH = Carica("H", "PROGRESSIVO, MODULO")
        dsL = Carica("L", "PROGRESSIVO, MODULO")
        lstPercipienti.Items.Clear()
        For Each Riga As DataRow In dsD.Tables("D").Rows
            ' CStr raises an error on DBNull, so CF, COGNOME, NOME and ORDINEINTERNO must be
            ' non-NULL in every stored D row.
            Dim Elemento As New ListViewItem({CStr(Riga("CF")), CStr(Riga("COGNOME")), CStr(Riga("NOME")), CStr(Riga("ORDINEINTERNO"))})
            ' The Tag carries PROGRESSIVO so cmdNuovo_Click can find the D row again.
            Elemento.Tag = Riga("PROGRESSIVO")
            lstPercipienti.Items.Add(Elemento)
        Next
    End Sub

    Private Function Carica(ByVal Tabella As String, ByVal Ordine As String) As DataSet
        ' Tabella and Ordine are joined into the SQL text, while ID and CodiceAz go in as
        ' parameters. Val turns a non-numeric ID into 0, and "12a" into 12.
        Dim Adattatore As New SqliteDataAdapter("SELECT * FROM [" & Tabella & "] WHERE ID=@ID AND CodiceAz=@CodiceAz ORDER BY " & Ordine, Base.SqliteConnection)
        Adattatore.SelectCommand.Parameters.AddWithValue("@ID", CLng(Val(My.Settings.ID)))
        Adattatore.SelectCommand.Parameters.AddWithValue("@CodiceAz", My.Settings.CodiceAz)
        ' AddWithKey loads the primary key, which the command builder needs to generate UPDATE and
        ' DELETE.
        Adattatore.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' The builder registers itself with the adapter when it is created, so Update can generate
        ' INSERT, UPDATE and DELETE even though the variable is not read again.
        Dim Costruttore As New SqliteCommandBuilder(Adattatore)
        Dim Dati As New DataSet
        Adattatore.Fill(Dati, Tabella)
        For Each Colonna As DataColumn In Dati.Tables(Tabella).Columns
            ' Strings default to "", and other types default to their zero value (0, False,
            ' DateTime.MinValue). As a result, a row from NuovaRiga starts with no NULLs.
            Colonna.DefaultValue = If(Colonna.DataType Is GetType(String), "", Activator.CreateInstance(Colonna.DataType))
        Next
        ' These lines run after the loop so they override the generic zero defaults.
        Dati.Tables(Tabella).Columns("ID").DefaultValue = CLng(Val(My.Settings.ID))
        Dati.Tables(Tabella).Columns("CodiceAz").DefaultValue = My.Settings.CodiceAz
        Adattatori(Tabella) = Adattatore
        Return Dati
    End Function

    ''' <summary>The next PROGRESSIVO not used by any payee of the declaration.</summary>
    Public Function ProgressivoLibero() As Long
        ' MAX over an empty table gives DBNull, so the first payee gets 1. Gaps are not reused:
        ' with 1, 2 and 5 the result is 6.
        Dim Massimo As Object = dsD.Tables("D").Compute("MAX(PROGRESSIVO)", "")
        If IsDBNull(Massimo) Then Return 1
        Return CLng(Massimo) + 1
    End Function

    Public Sub CreaRecordG1(ByVal Progressivo As Long, ByVal Modulo As Integer)
        CreaRecord(dsG1.Tables("G1"), Progressivo, Modulo)
    End Sub
    Public Sub CreaRecordG2(ByVal Progressivo As Long, ByVal Modulo As Integer)
        CreaRecord(dsG2.Tables("G2"), Progressivo, Modulo)
    End Sub
    Public Sub CreaRecordG3(ByVal Progressivo As Long, ByVal Modulo As Integer)
        CreaRecord(dsG3.Tables("G3"), Progressivo, Modulo)
    End Sub
    Public Sub CreaRecordH(ByVal Progressivo As Long, ByVal Modulo As Integer)
        CreaRecord(dsH.Tables("H"), Progressivo, Modulo)
    End Sub
    Public Sub CreaRecordL(ByVal Progressivo As Long, ByVal Modulo As Integer)
        CreaRecord(dsL.Tables("L"), Progressivo, Modulo)
    End Sub

    Public Sub EliminaRecordG1(ByVal Progressivo As Long, ByVal Modulo As Integer)
        EliminaRecord(dsG1.Tables("G1"), Progressivo, Modulo)
    End Sub
    Public Sub EliminaRecordG2(ByVal Progressivo As Long, ByVal Modulo As Integer)
        EliminaRecord(dsG2.Tables("G2"), Progressivo, Modulo)
    End Sub
    Public Sub EliminaRecordG3(ByVal Progressivo As Long, ByVal Modulo As Integer)
        EliminaRecord(dsG3.Tables("G3"), Progressivo, Modulo)
    End Sub
    Public Sub EliminaRecordH(ByVal Progressivo As Long, ByVal Modulo As Integer)
        EliminaRecord(dsH.Tables("H"), Progressivo, Modulo)
    End Sub
    Public Sub EliminaRecordL(ByVal Progressivo As Long, ByVal Modulo As Integer)
        EliminaRecord(dsL.Tables("L"), Progressivo, Modulo)
    End Sub

    ''' <summary>A module row filled from the field variables of the same names.</summary>
    Private Sub CreaRecord(ByVal Tabella As DataTable, ByVal Progressivo As Long, ByVal Modulo As Integer)
        Dim Riga As DataRow = NuovaRiga(Tabella, Progressivo)
        Riga("MODULO") = Modulo
        ScriviCampi(Riga)
        ' The row is added only after ScriviCampi fills it, so it enters the table as Added.
        Tabella.Rows.Add(Riga)
    End Sub

    Private Sub EliminaRecord(ByVal Tabella As DataTable, ByVal Progressivo As Long, ByVal Modulo As Integer)
        ' Select returns an array, so deleting inside the loop is allowed. A row that is still
        ' Added disappears at once, while a stored row stays marked Deleted until Update.
        For Each Riga As DataRow In Tabella.Select("PROGRESSIVO=" & Progressivo & " AND MODULO=" & Modulo)
            Riga.Delete()
        Next
    End Sub

    ''' <summary>A new row of the payee: the columns' defaults give ID, CodiceAz and no NULLs.</summary>
    Private Function NuovaRiga(ByVal Tabella As DataTable, ByVal Progressivo As Long) As DataRow
        Dim Riga As DataRow = Tabella.NewRow
        Riga("PROGRESSIVO") = Progressivo
        Return Riga
    End Function

    ''' <summary>
    ''' Writes Dato into the payee's D row (a new one when Progressivo is 0) and the current module
    ''' of each quadro ticked, then saves every table to the database and lists the payees again.
    ''' </summary>
    Public Sub AggiungiRiga(ByVal bModifica As Boolean, ByVal nModuloH As Integer, ByVal nModuloG As Integer, ByVal nModuloL As Integer, ByVal bFlag As Boolean, ByVal Progressivo As Long)
        On Error GoTo errore
        Dim TabellaD As DataTable = dsD.Tables("D")
        ' Progressivo 0 normally matches no row, which leads to a new payee. A nonzero number with
        ' no row creates a payee with that number.
        Dim Righe() As DataRow = TabellaD.Select("PROGRESSIVO=" & Progressivo)
        Dim Riga As DataRow
        If Righe.Length = 0 Then
            If Progressivo = 0 Then Progressivo = ProgressivoLibero()
            Riga = NuovaRiga(TabellaD, Progressivo)
            TabellaD.Rows.Add(Riga)
        Else
            Riga = Righe(0)
        End If
        ' Slots 0 and 31 have no column and are skipped. Values are strings, and the DataRow
        ' converts them to each column's type.
        For i As Integer = 1 To 37
            If CampiD(i) <> "" Then Riga(CampiD(i)) = Dato(i)
        Next
        ' Slots 22, 23 and 35 are QUADROG, QUADROH and QUADROL. CBool accepts "True", "False" or a
        ' number; an empty string raises an error, which goes to the handler.
        If CBool(Dato(22)) Then
            ' Deleting and then re-creating replaces only the current module with a fresh row;
            ' other modules of the payee are left as they are. G1, G2 and G3 all use nModuloG.
            EliminaRecordG1(Progressivo, nModuloG) : CreaRecordG1(Progressivo, nModuloG)
            EliminaRecordG2(Progressivo, nModuloG) : CreaRecordG2(Progressivo, nModuloG)
            EliminaRecordG3(Progressivo, nModuloG) : CreaRecordG3(Progressivo, nModuloG)
        End If
        If CBool(Dato(23)) Then EliminaRecordH(Progressivo, nModuloH) : CreaRecordH(Progressivo, nModuloH)
        If CBool(Dato(35)) Then EliminaRecordL(Progressivo, nModuloL) : CreaRecordL(Progressivo, nModuloL)
        For Each Dati As DataSet In {dsD, dsG1, dsG2, dsG3, dsH, dsL}
            Dim Tabella As DataTable = Dati.Tables(0)
            ' Sending the deleted rows first makes their DELETE run before the INSERT of a row
            ' re-created for the same PROGRESSIVO and MODULO. The second Update then sends the
            ' inserts and updates.
            Adattatori(Tabella.TableName).Update(Tabella.Select("", "", DataViewRowState.Deleted))
            Adattatori(Tabella.TableName).Update(Tabella)
        Next
        ' After the reload, dsD to dsL and Adattatori refer to new objects.
        CaricaDati()
        Exit Sub
errore:
        ' Unlike frmModello_Load there is no End: "N" leaves the sub without reloading, and any
        ' other answer continues with the remaining steps.
        If GestioneERRORE(Err.Number, Err.Description, "AggiungiRiga", False) <> "N" Then Resume Next
    End Sub

    ''' <summary>Opens frmCU on a new payee, or on the selected one with Dato read from its D row.</summary>
    Private Sub cmdNuovo_Click(sender As Object, e As EventArgs) Handles cmdNuovo.Click, cmdModifica.Click, lstPercipienti.DoubleClick
        ' The button, the double-click and "Apri percipiente" share this handler; only cmdNuovo
        ' opens a new payee.
        Dim Modifica As Boolean = sender IsNot cmdNuovo
        If Modifica And lstPercipienti.SelectedItems.Count = 0 Then Exit Sub
        Dim Progressivo As Long = 0
        ' Dato is cleared so that a new payee starts blank. Slots not read back from D stay "".
        For i As Integer = 0 To 37
            Dato(i) = ""
        Next
        If Modifica Then
            Progressivo = CLng(lstPercipienti.SelectedItems(0).Tag)
            ' The row always exists, because the list was built from this same table by
            ' CaricaDati.
            Dim Riga As DataRow = dsD.Tables("D").Select("PROGRESSIVO=" & Progressivo)(0)
            For i As Integer = 1 To 37
                If CampiD(i) <> "" Then Dato(i) = CStr(Riga(CampiD(i)))
            Next
        End If
        Dim Scheda As New frmCU
        ' AndAlso keeps CBool away from the "" left in Dato for a new payee. A new payee is
        ' therefore opened with no quadro and Progressivo 0, so AggiungiRiga will assign
        ' ProgressivoLibero.
        Scheda.Rigo(Modifica, Modifica AndAlso CBool(Dato(23)), Modifica AndAlso CBool(Dato(22)), Modifica AndAlso CBool(Dato(35)), Progressivo, My.Settings.TipoModello)
        Scheda.ShowDialog(Me)
        ' Runs after the modal dialog closes, refreshing the list and dropping any edits that
        ' AggiungiRiga did not save.
        CaricaDati()
    End Sub

    ''' <summary>
    ''' Asks the order (and group) of the print, then prints the declaration with the model of the
    ''' command to one PDF on the Desktop. A cancelled dialog prints nothing. A relative templates
    ''' folder is taken from the program's folder.
    ''' </summary>
    Private Sub cmdStampa_Click(sender As Object, e As EventArgs) Handles cmdStampaOrdinario.Click, cmdStampaSintetico.Click
        On Error GoTo errore
        ' The reset is needed because a value left over from an earlier print would otherwise let
        ' a cancelled dialog go on to print.
        CampoDOrdinamentoStampa = ""
        Dim Filtro As New frmFitroStampa
        Filtro.ShowDialog(Me)
        If CampoDOrdinamentoStampa = "" Then Exit Sub
        ' Declared As Object, so IniziaStampa and StampaDefinitivamente are resolved at run time
        ' on whichever of the two classes is created.
        Dim Stampa As Object
        Dim Modelli As String
        If sender Is cmdStampaOrdinario Then
            Stampa = New DllStampaModello.clsStampaModelloOrdinario
            ' Path.Combine returns the setting unchanged when it is an absolute path.
            Modelli = IO.Path.Combine(Application.StartupPath, My.Settings.CartellaModelliOrdinario)
        Else
            Stampa = New DllStampaModello.clsStampaModelloSintetico
            Modelli = IO.Path.Combine(Application.StartupPath, My.Settings.CartellaModelliSintetico)
        End If
        ' When IniziaStampa returns False, nothing is printed and the user is told that the
        ' templates are missing.
        If Stampa.IniziaStampa(Modelli, lblID.Text, My.Settings.StringaConnessione, My.Settings.CodiceAz, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) Then
            Stampa.StampaDefinitivamente()
        Else
            MsgBox("Modelli PDF mancanti nella cartella " & Modelli & ": nessuna stampa creata.", MsgBoxStyle.Exclamation, "Stampa")
        End If
        Exit Sub
errore:
        ' With "N" the sub simply ends and no print is made.
        If GestioneERRORE(Err.Number, Err.Description, "cmdStampa_Click", False) <> "N" Then Resume Next
    End Sub

End Class

' Fills the form's drop-down lists with fixed code tables and a country list read from the
' database, and pre-fills birth data when a fiscal code is entered. RiempiCombo must run before
' any of these combos is read or selected by value, because it is the only place their items are
' added. The shared ADODB connection Base supplies the country rows; every other list is
' hard-coded text paired with the code value the combo returns. txtCF_LostFocus hands the typed
' code to helper functions whose results go into the birth-place, province, birth-date and sex
' fields. The two check boxes switch whole tab pages and their buttons on or off.
Imports System.Data.OleDb
Imports Chilkat
Imports CU2021.AgenziaEntrateServices
Imports System.Xml.Schema
Imports System.Security.Cryptography.Pkcs
Imports System.Xml.XPath
Imports System.Security
Imports System.Linq

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form


#Region " Routine comuni "

    ''' <summary>
    ''' Each Items.Add call pairs a display text with the value the combo reports as its selected
    ''' value, and the order of the calls is the order shown to the user. Some lists use string
    ''' values and others Integer values, so any code reading SelectedValue must expect the type
    ''' used here for that combo.
    ''' </summary>
    Private Sub RiempiCombo()

        ' Any runtime error jumps to errLabel, where GestioneERRORE decides whether to resume at
        ' the statement after the failing one or to leave the routine with the lists only partly
        ' filled.
        On Error GoTo errLabel

        Dim r As ADODB.Recordset

        ' This combo and the two country combos below are cleared first, so refilling them does
        ' not duplicate entries; the combos filled later in this routine are not cleared.
        cmbCATECORIEPARTICOLARI.Items.Clear()
        ' An empty first entry with an empty value lets the field be left blank.
        cmbCATECORIEPARTICOLARI.Items.Add("", "")
        cmbCATECORIEPARTICOLARI.Items.Add("A - Pensionati", "A")
        cmbCATECORIEPARTICOLARI.Items.Add("B - Pensionati da casellario pensionistico", "B")
        cmbCATECORIEPARTICOLARI.Items.Add("C - Insegnanti universitari, compresi docenti, incaricati, ricercatori e assimilati", "C")
        cmbCATECORIEPARTICOLARI.Items.Add("D - Insegnanti e presidi di scuola media", "D")
        cmbCATECORIEPARTICOLARI.Items.Add("E - Insegnanti e direttori di scuola elementare e materna", "E")
        cmbCATECORIEPARTICOLARI.Items.Add("F - Graduati e truppa", "F")
        cmbCATECORIEPARTICOLARI.Items.Add("G - Sottufficiali", "G")
        cmbCATECORIEPARTICOLARI.Items.Add("H - Ufficiali", "H")
        cmbCATECORIEPARTICOLARI.Items.Add("K - Magistrati", "K")
        cmbCATECORIEPARTICOLARI.Items.Add("L - Dipendenti all'estero", "L")
        cmbCATECORIEPARTICOLARI.Items.Add("M - Soci delle cooperative di produzione e lavoro, delle cooperative di servizi, delle cooperative agricole e di prima trasformazione dei prodotti agricoli e delle cooperative della piccola pesca (art. 50,comma 1, lett. a), del Tuir)", "M")
        cmbCATECORIEPARTICOLARI.Items.Add("N - Percipienti indennità  e compensi erogati per incarichi svolti in qualitÃ  di dipendente (art. 50, comma 1, lett. B), del Tuir)", "N")
        cmbCATECORIEPARTICOLARI.Items.Add("P - Beneficiari di borse di studio o di assegno, premio o sussidio per fini di studio o di addestramento professionale, non legati da rapporti di lavoro dipendente nei confronti del soggetto erogante (art. 50, comma 1, lett. c) del Tuir)", "P")
        cmbCATECORIEPARTICOLARI.Items.Add("Q - Ministri del culto (art. 50, comma 1, lett. d), del Tuir)", "Q")
        cmbCATECORIEPARTICOLARI.Items.Add("R - Medici che svolgono attività  libero - professionale intramuraria (art. 50, comma 1, lett. E), del Tuir)", "R")
        cmbCATECORIEPARTICOLARI.Items.Add("S - Percipienti indennità , gettoni di presenza e altri compensi corrisposti dallo Stato, dalle Regioni, dalle Province e dai Comuni per l'esercizio di pubbliche funzioni, membri delle Commissioni tributarie", "S")
        cmbCATECORIEPARTICOLARI.Items.Add("T - Percipienti indennità , comunque denominate, erogate per le cariche elettive di cui all'art. 114 della Costituzione (indennità  per i consiglieri regionali, provinciali e comunali) e alla L. 27 dicembre 1985, n. 816", "T")
        cmbCATECORIEPARTICOLARI.Items.Add("T1 - Indennità  a parlamentare o a giudice costituzionale", "T1")
        cmbCATECORIEPARTICOLARI.Items.Add("T2 - Assegno vitalizio diretto o di reversibilità  a parlamentare o a giudice costituzionale", "T2")
        cmbCATECORIEPARTICOLARI.Items.Add("T3 - Indennità  o assegno vitalizio a parlamentare cessato dal mandato in corso d'anno", "T3")
        cmbCATECORIEPARTICOLARI.Items.Add("T4 - Corte Costituzionale categoria ad esaurimento", "T4")
        cmbCATECORIEPARTICOLARI.Items.Add("U - Percipienti rendite vitalizie e rendite a tempo determinato, costituite a titolo oneroso (art. 50, comma 1, lett. h), del Tuir)", "U")
        cmbCATECORIEPARTICOLARI.Items.Add("V - Percipienti prestazioni comunque erogate in forma di trattamento periodico delle forme pensionistiche complementari, ai sensi del D.Lgs. 21 aprile 1993, n. 124 (art. 50, comma 1, lett. h-bis), del Tuir)", "V")
        cmbCATECORIEPARTICOLARI.Items.Add("W - Percipienti assegni periodici, comunque denominati, alla cui produzione non concorrono né capitale né lavoro (art. 50, comma 1, lett. i), del Tuir)", "W")
        cmbCATECORIEPARTICOLARI.Items.Add("Y - Lavoratori impegnati in lavori socialmente utili (art. 50, comma 1, lett. I), del Tuir)", "Y")
        cmbCATECORIEPARTICOLARI.Items.Add("Z - Eredi", "Z")
        cmbCATECORIEPARTICOLARI.Items.Add("Z2 - Ex coniuge (in caso di procedure di pignoramento presso terzi)", "Z2")
        cmbCATECORIEPARTICOLARI.Items.Add("Z3 - Riservato agli enti pensionistici nel caso di redditi gestiti dal Casellario della pensione", "Z3")

        ' Both country combos share one recordset pass, so they always get the same entries in the
        ' same order.
        cmbECODICESTATO.Items.Clear()
        cmbECODICESTATO.Items.Add("", "")
        cmbDB001377.Items.Clear()
        cmbDB001377.Items.Add("", "")

        r = New ADODB.Recordset
        ' The recordset is opened read-only and sorted by DESCRIZIONE, so the countries appear
        ' alphabetically by description rather than by code.
        r.Open("SELECT * FROM [_PAESI_INTERNAZIONALI] ORDER BY DESCRIZIONE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While r.EOF = False
            ' The display text is the description with the code appended in brackets, and the code
            ' alone is stored as the value; a row with description X and code Y shows as "X(Y)"
            ' and returns "Y".
            cmbECODICESTATO.Items.Add(r.Fields("DESCRIZIONE").Value & "(" & r.Fields("CODICE").Value & ")", r.Fields("CODICE").Value)
            cmbDB001377.Items.Add(r.Fields("DESCRIZIONE").Value & "(" & r.Fields("CODICE").Value & ")", r.Fields("CODICE").Value)
            r.MoveNext()
        Loop
        ' Closing happens only on the normal path; if an error makes the routine exit early, the
        ' recordset is left open.
        r.Close()

        ' From here on the combos are not cleared before adding, so RiempiCombo must run only once
        ' per form instance or these lists get every entry twice.
        cmbDB001051.Items.Add("", "")
        cmbDB001051.Items.Add("A - cessazione del rapporto di lavoro", "A")
        cmbDB001051.Items.Add("B - aspettativa senza retribuzione", "B")
        cmbDB001051.Items.Add("C - decesso", "C")
        cmbDB001051.Items.Add("D - retribuzione insufficiente", "D")
        cmbDB001051.Items.Add("E - rimborso non effettuato in tutto o in parte per incapienza del monte ritunute", "E")
        cmbDB001051.Items.Add("F - passaggio di dipendenti senza interruzione del rapporto di lavoro", "F")

        ' C is a reusable reference: each loop pass points it at a different combo, so the same
        ' block of Add calls fills several controls with an identical list.
        Dim C As Janus.Windows.EditControls.UIComboBox = cmbDB001341
        ' Passes 1 to 6 map to cmbDB001341, 1343, 1345, 1347, 1349 and 1351 in that order; adding
        ' a seventh combo means raising the upper bound and adding a Case.
        For i As Integer = 1 To 6
            Select Case i
                Case 1
                    C = cmbDB001341
                Case 2
                    C = cmbDB001343
                Case 3
                    C = cmbDB001345
                Case 4
                    C = cmbDB001347
                Case 5
                    C = cmbDB001349
                Case 6
                    C = cmbDB001351
            End Select
            ' The blank entry carries the Integer 0 instead of an empty string, so in this list 0
            ' stands for "no code chosen".
            C.Items.Add("", 0)
            C.Items.Add("1 Spese sanitarie", 1)
            C.Items.Add("2 Spese sanitarie per familiari non a carico", 2)
            C.Items.Add("3 Spese sanitarie per persona con disabilità di promozione sociale", 3)
            C.Items.Add("4 Spese per veicoli per persona con disabilità", 4)
            C.Items.Add("5 Spese per l’acquisto di cani guida", 5)
            C.Items.Add("6 Totale spese sanitarie per le quali è stata richiesta la rateizzazione nella precedente dichiarazione", 6)
            C.Items.Add("7 Interessi per mutui ipotecari per acquisto abitazione principale", 7)
            C.Items.Add("8 Interessi per mutui ipotecari per acquisto altri immobili", 8)
            C.Items.Add("9 Interessi per mutui contratti nel 1997 per recupero edilizio", 9)
            C.Items.Add("10 Interessi per mutui ipotecari per costruzione abitazione principale", 10)
            C.Items.Add("11 Interessi per prestiti o mutui agrari", 11)
            ' The numeric values are not consecutive (12, 19, 23 and others are absent), so a
            ' code's position in the list cannot be derived from its value.
            C.Items.Add("13 Spese per istruzione", 13)
            C.Items.Add("14 Spese funebri", 14)
            C.Items.Add("15 Spese per addetti all’assistenza personale", 15)
            C.Items.Add("16 Spese per attività sportive per ragazzi (palestre, piscine ed altre strutture sportive)", 16)
            C.Items.Add("17 Spese per intermediazione immobiliare", 17)
            C.Items.Add("18 Spese per canoni di locazione sostenute da studenti universitari fuori sede", 18)
            C.Items.Add("20 Erogazioni liberali a favore delle popolazioni colpite da calamità pubbliche o eventi straordinari", 20)
            C.Items.Add("21 Erogazioni liberali alle società ed associazioni sportive dilettantistiche", 21)
            C.Items.Add("22 Contributi associativi alle società di mutuo soccorso", 22)
            C.Items.Add("24 Erogazioni liberali a favore della società di cultura Biennale di Venezia", 24)
            C.Items.Add("25 Spese relative a beni soggetti a regime vincolistico", 25)
            C.Items.Add("26 Erogazioni liberali per attività culturali ed artistiche", 26)
            C.Items.Add("27 Erogazioni liberali a favore di enti operanti nello spettacolo", 27)
            C.Items.Add("28 Erogazioni liberali a favore di fondazioni operanti nel settore musicale", 28)
            C.Items.Add("29 Spese veterinarie", 29)
            C.Items.Add("30 Spese sostenute per servizi di interpretariato dai soggetti riconosciuti sordomuti", 30)
            C.Items.Add("31 Erogazioni liberali a favore degli istituti scolastici di ogni ordine e grado", 31)
            C.Items.Add("32 Spese relative ai contributi versati per il riscatto degli anni di laurea dei familiari a carico", 32)
            C.Items.Add("33 Spese per asili nido", 33)
            C.Items.Add("35 Erogazioni liberali al fondo per l’ammortamento di titoli di Stato", 35)
            C.Items.Add("36 Premi per assicurazioni sulla vita e contro gli infortuni", 36)
            C.Items.Add("38 Premi relativi alle assicurazioni finalizzata alla tutela delle persone con disabilità grava", 38)
            C.Items.Add("39 Premi per assicurazioni per rischio di non autosufficienza", 39)
            C.Items.Add("40 Spese sostenute per l’acquisto degli abbonamenti ai servizi di trasporto pubblico locale, regionale e interregionale", 40)
            C.Items.Add("43 Premi relativi alle assicurazioni aventi per oggetto il rischio di eventi calamitosi", 43)
            C.Items.Add("44 Spese mediche sostenute in favore dei minori o di maggiorenni con Disturbo Specifico dell’Apprendimento (DSA)", 44)
            C.Items.Add("61 Erogazioni liberali a favore delle ONLUS", 61)
            C.Items.Add("62 Erogazioni liberali a favore dei partiti politici", 62)
            C.Items.Add("71 Erogazioni liberali in denaro o in natura a favore delle ONLUS E APS", 71)
            C.Items.Add("72 Erogazioni liberali in denaro o in natura finalizzate a finanziare gli interventi di contenimento e gestione dell'emergenza Covid 19", 72)
            C.Items.Add("76 Erogazioni liberali in denaro o in natura a favore delle organizzazioni di volontariato (OV)", 76)
            C.Items.Add("81 Premi relativi alle assicurazioni aventi per oggetto il rischio di eventi calamitosi", 81)
            ' Codes 98 and 99 carry the same description, as do 43 and 81, so only the stored
            ' value tells these entries apart.
            C.Items.Add("98 Altri oneri detraibili", 98)
            C.Items.Add("99 Altri oneri detraibili", 99)
        Next i

        ' This combo and cmbDB001395 below receive the same three entries, with 0 as the blank
        ' value.
        cmbDB001391.Items.Add("", 0)
        cmbDB001391.Items.Add("1 - Bonus riconosciuto ed erogato tutto o in parte", 1)
        cmbDB001391.Items.Add("2 - Bonus non riconosciuto o riconosciuto e non erogato neanche in parte", 2)

        cmbDB001395.Items.Add("", 0)
        cmbDB001395.Items.Add("1 - Bonus riconosciuto ed erogato tutto o in parte", 1)
        cmbDB001395.Items.Add("2 - Bonus non riconosciuto o riconosciuto e non erogato neanche in parte", 2)

        cmbDB001411.Items.Add("", 0)
        cmbDB001411.Items.Add("1 - per i soggetti per i quali è prevista la ded. dei contr. vers. per un imp. non sup. a e.5164,57", 1)
        cmbDB001411.Items.Add("2 - per i soggetti iscr. a forme pens. per le quali è stato accertato lo squilibrio finanziario ed approvato il piano di riequilibrio da parte del Ministero del Lavoro e delle Politiche Sociali", 2)
        cmbDB001411.Items.Add("3 - per i lavoratori di prima occupazione successiva alla data di entrata in vigore del D.Lgs. n. 252 del 5 dicembre 2005", 3)

        ' Same reuse of C as above: passes 1 to 3 fill cmbDB001432, cmbDB001434 and cmbDB001436
        ' with an identical list.
        For i As Integer = 1 To 3
            Select Case i
                Case 1
                    C = cmbDB001432
                Case 2
                    C = cmbDB001434
                Case 3
                    C = cmbDB001436
            End Select
            C.Items.Add("", 0)
            C.Items.Add("1 Contributi previdenziali e assistenziali versati in ottemperanza a disposizioni di legge, nonché i contributi volontari versati alla gestione della forma pensionistica obbligatoria di appartenenza", 1)
            C.Items.Add("2 Assegni periodici corrisposti al coniuge", 2)
            C.Items.Add("3 Contributi per gli addetti domestici e familiari", 3)
            C.Items.Add("4 Erogazioni liberali a favore di istituzioni religiose", 4)
            C.Items.Add("5 Spese mediche e di assistenza specifica per persone con disabilità", 5)
            C.Items.Add("6 Contributi versati ai fondi integrativi al Servizio sanitario nazionale", 6)
            C.Items.Add("7 Contributi, donazioni e le oblazioni erogate alle organizzazioni non governative (ONG) riconosciute idonee, che operano nel campo della cooperazione con i Paesi in via di sviluppo", 7)
            C.Items.Add("9 Erogazioni liberali in denaro a favore di enti universitari, di ricerca pubblica e di quelli vigilati nonché degli enti parco regionali e nazionali", 9)
            C.Items.Add("10 Somme che in precedenti periodi d’imposta sono state assoggettate a tassazione, anche separata, e che nel 2019 sono state restituite al soggetto erogatore", 10)
            ' Five different descriptions from here on all carry the value 21, so selecting by
            ' value 21 cannot tell them apart and any of the five yields the same stored code.
            C.Items.Add("21 Assegni periodici corrisposti in forza di testamento o donazione modale e nella misura in cui risultano da provvedimenti dell’autorità giudiziaria, gli assegni alimentari corrisposti ai familiari indicati nell’art. 433 del c.c.", 21)
            C.Items.Add("21 Canoni, livelli, censi e altri oneri gravanti sui redditi degli immobili che concorrono a formare il reddito complessivo, compresi i contributi ai consorzi obbligatori per legge o in dipendenza di provvedimenti della Pubblica Amministrazione", 21)
            C.Items.Add("21 Indennità per perdita dell’avviamento corrisposte per disposizione di legge al conduttore in caso di cessazione della locazione di immobili urbani adibiti per usi diversi da quello di abitazione", 21)
            C.Items.Add("21 Erogazioni liberali per oneri difensivi dei soggetti che fruiscono del patrocinio a spese dello Stato", 21)
            C.Items.Add("21 Somme corrisposte ai dipendenti chiamati ad adempiere funzioni presso gli uffici elettorali in ottemperanza alla legge", 21)
            C.Items.Add("21 Il 50% delle spese sostenute dai genitori adottivi per l’espletamento della procedure di adozione di minori stranieri", 21)
        Next i

        ' The value 7 and the value 10 are not in this list, so a stored 7 or 10 would match no
        ' entry here.
        cmbDB001537.Items.Add("", 0)
        cmbDB001537.Items.Add("1 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro con estinzione del precedente sostituto", 1)
        cmbDB001537.Items.Add("2 Successioni con prosecuzione dell’attività da parte dell’erede", 2)
        cmbDB001537.Items.Add("3 Indennità erogate dall’INAIL", 3)
        cmbDB001537.Items.Add("4 Indennità erogate dall’INPS", 4)
        cmbDB001537.Items.Add("5 Redditi corrisposti da altri soggetti e comunicati dall’erogante al sostituto d’imposta (ad esempio, compensi in natura)", 5)
        cmbDB001537.Items.Add("6 Redditi corrisposti da altri soggetti e dei quali il dipendente ha chiesto di tenere conto nelle operazioni di conguaglio", 6)
        cmbDB001537.Items.Add("8 Compensi non aventi carattere fisso e continuativo conguagliati a seguito di comunicazione affettuata in base a quanto stabilito dal comma 2 articolo 29 del D.P.R. n. 600/1973", 8)
        cmbDB001537.Items.Add("9 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro senza estinzione del precedente sostituto", 9)
        cmbDB001537.Items.Add("11 Altro", 11)

        ' This list uses letter codes as string values with an empty string for the blank entry,
        ' unlike the numeric lists just above.
        cmbDC001059.Items.Add("", "")
        cmbDC001059.Items.Add("A ENPAB Biologo specialista ambulatoriale", "A")
        cmbDC001059.Items.Add("B ENPAM Medico specialista ambulatoriale", "B")
        cmbDC001059.Items.Add("C ENPAM Medico della Medicina dei Servizi a tempo indeterminato", "C")
        cmbDC001059.Items.Add("D ENPAM Medico dell’Emergenza territoriale a tempo indeterminato", "D")
        cmbDC001059.Items.Add("E ENPAM Medico della Continuità assistenziale a tempo indeterminato", "E")
        cmbDC001059.Items.Add("F ENPAM Transitato alla dipendenza – gestione ambulatoriali", "F")
        cmbDC001059.Items.Add("G ENPAM Transitato alla dipendenza – gestione medicina generale", "G")
        cmbDC001059.Items.Add("H ENPAP Psicologo specialista ambulatoriale", "H")
        cmbDC001059.Items.Add("I ENPAPI Infermieri iscritti alla Gestione Separata ENPAPI", "I")
        cmbDC001059.Items.Add("L ENPAV Veterinario specialista ambulatoriale", "L")
        cmbDC001059.Items.Add("M INPGI Giornalista lavoro dipendente", "M")
        cmbDC001059.Items.Add("N INPGI Giornalista lavoro parasubordinato", "N")

        ' Two-character codes such as L1, M1, V1 and ZO sit next to one-letter codes, so code
        ' reading this value must not assume a single character.
        cmbAU001001.Items.Add("", "")
        cmbAU001001.Items.Add("A – prestazioni di lavoro autonomo rientranti nell’esercizio di arte o professione abituale;", "A")
        cmbAU001001.Items.Add("B – utilizzazione economica, da parte dell’autore o dell’inventore, di opere dell’ingegno, di brevetti industriali e di processi, formule o informazioni relativi ad esperienze acquisite in campo industriale, commerciale o scientifico;", "B")
        cmbAU001001.Items.Add("C – utili derivanti da contratti di associazione in partecipazione e da contratti di cointeressenza, quando l’apporto è costituito esclusivamente dalla prestazione di lavoro;", "C")
        cmbAU001001.Items.Add("D – utili spettanti ai soci promotori ed ai soci fondatori delle società di capitali;", "D")
        cmbAU001001.Items.Add("E – levata di protesti cambiari da parte dei segretari comunali;", "E")
        cmbAU001001.Items.Add("F – indennità corrisposte ai giudici onorari di pace e ai vice procuratori onorari;", "F")
        cmbAU001001.Items.Add("G – indennità corrisposte per la cessazione di attività sportiva professionale;", "G")
        cmbAU001001.Items.Add("H – indennità corrisposte per la cessazione dei rapporti di agenzia delle persone fisiche e delle società di persone con esclusione delle somme maturate entro il 31 dicembre 2003, già imputate per competenza e tassate come reddito d’impresa;", "H")
        cmbAU001001.Items.Add("I – indennità corrisposte per la cessazione da funzioni notarili;", "I")
        cmbAU001001.Items.Add("J – compensi corrisposti ai raccoglitori occasionali di tartufi non identificati ai fini dell’imposta sul valore aggiunto, in relazione alla cessione di tartufi;", "J")
        cmbAU001001.Items.Add("K – assegni di servizio civile di cui all’art.16 del D.lgs. n. 40 del 6 marzo 2019;", "K")
        cmbAU001001.Items.Add("L – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti dagli aventi causa a titolo gratuito (ad es. eredi e legatari dell’autore e inventore);", "L")
        cmbAU001001.Items.Add("L1 – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti da soggetti che abbiano acquistato a titolo oneroso i diritti alla loro utilizzazione;", "L1")
        cmbAU001001.Items.Add("M – prestazioni di lavoro autonomo non esercitate abitualmente;", "M")
        cmbAU001001.Items.Add("M1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere;", "M1")
        cmbAU001001.Items.Add("M2 – prestazioni di lavoro autonomo non esercitate abitualmente per le quali sussiste l’obbligo di iscrizione alla Gestione Separata ENPAPI;", "M2")
        cmbAU001001.Items.Add("N – indennità di trasferta, rimborso forfetario di spese, premi e compensi erogati:", "N")
        cmbAU001001.Items.Add("O – prestazioni di lavoro autonomo non esercitate abitualmente, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O")
        cmbAU001001.Items.Add("O1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O1")
        cmbAU001001.Items.Add("P – compensi corrisposti a soggetti non residenti;", "P")
        cmbAU001001.Items.Add("Q – provvigioni corrisposte ad agente o rappresentante di commercio monomandatario;", "Q")
        cmbAU001001.Items.Add("R – provvigioni corrisposte ad agente o rappresentante di commercio plurimandatario;", "R")
        cmbAU001001.Items.Add("S – provvigioni corrisposte a commissionario;", "S")
        cmbAU001001.Items.Add("T – provvigioni corrisposte a mediatore;", "T")
        cmbAU001001.Items.Add("U – provvigioni corrisposte a procacciatore di affari;", "U")
        cmbAU001001.Items.Add("V – provvigioni corrisposte a incaricato per le vendite a domicilio;", "V")
        cmbAU001001.Items.Add("V1 – redditi derivanti da attività commerciali non esercitate abitualmente (ad esempio, provvigioni corrisposte per prestazioni occasionali ad agente o rappresentante di commercio, mediatore, procacciatore d’affari o incaricato per le vendite a domicilio);", "V1")
        cmbAU001001.Items.Add("V2 - redditi derivanti dalle prestazioni non esercitate abitualmente rese dagli incaricati alla vendita diretta a domicilio;", "V2")
        cmbAU001001.Items.Add("W – corrispettivi erogati nel 2019 per prestazioni relative a contratti d’appalto;", "W")
        cmbAU001001.Items.Add("X – canoni corrisposti nel 2004 da società o enti residenti;", "X")
        cmbAU001001.Items.Add("Y – canoni corrisposti dal 1° gennaio 2005 al 26 luglio 2005 da società o enti residenti;", "Y")
        cmbAU001001.Items.Add("ZO – titolo diverso dai precedenti.", "ZO")

        ' Unlike the other lists there is no blank entry here; the first item, value "0", is the
        ' lowest choice, and the codes are stored as strings even though they look numeric.
        cmbAU001006.Items.Add("0 - Redditi soggetti a ritenuta", "0")
        cmbAU001006.Items.Add("1 - somme che non hanno concorso a formare il reddito imponibile, relativo ai compensi percepiti dai docenti e dai ricercatori", "1")
        cmbAU001006.Items.Add("5 - somme corrisposte che non hanno concorso a formare il reddito imponibile, relative ai compensi percepiti dai soggetti che hanno avviato un’attività di lavoro autonomo o di impresa, ...", "5")
        cmbAU001006.Items.Add("6 - Assegni di servizio civile di cui all'art.16 del D.lgs. n.40 del 2019 per i quali la norma ha previsto la loro esenzione", "6")
        cmbAU001006.Items.Add("7 - erogazione di altri redditi non soggetti a ritenuta ovvero esenti", "7")
        cmbAU001006.Items.Add("8 - erogazione di redditi esenti ovvero di somme che non costituiscono reddito", "8")
        cmbAU001006.Items.Add("9 - somme corrisposte che non hanno concorso a formare il reddito imponibile (70% dell’ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati", "9")
        cmbAU001006.Items.Add("10 - somme corrisposte che non hanno concorso a formare il reddito imponibile (90% dell’ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati", "10")
        cmbAU001006.Items.Add("11 - somme corrisposte che non hanno concorso a formare il reddito imponibile (50% dell’ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati", "11")
        cmbAU001006.Items.Add("12 - compensi, non assoggettati a ritenuta d’acconto, corrisposti ai soggetti in regime forfetario di cui all’articolo 1, della L. 190/2014;", "12")
        cmbAU001006.Items.Add("13 - compensi percepiti nel periodo compreso tra il 17 marzo 2020 e il 31 maggio 2020 non assoggettati alle ritenute d’acconto ...", "13")

        ' The letters O, P, Q, U and V stored here also appear with other meanings in cmbAU001001,
        ' so a value is only meaningful together with the combo it came from.
        cmbAU001033.Items.Add("", "")
        cmbAU001033.Items.Add("O - ENPAM Medico di assistenza primaria", "O")
        cmbAU001033.Items.Add("P - ENPAM Pediatra di libera scelta", "P")
        cmbAU001033.Items.Add("Q - ENPAM Medico specialista esterno", "Q")
        cmbAU001033.Items.Add("U - ENPAPI Infermieri prestatori d’opera occasionali", "U")
        cmbAU001033.Items.Add("V - Gestione ex Enpals", "V")

        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub

' The cursor is reset first so a wait cursor left by a caller does not stay on screen while the
' error is reported.
errLabel:
        Cursor.Current = Cursors.Default
        ' When GestioneERRORE returns anything other than "N", Resume Next continues with the
        ' statement after the one that failed, so the remaining lists are still filled; with "N"
        ' the routine ends here.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCombo", False) <> "N" Then Resume Next

    End Sub

    ''' <summary>
    ''' Runs when the fiscal code box loses focus and fills only the birth fields the user has left
    ''' empty, except sex, which is always replaced.
    ''' </summary>
    Private Sub txtCF_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCF.LostFocus

        On Error GoTo errLabel

        ' Nothing is derived unless the trimmed code is exactly 16 characters; shorter or longer
        ' input leaves every field untouched. The helpers below receive the untrimmed text, so
        ' surrounding spaces are passed on to them.
        If Len(Trim(txtCF.Text)) = 16 Then
            ' Birthplace is filled only when empty, so a value the user typed is never
            ' overwritten.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                txtCOMUNENASCITA.Text = ComuneNascitaDaCodiceFiscale(txtCF.Text)
                ' The province lookup is nested under the birthplace branch and uses the freshly
                ' derived town; if the user typed the town but left the province empty, the
                ' province is not filled.
                If Trim(txtPRNASCITA.Text) = "" Then
                    txtPRNASCITA.Text = ProvinciaDaComune(txtCOMUNENASCITA.Text)
                End If
            End If
            ' The birth date check is independent of the birthplace check, so an empty date is
            ' filled even when the town was already present.
            If Trim(txtDATANASCITA.Text) = "" Then
                txtDATANASCITA.Text = DataNascitaDaCodiceFicale(txtCF.Text)
            End If
            ' Sex has no empty-field guard: every valid-length code resets the selection to the
            ' derived value, replacing any manual choice. The value must match one of cmbSESSO's
            ' item values to select an entry.
            cmbSESSO.SelectedValue = SessoDaCodiceFiscale(txtCF.Text)
        End If

        ' Exit Sub keeps the normal path from reaching the error handler.
        Exit Sub

errLabel:
        Cursor.Current = Cursors.Default
        ' The form is re-enabled in case an error left it disabled.
        Me.Enabled = True
        ' If GestioneERRORE returns "N", Resume Next is skipped and the following End statement
        ' terminates the whole application, not just this handler.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " txt01DettCF_TextChanged", False) <> "N" Then Resume Next
        End

    End Sub

#End Region

    ''' <summary>
    ''' Tab page index 1 (the second page, since TabPages is zero-based) and its command button
    ''' follow the check box, so the page's controls are unusable while it is unchecked.
    ''' </summary>
    Private Sub chkQuadroG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkQuadroG.CheckedChanged
        tabCertificazione.TabPages(1).Enabled = chkQuadroG.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked
    End Sub

    ''' <summary>
    ''' Tab page index 2 (the third page) and cmdQuadroH follow this check box in the same way; the
    ''' first page, index 0, is never switched by either box.
    ''' </summary>
    Private Sub chkQuadroH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkQuadroH.CheckedChanged
        tabCertificazione.TabPages(2).Enabled = chkQuadroH.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
    End Sub

End Class

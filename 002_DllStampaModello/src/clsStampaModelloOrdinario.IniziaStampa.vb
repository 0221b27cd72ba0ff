Partial Public Class clsStampaModelloOrdinario
    ''' <summary>
    ''' Prints every sheet of the form for one declaration (ID = Idc) of one company. Progressivo 0
    ''' means all payees; any other value means that single payee. CampoDOrdinamento names a column
    ''' of D and is spliced as-is into ORDER BY, so it must be a valid column name and never empty.
    ''' A non-empty CampoOrdinamentoDaStampare restricts the payees to that value of the same
    ''' column. Returns False when the template check fails, and then nothing is printed.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, ByVal Idc As String, ByVal iStringaConnessioneDB As String, ByVal CodiceAzienda As String, ByVal Progressivo As Long, ByVal CampoDOrdinamento As String, ByVal CampoOrdinamentoDaStampare As String) As Boolean
        '*************************
        '*************************
        IniziaStampa = True
        ' Every runtime error in the function jumps to drORR, including a DBNull field assigned to
        ' a String or passed to CDec. The explicit IsDBNull checks below keep those particular
        ' fields from ever reaching the handler.
        On Error GoTo drORR
        ' VB bounds are upper indexes, so TestoCampi(23) has cells 0 to 23. Each size matches the
        ' highest cell its sheet uses; for example, TestoCampiG9(920) holds DF001920.
        Dim TestoCampi(23) As String
        Dim TestoCampiCT(9) As String
        ' Sheet 3 uses every cell from 0 to 42. Cell 0 holds the fixed year text, 1 to 11 the
        ' company, 12 to 38 the payee, and 39 to 42 the signature date and the intermediary
        ' signature.
        Dim TestoCampiD(42) As String
        ' Cells 1 to 166 mirror the G1 fields DB001001 to DB001166 for sheet 4. Indexes skipped by
        ' the copy loops below, such as 15 to 20 or 53, keep whatever the clearing step left in
        ' them.
        Dim TestoCampiG1(166) As String
        ' Sheet 5 fills only cells 261 to 410, from the same G1 row as sheet 4. Cells below 261
        ' and cells 411 to 427 are never assigned in this function.
        Dim TestoCampiG2(427) As String
        ' Sheet 6 takes cells 411 to 469 from G1 and 470 to 550 from G2. CreaFoglio6 reads up to
        ' index 526, so this upper index must stay at 526 or more.
        Dim TestoCampiG3(550) As String
        ' Holds the sheet 7 block grid. Cells 1 to 3 belong to block 601, 4 to 10 to block 602,
        ' eight cells each to blocks 603 to 609 (11 to 66), and cell 67 to DB610001.
        Dim TestoCampiG4(67) As String
        ' Sheet 7 cells 531 to 713, each named after the G2 field DB001531 to DB001713 it comes
        ' from.
        Dim TestoCampiG5(713) As String
        ' Sheet 8 cells 701 to 775 from G2, filled in four runs with gaps between them.
        Dim TestoCampiG6(775) As String
        ' Sheet 9 cells 1 to 76. Cells 1 to 39 come from G2 and 40 to 76 from G3. CreaFoglio9
        ' reads indexes 1 to 76, so 76 is the smallest upper index it can take.
        Dim TestoCampiG7(76) As String
        ' Sheet 10 cells 801 to 893 from the G3 DF001 fields. Some of these cells are built by
        ' joining an A field and a B field.
        Dim TestoCampiG8(893) As String
        Dim TestoCampiG9(920) As String
        ' Sheet 12 cells 1 to 53 from the G3 DN001 fields. Cells 54 and 55 are never assigned
        ' here.
        Dim TestoCampiDN(55) As String
        ' Sheet 14 cells from the L table, filled in five runs of 16. The last cell of the last
        ' run, 416, is this upper index.
        Dim TestoCampiL(416) As String
        ' Sheet 13 cells from the H table. The highest field read, AU001138, lands in cell 138,
        ' which is this upper index.
        Dim TestoCampiH(138) As String
        ' Twelve ticks in cells 1 to 12, built from the characters of sheet 9 cell 8. CreaFoglio9
        ' receives this array as DatoG1 and prints it as its first month grid, at Y 112 starting
        ' from X 394.
        Dim TestoCampiNumeri(12) As String
        ' Ticks built from sheet 9 cell 38. CreaFoglio9 receives them as DatoG2 and prints them in
        ' the grid at Y 338, starting at X 150.
        Dim TestoTickDC13B(12) As String
        ' Ticks built from sheet 9 cell 40. CreaFoglio9 receives them as DatoG3 and prints them at
        ' Y 375, starting at X 128.
        Dim TestoTickDC42A(12) As String
        ' Ticks built from sheet 9 cell 44. CreaFoglio9 receives them as DatoG4 and prints them at
        ' Y 411, starting at X 328.
        Dim TestoTickDC48B(12) As String
        ' Ticks built from sheet 9 cell 50. CreaFoglio9 receives them as DatoG5 and prints them at
        ' Y 483, starting at X 150.
        Dim TestoTickDC54B(12) As String
        ' Holds one character of the company's RCFRS field per cell, from index 1 to 16. Cell 0 is
        ' set only in test mode.
        Dim CodiceRegionaleAzienda(16) As String
        ' Has the same 0 to 16 shape as CodiceRegionaleAzienda, so CreaFoglio2 can take either
        ' array in the same argument position.
        Dim RCFRS(16) As String
        ' The company and representative texts start as empty strings. If the AB_AZIENDE row is
        ' missing, they reach the cover and sheet 3 as empty text.
        Dim TestoRCF As String = ""
        Dim TestoRCODICECARICA As String = ""
        Dim TestoRCOGNOME As String = ""
        Dim TestoRNOME As String = ""
        Dim TestoCOMUNEAZ As String = ""
        Dim TestoPRAZ As String = ""
        Dim TestoCAPAZ As String = ""
        Dim TestoINDIRIZZOAZ As String = ""
        Dim TestoCODICEATTAZ As String = ""
        Dim TestoCODICESEDEAZ As String = ""
        ' Signature date taken from the cover row. If there is no cover row, it stays empty and
        ' the Len check on sheet 3 leaves the date boxes blank for every payee.
        Dim TestoDataFirma As String = ""
        ' RsD is reused in turn for the company, the cover page, CT and finally the payee list.
        ' Each use closes it and sets it to Nothing before the next New.
        Dim RsD As New ADODB.Recordset
        ' For each payee, RsG walks that payee's G1 rows, then its H rows, then its L rows. It is
        ' reopened every time.
        Dim RsG As New ADODB.Recordset
        ' RsG1 holds the G2 or G3 row of the current payee and module. It is closed and reopened
        ' for each of its three queries per module.
        Dim RsG1 As New ADODB.Recordset

        ' Resets the list and PDFPrincipale so nothing from a previous run carries into this one.
        FrmL.lstvLista.Items.Clear()
        PDFPrincipale = Nothing
        ' Path and Idc are kept in members as well as used locally.
        PathModelli = Path
        IDs = Idc
        '14/02/2023
        '*******************************
        '*******************************
        ApriDataBase(iStringaConnessioneDB)
        '*******************************
        '*******************************
        IniziaStampa = ControllaEsistenzaModelli(Path)
        ' When the templates are missing, every read and print is skipped and execution goes
        ' straight to closing the database.
        If IniziaStampa = False Then
        Else

        '*******************************
        '*******************************
        'Svuota il cod. reg. dell'azienda da stampare nell'apposita textbox
        '*******************************
        '*******************************
        Dim iInd1 As Integer
        ' RCFRS stays blank in real runs. It stands in for the company CF boxes on sheet 2 when
        ' there is no CT row.
        For iInd1 = 0 To 16
            RCFRS(iInd1) = ""
        Next iInd1

CercaDati:
        ' Zero selects all payees and clears the filter.
        If Progressivo <> 0 Then FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " " Else FiltroSingoloprogessivo = ""

        '*******************************
        '*******************************
        Cursor.Current = Cursors.WaitCursor
        ' The progress form is created and shown before any query runs, on both the test path and
        ' the real path.
        frmProg = New frmProgresso
        frmProg.Show()
        ' The test-mode prompt appears only when a fixed development solution file exists on this
        ' machine. Everywhere else the real data path runs unconditionally.
        Dim vFileExist As Boolean = IO.File.Exists("C:\Lavori\ZallaFen\CU2021\CU2021.sln")
        ' The user is asked only when that file exists. Otherwise execution goes straight on to
        ' the company query.
        If vFileExist = True Then
            ' DefaultButton2 makes No the default button, so pressing Enter skips the test print
            ' and runs the real one.
            If MsgBox("Stampa di prova?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2, "") = vbYes Then
                Dim iInd2 As Integer
                For iInd2 = 0 To 16
                    ' Test mode puts each position number, 0 to 16, into the regional code boxes
                    ' as text.
                    RCFRS(iInd2) = iInd2
                Next iInd2
                ' CFAZINTERO gets the whole CF as a single text, while CFAZ holds one character
                ' per box. Test mode sets only cell 0 of each character array, whereas the real
                ' path fills these arrays from index 1.
                CFAZINTERO = "XXX"
                CFAZ(0) = "X"
                DENOMINAZIONEAZ = "X"
                NOMEAZ = "X"
                TELAZ = "X"
                EMAILAZ = "X"
                ' Like CFAZ(0), only cell 0 of the regional code array is filled. The real path
                ' starts these characters at index 1.
                CodiceRegionaleAzienda(0) = "X"
                TestoRCF = "X"
                TestoRCODICECARICA = "X"
                TestoRCOGNOME = "X"
                TestoRNOME = "X"
                CFINTERMEDIARIO = "X"
                TestoCOMUNEAZ = "X"
                TestoPRAZ = "X"
                TestoCAPAZ = "X"
                TestoINDIRIZZOAZ = "X"
                TestoCODICEATTAZ = "X"
                TestoCODICESEDEAZ = "X"
                ' Each test clearing call receives the array, a start index and Length. Length is
                ' one more than the upper index, for example 24 for TestoCampi(23).
                SvuotaCampiTest(TestoCampi, 0, TestoCampi.Length)
                ' Sheet 1 takes the cover texts, the company CF characters and the regional code
                ' characters, in the same order as on the real path.
                CreaFoglio1(TestoCampi, CFAZ, CodiceRegionaleAzienda)
                SvuotaCampiTest(TestoCampiCT, 0, TestoCampiCT.Length)
                CreaFoglio2(TestoCampiCT, CFAZ)
                SvuotaCampiTest(TestoCampiD, 0, TestoCampiD.Length)
                CreaFoglio3(TestoCampiD)
                SvuotaCampiTest(TestoCampiG1, 0, TestoCampiG1.Length)
                ' Sheets 4 to 14 take the progressive, the module and the payee CF as their text
                ' arguments after the data array. Here the module is "X" for sheet 4 and "1" for
                ' the later sheets.
                CreaFoglio4(TestoCampiG1, "1", "X", "XXX")
                SvuotaCampiTest(TestoCampiG2, 0, TestoCampiG2.Length)
                CreaFoglio5(TestoCampiG2, "1", "1", "XXX")
                SvuotaCampiTest(TestoCampiG3, 0, TestoCampiG3.Length)
                ' With MODULO "1", CreaFoglio6 prints that single character in the right-hand
                ' module box only. The CF "XXX" goes at the top of the page.
                CreaFoglio6(TestoCampiG3, "1", "1", "XXX")
                SvuotaCampiTest(TestoCampiG5, 0, TestoCampiG5.Length)
                SvuotaCampiTest(TestoCampiG4, 0, TestoCampiG4.Length)
                ' Sheet 7 needs both TestoCampiG5 and the G4 block grid, so both arrays are
                ' prepared before the call.
                CreaFoglio7(TestoCampiG5, "1", "1", "XXX", TestoCampiG4)
                SvuotaCampiTest(TestoCampiG6, 0, TestoCampiG6.Length)
                CreaFoglio8(TestoCampiG6, "1", "1", "XXX")
                SvuotaCampiTest(TestoCampiG7, 0, TestoCampiG7.Length)
                SvuotaCampiTest(TestoCampiNumeri, 0, TestoCampiNumeri.Length)
                SvuotaCampiTest(TestoTickDC13B, 0, TestoTickDC13B.Length)
                SvuotaCampiTest(TestoTickDC42A, 0, TestoTickDC42A.Length)
                SvuotaCampiTest(TestoTickDC48B, 0, TestoTickDC48B.Length)
                SvuotaCampiTest(TestoTickDC54B, 0, TestoTickDC54B.Length)
                ' The five 12-cell arrays fill CreaFoglio9's five month grids in the order Numeri,
                ' 13B, 42A, 48B, 54B. This is the same order as on the real path.
                CreaFoglio9(TestoCampiG7, "1", "1", "XXX", TestoCampiNumeri, TestoTickDC13B, TestoTickDC42A, TestoTickDC48B, TestoTickDC54B)
                SvuotaCampiTest(TestoCampiG8, 0, TestoCampiG8.Length)
                CreaFoglio10(TestoCampiG8, "1", "1", "XXX")
                SvuotaCampiTest(TestoCampiG9, 0, TestoCampiG9.Length)
                CreaFoglio11(TestoCampiG9, "1", "1", "XXX")
                ' The DN, H and L arrays are cleared from index 1 rather than 0. The real path
                ' uses the same start for them.
                SvuotaCampiTest(TestoCampiDN, 1, TestoCampiDN.Length)
                CreaFoglio12(TestoCampiDN, "1", "1", "XXX")
                SvuotaCampiTest(TestoCampiH, 1, TestoCampiH.Length)
                CreaFoglio13(TestoCampiH, "1", "1", "XXX")
                SvuotaCampiTest(TestoCampiL, 1, TestoCampiL.Length)
                CreaFoglio14(TestoCampiL, "1", "1", "XXX")
                ' Test mode prints all 14 sheets with dummy values and closes the database without
                ' reading any company data.
                GoTo ChiudiDataBase
            End If
        End If

        '*******************************
        '*******************************
        'Ricerca i dati dell'azienda da stampare
        '*******************************
        '*******************************
        RsD = New ADODB.RecordsetClass
        ' Doubling apostrophes keeps a company code that contains a quote inside the SQL string
        ' literal. The same rule is applied to every CodiceAz below.
        RsD.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' When no company row matches, CFAZINTERO, CFAZ, DENOMINAZIONEAZ and the other class-level
        ' fields are not assigned here. They keep whatever values they held before this call.
        If RsD.EOF = False Then
            '*******************************
            '*******************************
            CFAZINTERO = RsD.Fields("CF").Value
            ' The CF is split into one character per box, starting at index 1 because Mid is
            ' 1-based. For example, "AB1" gives CFAZ(1)="A", CFAZ(2)="B" and CFAZ(3)="1".
            If Len(RsD.Fields("CF").Value) > 0 Then
                ' The loop stops at the field's own length. For example, a 16-character CF fills
                ' CFAZ(1) to CFAZ(16), and no later cell is written.
                Dim NChDaStampare As Integer = Len(RsD.Fields("CF").Value)
                Dim GeneraChars As Integer
                For GeneraChars = 1 To NChDaStampare
                    CFAZ(GeneraChars) = Mid(RsD.Fields("CF").Value, GeneraChars, 1)
                Next
            End If
            ' For a natural person, surname and first name go in separate fields. Otherwise the
            ' company name fills DENOMINAZIONEAZ and NOMEAZ is empty.
            If RsD.Fields("PERSONA").Value = True Then
                ' COGNOME and NOME are read only in this branch, and RS only in the other. A
                ' company that is not a natural person therefore never reads the name columns.
                DENOMINAZIONEAZ = RsD.Fields("COGNOME").Value
                NOMEAZ = RsD.Fields("NOME").Value
            Else
                DENOMINAZIONEAZ = RsD.Fields("RS").Value
                NOMEAZ = ""
            End If
            ' A null TEL_FAX or EMAIL raises a conversion error here. After Resume Next, the
            ' skipped assignment leaves the class field with its previous value rather than an
            ' empty one.
            TELAZ = RsD.Fields("TEL_FAX").Value
            EMAILAZ = RsD.Fields("EMAIL").Value
            ' The regional code is split one character per box from index 1, the same way as the
            ' CF.
            If Len(RsD.Fields("RCFRS").Value) > 0 Then
                ' Works like the CF split above. A value longer than 16 characters would index
                ' past CodiceRegionaleAzienda(16), and each extra character would go through the
                ' error handler.
                Dim NChDaStampare As Integer = Len(RsD.Fields("RCFRS").Value)
                Dim GeneraChars As Integer
                For GeneraChars = 1 To NChDaStampare
                    CodiceRegionaleAzienda(GeneraChars) = Mid(RsD.Fields("RCFRS").Value, GeneraChars, 1)
                Next
            End If

            ' The representative's CF, role code, surname and name later fill cover cells 9, 10,
            ' 12 and 13, in that order.
            TestoRCF = RsD.Fields("RCF").Value
            TestoRCODICECARICA = RsD.Fields("RCODICECARICA").Value
            TestoRCOGNOME = RsD.Fields("RCOGNOME").Value
            TestoRNOME = RsD.Fields("RNOME").Value

            ' The intermediary CF fills cover cell 17. It also decides whether the commitment type
            ' in cell 18 is printed.
            CFINTERMEDIARIO = RsD.Fields("INTCF").Value
            ' The municipality, province, postcode, address, activity code and office code are
            ' read once here. They are then copied into cells 4 to 11 of every payee's sheet 3.
            TestoCOMUNEAZ = RsD.Fields("COMUNE").Value
            TestoPRAZ = RsD.Fields("PR").Value
            TestoCAPAZ = RsD.Fields("CAP").Value
            TestoINDIRIZZOAZ = RsD.Fields("INDIRIZZO").Value
            TestoCODICEATTAZ = RsD.Fields("CODICEATTIVITA").Value
            TestoCODICESEDEAZ = RsD.Fields("CODICESEDE").Value
            '*******************************
            '*******************************
        End If
        '*******************************
        '*******************************
        RsD.Close()
        ' Each recordset is closed and released before the variable is reused for the next query.
        RsD = Nothing
        '*******************************
        '*******************************

        '*******************************
        '*******************************
        'Ricerca i dati del frontespizio 
        '*******************************
        '*******************************
        RsD = New ADODB.RecordsetClass
        ' Val turns Idc into a number, so leading digits are used and text that is not numeric
        ' gives 0. For example, "12" gives 12 and "12a" also gives 12.
        RsD.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & Val(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Without a cover row, TestoCampi is neither cleared nor filled, and TestoDataFirma, FIRMA
        ' and FIRMAINT are not set. Sheet 1 is still printed below with the array as it stands.
        If RsD.EOF = False Then
            '*******************************
            '*******************************
            SvuotaCampi(TestoCampi, 0, TestoCampi.Length)
            ' Both send-type ticks start blank, so a tick is set only by the TIPOINVIO values
            ' found below.
            TestoCampi(1) = ""
            TestoCampi(2) = ""
            '*******************************
            '*******************************
            Dim RsCheck As New ADODB.Recordset
            ' TIPOINVIO is collected across all payees of this declaration. It is not limited to
            ' the payees later selected by Progressivo or by the sort-field filter, because
            ' neither condition is part of this query.
            RsCheck.Open("SELECT TIPOINVIO FROM D WHERE ID=" & Val(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' GROUP BY TIPOINVIO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While RsCheck.EOF = False
                ' GROUP BY returns each distinct TIPOINVIO once. "1" ticks cell 2 and "2" ticks
                ' cell 1. If the payees use both kinds, both cells are ticked.
                If RsCheck.Fields("TIPOINVIO").Value = "1" Then TestoCampi(2) = "X"
                If RsCheck.Fields("TIPOINVIO").Value = "2" Then TestoCampi(1) = "X"
                RsCheck.MoveNext()
            Loop
            ' RsCheck is closed after the loop. It is used only to set the two send-type ticks.
            RsCheck.Close()
            '*******************************
            '*******************************
            If RsD.Fields("EVENTIECCEZIONALI").Value <> 0 Then
                ' When EVENTIECCEZIONALI is zero, cell 3 keeps the value the clearing step gave
                ' it.
                TestoCampi(3) = RsD.Fields("EVENTIECCEZIONALI").Value
            End If
            ' Cells 4 to 8 repeat the company data read above. When the company row was missing,
            ' they hold whatever that step left.
            TestoCampi(4) = CFAZINTERO
            TestoCampi(5) = DENOMINAZIONEAZ
            TestoCampi(6) = NOMEAZ
            TestoCampi(7) = TELAZ
            TestoCampi(8) = EMAILAZ
            TestoCampi(9) = TestoRCF
            TestoCampi(10) = TestoRCODICECARICA
            ' Cells 11 and 16 are always set to empty text on the cover.
            TestoCampi(11) = ""
            TestoCampi(12) = TestoRCOGNOME
            TestoCampi(13) = TestoRNOME
            ' CInt makes this a numeric sum of the three counts. For example, NG=3, NH=1 and NL=0
            ' give "4". Without CInt, string operands could be concatenated into "310".
            TestoCampi(14) = CInt(RsD.Fields("NG").Value) + CInt(RsD.Fields("NH").Value) + CInt(RsD.Fields("NL").Value)
            ' The CT value is copied exactly as read from the cover row.
            TestoCampi(15) = RsD.Fields("CT").Value
            TestoCampi(16) = ""
            TestoCampi(17) = CFINTERMEDIARIO
            TestoCampi(18) = ""
            ' The commitment type prints only when an intermediary CF is present.
            If Trim(CFINTERMEDIARIO) <> "" Then
                TestoCampi(18) = RsD.Fields("TIPO_IMPEGNO").Value
            End If
            ' The commitment date cells start empty. A valid date below is the only thing that
            ' overwrites them.
            TestoCampi(19) = ""
            TestoCampi(20) = ""
            TestoCampi(21) = ""
            ' A valid date is split into two-digit day, two-digit month and year. For example, 5
            ' March 2021 gives "05", "03", "2021". An empty value or one that is not a date leaves
            ' all three cells blank.
            If Len(RsD.Fields("DATAIMPEGNO").Value) > 0 Then
                If IsDate(RsD.Fields("DATAIMPEGNO").Value) Then
                    TestoCampi(19) = Format(CDate(RsD.Fields("DATAIMPEGNO").Value).Day, "00")
                    TestoCampi(20) = Format(CDate(RsD.Fields("DATAIMPEGNO").Value).Month, "00")
                    ' The year is assigned without padding, so 2021 is stored as the text "2021".
                    TestoCampi(21) = CDate(RsD.Fields("DATAIMPEGNO").Value).Year
                End If
            End If
            '*******************************
            TestoDataFirma = RsD.Fields("DATAFIRMA").Value
            ' A null FIRMASTINT becomes an empty string instead of raising an error.
            If IsDBNull(RsD.Fields("FIRMASTINT").Value) = False Then
                ' FIRMAINT is later written into sheet 3 cell 42 for every payee.
                FIRMAINT = RsD.Fields("FIRMASTINT").Value
            Else
                FIRMAINT = ""
            End If
            ' FIRMAST follows the same null rule and fills FIRMA.
            If IsDBNull(RsD.Fields("FIRMAST").Value) = False Then
                FIRMA = RsD.Fields("FIRMAST").Value
            Else
                FIRMA = ""
            End If
        End If
        '*******************************
        '*******************************
        RsD.Close()
        RsD = Nothing
        '*******************************
        '*******************************

LeggiFoglio1:
        '*******************************
        '*******************************
        'Foglio 1
        '*******************************
        '*******************************
        CreaFoglio1(TestoCampi, CFAZ, CodiceRegionaleAzienda)

LeggiFoglio2:
        Cursor.Current = Cursors.WaitCursor

        '*******************************
        '*******************************
        'Ricerca i dati del FOGLIO 2
        '*******************************
        '*******************************
        RsD = New ADODB.RecordsetClass
        ' The CT row is looked up with the same declaration and company keys as the cover row.
        RsD.Open("SELECT * FROM CT WHERE ID=" & Val(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Without a CT row, sheet 2 is still printed. It uses TestoCampiCT as it stands and the
        ' blank RCFRS array in place of the company CF characters.
        If RsD.EOF = False Then
            '*******************************
            '*******************************
            SvuotaCampi(TestoCampiCT, 0, TestoCampiCT.Length)
            ' Cells 1 to 8 take the contact, Fisconline and intermediary data. Cells 0 and 9 keep
            ' the cleared value.
            TestoCampiCT(1) = RsD.Fields("CELLULARE").Value
            TestoCampiCT(2) = RsD.Fields("EMAIL").Value
            TestoCampiCT(3) = ""
            ' FISCONLINE is a tick, "X" only when the value is True.
            If RsD.Fields("FISCONLINE").Value = True Then TestoCampiCT(3) = "X"
            ' Cells 4 to 8 hold the company office code, then the intermediary's CF, office code,
            ' mobile and email.
            TestoCampiCT(4) = RsD.Fields("CODSEDEENTRATEL").Value
            TestoCampiCT(5) = RsD.Fields("INTCF").Value
            TestoCampiCT(6) = RsD.Fields("INTCODSEDEENTRATEL").Value
            TestoCampiCT(7) = RsD.Fields("INTCELLULARE").Value
            TestoCampiCT(8) = RsD.Fields("INTEMAIL").Value
            ' With a CT row, sheet 2 gets the company CF characters filled earlier from
            ' AB_AZIENDE.
            CreaFoglio2(TestoCampiCT, CFAZ)
            '*******************************
            '*******************************
        Else
            CreaFoglio2(TestoCampiCT, RCFRS)

        End If
        '*******************************
        '*******************************
        RsD.Close()
        RsD = Nothing
LeggiFoglio3:
        '*******************************
        '*******************************
        'Foglio 3
        '*******************************
        '*******************************
        Dim iInd4 As Integer
        ' The 16 payee CF boxes are cleared before the payee loop and again for each payee,
        ' before the first Len(CF) positions are overwritten.
        For iInd4 = 1 To 16
            CFSPEZZATO(iInd4) = ""
        Next iInd4
        ' ContaMOduli is the index counter shared by every field-copy loop below, on every sheet.
        Dim ContaMOduli As Integer
        Cursor.Current = Cursors.WaitCursor

        '*******************************
        '*******************************
        'Ricerca i dati del FOGLIO 3
        '*******************************
        '*******************************
        Dim TestoConCampoDOrdinamento As String
        ' Stays empty unless a filter value is given, so the payee query then adds no extra
        ' condition.
        TestoConCampoDOrdinamento = ""
        ' Only the value is quoted. The column name is inserted exactly as given.
        If CampoOrdinamentoDaStampare <> "" Then
            TestoConCampoDOrdinamento = " AND " & CampoDOrdinamento & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
        End If
        RsD = New ADODB.RecordsetClass
        ' Payees print in CampoDOrdinamento order, and each payee's full set of sheets is printed
        ' before the next payee's.
        RsD.Open("SELECT * FROM D WHERE ID=" & Val(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'" & FiltroSingoloprogessivo & TestoConCampoDOrdinamento & " ORDER BY " & CampoDOrdinamento, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        '*******************************
        '*******************************
        Do While RsD.EOF = False
            '*******************************
            '*******************************
            SvuotaCampi(TestoCampiD, 0, TestoCampiD.Length)
            ' The first field of sheet 3 is always the literal "2020". It is not read from the
            ' record.
            TestoCampiD(0) = "2020"
            ' Cells 1 to 11 repeat the same company data for every payee, so each printed sheet 3
            ' carries the full company header.
            TestoCampiD(1) = CFAZINTERO
            TestoCampiD(2) = DENOMINAZIONEAZ
            TestoCampiD(3) = NOMEAZ
            TestoCampiD(4) = TestoCOMUNEAZ
            TestoCampiD(5) = TestoPRAZ
            TestoCampiD(6) = TestoCAPAZ
            TestoCampiD(7) = TestoINDIRIZZOAZ
            TestoCampiD(8) = TELAZ
            TestoCampiD(9) = EMAILAZ
            TestoCampiD(10) = TestoCODICEATTAZ
            TestoCampiD(11) = TestoCODICESEDEAZ
            ' Cell 12 keeps the whole payee CF, while CFSPEZZATO gets one character per box.
            TestoCampiD(12) = RsD.Fields("CF").Value
            For iInd4 = 1 To 16
                CFSPEZZATO(iInd4) = ""
            Next iInd4
            ' The clearing loop just above empties the cells after the CF's length. For example,
            ' an 11-character CF fills cells 1 to 11 and leaves 12 to 16 empty instead of showing
            ' the previous payee's characters.
            If Len(RsD.Fields("CF").Value) > 0 Then
                Dim NChDaStampare As Integer = Len(RsD.Fields("CF").Value)
                Dim GeneraChars As Integer
                For GeneraChars = 1 To NChDaStampare
                    CFSPEZZATO(GeneraChars) = Mid(RsD.Fields("CF").Value, GeneraChars, 1)
                Next
            End If
            ' Surname, first name and sex go into cells 13 to 15 exactly as read.
            TestoCampiD(13) = RsD.Fields("COGNOME").Value
            TestoCampiD(14) = RsD.Fields("NOME").Value
            TestoCampiD(15) = RsD.Fields("SESSO").Value
            TestoCampiD(16) = ""
            TestoCampiD(17) = ""
            TestoCampiD(18) = ""
            ' Birth date follows the same split as the commitment date. A value that is not a date
            ' leaves day, month and year blank.
            If Len(RsD.Fields("DATANASCITA").Value) > 0 Then
                If IsDate(RsD.Fields("DATANASCITA").Value) Then
                    TestoCampiD(16) = Format(CDate(RsD.Fields("DATANASCITA").Value).Day, "00")
                    TestoCampiD(17) = Format(CDate(RsD.Fields("DATANASCITA").Value).Month, "00")
                    TestoCampiD(18) = CDate(RsD.Fields("DATANASCITA").Value).Year
                End If
            End If
            ' The place of birth and the category, event and exclusion codes are copied as read
            ' into cells 19 to 23.
            TestoCampiD(19) = RsD.Fields("COMUNENASCITA").Value
            TestoCampiD(20) = RsD.Fields("PRNASCITA").Value
            TestoCampiD(21) = RsD.Fields("CATECORIEPARTICOLARI").Value
            TestoCampiD(22) = RsD.Fields("EVENTIECCEZ").Value
            TestoCampiD(23) = RsD.Fields("CASIDIESCLUSIONE").Value
            TestoCampiD(24) = RsD.Fields("STATOESTERO").Value
            ' Cells 25 to 28 hold the 2020 municipality data and cells 29 to 32 hold the 2021
            ' data, in the same order: name, province, code, merger.
            TestoCampiD(25) = RsD.Fields("COMUNE2020").Value
            TestoCampiD(26) = RsD.Fields("PR2020").Value
            TestoCampiD(27) = RsD.Fields("CODICECOMUNE2020").Value
            ' The merger fields are null-checked. When they are null, the cells keep their cleared
            ' value.
            If IsDBNull(RsD.Fields("FUSIONECOMUNI2020").Value) = False Then
                TestoCampiD(28) = RsD.Fields("FUSIONECOMUNI2020").Value
            End If
            TestoCampiD(29) = RsD.Fields("COMUNE2021").Value
            TestoCampiD(30) = RsD.Fields("PR2021").Value
            TestoCampiD(31) = RsD.Fields("CODICECOMUNE2021").Value
            If IsDBNull(RsD.Fields("FUSIONECOMUNI2021").Value) = False Then
                TestoCampiD(32) = RsD.Fields("FUSIONECOMUNI2021").Value
            End If
            ' Cells 33 to 38 hold the RCF field and then the foreign-address fields whose names
            ' start with E.
            TestoCampiD(33) = RsD.Fields("RCF").Value
            TestoCampiD(34) = RsD.Fields("ECF").Value
            TestoCampiD(35) = RsD.Fields("ELOCALITA").Value
            TestoCampiD(36) = RsD.Fields("EINDIRIZZO").Value
            TestoCampiD(37) = RsD.Fields("ENORESSHUMAKER").Value
            TestoCampiD(38) = RsD.Fields("ECODICESTATO").Value
            TestoCampiD(39) = ""
            TestoCampiD(40) = ""
            TestoCampiD(41) = ""
            ' The same signature date from the cover page goes on every payee's sheet 3.
            If Len(TestoDataFirma) > 0 Then
                If IsDate(TestoDataFirma) Then
                    TestoCampiD(39) = Format(CDate(TestoDataFirma).Day, "00")
                    TestoCampiD(40) = Format(CDate(TestoDataFirma).Month, "00")
                    TestoCampiD(41) = CDate(TestoDataFirma).Year
                End If
            End If
            ' When there was no cover row, FIRMAINT holds whatever it held before this call.
            TestoCampiD(42) = FIRMAINT

            '*******************************
            '*******************************
            CreaFoglio3(TestoCampiD)
            '*******************************
            '*******************************

            '*******************************
            '*******************************
            'FOGLIO 4
            '*******************************
            '*******************************
            'Ricerco anche i dati per i moduli 1

LeggiFoglio4:
            '*******************************
            '*******************************
            'Ricerca i dati del FOGLIO 4
            '*******************************
            '*******************************
            RsG = New ADODB.RecordsetClass
            ' One group of sheets 4 to 12 is printed for each G1 row of this payee, in MODULO
            ' order. PROGRESSIVO is spliced unquoted, so the value is treated as a number.
            RsG.Open("SELECT * FROM G1 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & RsD.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            '*******************************
            '*******************************
            Do While RsG.EOF = False
                '*******************************
                '*******************************
                SvuotaCampi(TestoCampiG1, 0, TestoCampiG1.Length)
                '*******************************
                '*******************************
                For ContaMOduli = 1 To 14
                    ' Each field name is built from its cell index. Format(7, "000") gives
                    ' "DB001007" for cell 7, so the cell index always equals the last three digits
                    ' of the field.
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cells 15 to 20 are skipped, so they keep the cleared value. The same holds for
                ' every gap between the runs below.
                For ContaMOduli = 21 To 36
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cell 53 is skipped, between the single copies of 52 and 54.
                TestoCampiG1(51) = RsG.Fields("DB001051").Value
                TestoCampiG1(52) = RsG.Fields("DB001052").Value
                TestoCampiG1(54) = RsG.Fields("DB001054").Value
                TestoCampiG1(55) = RsG.Fields("DB001055").Value
                ' The runs 61 to 64, 71 to 75, 81 to 85 and 91 to 94 leave the cells between them
                ' cleared.
                For ContaMOduli = 61 To 64
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 71 To 75
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 81 To 85
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 91 To 94
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' These single assignments follow the same rule as the loops: the cell index
                ' equals the last three digits of the field name.
                TestoCampiG1(101) = RsG.Fields("DB001101").Value
                TestoCampiG1(102) = RsG.Fields("DB001102").Value
                TestoCampiG1(111) = RsG.Fields("DB001111").Value
                TestoCampiG1(112) = RsG.Fields("DB001112").Value
                For ContaMOduli = 121 To 128
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 131 To 133
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                TestoCampiG1(141) = RsG.Fields("DB001141").Value
                TestoCampiG1(142) = RsG.Fields("DB001142").Value
                TestoCampiG1(143) = RsG.Fields("DB001143").Value
                TestoCampiG1(151) = RsG.Fields("DB001151").Value
                TestoCampiG1(152) = RsG.Fields("DB001152").Value
                TestoCampiG1(153) = RsG.Fields("DB001153").Value
                ' The last run ends at 166, which is the upper index of TestoCampiG1.
                For ContaMOduli = 161 To 166
                    TestoCampiG1(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                '*******************************
                '*******************************
                'FOGLIO 4 - DET_QUADROB
                '*******************************
                '*******************************
                CreaFoglio4(TestoCampiG1, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)
                '*******************************
                '*******************************
                'FOGLIO 5 - DET_QUADROC
                '*******************************
                '*******************************
LeggiFoglio5:
                '*******************************
                '*******************************
                'Ricerca i dati del FOGLIO 5
                '*******************************
                '*******************************
                SvuotaCampi(TestoCampiG2, 0, TestoCampiG2.Length)
                ' Sheet 5 still reads from the G1 row in RsG. No second query is made here.
                For ContaMOduli = 261 To 264
                    ' Sheet 5 starts at cell 261. Cells 0 to 260 of TestoCampiG2 are never filled.
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 271 To 275
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 281 To 285
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 291 To 294
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cells 295 to 300 and 303 to 310 stay cleared.
                TestoCampiG2(301) = RsG.Fields("DB001301").Value
                TestoCampiG2(302) = RsG.Fields("DB001302").Value
                For ContaMOduli = 311 To 312
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 321 To 328
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 331 To 333
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cells 341 to 352 and 361 to 385 form two long runs. Cells 353 to 360 and 386 to
                ' 390 stay cleared.
                For ContaMOduli = 341 To 352
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 361 To 385
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' The last run ends at 410, so cells 411 to 427 of TestoCampiG2 are never filled.
                For ContaMOduli = 391 To 410
                    TestoCampiG2(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                '*******************************
                '*******************************
                'FOGLIO 5 - DET_QUADROC
                '*******************************
                '*******************************
                CreaFoglio5(TestoCampiG2, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)

                '*******************************
                '*******************************
                'FOGLIO 6 - DET_QUADROD
                '*******************************
                '*******************************
LeggiFoglio6:
                '*******************************
                '*******************************
                'Ricerca i dati del FOGLIO 6
                '*******************************
                '*******************************
                SvuotaCampi(TestoCampiG3, 0, TestoCampiG3.Length)
                ' Cell 414 is skipped. CreaFoglio6 does not read it either, because it goes
                ' straight from 413 to the date in 415.
                For ContaMOduli = 411 To 413
                    TestoCampiG3(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cell 415 is the date that CreaFoglio6 prints only when IsDate accepts it. Cells
                ' 428 to 430 after this run stay cleared.
                For ContaMOduli = 415 To 427
                    TestoCampiG3(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' The run ends at 444, the flag that CreaFoglio6 passes to DaBooleanAX without
                ' turning an empty value into "0".
                For ContaMOduli = 431 To 444
                    TestoCampiG3(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cells 445 to 454 and cell 460 stay cleared. CreaFoglio6 reads none of them.
                For ContaMOduli = 455 To 459
                    TestoCampiG3(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                ' Cells 461 to 469 still come from G1. The G2 part starts at 470 below.
                For ContaMOduli = 461 To 469
                    TestoCampiG3(ContaMOduli) = RsG.Fields("DB001" & Format(ContaMOduli, "000")).Value
                Next
                '*******************************
                '*******************************
                'Ricerca i dati del FOGLIO 6  ULTIMI CAMPI
                '*******************************
                '*******************************
                RsG1 = New ADODB.RecordsetClass
                ' Sheet 6 is printed only when G2 has a row for this payee and module. Cells 411
                ' to 469 come from G1, while cells 470 onward come from G2.
                RsG1.Open("SELECT * FROM G2 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & RsD.Fields("PROGRESSIVO").Value & " AND MODULO=" & RsG.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                If RsG1.EOF = False Then
                    ' Cell 477 is skipped. Cell 478 is the flag that CreaFoglio6 turns from empty
                    ' into "0", so an empty G2 value reaches DaBooleanAX as "0".
                    For ContaMOduli = 470 To 476
                        TestoCampiG3(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 478 To 488
                        TestoCampiG3(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' The two halves of a split field are joined with "-". For example, "12" and
                    ' "3" print as "12-3".
                    TestoCampiG3(489) = RsG1.Fields("DB001A89").Value & "-" & RsG1.Fields("DB001B89").Value
                    ' CreaFoglio6 splits the dash-joined cell 489 built just above. Two empty
                    ' halves give exactly "-", which prints nothing, and a left half of "0" blanks
                    ' both halves.
                    For ContaMOduli = 490 To 501
                        TestoCampiG3(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' Cells 502 to 510 stay cleared.
                    For ContaMOduli = 511 To 516
                        TestoCampiG3(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' Cells 517 and 518 stay cleared. This run ends at 526, the highest cell
                    ' CreaFoglio6 reads.
                    For ContaMOduli = 519 To 526
                        TestoCampiG3(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 531 To 550
                        TestoCampiG3(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' CreaFoglio6 rewrites some cells of TestoCampiG3 in place, for example "0"
                    ' codes to empty. The array is cleared again at the start of the next module,
                    ' so those changes do not carry over.
                    CreaFoglio6(TestoCampiG3, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)
                End If
                ' RsG1 is closed whether or not a G2 row was found, before it is reopened for
                ' sheet 7.
                RsG1.Close()
                RsG1 = Nothing
                '*******************************
                '*******************************
                'FOGLIO 7 - DET_QUADROF
                '*******************************
                '*******************************
LeggiFogli7:
                '*******************************
                '*******************************
                'Ricerca i dati del FOGLIO 7
                '*******************************
                '*******************************
                SvuotaCampi(TestoCampiG5, 0, TestoCampiG5.Length)
                ' The block grid is cleared for each module because the Select Case branches below
                ' only set ticks and never remove them. Without this, a tick from an earlier
                ' module would remain.
                SvuotaCampi(TestoCampiG4, 0, TestoCampiG4.Length)
                ' TestoCampiG7 is cleared here, before G2 is read, because its cells come from two
                ' tables: 1 to 39 from G2 and 40 to 76 from G3.
                SvuotaCampi(TestoCampiG7, 0, TestoCampiG7.Length)
                RsG1 = New ADODB.RecordsetClass
                ' G2 is opened again for the same payee and module. It feeds sheets 7 and 8 and
                ' the first half of sheet 9.
                RsG1.Open("SELECT * FROM G2 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & RsD.Fields("PROGRESSIVO").Value & " AND MODULO=" & RsG.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                '*******************************
                '*******************************
                'SOLO UN CAMPO SI RIPETE QUEL TAL TOT LE VOLTE
                '*******************************
                '*******************************
                If RsG1.EOF = False Then
                    ' Cells 531 to 550 read the same G2 fields that sheet 6 used above, now into
                    ' TestoCampiG5.
                    For ContaMOduli = 531 To 554
                        ' Cells 531 to 554 are copied in one run.
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' After the first run, cells 555 to 560, 567 to 570, 582 to 590, 602 to 610,
                    ' 621 to 630, 633 to 640 and 644 to 700 stay cleared.
                    For ContaMOduli = 561 To 566
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 571 To 581
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 591 To 601
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 611 To 620
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 631 To 632
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 641 To 643
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    'VADO A CERCARE I DATI DA PORTARE NEL MODULO 7 H
                    If RsG1.Fields("DB601001").Value = True Then
                        ' A True DB601001 is the only case that writes cell 1, so cell 1 either
                        ' receives True or keeps its cleared value.
                        TestoCampiG4(1) = RsG1.Fields("DB601001").Value
                    End If
                    TestoCampiG4(2) = RsG1.Fields("DB601004").Value
                    TestoCampiG4(3) = RsG1.Fields("DB601005").Value
                    ' "F" ticks cell 4 and "D" ticks cell 5. Any other code leaves both blank.
                    Select Case RsG1.Fields("DB602001").Value
                        ' Block 602 has no "A" case, so only two tick cells, 4 and 5, come before
                        ' its four value cells, 6 to 9, and its flag in 10.
                        Case "F"
                            TestoCampiG4(4) = "X"
                        Case "D"
                            TestoCampiG4(5) = "X"
                    End Select
                    TestoCampiG4(6) = RsG1.Fields("DB602004").Value
                    TestoCampiG4(7) = RsG1.Fields("DB602005").Value
                    TestoCampiG4(8) = RsG1.Fields("DB602006").Value
                    ' The B07 text wins whenever it is non-empty. The A07 amount is used only when
                    ' B07 is empty and A07 is above zero, so an A07 of 0 leaves the cell blank.
                    If Len(RsG1.Fields("DB602B07").Value) > 0 Then
                        TestoCampiG4(9) = RsG1.Fields("DB602B07").Value
                    ElseIf CDec(RsG1.Fields("DB602A07").Value) > 0 Then
                        TestoCampiG4(9) = RsG1.Fields("DB602A07").Value
                    End If
                    ' As with DB601001, a False flag leaves cell 10 cleared.
                    If RsG1.Fields("DB602008").Value = True Then
                        TestoCampiG4(10) = RsG1.Fields("DB602008").Value
                    End If

                    ' Blocks 603 to 609 all use the same 8-cell layout: F/A/D ticks, then 004,
                    ' 005, 006, the 07 amount and the 008 flag. Block k starts at cell 11 +
                    ' 8*(k-603), so 609 fills cells 59 to 66. Block 602 has only the F/D ticks and
                    ' uses cells 4 to 10. DB610001 then lands in cell 67, the last cell of
                    ' TestoCampiG4.
                    Select Case RsG1.Fields("DB603001").Value
                        ' Block 603 fills cells 11 to 18: ticks in 11 to 13, values in 14 to 17
                        ' and the flag in 18.
                        Case "F"
                            TestoCampiG4(11) = "X"
                        Case "A"
                            TestoCampiG4(12) = "X"
                        Case "D"
                            TestoCampiG4(13) = "X"
                    End Select
                    TestoCampiG4(14) = RsG1.Fields("DB603004").Value
                    TestoCampiG4(15) = RsG1.Fields("DB603005").Value
                    TestoCampiG4(16) = RsG1.Fields("DB603006").Value
                    If Len(RsG1.Fields("DB603B07").Value) > 0 Then
                        TestoCampiG4(17) = RsG1.Fields("DB603B07").Value
                    ElseIf CDec(RsG1.Fields("DB603A07").Value) > 0 Then
                        TestoCampiG4(17) = RsG1.Fields("DB603A07").Value
                    End If
                    If RsG1.Fields("DB603008").Value = True Then
                        TestoCampiG4(18) = RsG1.Fields("DB603008").Value
                    End If

                    ' Block 604 fills cells 19 to 26.
                    Select Case RsG1.Fields("DB604001").Value
                        Case "F"
                            TestoCampiG4(19) = "X"
                        Case "A"
                            TestoCampiG4(20) = "X"
                        Case "D"
                            TestoCampiG4(21) = "X"
                    End Select
                    TestoCampiG4(22) = RsG1.Fields("DB604004").Value
                    TestoCampiG4(23) = RsG1.Fields("DB604005").Value
                    TestoCampiG4(24) = RsG1.Fields("DB604006").Value
                    If Len(RsG1.Fields("DB604B07").Value) > 0 Then
                        TestoCampiG4(25) = RsG1.Fields("DB604B07").Value
                    ElseIf CDec(RsG1.Fields("DB604A07").Value) > 0 Then
                        TestoCampiG4(25) = RsG1.Fields("DB604A07").Value
                    End If
                    If RsG1.Fields("DB604008").Value = True Then
                        TestoCampiG4(26) = RsG1.Fields("DB604008").Value
                    End If

                    ' Block 605 fills cells 27 to 34.
                    Select Case RsG1.Fields("DB605001").Value
                        Case "F"
                            TestoCampiG4(27) = "X"
                        Case "A"
                            TestoCampiG4(28) = "X"
                        Case "D"
                            TestoCampiG4(29) = "X"
                    End Select
                    TestoCampiG4(30) = RsG1.Fields("DB605004").Value
                    TestoCampiG4(31) = RsG1.Fields("DB605005").Value
                    TestoCampiG4(32) = RsG1.Fields("DB605006").Value
                    If Len(RsG1.Fields("DB605B07").Value) > 0 Then
                        TestoCampiG4(33) = RsG1.Fields("DB605B07").Value
                    ElseIf CDec(RsG1.Fields("DB605A07").Value) > 0 Then
                        TestoCampiG4(33) = RsG1.Fields("DB605A07").Value
                    End If
                    If RsG1.Fields("DB605008").Value = True Then
                        TestoCampiG4(34) = RsG1.Fields("DB605008").Value
                    End If

                    ' Block 606 fills cells 35 to 42.
                    Select Case RsG1.Fields("DB606001").Value
                        Case "F"
                            TestoCampiG4(35) = "X"
                        Case "A"
                            TestoCampiG4(36) = "X"
                        Case "D"
                            TestoCampiG4(37) = "X"
                    End Select
                    TestoCampiG4(38) = RsG1.Fields("DB606004").Value
                    TestoCampiG4(39) = RsG1.Fields("DB606005").Value
                    TestoCampiG4(40) = RsG1.Fields("DB606006").Value
                    If Len(RsG1.Fields("DB606B07").Value) > 0 Then
                        TestoCampiG4(41) = RsG1.Fields("DB606B07").Value
                    ElseIf CDec(RsG1.Fields("DB606A07").Value) > 0 Then
                        TestoCampiG4(41) = RsG1.Fields("DB606A07").Value
                    End If
                    If RsG1.Fields("DB606008").Value = True Then
                        TestoCampiG4(42) = RsG1.Fields("DB606008").Value
                    End If

                    ' Block 607 fills cells 43 to 50.
                    Select Case RsG1.Fields("DB607001").Value
                        Case "F"
                            TestoCampiG4(43) = "X"
                        Case "A"
                            TestoCampiG4(44) = "X"
                        Case "D"
                            TestoCampiG4(45) = "X"
                    End Select
                    TestoCampiG4(46) = RsG1.Fields("DB607004").Value
                    TestoCampiG4(47) = RsG1.Fields("DB607005").Value
                    TestoCampiG4(48) = RsG1.Fields("DB607006").Value
                    If Len(RsG1.Fields("DB607B07").Value) > 0 Then
                        TestoCampiG4(49) = RsG1.Fields("DB607B07").Value
                    ElseIf CDec(RsG1.Fields("DB607A07").Value) > 0 Then
                        TestoCampiG4(49) = RsG1.Fields("DB607A07").Value
                    End If
                    If RsG1.Fields("DB607008").Value = True Then
                        TestoCampiG4(50) = RsG1.Fields("DB607008").Value
                    End If

                    ' Block 608 fills cells 51 to 58.
                    Select Case RsG1.Fields("DB608001").Value
                        Case "F"
                            TestoCampiG4(51) = "X"
                        Case "A"
                            TestoCampiG4(52) = "X"
                        Case "D"
                            TestoCampiG4(53) = "X"
                    End Select
                    TestoCampiG4(54) = RsG1.Fields("DB608004").Value
                    TestoCampiG4(55) = RsG1.Fields("DB608005").Value
                    TestoCampiG4(56) = RsG1.Fields("DB608006").Value
                    If Len(RsG1.Fields("DB608B07").Value) > 0 Then
                        TestoCampiG4(57) = RsG1.Fields("DB608B07").Value
                    ElseIf CDec(RsG1.Fields("DB608A07").Value) > 0 Then
                        TestoCampiG4(57) = RsG1.Fields("DB608A07").Value
                    End If
                    If RsG1.Fields("DB608008").Value = True Then
                        TestoCampiG4(58) = RsG1.Fields("DB608008").Value
                    End If

                    Select Case RsG1.Fields("DB609001").Value
                        Case "F"
                            TestoCampiG4(59) = "X"
                        Case "A"
                            TestoCampiG4(60) = "X"
                        Case "D"
                            TestoCampiG4(61) = "X"
                    End Select
                    TestoCampiG4(62) = RsG1.Fields("DB609004").Value
                    TestoCampiG4(63) = RsG1.Fields("DB609005").Value
                    TestoCampiG4(64) = RsG1.Fields("DB609006").Value
                    If Len(RsG1.Fields("DB609B07").Value) > 0 Then
                        TestoCampiG4(65) = RsG1.Fields("DB609B07").Value
                    ElseIf CDec(RsG1.Fields("DB609A07").Value) > 0 Then
                        TestoCampiG4(65) = RsG1.Fields("DB609A07").Value
                    End If
                    If RsG1.Fields("DB609008").Value = True Then
                        TestoCampiG4(66) = RsG1.Fields("DB609008").Value
                    End If
                    ' Unlike the 008 flags, DB610001 is copied whatever its value.
                    TestoCampiG4(67) = RsG1.Fields("DB610001").Value

                    ' Cells 701 to 713 complete sheet 7's array before the call.
                    For ContaMOduli = 701 To 713
                        TestoCampiG5(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' Sheet 7 is printed only when this G2 row exists. The same holds for sheet 8
                    ' just below.
                    CreaFoglio7(TestoCampiG5, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value, TestoCampiG4)
                    ' TestoCampiG6 is cleared only in this branch, right before it is filled.
                    SvuotaCampi(TestoCampiG6, 0, TestoCampiG6.Length)
                    ' Sheet 8 reuses DB001701 to DB001712, the same fields sheet 7 took, adding
                    ' 741 to 775.
                    For ContaMOduli = 701 To 712
                        TestoCampiG6(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    ' Cells 713 to 740 of TestoCampiG6 stay cleared, and so do 747 to 760 and 767
                    ' to 770.
                    For ContaMOduli = 741 To 746
                        TestoCampiG6(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 761 To 766
                        TestoCampiG6(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 771 To 775
                        TestoCampiG6(ContaMOduli) = RsG1.Fields("DB001" & Format(ContaMOduli, "000")).Value
                    Next
                    CreaFoglio8(TestoCampiG6, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)

                    ' These arrays are cleared only when a G2 row exists for this module; TestoCampiG7
                    ' is cleared before G2 is read.
                    SvuotaCampi(TestoCampiNumeri, 0, TestoCampiNumeri.Length)
                    SvuotaCampi(TestoTickDC13B, 0, TestoTickDC13B.Length)
                    SvuotaCampi(TestoTickDC42A, 0, TestoTickDC42A.Length)
                    SvuotaCampi(TestoTickDC48B, 0, TestoTickDC48B.Length)
                    SvuotaCampi(TestoTickDC54B, 0, TestoTickDC54B.Length)
                    ' DC001 fields 1 to 39 come from G2 and fields 40 to 76 come from G3 below.
                    ' Cell 13 joins DC001A13 and DC001B13 with no separator.
                    For ContaMOduli = 1 To 39
                        ' Cell 13 is the only cell in this range that is not one DC001 field. For
                        ' example, "AB" and "12" become "AB12".
                        If ContaMOduli = 13 Then
                            TestoCampiG7(ContaMOduli) = RsG1.Fields("DC001A13").Value & RsG1.Fields("DC001B13").Value
                        Else
                            TestoCampiG7(ContaMOduli) = RsG1.Fields("DC001" & Format(ContaMOduli, "000")).Value
                        End If
                    Next
                End If
                '*******************************
                '*******************************
                'Ultimi campi
                '*******************************
                '*******************************
                RsG1.Close()
                ' The G2 recordset is released before G3 is opened in the same variable.
                RsG1 = Nothing
                RsG1 = New ADODB.RecordsetClass
                ' G3 is queried with the same declaration, company, payee and module keys as G2.
                RsG1.Open("SELECT * FROM G3 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & RsD.Fields("PROGRESSIVO").Value & " AND MODULO=" & RsG.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                '*******************************
                '*******************************
                If RsG1.EOF = False Then
                    ' Sheets 9 to 12 are printed only when a G3 row exists for this payee and
                    ' module.
                    For ContaMOduli = 40 To 65
                        ' Cells 66 to 70 are skipped. CreaFoglio9 does not read them either.
                        TestoCampiG7(ContaMOduli) = RsG1.Fields("DC001" & Format(ContaMOduli, "000")).Value
                    Next
                    For ContaMOduli = 71 To 76
                        ' Cells 72 to 74 are the ones CreaFoglio9 reshapes. Cell 72 goes into
                        ' eleven hour boxes, while 73 and 74 have their slashes removed and are
                        ' split into two halves.
                        TestoCampiG7(ContaMOduli) = RsG1.Fields("DC001" & Format(ContaMOduli, "000")).Value
                    Next

                    ' Each of the first 12 characters of the trimmed DC001008 value becomes one
                    ' tick: "0" leaves the box blank and any other character marks it "X". Mid
                    ' past the end returns "", which is not "0", so a short value ticks the
                    ' remaining boxes. For example, "1001" gives X, blank, blank, X, and then X
                    ' for positions 5 to 12.
                    TestoCampiG7(8) = Trim(TestoCampiG7(8))

                    For ContaMOduli = 1 To 12
                        ' CreaFoglio9 never prints cell 8 itself. It reaches the page only through
                        ' these twelve ticks in the first month grid.
                        TestoCampiNumeri(ContaMOduli) = Mid(TestoCampiG7(8), ContaMOduli, 1)
                        If TestoCampiNumeri(ContaMOduli) = "0" Then
                            TestoCampiNumeri(ContaMOduli) = ""
                        Else
                            TestoCampiNumeri(ContaMOduli) = "X"
                        End If
                    Next

                    ' Same character-to-tick rule as for cell 8, here driven by DC001038. Cells
                    ' 40, 44 and 50 below feed the other three tick arrays in the same way.
                    TestoCampiG7(38) = Trim(TestoCampiG7(38))

                    ' Cell 38 is likewise not printed directly. These ticks fill the grid next to
                    ' the cell 37 flag, at Y 338.
                    For ContaMOduli = 1 To 12
                        TestoTickDC13B(ContaMOduli) = Mid(TestoCampiG7(38), ContaMOduli, 1)
                        If TestoTickDC13B(ContaMOduli) = "0" Then
                            TestoTickDC13B(ContaMOduli) = ""
                        Else
                            TestoTickDC13B(ContaMOduli) = "X"
                        End If
                    Next

                    TestoCampiG7(40) = Trim(TestoCampiG7(40))

                    ' The ticks from cell 40 fill the grid at Y 375, which has no flag box before
                    ' it.
                    For ContaMOduli = 1 To 12
                        TestoTickDC42A(ContaMOduli) = Mid(TestoCampiG7(40), ContaMOduli, 1)
                        If TestoTickDC42A(ContaMOduli) = "0" Then
                            TestoTickDC42A(ContaMOduli) = ""
                        Else
                            TestoTickDC42A(ContaMOduli) = "X"
                        End If
                    Next

                    TestoCampiG7(44) = Trim(TestoCampiG7(44))

                    ' The ticks from cell 44 fill the grid to the right of cells 42 and 43, at Y
                    ' 411.
                    For ContaMOduli = 1 To 12
                        TestoTickDC48B(ContaMOduli) = Mid(TestoCampiG7(44), ContaMOduli, 1)
                        If TestoTickDC48B(ContaMOduli) = "0" Then
                            TestoTickDC48B(ContaMOduli) = ""
                        Else
                            TestoTickDC48B(ContaMOduli) = "X"
                        End If
                    Next

                    TestoCampiG7(50) = Trim(TestoCampiG7(50))

                    ' The ticks from cell 50 fill the grid after the cell 49 flag, at Y 483.
                    For ContaMOduli = 1 To 12
                        TestoTickDC54B(ContaMOduli) = Mid(TestoCampiG7(50), ContaMOduli, 1)
                        If TestoTickDC54B(ContaMOduli) = "0" Then
                            TestoTickDC54B(ContaMOduli) = ""
                        Else
                            TestoTickDC54B(ContaMOduli) = "X"
                        End If
                    Next

                    ' CreaFoglio9 blanks zero codes and strips slashes in TestoCampiG7 itself. The
                    ' array is cleared before the next module's G2 read, so those changes do not
                    ' carry over.
                    CreaFoglio9(TestoCampiG7, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value, TestoCampiNumeri, TestoTickDC13B, TestoTickDC42A, TestoTickDC48B, TestoTickDC54B)
                    ' TestoCampiG8 is cleared for each module, right before its cells are copied.
                    SvuotaCampi(TestoCampiG8, 0, TestoCampiG8.Length)
                    '*************
                    '*************
                    For ContaMOduli = 801 To 819
                        ' From 801 on, most DF001 cells are copied directly. Those at 820 to 822,
                        ' 835 to 837, 857 to 859, 875 and 883 are each built from an A/B pair
                        ' joined with "-".
                        TestoCampiG8(ContaMOduli) = RsG1.Fields("DF001" & Format(ContaMOduli, "000")).Value
                    Next

                    ' For example, DF001A20 "3" and DF001B20 "" give "3-". Whenever the assignment
                    ' succeeds, the cell contains at least the dash.
                    TestoCampiG8(820) = RsG1.Fields("DF001A20").Value & "-" & RsG1.Fields("DF001B20").Value
                    TestoCampiG8(821) = RsG1.Fields("DF001A21").Value & "-" & RsG1.Fields("DF001B21").Value
                    TestoCampiG8(822) = RsG1.Fields("DF001A22").Value & "-" & RsG1.Fields("DF001B22").Value
                    ' Cells 823 to 834 are copied directly, between two groups of paired cells.
                    For ContaMOduli = 823 To 834
                        TestoCampiG8(ContaMOduli) = RsG1.Fields("DF001" & Format(ContaMOduli, "000")).Value
                    Next

                    TestoCampiG8(835) = RsG1.Fields("DF001A35").Value & "-" & RsG1.Fields("DF001B35").Value
                    TestoCampiG8(836) = RsG1.Fields("DF001A36").Value & "-" & RsG1.Fields("DF001B36").Value
                    TestoCampiG8(837) = RsG1.Fields("DF001A37").Value & "-" & RsG1.Fields("DF001B37").Value
                    For ContaMOduli = 838 To 853
                        TestoCampiG8(ContaMOduli) = RsG1.Fields("DF001" & Format(ContaMOduli, "000")).Value
                    Next

                    ' Cells 854 to 856 are single fields, written out one by one.
                    TestoCampiG8(854) = RsG1.Fields("DF001854").Value
                    TestoCampiG8(855) = RsG1.Fields("DF001855").Value
                    TestoCampiG8(856) = RsG1.Fields("DF001856").Value

                    TestoCampiG8(857) = RsG1.Fields("DF001A57").Value & "-" & RsG1.Fields("DF001B57").Value
                    TestoCampiG8(858) = RsG1.Fields("DF001A58").Value & "-" & RsG1.Fields("DF001B58").Value
                    TestoCampiG8(859) = RsG1.Fields("DF001A59").Value & "-" & RsG1.Fields("DF001B59").Value
                    For ContaMOduli = 860 To 874
                        TestoCampiG8(ContaMOduli) = RsG1.Fields("DF001" & Format(ContaMOduli, "000")).Value
                    Next

                    TestoCampiG8(875) = RsG1.Fields("DF001A75").Value & "-" & RsG1.Fields("DF001B75").Value
                    For ContaMOduli = 876 To 882
                        TestoCampiG8(ContaMOduli) = RsG1.Fields("DF001" & Format(ContaMOduli, "000")).Value
                    Next

                    TestoCampiG8(883) = RsG1.Fields("DF001A83").Value & "-" & RsG1.Fields("DF001B83").Value
                    ' The run ends at 893, which is the upper index of TestoCampiG8.
                    For ContaMOduli = 884 To 893
                        TestoCampiG8(ContaMOduli) = RsG1.Fields("DF001" & Format(ContaMOduli, "000")).Value
                    Next

                    CreaFoglio10(TestoCampiG8, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)

                    ' TestoCampiG9 uses only cells 894 to 920. The lower cells are never filled.
                    SvuotaCampi(TestoCampiG9, 0, TestoCampiG9.Length)
                    '*************
                    '*************
                    TestoCampiG9(894) = RsG1.Fields("DF001894").Value
                    TestoCampiG9(895) = RsG1.Fields("DF001895").Value
                    ' Cells 896 and 897 are dash-joined pairs, like those of sheet 10.
                    TestoCampiG9(896) = RsG1.Fields("DF001A96").Value & "-" & RsG1.Fields("DF001B96").Value
                    TestoCampiG9(897) = RsG1.Fields("DF001A97").Value & "-" & RsG1.Fields("DF001B97").Value
                    TestoCampiG9(898) = RsG1.Fields("DF001898").Value
                    TestoCampiG9(899) = RsG1.Fields("DF001899").Value
                    TestoCampiG9(900) = RsG1.Fields("DF001900").Value
                    TestoCampiG9(901) = RsG1.Fields("DF001901").Value
                    TestoCampiG9(902) = RsG1.Fields("DF001902").Value
                    TestoCampiG9(903) = RsG1.Fields("DF001903").Value
                    TestoCampiG9(904) = RsG1.Fields("DF001904").Value
                    TestoCampiG9(905) = RsG1.Fields("DF001905").Value
                    TestoCampiG9(906) = RsG1.Fields("DF001906").Value
                    TestoCampiG9(907) = RsG1.Fields("DF001907").Value
                    TestoCampiG9(908) = RsG1.Fields("DF001908").Value
                    TestoCampiG9(909) = RsG1.Fields("DF001909").Value
                    TestoCampiG9(910) = RsG1.Fields("DF001910").Value
                    TestoCampiG9(911) = RsG1.Fields("DF001911").Value
                    TestoCampiG9(912) = RsG1.Fields("DF001912").Value
                    TestoCampiG9(913) = RsG1.Fields("DF001913").Value
                    TestoCampiG9(914) = RsG1.Fields("DF001914").Value
                    TestoCampiG9(915) = RsG1.Fields("DF001915").Value
                    TestoCampiG9(916) = RsG1.Fields("DF001916").Value
                    TestoCampiG9(917) = RsG1.Fields("DF001917").Value
                    ' Cells 918 and 919 are skipped and keep the cleared value.
                    TestoCampiG9(920) = RsG1.Fields("DF001920").Value
                    '*************
                    '*************
                    CreaFoglio11(TestoCampiG9, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)

                    SvuotaCampi(TestoCampiDN, 1, TestoCampiDN.Length)
                    '*************
                    '*************
                    TestoCampiDN(1) = RsG1.Fields("DN001001").Value
                    TestoCampiDN(2) = RsG1.Fields("DN001002").Value
                    TestoCampiDN(3) = RsG1.Fields("DN001003").Value
                    TestoCampiDN(4) = RsG1.Fields("DN001004").Value
                    TestoCampiDN(5) = RsG1.Fields("DN001005").Value
                    TestoCampiDN(6) = RsG1.Fields("DN001006").Value
                    TestoCampiDN(7) = RsG1.Fields("DN001007").Value
                    TestoCampiDN(8) = RsG1.Fields("DN001008").Value
                    TestoCampiDN(9) = RsG1.Fields("DN001009").Value
                    TestoCampiDN(10) = RsG1.Fields("DN001010").Value
                    TestoCampiDN(11) = RsG1.Fields("DN001011").Value
                    TestoCampiDN(12) = RsG1.Fields("DN001012").Value
                    TestoCampiDN(13) = RsG1.Fields("DN001013").Value
                    TestoCampiDN(14) = RsG1.Fields("DN001014").Value
                    TestoCampiDN(15) = RsG1.Fields("DN001015").Value
                    TestoCampiDN(16) = RsG1.Fields("DN001016").Value
                    TestoCampiDN(17) = RsG1.Fields("DN001017").Value
                    TestoCampiDN(18) = RsG1.Fields("DN001018").Value
                    TestoCampiDN(19) = RsG1.Fields("DN001019").Value
                    TestoCampiDN(20) = RsG1.Fields("DN001020").Value
                    TestoCampiDN(21) = RsG1.Fields("DN001021").Value
                    TestoCampiDN(22) = RsG1.Fields("DN001022").Value
                    TestoCampiDN(23) = RsG1.Fields("DN001023").Value
                    TestoCampiDN(24) = RsG1.Fields("DN001024").Value
                    TestoCampiDN(25) = RsG1.Fields("DN001025").Value
                    TestoCampiDN(26) = RsG1.Fields("DN001026").Value
                    TestoCampiDN(27) = RsG1.Fields("DN001027").Value
                    TestoCampiDN(28) = RsG1.Fields("DN001028").Value
                    TestoCampiDN(29) = RsG1.Fields("DN001029").Value
                    TestoCampiDN(30) = RsG1.Fields("DN001030").Value
                    TestoCampiDN(31) = RsG1.Fields("DN001031").Value
                    TestoCampiDN(32) = RsG1.Fields("DN001032").Value
                    TestoCampiDN(33) = RsG1.Fields("DN001033").Value
                    TestoCampiDN(34) = RsG1.Fields("DN001034").Value
                    TestoCampiDN(35) = RsG1.Fields("DN001035").Value
                    TestoCampiDN(36) = RsG1.Fields("DN001036").Value
                    TestoCampiDN(37) = RsG1.Fields("DN001037").Value
                    TestoCampiDN(38) = RsG1.Fields("DN001038").Value
                    TestoCampiDN(39) = RsG1.Fields("DN001039").Value
                    TestoCampiDN(40) = RsG1.Fields("DN001040").Value
                    TestoCampiDN(41) = RsG1.Fields("DN001041").Value
                    TestoCampiDN(42) = RsG1.Fields("DN001042").Value
                    TestoCampiDN(43) = RsG1.Fields("DN001043").Value
                    TestoCampiDN(44) = RsG1.Fields("DN001044").Value
                    TestoCampiDN(45) = RsG1.Fields("DN001045").Value
                    TestoCampiDN(46) = RsG1.Fields("DN001046").Value
                    TestoCampiDN(47) = RsG1.Fields("DN001047").Value
                    TestoCampiDN(48) = RsG1.Fields("DN001048").Value
                    TestoCampiDN(49) = RsG1.Fields("DN001049").Value
                    TestoCampiDN(50) = RsG1.Fields("DN001050").Value
                    TestoCampiDN(51) = RsG1.Fields("DN001051").Value
                    TestoCampiDN(52) = RsG1.Fields("DN001052").Value
                    ' DN001053 is the last field read, so cells 54 and 55 of TestoCampiDN are
                    ' never assigned.
                    TestoCampiDN(53) = RsG1.Fields("DN001053").Value
                    '*************
                    '*************
                    CreaFoglio12(TestoCampiDN, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)
                End If
                '*******************************
                '*******************************
                RsG1.Close()
                ' The G3 recordset is closed for every module, even when no row was found.
                RsG1 = Nothing
                '*******************************
                '*******************************
                RsG.MoveNext()
            Loop
            ' The G1 cursor is closed only after every module of this payee has been printed.
            RsG.Close()
            RsG = Nothing

            '*******************************
            '*******************************
            'FOGLIO 13 - MOD. Ag-Auto
            '*******************************
            '*******************************
LeggiFoglio13:
            ' The H query uses the same ID, CodiceAz and PROGRESSIVO keys as G1, but not MODULO.
            RsG = New ADODB.RecordsetClass
            ' H rows are read per payee independently of G1. Sheet 13 is printed once for each H
            ' row, in MODULO order.
            RsG.Open("SELECT * FROM H WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & RsD.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While RsG.EOF = False
                '*******************************
                '*******************************
                'Ricerca i dati del FOGLIO 13
                '*******************************
                '*******************************
                SvuotaCampi(TestoCampiH, 1, TestoCampiH.Length)
                ' The counter moves one cell at a time and then jumps to fixed indexes, always so
                ' that cell n receives AU001 field n. Cells in the gaps, such as 23 to 28, 31, 40,
                ' 43 to 51, 63 to 70, 74 to 100 and 109 to 130, keep their cleared value.
                Dim ContaCampo As Integer = 1
                ' Cells 1 to 22 are filled one after another, each followed by an increment.
                TestoCampiH(ContaCampo) = RsG.Fields("AU001001").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001002").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001003").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001004").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001005").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001006").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001007").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001008").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001009").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001010").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001011").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001012").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001013").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001014").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001015").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001016").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001017").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001018").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001019").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001020").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001021").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001022").Value
                ContaCampo = ContaCampo + 1
                ' The jump to 29 discards the increment made just above, so cell 29 receives
                ' AU001029.
                ContaCampo = 29
                TestoCampiH(ContaCampo) = RsG.Fields("AU001029").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001030").Value
                ContaCampo = ContaCampo + 1
                ' The jump to 32 skips cell 31.
                ContaCampo = 32
                TestoCampiH(ContaCampo) = RsG.Fields("AU001032").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001033").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001034").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001035").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001036").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001037").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001038").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001039").Value
                ContaCampo = ContaCampo + 1
                ' The jump to 41 skips cell 40.
                ContaCampo = 41
                TestoCampiH(ContaCampo) = RsG.Fields("AU001041").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001042").Value
                ContaCampo = ContaCampo + 1
                ' The jump to 52 skips cells 43 to 51.
                ContaCampo = 52
                TestoCampiH(ContaCampo) = RsG.Fields("AU001052").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001053").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001054").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001055").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001056").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001057").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001058").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001059").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001060").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001061").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001062").Value
                ContaCampo = ContaCampo + 1
                ' Cells 71 to 73 follow, and then the counter jumps to 101.
                ContaCampo = 71
                TestoCampiH(ContaCampo) = RsG.Fields("AU001071").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001072").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001073").Value
                ContaCampo = ContaCampo + 1
                ContaCampo = 101
                TestoCampiH(ContaCampo) = RsG.Fields("AU001101").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001102").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001103").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001104").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001105").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001106").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001107").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001108").Value
                ContaCampo = ContaCampo + 1
                ' The last run fills cells 131 to 138. The increment after 138 leaves ContaCampo
                ' at 139, and ContaCampo is set to 1 again for the next H row.
                ContaCampo = 131
                TestoCampiH(ContaCampo) = RsG.Fields("AU001131").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001132").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001133").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001134").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001135").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001136").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001137").Value
                ContaCampo = ContaCampo + 1
                TestoCampiH(ContaCampo) = RsG.Fields("AU001138").Value
                ContaCampo = ContaCampo + 1
                ' Sheet 13's module number comes from the H row itself, not from G1.
                CreaFoglio13(TestoCampiH, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)

                '*******************************
                '*******************************
                RsG.MoveNext()
            Loop
            RsG.Close()
            RsG = Nothing

            '*******************************
            '*******************************
            'FOGLIO 14 - MOD. Ag-Terreni
            '*******************************
            '*******************************
LeggiFoglio14:
            ' The L query mirrors the H query and runs once for each payee.
            RsG = New ADODB.RecordsetClass
            ' L rows are read per payee. Sheet 14 is printed once for each L row, in MODULO order.
            RsG.Open("SELECT * FROM L WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & RsD.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While RsG.EOF = False
                '*******************************
                '*******************************
                'Ricerca i dati del FOGLIO 14
                '*******************************
                '*******************************
                SvuotaCampi(TestoCampiL, 1, TestoCampiL.Length)
                ' LB001 fields come in five groups of 16 starting at 1, 101, 201, 301 and 401.
                ' Each cell index equals its field number, and 416 is the last cell of
                ' TestoCampiL.
                For ContaMOduli = 1 To 16
                    ' Each run starts at a multiple of 100 plus 1, so the cells between the runs
                    ' stay cleared.
                    TestoCampiL(ContaMOduli) = RsG.Fields("LB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 101 To 116
                    TestoCampiL(ContaMOduli) = RsG.Fields("LB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 201 To 216
                    TestoCampiL(ContaMOduli) = RsG.Fields("LB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 301 To 316
                    TestoCampiL(ContaMOduli) = RsG.Fields("LB001" & Format(ContaMOduli, "000")).Value
                Next
                For ContaMOduli = 301 To 316
                    TestoCampiL(ContaMOduli) = RsG.Fields("LB001" & Format(ContaMOduli, "000")).Value
                Next
                ' The last run reaches 416, the upper index of TestoCampiL.
                For ContaMOduli = 401 To 416
                    TestoCampiL(ContaMOduli) = RsG.Fields("LB001" & Format(ContaMOduli, "000")).Value
                Next
                '*******************************
                '*******************************
                'FOGLIO 14 - MOD. Ag-Terreni
                '*******************************
                '*******************************
                CreaFoglio14(TestoCampiL, RsG.Fields("PROGRESSIVO").Value, RsG.Fields("MODULO").Value, RsD.Fields("CF").Value)
                '*******************************
                '*******************************
                RsG.MoveNext()
            Loop
            RsG.Close()
            RsG = Nothing
            '*******************************
            '*******************************
            RsD.MoveNext()
        Loop
        ' RsD is closed only after every payee has been processed.
        RsD.Close()
        RsD = Nothing

        End If

        '*******************************
        '*******************************
        'Chiude il database
        '*******************************
        '*******************************
ChiudiDataBase:
        ' Base is the connection opened by ApriDataBase, shared by every query above.
        Base.Close()
        ' The database is closed after a full run, after the test print and when the template check fails.
        Base = Nothing
        '*******************************
        '*******************************

        Cursor.Current = Cursors.Default

        ' This keeps normal completion from falling into the error handler.
        Exit Function

drORR:
        ' When GestioneERRORE returns anything other than "N", Resume Next continues at the
        ' statement after the one that failed. Only that one assignment is skipped, so its cell
        ' keeps the value the clearing step gave it, and the printing goes on. When it returns
        ' "N", the open recordsets and the database are closed, the cursor is reset and the
        ' function returns whatever IniziaStampa held at that moment.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - Compare", False) <> "N" Then Resume Next

        ' Each recordset is checked for Nothing and for its open state first, because the error
        ' can happen after a variable was set to Nothing or before it was opened.
        If Not RsG1 Is Nothing AndAlso RsG1.State = ADODB.ObjectStateEnum.adStateOpen Then RsG1.Close()
        If Not RsG Is Nothing AndAlso RsG.State = ADODB.ObjectStateEnum.adStateOpen Then RsG.Close()
        If Not RsD Is Nothing AndAlso RsD.State = ADODB.ObjectStateEnum.adStateOpen Then RsD.Close()
        If Not Base Is Nothing AndAlso Base.State = ADODB.ObjectStateEnum.adStateOpen Then Base.Close()
        Base = Nothing

        ' The cursor is reset here, as on the normal path, before the function returns.
        Cursor.Current = Cursors.Default

    End Function
End Class

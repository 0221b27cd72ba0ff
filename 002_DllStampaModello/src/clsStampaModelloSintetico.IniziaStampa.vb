' Builds a full printed model for one declaration and company: it reads the company record, the
' cover record and each selected person's rows through ADO recordsets, and hands filled string
' arrays to the CreaFoglio1 to CreaFoglio10 routines. IniziaStampa opens the database and checks
' the templates first. It then walks the D rows in the requested order. For each person it emits
' the first sheet, then for every G1 module the sheets built from G1, G2 and G3, then the H sheets
' (or sheets 9 and 10 when there are none), and last the L sheets. Company values are kept in
' shared fields set here, while each sheet's values travel in arrays that are cleared before every
' refill, so nothing leaks from one person or module to the next.
Imports System.IO
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Returns True unless ControllaEsistenzaModelli reports missing templates. Idc and
    ''' CodiceAzienda go into every query. A Progressivo of zero selects every person.
    ''' CampoDOrdinamento names the column of D used for ORDER BY. A non-empty
    ''' CampoOrdinamentoDaStampare restricts D to rows whose ordering column equals that value.
    ''' </summary>
    Public Function IniziaStampa(Path As String, Idc As String, iStringaConnessioneDB As String, CodiceAzienda As String, Progressivo As Long, CampoDOrdinamento As String, CampoOrdinamentoDaStampare As String) As Boolean
        ' Starts as True and is only changed by the template check, so the error path also returns
        ' whatever value it holds at that moment.
        IniziaStampa = True
        ' Any runtime error jumps to errHandler, where GestioneERRORE decides whether to resume
        ' after the failing statement or stop and clean up.
        On Error GoTo errHandler

        ' Each array is sized to the highest slot its sheet uses. Slots are addressed by the
        ' numeric suffix of the source column, for example DB(51) holds DB001051, so many slots
        ' between the filled ranges stay empty on purpose.
        Dim DA(44) As String
        Dim DB(402) As String
        Dim DC(632) As String
        Dim DD(775) As String
        Dim DE(920) As String
        Dim UC(67) As String
        Dim UC11(12) As String
        Dim UC21(12) As String
        Dim UC31(12) As String
        Dim UC61(12) As String
        Dim UC71(12) As String
        Dim UH(416) As String
        Dim UI(138) As String
        Dim RCFRS(16) As String
        Dim CFI(16) As String
        ' Company-level values copied into every person's DA array. They stay "" when the company
        ' row is not found.
        Dim dNumOp As String = ""
        Dim dCodiceFi As String = ""
        Dim dDenominazioniF As String = ""
        Dim dDenominazioneF As String = ""
        Dim dComunedomicilio As String = ""
        Dim dPrdomicilio As String = ""
        Dim dCapDomicilio As String = ""
        Dim dIndirizzoDomicilio As String = ""
        Dim dCodiceAttività As String = ""
        Dim dCodiceSede As String = ""
        Dim dConsensoImpegnoTrasmissione As String = ""

        ' Four nested cursors. dbA walks the people in D. dbB is reused in turn for G1 modules, H
        ' rows and L rows. dbC and dbD read the G2 and G3 rows that match the current person and
        ' module.
        Dim dbA As New ADODB.Recordset
        Dim dbB As New ADODB.Recordset
        Dim dbC As New ADODB.Recordset
        Dim dbD As New ADODB.Recordset
        Dim bTrovato As Boolean
        Dim i As Integer

        ' Clears the list view and drops any previous PDF before a new run, so results from an
        ' earlier call are not mixed in.
        FrmL.lstvLista.Items.Clear()
        PDFPrincipale = Nothing
        PathModelli = Path
        ' IDs keeps the caller's text as received, while Idc is normalised through Val for use in
        ' the SQL. For example "12" stays "12" and "abc" becomes "0".
        IDs = Idc
        Idc = CStr(Val(Idc))
        ' Doubles single quotes so the code can sit inside the quoted SQL literals below, for
        ' example O'Neil becomes O''Neil.
        CodiceAzienda = Replace(CodiceAzienda, "'", "''")
        ' Every query below runs on Base, so this call must come before them. EndSub closes Base
        ' again on each normal exit.
        BasCostanti.ApriDataBase(iStringaConnessioneDB)
        ' When the template check fails, the method skips all printing but still passes through
        ' EndSub so the connection is closed.
        IniziaStampa = ControllaEsistenzaModelli(Path)
        If IniziaStampa = False Then GoTo EndSub

        ' CFI is filled only by the test branch below; on a real run it stays blank.
        For i = 0 To 16
            CFI(i) = ""
        Next
        ' A nonzero Progressivo limits the per-person query to that one person; zero clears the filter.
        If Progressivo <> 0 Then FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " " Else FiltroSingoloprogessivo = ""
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        frmProg = New frmProgresso
        frmProg.Show()
        Dim esiste As Boolean
        ' The test prompt appears only when this fixed path exists on the machine. Everywhere else
        ' the code goes straight to the real queries.
        esiste = File.Exists("C:\Lavori\ZallaFen\CU2021\CU2021.sln")

        If esiste = True Then
            If MsgBox("Stampa di prova?", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "") = MsgBoxResult.Yes Then
                ' Assigning the Integer i to a String slot stores "0" through "16".
                For i = 0 To 16
                    CFI(i) = i
                Next
                CFAZINTERO = "XXX"
                CFAZ(0) = "X"
                DENOMINAZIONEAZ = "X"
                NOMEAZ = "X"
                TELAZ = "X"
                EMAILAZ = "X"
                RCFRS(0) = "X"

                dNumOp = "X"
                dCodiceFi = "X"
                dDenominazioniF = "X"
                dDenominazioneF = "X"
                CFINTERMEDIARIO = "X"
                dComunedomicilio = "X"
                dPrdomicilio = "X"
                dCapDomicilio = "X"
                dIndirizzoDomicilio = "X"
                dCodiceAttività = "X"
                dCodiceSede = "X"

                ' The test run fills each array through SvuotaCampiTest over roughly the slot
                ' ranges the real path fills, and calls every CreaFoglio routine once with
                ' placeholder progressive, module and code values.
                SvuotaCampiTest(DA, 0, 37)
                CreaFoglio1(DA)
                SvuotaCampiTest(DB, 0, 402)
                SvuotaCampiTest(UC, 0, 77)
                SvuotaCampiTest(UC11, 0, 12)
                SvuotaCampiTest(UC21, 0, 12)
                SvuotaCampiTest(UC31, 0, 12)
                SvuotaCampiTest(UC61, 0, UC61.Length)
                SvuotaCampiTest(UC71, 0, UC71.Length)
                CreaFoglio2(DB, "1", "1", "XXX")
                SvuotaCampiTest(DC, 411, 632)
                CreaFoglio3(DC, "1", "1", "XXX")
                SvuotaCampiTest(DD, 633, 775)
                CreaFoglio4(DD, "1", "1", "XXX", UC)
                SvuotaCampiTest(DE, 0, 920)
                CreaFoglio5(DE, "1", "1", "XXX", UC11, UC21, UC31, UC61, UC71)
                CreaFoglio6("XXXANN", "1", "1", "XXX")
                SvuotaCampiTest(UI, 1, 138)
                CreaFoglio7(UI, "1", "1", "XXX")

                CreaFoglio9(DA)
                CreaFoglio10(CFSPEZZATO)


                SvuotaCampiTest(UH, 1, UH.Length)

                CreaFoglio8(UH, "1", "1", "XXX")

                ' Leaves the test run through EndSub, so no query runs and Base is still closed.
                GoTo EndSub

            End If
        End If

        dbA = New ADODB.Recordset
        ' Only the first matching company row is read. There is no MoveNext, so any further rows
        ' with the same code are ignored.
        dbA.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAzienda & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If dbA.EOF = False Then
            CFAZINTERO = dbA.Fields("CF").Value
            If Len(dbA.Fields("CF").Value) > 0 Then
                ' Splits the company fiscal code one character per slot starting at index 1. For
                ' example an 11-character code fills CFAZ(1) to CFAZ(11), and slot 0 is touched
                ' only by the test branch.
                For i = 1 To Len(dbA.Fields("CF").Value)
                    CFAZ(i) = Mid(dbA.Fields("CF").Value, i, 1)
                Next
            End If
            ' For a natural person the surname and first name go into the two name fields.
            ' Otherwise the company name goes into the first one and the second is left empty.
            If dbA.Fields("PERSONA").Value = True Then
                DENOMINAZIONEAZ = dbA.Fields("COGNOME").Value
                NOMEAZ = dbA.Fields("NOME").Value
            Else
                DENOMINAZIONEAZ = dbA.Fields("RS").Value
                NOMEAZ = ""
            End If
            TELAZ = dbA.Fields("TEL_FAX").Value
            EMAILAZ = dbA.Fields("EMAIL").Value
            ' Same one-character split as CFAZ, starting at index 1.
            If Len(dbA.Fields("RCFRS").Value) > 0 Then
                For i = 1 To Len(dbA.Fields("RCFRS").Value)
                    RCFRS(i) = Mid(dbA.Fields("RCFRS").Value, i, 1)
                Next
            End If

            dNumOp = dbA.Fields("RCF").Value
            dCodiceFi = dbA.Fields("RCODICECARICA").Value
            dDenominazioniF = dbA.Fields("RCOGNOME").Value
            dDenominazioneF = dbA.Fields("RNOME").Value
            CFINTERMEDIARIO = dbA.Fields("INTCF").Value
            dComunedomicilio = dbA.Fields("COMUNE").Value
            dPrdomicilio = dbA.Fields("PR").Value
            dCapDomicilio = dbA.Fields("CAP").Value
            dIndirizzoDomicilio = dbA.Fields("INDIRIZZO").Value
            dCodiceAttività = dbA.Fields("CODICEATTIVITA").Value
            dCodiceSede = dbA.Fields("CODICESEDE").Value

        End If
        dbA.Close()
        dbA = Nothing

        dbA = New ADODB.Recordset
        ' Reads the cover record for this declaration, which supplies the date later split into
        ' DA(38) to DA(40) and the signature text.
        dbA.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If dbA.EOF = False Then
            dConsensoImpegnoTrasmissione = dbA.Fields("DATAFIRMA").Value
            ' A null signature becomes "". If no cover row exists, FIRMA keeps whatever value it
            ' already held.
            If Not IsDBNull(dbA.Fields("FIRMAST").Value) Then
                FIRMA = dbA.Fields("FIRMAST").Value
            Else
                FIRMA = ""
            End If
        End If
        dbA.Close()
        dbA = Nothing

        ' CFSPEZZATO is cleared here and again for each person, so it is never left over from an
        ' earlier call.
        For i = 1 To 16
            CFSPEZZATO(i) = ""
        Next
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        dbA = New ADODB.Recordset
        Dim lsQuery As String
        lsQuery = ""
        ' Builds the optional equality filter on the ordering column, with quotes doubled in the
        ' value. For example COGNOME and D'Amico give " AND COGNOME='D''Amico'". The column name
        ' itself is inserted as given, so it must be a column of D.
        If CampoOrdinamentoDaStampare <> "" Then lsQuery = " AND " & CampoDOrdinamento & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
        ' People come out in the order of CampoDOrdinamento, and every sheet for one person is
        ' produced before the next person starts.
        dbA.Open("SELECT * FROM D WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'" & (FiltroSingoloprogessivo) & lsQuery & " ORDER BY " & CampoDOrdinamento & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        While dbA.EOF = False
            ' Clears slots 0 to 37. Slots 38 to 41 are always reassigned further down, so no value
            ' carries over from the previous person.
            SvuotaCampi(DA, 0, 37)
            DA(0) = "2020"
            DA(1) = CFAZINTERO
            DA(2) = DENOMINAZIONEAZ
            DA(3) = NOMEAZ
            DA(4) = dComunedomicilio
            DA(5) = dPrdomicilio
            DA(6) = dCapDomicilio
            DA(7) = dIndirizzoDomicilio
            DA(8) = TELAZ
            DA(9) = EMAILAZ
            DA(10) = dCodiceAttività
            DA(11) = dCodiceSede

            DA(12) = dbA.Fields("CF").Value
            ' Clears all 16 slots before the split so that a shorter code does not keep characters
            ' from the previous person. For example an 11-character code leaves slots 12 to 16
            ' blank.
            For i = 1 To 16
                CFSPEZZATO(i) = ""
            Next
            If Len(dbA.Fields("CF").Value) > 0 Then
                For i = 1 To Len(dbA.Fields("CF").Value)
                    CFSPEZZATO(i) = Mid(dbA.Fields("CF").Value, i, 1)
                Next
            End If
            DA(13) = dbA.Fields("COGNOME").Value
            DA(14) = dbA.Fields("NOME").Value
            DA(15) = dbA.Fields("SESSO").Value
            DA(16) = ""
            DA(17) = ""
            DA(18) = ""
            ' Day and month are padded to two digits and the year is taken whole, so day 5 becomes
            ' "05". A missing or non-date value leaves all three slots blank.
            If Len(dbA.Fields("DATANASCITA").Value) > 0 Then

                If IsDate(dbA.Fields("DATANASCITA").Value) Then
                    DA(16) = Format(CDate(dbA.Fields("DATANASCITA").Value).Day, "00")
                    DA(17) = Format(CDate(dbA.Fields("DATANASCITA").Value).Month, "00")
                    DA(18) = CDate(dbA.Fields("DATANASCITA").Value).Year
                End If
            End If

            DA(19) = dbA.Fields("COMUNENASCITA").Value
            DA(20) = dbA.Fields("PRNASCITA").Value
            DA(21) = dbA.Fields("CATECORIEPARTICOLARI").Value
            DA(22) = dbA.Fields("EVENTIECCEZ").Value
            DA(23) = dbA.Fields("CASIDIESCLUSIONE").Value
            DA(24) = dbA.Fields("COMUNE2020").Value
            DA(25) = dbA.Fields("PR2020").Value
            DA(26) = dbA.Fields("CODICECOMUNE2020").Value
            ' A null value here leaves the slot as SvuotaCampi set it. The same rule applies to
            ' DA(31).
            If Not IsDBNull(dbA.Fields("FUSIONECOMUNI2020").Value) Then DA(27) = dbA.Fields("FUSIONECOMUNI2020").Value
            DA(28) = dbA.Fields("COMUNE2021").Value
            DA(29) = dbA.Fields("PR2021").Value
            DA(30) = dbA.Fields("CODICECOMUNE2021").Value
            If Not IsDBNull(dbA.Fields("FUSIONECOMUNI2021").Value) Then DA(31) = dbA.Fields("FUSIONECOMUNI2021").Value
            DA(32) = dbA.Fields("RCF").Value
            DA(33) = dbA.Fields("ECF").Value
            DA(34) = dbA.Fields("ELOCALITA").Value
            DA(35) = dbA.Fields("EINDIRIZZO").Value
            DA(36) = dbA.Fields("ENORESSHUMAKER").Value
            DA(37) = dbA.Fields("ECODICESTATO").Value
            DA(38) = ""
            DA(39) = ""
            DA(40) = ""
            ' The cover-record date is split the same way as the birth date, and the result is
            ' repeated on every person's first sheet.
            If Len(dConsensoImpegnoTrasmissione) > 0 Then
                If IsDate(dConsensoImpegnoTrasmissione) Then
                    DA(38) = Format(CDate(dConsensoImpegnoTrasmissione).Day, "00")
                    DA(39) = Format(CDate(dConsensoImpegnoTrasmissione).Month, "00")
                    DA(40) = CDate(dConsensoImpegnoTrasmissione).Year
                End If
            End If
            DA(41) = dbA.Fields("STATOESTERO").Value
            ' The first sheet is emitted once per person, before any module sheets.
            CreaFoglio1(DA)

            dbB = New ADODB.Recordset
            ' One G1 row per module of the current person, taken in module order. Each row drives
            ' sheets 2 to 6.
            dbB.Open("SELECT * FROM G1 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & dbA.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            While dbB.EOF = False
                ' Clears the module arrays, including the UC flag arrays, so a module with no G2
                ' row cannot inherit flags from the previous module.
                SvuotaCampi(DB, 0, 393)
                SvuotaCampi(UC, 0, 77)
                SvuotaCampi(UC11, 0, 12)
                SvuotaCampi(UC21, 0, 12)
                SvuotaCampi(UC31, 0, 12)
                SvuotaCampi(UC61, 0, UC61.Length)
                SvuotaCampi(UC71, 0, UC71.Length)

                ' Each loop copies a contiguous range of DB001nnn columns into the slot with the
                ' same number. For example i = 21 reads DB001021 into DB(21).
                For i = 1 To 14
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 21 To 36
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next

                DB(51) = dbB.Fields("DB001051").Value
                DB(52) = dbB.Fields("DB001052").Value
                DB(54) = dbB.Fields("DB001054").Value
                DB(55) = dbB.Fields("DB001055").Value

                DB(63) = dbB.Fields("DB001063").Value
                DB(64) = dbB.Fields("DB001064").Value

                DB(73) = dbB.Fields("DB001073").Value
                DB(74) = dbB.Fields("DB001074").Value

                DB(83) = dbB.Fields("DB001083").Value
                DB(84) = dbB.Fields("DB001084").Value

                DB(93) = dbB.Fields("DB001093").Value
                DB(94) = dbB.Fields("DB001094").Value

                For i = 121 To 127
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 131 To 133
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next

                DB(263) = dbB.Fields("DB001263").Value
                DB(264) = dbB.Fields("DB001264").Value

                DB(273) = dbB.Fields("DB001273").Value
                DB(274) = dbB.Fields("DB001274").Value

                DB(283) = dbB.Fields("DB001283").Value
                DB(284) = dbB.Fields("DB001284").Value

                DB(293) = dbB.Fields("DB001293").Value
                DB(294) = dbB.Fields("DB001294").Value

                DB(321) = dbB.Fields("DB001321").Value
                DB(322) = dbB.Fields("DB001322").Value

                DB(324) = dbB.Fields("DB001324").Value
                DB(326) = dbB.Fields("DB001326").Value
                DB(327) = dbB.Fields("DB001327").Value

                DB(331) = dbB.Fields("DB001331").Value
                DB(332) = dbB.Fields("DB001332").Value
                DB(333) = dbB.Fields("DB001333").Value

                For i = 341 To 352
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 361 To 385
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next


                For i = 391 To 393
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 400 To 402
                    DB(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                ' The second sheet always gets the G1 values, together with the progressive, the
                ' module and the person's fiscal code.
                CreaFoglio2(DB, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value)

                ' DC is cleared over 411 to 632, the only slots it uses, and then takes its first
                ' part from the same G1 row.
                SvuotaCampi(DC, 411, 632)

                For i = 411 To 413
                    DC(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 415 To 423
                    DC(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 431 To 437
                    DC(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next

                DC(440) = dbB.Fields("DB001440").Value
                DC(441) = dbB.Fields("DB001441").Value
                DC(442) = dbB.Fields("DB001442").Value
                DC(444) = dbB.Fields("DB001444").Value

                For i = 455 To 457
                    DC(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                For i = 462 To 465
                    DC(i) = dbB.Fields("DB001" & Format(i, "000")).Value
                Next
                DC(469) = dbB.Fields("DB001469").Value

                dbC = New ADODB.Recordset
                ' G2 holds at most the row for this person and module that is read here. Sheets 3,
                ' 4 and 5 are produced only when it exists.
                dbC.Open("SELECT * FROM G2 WHERE ID=" & Idc & " And CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & dbA.Fields("PROGRESSIVO").Value & " AND MODULO=" & dbB.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                If dbC.EOF = False Then
                    For i = 470 To 474
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next

                    DC(478) = dbC.Fields("DB001478").Value
                    DC(479) = dbC.Fields("DB001479").Value
                    DC(480) = dbC.Fields("DB001480").Value
                    DC(481) = dbC.Fields("DB001481").Value
                    DC(482) = dbC.Fields("DB001482").Value
                    DC(483) = dbC.Fields("DB001483").Value

                    For i = 496 To 501
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 511 To 516
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 531 To 536
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 538 To 546
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 561 To 564
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 571 To 581
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 591 To 601
                        DC(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    DC(611) = dbC.Fields("DB001611").Value
                    DC(612) = dbC.Fields("DB001612").Value

                    DC(631) = dbC.Fields("DB001631").Value
                    DC(632) = dbC.Fields("DB001632").Value
                    ' The third sheet combines the G1 part of DC with the G2 part just read.
                    CreaFoglio3(DC, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value)

                    SvuotaCampi(DD, 633, 775)
                    ' The boolean flag is copied only when it is True, so a False value leaves the
                    ' slot empty rather than printing False. Every other flag of the form DB60n008
                    ' follows the same rule.
                    If dbC.Fields("DB601001").Value = True Then
                        UC(1) = dbC.Fields("DB601001").Value
                    End If
                    UC(2) = dbC.Fields("DB601004").Value
                    UC(3) = dbC.Fields("DB601005").Value
                    ' This block marks one of two boxes with "X" depending on the letter code. Any
                    ' other letter, or none, leaves both boxes empty.
                    Select Case dbC.Fields("DB602001").Value
                        Case Is = "F"
                            UC(4) = "X"
                        Case Is = "D"
                            UC(5) = "X"
                    End Select
                    UC(6) = dbC.Fields("DB602004").Value
                    UC(7) = dbC.Fields("DB602005").Value
                    UC(8) = dbC.Fields("DB602006").Value
                    ' A non-empty B07 text wins. Otherwise the A07 amount is used only if it is
                    ' positive, so zero or a negative amount leaves the slot empty.
                    If Len(dbC.Fields("DB602B07").Value) > 0 Then
                        UC(9) = dbC.Fields("DB602B07").Value
                    ElseIf CDec(dbC.Fields("DB602A07").Value) > 0 Then
                        UC(9) = dbC.Fields("DB602A07").Value
                    End If

                    If dbC.Fields("DB602008").Value = True Then
                        UC(10) = dbC.Fields("DB602008").Value
                    End If

                    ' Blocks DB603 to DB609 share one pattern of eight UC slots each, starting at
                    ' 8 × (block − 2) + 3. For example DB605 fills UC(27) to UC(34): three letter
                    ' boxes for F, A and D, three copied values, the B07-or-A07 choice, and the
                    ' True-only flag.
                    Select Case dbC.Fields("DB603001").Value
                        Case Is = "F"
                            UC(11) = "X"
                        Case Is = "A"
                            UC(12) = "X"
                        Case Is = "D"
                            UC(13) = "X"
                    End Select
                    UC(14) = dbC.Fields("DB603004").Value
                    UC(15) = dbC.Fields("DB603005").Value
                    UC(16) = dbC.Fields("DB603006").Value
                    If Len(dbC.Fields("DB603B07").Value) > 0 Then
                        UC(17) = dbC.Fields("DB603B07").Value
                    ElseIf CDec(dbC.Fields("DB603A07").Value) > 0 Then
                        UC(17) = dbC.Fields("DB603A07").Value
                    End If

                    If dbC.Fields("DB603008").Value = True Then
                        UC(18) = dbC.Fields("DB603008").Value
                    End If

                    Select Case dbC.Fields("DB604001").Value
                        Case Is = "F"
                            UC(19) = "X"
                        Case Is = "A"
                            UC(20) = "X"
                        Case Is = "D"
                            UC(21) = "X"
                    End Select
                    UC(22) = dbC.Fields("DB604004").Value
                    UC(23) = dbC.Fields("DB604005").Value
                    UC(24) = dbC.Fields("DB604006").Value
                    If Len(dbC.Fields("DB604B07").Value) > 0 Then
                        UC(25) = dbC.Fields("DB604B07").Value
                    ElseIf CDec(dbC.Fields("DB604A07").Value) > 0 Then
                        UC(25) = dbC.Fields("DB604A07").Value
                    End If

                    If dbC.Fields("DB604008").Value = True Then
                        UC(26) = dbC.Fields("DB604008").Value
                    End If

                    Select Case dbC.Fields("DB605001").Value
                        Case Is = "F"
                            UC(27) = "X"
                        Case Is = "A"
                            UC(28) = "X"
                        Case Is = "D"
                            UC(29) = "X"
                    End Select
                    UC(30) = dbC.Fields("DB605004").Value
                    UC(31) = dbC.Fields("DB605005").Value
                    UC(32) = dbC.Fields("DB605006").Value
                    If Len(dbC.Fields("DB605B07").Value) > 0 Then
                        UC(33) = dbC.Fields("DB605B07").Value
                    ElseIf CDec(dbC.Fields("DB605A07").Value) > 0 Then
                        UC(33) = dbC.Fields("DB605A07").Value
                    End If

                    If dbC.Fields("DB605008").Value = True Then
                        UC(34) = dbC.Fields("DB605008").Value
                    End If

                    Select Case dbC.Fields("DB606001").Value
                        Case Is = "F"
                            UC(35) = "X"
                        Case Is = "A"
                            UC(36) = "X"
                        Case Is = "D"
                            UC(37) = "X"
                    End Select
                    UC(38) = dbC.Fields("DB606004").Value
                    UC(39) = dbC.Fields("DB606005").Value
                    UC(40) = dbC.Fields("DB606006").Value
                    If Len(dbC.Fields("DB606B07").Value) > 0 Then
                        UC(41) = dbC.Fields("DB606B07").Value
                    ElseIf CDec(dbC.Fields("DB606A07").Value) > 0 Then
                        UC(41) = dbC.Fields("DB606A07").Value
                    End If

                    If dbC.Fields("DB606008").Value = True Then
                        UC(42) = dbC.Fields("DB606008").Value
                    End If

                    Select Case dbC.Fields("DB607001").Value
                        Case Is = "F"
                            UC(43) = "X"
                        Case Is = "A"
                            UC(44) = "X"
                        Case Is = "D"
                            UC(45) = "X"
                    End Select
                    UC(46) = dbC.Fields("DB607004").Value
                    UC(47) = dbC.Fields("DB607005").Value
                    UC(48) = dbC.Fields("DB607006").Value
                    If Len(dbC.Fields("DB607B07").Value) > 0 Then
                        UC(49) = dbC.Fields("DB607B07").Value
                    ElseIf CDec(dbC.Fields("DB607A07").Value) > 0 Then
                        UC(49) = dbC.Fields("DB607A07").Value
                    End If

                    If dbC.Fields("DB607008").Value = True Then
                        UC(50) = dbC.Fields("DB607008").Value
                    End If

                    Select Case dbC.Fields("DB608001").Value
                        Case Is = "F"
                            UC(51) = "X"
                        Case Is = "A"
                            UC(52) = "X"
                        Case Is = "D"
                            UC(53) = "X"
                    End Select
                    UC(54) = dbC.Fields("DB608004").Value
                    UC(55) = dbC.Fields("DB608005").Value
                    UC(56) = dbC.Fields("DB608006").Value
                    If Len(dbC.Fields("DB608B07").Value) > 0 Then
                        UC(57) = dbC.Fields("DB608B07").Value
                    ElseIf CDec(dbC.Fields("DB608A07").Value) > 0 Then
                        UC(57) = dbC.Fields("DB608A07").Value
                    End If

                    If dbC.Fields("DB608008").Value = True Then
                        UC(58) = dbC.Fields("DB608008").Value
                    End If

                    Select Case dbC.Fields("DB609001").Value
                        Case Is = "F"
                            UC(59) = "X"
                        Case Is = "A"
                            UC(60) = "X"
                        Case Is = "D"
                            UC(61) = "X"
                    End Select
                    UC(62) = dbC.Fields("DB609004").Value
                    UC(63) = dbC.Fields("DB609005").Value
                    UC(64) = dbC.Fields("DB609006").Value
                    If Len(dbC.Fields("DB609B07").Value) > 0 Then
                        UC(65) = dbC.Fields("DB609B07").Value
                    ElseIf CDec(dbC.Fields("DB609A07").Value) > 0 Then
                        UC(65) = dbC.Fields("DB609A07").Value
                    End If

                    If dbC.Fields("DB609008").Value = True Then
                        UC(66) = dbC.Fields("DB609008").Value
                    End If

                    ' The last UC slot is copied as it is, with no test.
                    UC(67) = dbC.Fields("DB610001").Value

                    For i = 701 To 706
                        DD(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next

                    For i = 761 To 766
                        DD(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    For i = 771 To 775
                        DD(i) = dbC.Fields("DB001" & Format(i, "000")).Value
                    Next
                    ' The fourth sheet receives DD and the UC flags built above.
                    CreaFoglio4(DD, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value, UC)
                    SvuotaCampi(DE, 0, 920)
                    ' Slots 1 to 39 of DE come from the G2 row. Slot 13 joins the two parts
                    ' DC001A13 and DC001B13 into one string.
                    For i = 1 To 39
                        If i = 13 Then

                            DE(i) = dbC.Fields("DC001A13").Value & dbC.Fields("DC001B13").Value


                        Else
                            DE(i) = dbC.Fields("DC001" & Format(i, "000")).Value
                        End If
                    Next

                    dbD = New ADODB.Recordset
                    ' G3 supplies slots 40 to 65, 71 to 76, 801 to 813 and 920 of DE. When there
                    ' is no G3 row these slots stay blank and sheet 5 is still produced.
                    dbD.Open("SELECT * FROM G3 WHERE ID=" & Idc & " And CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & dbA.Fields("PROGRESSIVO").Value & " AND MODULO=" & dbB.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    If dbD.EOF = False Then
                        For i = 40 To 65
                            DE(i) = dbD.Fields("DC001" & Format(i, "000")).Value
                        Next
                        For i = 71 To 76
                            DE(i) = dbD.Fields("DC001" & Format(i, "000")).Value
                        Next
                        For i = 801 To 813
                            DE(i) = dbD.Fields("DF001" & Format(i, "000")).Value
                        Next


                        DE(920) = dbD.Fields("DF001920").Value
                    End If
                    ' The recordset is closed whether or not a row was found.
                    dbD.Close()
                    dbD = Nothing

                    ' Each of these five DE values is read as a string of up to 12 positions. A
                    ' "0" clears the matching box and any other character marks it "X". For
                    ' example "110000000000" marks boxes 1 and 2 only.
                    DE(8) = Trim(DE(8))
                    For i = 1 To 12
                        UC11(i) = Mid(DE(8), i, 1)
                        If UC11(i) = "0" Then UC11(i) = "" Else UC11(i) = "X"
                    Next

                    DE(38) = Trim(DE(38))
                    For i = 1 To 12
                        UC21(i) = Mid(DE(38), i, 1)
                        If UC21(i) = "0" Then UC21(i) = "" Else UC21(i) = "X"
                    Next

                    DE(40) = Trim(DE(40))
                    For i = 1 To 12
                        UC31(i) = Mid(DE(40), i, 1)
                        If UC31(i) = "0" Then UC31(i) = "" Else UC31(i) = "X"
                    Next

                    DE(44) = Trim(DE(44))
                    For i = 1 To 12
                        UC61(i) = Mid(DE(44), i, 1)
                        If UC61(i) = "0" Then UC61(i) = "" Else UC61(i) = "X"
                    Next

                    DE(50) = Trim(DE(50))
                    For i = 1 To 12
                        UC71(i) = Mid(DE(50), i, 1)
                        If UC71(i) = "0" Then UC71(i) = "" Else UC71(i) = "X"
                    Next
                    ' The fifth sheet receives DE and the five sets of 12 boxes.
                    CreaFoglio5(DE, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value, UC11, UC21, UC31, UC61, UC71)

                End If
                ' Closing here sits after End If, so it runs for every G1 row whether or not a G2
                ' row was found.
                dbC.Close()
                dbC = Nothing


                dbC = New ADODB.Recordset
                ' G3 is opened again on its own to read the notes, so sheet 6 does not depend on
                ' whether a G2 row exists.
                dbC.Open("SELECT * FROM G3 WHERE ID=" & Idc & " And CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & dbA.Fields("PROGRESSIVO").Value & " AND MODULO=" & dbB.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                Dim dbEdit1 As Object
                dbEdit1 = ""
                If dbC.EOF = False Then

                    If IsDBNull(dbC.Fields("ANNOTAZIONI").Value) = False Then
                        dbEdit1 = dbC.Fields("ANNOTAZIONI").Value
                    Else
                        dbEdit1 = ""
                    End If

                End If
                dbC.Close()
                dbC = Nothing

                ' Sheet 6 is produced for every G1 row, with "" when there is no G3 row or its
                ' notes are null.
                CreaFoglio6(dbEdit1, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value)
                dbB.MoveNext()
            End While
            dbB.Close()
            dbB = Nothing

            ' Records whether the person has at least one H row. That decides between the H sheets
            ' and sheets 9 and 10.
            bTrovato = False

            dbB = New ADODB.Recordset
            dbB.Open("SELECT * FROM H WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & dbA.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            While dbB.EOF = False
                bTrovato = True
                SvuotaCampi(UI, 1, 138)
                Dim iprog As Integer
                ' iprog tracks the target slot, which always equals the numeric suffix of the
                ' column being read. Where the column numbers jump, iprog is reset so that slots
                ' such as 23 to 28 stay empty.
                iprog = 1
                UI(iprog) = dbB.Fields("AU001001").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001002").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001003").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001004").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001005").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001006").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001007").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001008").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001009").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001010").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001011").Value
                iprog = iprog + 1

                UI(iprog) = dbB.Fields("AU001012").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001013").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001014").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001015").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001016").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001017").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001018").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001019").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001020").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001021").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001022").Value
                iprog = iprog + 1

                ' Jumps past the unused slots. The same happens at 32, 41, 52, 71, 101 and 131.
                iprog = 29
                UI(iprog) = dbB.Fields("AU001029").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001030").Value
                iprog = iprog + 1
                iprog = 32
                UI(iprog) = dbB.Fields("AU001032").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001033").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001034").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001035").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001036").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001037").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001038").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001039").Value
                iprog = iprog + 1

                iprog = 41
                UI(iprog) = dbB.Fields("AU001041").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001042").Value
                iprog = iprog + 1

                iprog = 52
                UI(iprog) = dbB.Fields("AU001052").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001053").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001054").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001055").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001056").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001057").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001058").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001059").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001060").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001061").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001062").Value
                iprog = iprog + 1

                iprog = 71
                UI(iprog) = dbB.Fields("AU001071").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001072").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001073").Value
                iprog = iprog + 1
                iprog = 101
                UI(iprog) = dbB.Fields("AU001101").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001102").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001103").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001104").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001105").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001106").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001107").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001108").Value
                iprog = iprog + 1
                iprog = 131
                UI(iprog) = dbB.Fields("AU001131").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001132").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001133").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001134").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001135").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001136").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001137").Value
                iprog = iprog + 1
                UI(iprog) = dbB.Fields("AU001138").Value
                iprog = iprog + 1

                CreaFoglio7(UI, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value)

                dbB.MoveNext()
            End While
            dbB.Close()
            dbB = Nothing
            ' Without any H row the person gets sheets 9 and 10 instead, built from this person's
            ' DA and split fiscal code.
            If bTrovato = False Then CreaFoglio9(DA)
            If bTrovato = False Then CreaFoglio10(CFSPEZZATO)


            dbB = New ADODB.Recordset
            ' One L row per module, in module order, and each row produces sheet 8.
            dbB.Open("SELECT * FROM L WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & dbA.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            While dbB.EOF = False
                SvuotaCampi(UH, 1, UH.Length)

                ' UH is filled in groups of 16 columns per hundred (1–16, 101–116, 201–216,
                ' 301–316, 401–416), again with the slot equal to the column suffix.
                For i = 1 To 16
                    UH(i) = dbB.Fields("LB001" & Format(i, "000")).Value
                Next

                For i = 101 To 116
                    UH(i) = dbB.Fields("LB001" & Format(i, "000")).Value
                Next

                For i = 201 To 216
                    UH(i) = dbB.Fields("LB001" & Format(i, "000")).Value
                Next

                For i = 301 To 316
                    UH(i) = dbB.Fields("LB001" & Format(i, "000")).Value
                Next


                For i = 301 To 316
                    UH(i) = dbB.Fields("LB001" & Format(i, "000")).Value
                Next

                For i = 401 To 416
                    UH(i) = dbB.Fields("LB001" & Format(i, "000")).Value
                Next


                CreaFoglio8(UH, dbB.Fields("PROGRESSIVO").Value, dbB.Fields("MODULO").Value, dbA.Fields("CF").Value)
                dbB.MoveNext()
            End While
            dbB.Close()
            dbB = Nothing

            ' Moves to the next person only after that person's G1, H and L sheets are all
            ' produced.
            dbA.MoveNext()
        End While
        dbA.Close()
        dbA = Nothing

EndSub:

        ' Reached after a normal run, a test run, or a failed template check, and closes the
        ' connection opened at the start.
        Base.Close()
        Base = Nothing

        Cursor.Current = System.Windows.Forms.Cursors.Default

        Return IniziaStampa

' Sits after the Return, so only a runtime error reaches it.
errHandler:   'Gestione dell'errore
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - InizioStampa", False) <> "N" Then
            ' When the handler does not answer "N", execution continues with the statement after
            ' the failing one, so one bad field leaves its slot unchanged and printing goes on.
            Resume Next
        End If

' On a stop answer, every recordset still open is closed from the innermost outward, then the
' connection, and the cursor is reset before returning.
EndSub2:
        If Not dbD Is Nothing AndAlso dbD.State = ADODB.ObjectStateEnum.adStateOpen Then dbD.Close()
        If Not dbC Is Nothing AndAlso dbC.State = ADODB.ObjectStateEnum.adStateOpen Then dbC.Close()
        If Not dbB Is Nothing AndAlso dbB.State = ADODB.ObjectStateEnum.adStateOpen Then dbB.Close()
        If Not dbA Is Nothing AndAlso dbA.State = ADODB.ObjectStateEnum.adStateOpen Then dbA.Close()
        If Not Base Is Nothing AndAlso Base.State = ADODB.ObjectStateEnum.adStateOpen Then Base.Close()
        Base = Nothing
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Return IniziaStampa

    End Function

End Class

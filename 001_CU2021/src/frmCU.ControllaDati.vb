Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

#Region "Dichiarazione Metodi"
    ''' <summary>
    ''' Runs every pre-save check on the certificate. It returns False only when the user answers No
    ''' to a warning or hits a blocking error; in that case the relevant tab and field are brought
    ''' forward and the method stops at that first problem. Each warning the user continues past
    ''' sets DatoAnomaloDettagli, so a True result can still carry flagged anomalies. Checks run top
    ''' to bottom, so their order decides which problem the user sees first.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        ' The result starts as True, and every later assignment of False comes right before an
        ' Exit Function. So a pass that gets through every check without a No answer or a blocking
        ' error returns True, even when several warnings were accepted along the way.
        ControllaDati = True

        ' Cleared on every run so a flag from an earlier validation of the same form does not
        ' stick to data that has since been corrected. Only warnings accepted in this pass set it
        ' again.
        DatoAnomaloDettagli = False

        ' Any runtime error inside the checks, including conversions of field text, jumps to
        ' Errore instead of reaching the caller.
        On Error GoTo Errore

        ' A missing tax code is the one identity check with no Continue option. It always blocks
        ' the save and does not touch DatoAnomaloDettagli.
        If Trim(txtCF.Text) = "" Then
            ' The tab page is selected before Focus so the field is on screen when focus moves to
            ' it. Every branch below repeats this pairing, and also selects the inner tab for the
            ' sections that have one.
            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
            ' This box offers only an OK button, so its return value is ignored. The branch always
            ' goes on to set False and leave, whatever the user clicks.
            MsgBox("Campo 1 - Codice Fiscale obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
            txtCF.Focus()
            ControllaDati = False
            ' Exit Function leaves before any later check runs, so each call reports at most one
            ' problem. The user has to start the save again to reach the next one, and any checks
            ' further down are never evaluated on this pass.
            Exit Function
        Else
            ' An all-digit code is validated as an Italian VAT number, and anything else as a
            ' personal tax code. An 11-digit code and a 16-character code therefore follow
            ' different rules here. Either failure can be passed with Continue.
            If Not IsNumeric(txtCF.Text) Then
                ' CheckCodFiscale trims and upper-cases its argument and tests the
                ' sixteen-character layout with Like. It then compares the last letter with a
                ' check letter computed from the first fifteen characters. Lower-case text or
                ' surrounding spaces can therefore pass here, even though the later length test
                ' counts the raw text.
                If Not CheckCodFiscale(txtCF.Text) Then
                    ' DefaultButton2 makes No the default, so pressing Enter on any of these
                    ' warnings stops the save and returns to the field. Only an explicit Yes
                    ' continues and marks the anomaly.
                    If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        ' Yes leaves the code exactly as typed and records only the anomaly flag.
                        ' Execution then falls through to the surname check.
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else
                ' CheckPartitaIVA trims and requires exactly eleven digits. It doubles the digits
                ' in even positions, subtracting 9 when a doubled digit exceeds 9, and passes when
                ' the total is a multiple of 10. Example: 12345678903 gives 28 from the odd
                ' positions and 4+8+3+7+0 = 22 from the even ones, so the total is 50 and the code
                ' passes.
                If Not CheckPartitaIVA(txtCF.Text, "IT") Then
                    If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        ' Numeric text that is not eleven plain digits, such as a signed or
                        ' shorter number, reaches this branch through IsNumeric. It then fails the
                        ' eleven-digit pattern, so the user sees the same warning as for a wrong
                        ' check digit.
                        DatoAnomaloDettagli = True
                    End If
                End If

            End If

        End If

        ' The surname is required for every kind of code, but unlike the tax code it can be passed
        ' with Continue.
        If Trim(txtCOGNOME.Text) = "" Then
            ' Because of the Trim, a surname of spaces alone counts as empty. Answering Yes lets a
            ' certificate with no surname carry on to the later checks.
            If MsgBox("Campo 2 - Cognome o Denominazione obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                txtCOGNOME.Focus()
                ControllaDati = False
                Exit Function
            Else
                DatoAnomaloDettagli = True
            End If
        End If

        ' Only a code exactly 16 characters long gets the personal checks for name, sex, birth
        ' date and birthplace, so an 11-digit code skips this whole block. Len counts the
        ' untrimmed text, so surrounding spaces change which branch applies.
        If Len(txtCF.Text) = 16 Then
            ' This test and the name checks after it run only inside the sixteen-character branch.
            ' A field 1 holding an eleven-digit number never asks for a first name, sex or birth
            ' data.
            If Trim(txtNOME.Text) = "" Then
                If MsgBox("Campo 3 - Nome obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            If Trim(txtNOME.Text) = "" Then
                If MsgBox("Campo 3 - Nome obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            ' SelectedValue is compared with Nothing, so a combo with no selected item counts as
            ' missing. Any selected entry passes, whatever its value.
            If cmbSESSO.SelectedValue = Nothing Then
                If MsgBox("Campo 4 - Sesso obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    cmbSESSO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' An empty date is asked about here first. The length test just below then questions
            ' the same empty field again, so a user who answers Yes twice reaches the birthplace
            ' checks with no date.
            If Trim(txtDATANASCITA.Text) = "" Then
                If MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Only the length is tested, so any 10-character text passes in the GG/MM/AAAA layout
            ' and the value is never parsed as a date. A blank date already accepted above is
            ' asked about again, since its length is 0.
            If Not Len(txtDATANASCITA.Text) = 10 Then
                If MsgBox("Campo 5 - Formato data nascita errato (formato corretto GG/MM/AAAA). Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The birthplace and its province are only tested for being non-blank. Nothing in this
            ' method compares them with the tax code or with the towns table.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                If MsgBox("Campo 6 - Comune nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtCOMUNENASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Like the town, the province passes with any non-blank text. Its length and its match
            ' with the town are not checked in this method.
            If Trim(txtPRNASCITA.Text) = "" Then
                If MsgBox("Campo 7 - Provincia di nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPRNASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

        End If

        ' This block sits outside the employee-section test, so it runs from the value of field 21
        ' even when that section is unticked. Its three residence fields are checked only when
        ' that amount is non-zero.
        If txtDB001021.Value <> 0 Then
            ' The two nested tests exempt special categories Z and Z1. Any other code, including
            ' an unselected combo, leads on to the residence checks.
            If cmbCATECORIEPARTICOLARI.SelectedValue <> "Z" Then
                If cmbCATECORIEPARTICOLARI.SelectedValue <> "Z1" Then
                    ' These three fields are also required by the self-employed block below when
                    ' its field 1 is N. A blank town can therefore be asked about twice in one
                    ' pass, once here and once there.
                    If Trim(txtCOMUNE2020.Text) = "" Then
                        If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                            txtCOMUNE2020.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' The province follows the same blank-after-trim rule as the town. It is not
                    ' checked against the town in this method.
                    If Trim(txtPR2020.Text) = "" Then
                        If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                            txtPR2020.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' Only emptiness is tested for the town code. Its format is not checked in
                    ' this method.
                    If Trim(txtCODICECOMUNE2020.Text) = "" Then

                        If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                            txtCODICECOMUNE2020.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If
        End If

        ' With the self-employed section ticked and its field 1 set to "N", the residence fields
        ' for both years become required. Other codes skip these checks.
        If chkQuadroH.Checked Then
            If cmbAU001001.SelectedValue = "N" Then
                ' Under code N the first-year town, province and code are checked exactly as in
                ' the field 21 block above, even when that block has already asked about them.
                If Trim(txtCOMUNE2020.Text) = "" Then
                    If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCOMUNE2020.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(txtPR2020.Text) = "" Then
                    If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtPR2020.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(txtCODICECOMUNE2020.Text) = "" Then

                    If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCODICECOMUNE2020.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' The second-year residence fields are required only in this self-employed branch.
                ' The field 21 block above checks the first-year fields alone.
                If Trim(txtCOMUNE2021.Text) = "" Then
                    If MsgBox("Campo 24 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCOMUNE2021.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' The second-year province and town code follow the same blank-after-trim rule as
                ' the first-year fields.
                If Trim(txtPR2021.Text) = "" Then
                    If MsgBox("Campo 24 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtPR2021.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If Trim(txtCODICECOMUNE2021.Text) = "" Then

                    If MsgBox("Campo 25 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCODICECOMUNE2021.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
        End If
        ' The representative's code is optional. When present, it goes through the same
        ' digits-versus-letters split as field 1.
        If Trim(txtRCF.Text) <> "" Then
            ' IsNumeric reads the untrimmed text. Field 30 is chosen between the personal-code and
            ' the VAT-number rule on the same basis as field 1.
            If Not IsNumeric(txtRCF.Text) Then
                If Not CheckCodFiscale(txtRCF.Text) Then
                    If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else
                ' Here too, an eleven-digit code passes only when CheckPartitaIVA finds a digit
                ' total that is a multiple of 10.
                If Not CheckPartitaIVA(txtRCF.Text, "IT") Then
                    If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

        End If

        ' A foreign tax code requires a state code. The state is not checked when the foreign code
        ' is blank.
        If Trim(txtECF.Text) <> "" Then
            ' A foreign code with no state selected is questioned. A state chosen with no foreign
            ' code is never checked in this method.
            If cmbECODICESTATO.SelectedValue = Nothing Then
                If MsgBox("Campo 43 - Codice stato estero obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    cmbECODICESTATO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If
        ' Both protocol fields are checked for every model type except "0".
        If TipoModello <> "0" Then

            ' Val reads leading digits and stops at the first character it cannot use. A blank
            ' field or text starting with letters therefore gives 0, while text such as 12AB gives
            ' 12 and passes this test.
            If Val(txtPROTOCOLLO_SOST_ANN.Text) = 0 Then
                If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The length is taken on the raw text. A value that also evaluates to zero is
            ' questioned by both tests, so the user can be asked twice about the same entry.
            If Len(txtPROTOCOLLO_SOST_ANN.Text) <> 17 Then
                ' Len counts characters, not digits. Seventeen letters pass this test and are
                ' caught only by the Val test above, because Val turns them into 0.
                If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The six-digit protocol goes through the same pair of tests as the telematic
            ' protocol. Text starting with letters gives 0 here.
            If Val(txtPROTOCOLLO.Text) = 0 Then
                If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Same pair of tests as the telematic protocol, here with a length of exactly 6.
            If Len(txtPROTOCOLLO.Text) <> 6 Then
                ' Leading zeros count toward the length. Example: 000123 is six characters and Val
                ' gives 123, so it passes both tests.
                If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If
        ' Everything up to the matching End If belongs to the employee section and runs only while
        ' that section is ticked. Unticking it skips these checks even if the fields still hold
        ' values.
        If chkQuadroG.Checked Then

            ' The limit is inclusive at 365: 200 + 165 passes, and 200 + 166 = 366 is flagged.
            If (txtDB001006.Value + txtDB001007.Value) >= 366 Then
                ' The prompt names fields 6 and 7, but focus is placed only on field 6, whichever
                ' of the two holds the larger share.
                If MsgBox("La somma dei campi 6 e 7  non può superare 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001006.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' A blank start date is questioned when any of fields 1, 2 or 3 holds an amount. Field
            ' 4 is tested separately just below, so with both filled and no date the user is asked
            ' twice.
            If txtDB001008.Text = "" Then
                ' Example: field 1 at 1000, fields 2 and 3 at 0 and no start date gives the first
                ' prompt. With field 4 also filled, the test below asks once more.
                If (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value) <> 0 Then
                    If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 1, 2 o 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
            If txtDB001008.Text = "" Then
                ' Field 4 alone is enough to require the start date. Fields 1 to 3 may all be 0
                ' here.
                If txtDB001004.Value <> 0 Then
                    If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 4 Altri redditi assimilati. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '21 
            If chkDB001472.Checked = True And txtDB001361.Value > 0 Then

                ' This check and the two after it apply only while box 472 is ticked and field 361
                ' is positive; otherwise fields 21, 22 and 29 are not compared with the income
                ' total. Example: fields 1 to 5 summing to 30000 allow up to 30000 in field 21.
                If txtDB001021.Value > (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value) Then
                    ' Example: fields 1 to 5 summing to 30000 accept exactly 30000 in field 21 and
                    ' question 30000.01. The gate on box 472 and field 361 is tested again for
                    ' each of the three caps.
                    If MsgBox("Il campo 21 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001021.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            '22 
            If chkDB001472.Checked = True And txtDB001361.Value > 0 Then

                ' Field 22 gets the same cap as field 21. Each is compared with the five-field
                ' total on its own, not with a shared remainder.
                If txtDB001022.Value > (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value) Then
                    If MsgBox("Il campo 22 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001022.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '29 
            If chkDB001472.Checked = True And txtDB001361.Value > 0 Then

                ' Field 29 is compared with the full sum of fields 1 to 5. Equal values pass.
                If txtDB001029.Value > (txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value) Then
                    If MsgBox("Il campo 29 non può essere superiore alla somma del campo 1 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001029.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '30 
            If txtDB001030.Value > txtDB001021.Value Then
                ' Fields 30 and 31 are each capped by field 21 on its own, not by their sum.
                If MsgBox("Il campo 30 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    ' Example: with field 21 at 1000, field 30 may be 1000, and 1000.01 is
                    ' questioned.
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001030.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            '31 
            If txtDB001031.Value > txtDB001021.Value Then
                If MsgBox("Il campo 31 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    ' Fields 30 and 31 may both equal field 21 at once, because neither check
                    ' looks at the other.
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001031.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            '32 
            If txtDB001032.Value > (txtDB001023.Value + txtDB001024.Value) Then
                ' Upper bounds like this one are strict, so equal values pass and only a larger
                ' value is flagged.
                If MsgBox("Il campo 32 non può essere superiore alla somma del campo 23 e 24. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    ' Example: fields 23 = 400 and 24 = 100 allow up to 500 in field 32.
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001032.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            '33 
            If txtDB001033.Value > txtDB001026.Value Then
                ' Field 33 is capped by field 26 alone. A zero field 26 means any positive field
                ' 33 is questioned.
                If MsgBox("Il campo 33 non può essere superiore al campo 26. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001033.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '34 
            If txtDB001034.Value > txtDB001027.Value Then
                ' Field 34 has the same one-to-one cap, by field 27.
                If MsgBox("Il campo 34 non può essere superiore al campo 27. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001034.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '35 
            If txtDB001035.Value > (txtDB001025.Value + txtDB001028.Value) Then
                ' Example: fields 25 = 300 and 28 = 200 allow up to 500 in field 35.
                If MsgBox("Il campo 35 non può essere superiore alla somma del campo 25 e 28. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001035.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '75 
            If txtDB001075.Value = 0 Then

                ' Here "missing" means a value of 0, whereas fields 85 and 125 below are checked
                ' for empty text instead.
                If (txtDB001071.Value + txtDB001074.Value) <> 0 Then
                    ' The prompt appears only when field 75 is 0 and the sum of fields 71 and 74
                    ' is not 0. Both amounts at 0 leave field 75 free.
                    If MsgBox("Il campo 75 è obbligatorio se valorizzato il campo 71 o il campo 74. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001075.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

            End If
            ' This compares the raw text with "", so a field holding only spaces counts as filled.
            If txtDB001085.Text = "" Then
                ' Fields 81 and 84 are added together, so an amount in either one requires field
                ' 85.
                If (txtDB001081.Value + txtDB001084.Value) <> 0 Then
                    If MsgBox("Il campo 85 è obbligatorio se valorizzato il campo 81 o il campo 84. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001085.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
            '125 
            If txtDB001125.Text = "" Then

                ' Field 125 is required by field 124 alone.
                If (txtDB001124.Value) <> 0 Then
                    ' Prompts from this point on select UiTabPageG2, so the second group of
                    ' employee fields comes to the front.
                    If MsgBox("Il campo 125 è obbligatorio se valorizzato il campo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001125.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

            End If

            '131 

            If txtDB001131.Value > (txtDB001121.Value + txtDB001122.Value) Then
                ' Example: fields 121 = 700 and 122 = 300 allow up to 1000 in field 131.
                If MsgBox("Il campo 131 non può essere superiore alla somma del campo 121 e 122. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG2").Selected = True
                    txtDB001131.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            '132 
            If txtDB001132.Value > (txtDB001124.Value) Then
                ' Field 124 at 0 means any positive 132 is flagged.
                If MsgBox("Il campo 132 non può essere superiore al campo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG2").Selected = True
                    txtDB001132.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '133 
            If txtDB001133.Value > (txtDB001126.Value + txtDB001127.Value) Then
                ' Field 133 may equal the sum of fields 126 and 127. Only a larger value is
                ' questioned.
                If MsgBox("Il campo 133 non può essere superiore alla somma del campo 126 e 127. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG2").Selected = True
                    txtDB001133.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            '141 
            If txtDB001141.Value <> 0 Then
                ' The sum of the twelve fields stands in for "at least one is filled". That only
                ' holds while none of them is negative, since amounts of opposite sign could add
                ' up to 0.
                If (txtDB001061.Value + txtDB001091.Value + txtDB001101.Value + txtDB001111.Value + txtDB001121.Value + txtDB001126.Value + txtDB001261.Value + txtDB001291.Value + txtDB001301.Value + txtDB001311.Value + txtDB001321.Value + txtDB001326.Value) = 0 Then
                    ' The prompt appears only when field 141 has a value and all twelve listed
                    ' fields add up to 0. Any one of them being non-zero is normally enough to
                    ' pass.
                    If MsgBox("Il campo 141 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 111, 121, 126, 261, 291, 301, 311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001141.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            '142 
            If txtDB001142.Value <> 0 Then
                ' Same any-present test, limited to fields 71 and 271; field 152 below uses the
                ' same pair.
                If (txtDB001071.Value + txtDB001271.Value) = 0 Then
                    ' With field 142 filled, a non-zero field 71 or 271 is enough to pass.
                    If MsgBox("Il campo 142 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001142.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '143 
            If txtDB001143.Value <> 0 Then
                ' Same any-present test over fields 81, 124, 281 and 324; field 153 below repeats
                ' it.
                If (txtDB001081.Value + txtDB001124.Value + txtDB001281.Value + txtDB001324.Value) = 0 Then
                    ' Field 143 needs a non-zero sum of fields 81, 124, 281 and 324.
                    If MsgBox("Il campo 143 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001143.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            '151 
            If txtDB001151.Value <> 0 Then
                ' Field 151 repeats the field 141 test over the same twelve fields. With both
                ' filled and all twelve at 0, the user is asked twice.
                If (txtDB001061.Value + txtDB001091.Value + txtDB001101.Value + txtDB001111.Value + txtDB001121.Value + txtDB001126.Value + txtDB001261.Value + txtDB001291.Value + txtDB001301.Value + txtDB001311.Value + txtDB001321.Value + txtDB001326.Value) = 0 Then
                    If MsgBox("Il campo 151 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 111, 121, 126, 261, 291, 301,  311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001151.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '152 
            If txtDB001152.Value <> 0 Then
                ' Field 152 uses the same pair of fields, 71 and 271, as field 142.
                If (txtDB001071.Value + txtDB001271.Value) = 0 Then
                    If MsgBox("Il campo 152 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001152.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '153 
            If txtDB001153.Value <> 0 Then
                ' Field 153 uses the same four fields as field 143.
                If (txtDB001081.Value + txtDB001124.Value + txtDB001281.Value + txtDB001324.Value) = 0 Then
                    If MsgBox("Il campo 153 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001153.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '161-162-163-164-165-166 
            If (txtDB001161.Value + txtDB001162.Value + txtDB001163.Value + txtDB001164.Value + txtDB001165.Value + txtDB001166.Value) <> 0 Then
                ' Fields 161 to 166 are added together, so any single non-zero one triggers the
                ' check. It is satisfied by an amount in field 153 as well as in 61, 261 or 333.
                If (txtDB001061.Value + txtDB001153.Value + txtDB001261.Value + txtDB001333.Value) = 0 Then
                    ' Focus goes to field 161 whichever of fields 161 to 166 holds the amount.
                    ' From here on, prompts select UiTabPageG3.
                    If MsgBox("I campi dal 161 al 167  possono essere valorizzati solo se presente almeno uno dei campi 61, 153, 261, 333. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001161.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '275 
            If txtDB001275.Value = 0 Then

                ' Same rule as field 75 for the later group of columns: field 275 counts as
                ' missing at 0.
                If (txtDB001271.Value + txtDB001274.Value) <> 0 Then
                    ' As with field 75, both triggering amounts must add up to non-zero for a zero
                    ' field 275 to be questioned.
                    If MsgBox("Il campo 275 è obbligatorio se valorizzato il campo 271 o 274. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001275.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

            End If
            '285 
            If txtDB001285.Text = "" Then
                ' Field 285 is tested on raw text, like field 85, so spaces count as filled.
                If (txtDB001281.Value + txtDB001284.Value) <> 0 Then
                    If MsgBox("Il campo 285 è obbligatorio se valorizzato il campo 281 o 284. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001285.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
            '325 
            If txtDB001325.Text = "" Then

                ' Field 325 is required by field 324 alone, just as field 125 is required by field
                ' 124.
                If (txtDB001324.Value) <> 0 Then
                    If MsgBox("Il campo 325 è obbligatorio se valorizzato il campo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001325.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            '331 

            If txtDB001331.Value > (txtDB001321.Value + txtDB001322.Value) Then
                ' Same strict upper bound, so 331 may equal 321 + 322.
                If MsgBox("Il campo 331 non può essere superiore al campo 321 + 322. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG3").Selected = True
                    txtDB001331.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '332 
            If txtDB001332.Value > (txtDB001324.Value) Then
                ' Field 332 is capped by field 324 alone. A zero field 324 means any positive
                ' field 332 is questioned.
                If MsgBox("Il campo 332 non può essere superiore al campo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG3").Selected = True
                    txtDB001332.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '333 
            If txtDB001333.Value > (txtDB001326.Value + txtDB001327.Value) Then
                ' Example: fields 326 = 250 and 327 = 250 allow up to 500 in field 333.
                If MsgBox("Il campo 333 non può essere superiore al campo 326 + 327. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG3").Selected = True
                    txtDB001333.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            ' These two strings are not used until the comparison of fields 571 and 591 further
            ' down, where they are cleared again before use.
            Dim tempVal As String = ""
            Dim tempVal1 As String = ""
            ' These five variables exist only for the dependent-rows loop below, which points them
            ' at a different row's controls on each pass.
            Dim t As Janus.Windows.GridEX.EditControls.EditBox
            ' c is a UIComboBox from another namespace than the GridEX edit controls. The loop
            ' therefore reads its SelectedValue, and reads Value or Text from the other four.
            Dim c As Janus.Windows.EditControls.UIComboBox
            Dim n As Janus.Windows.GridEX.EditControls.IntegerUpDown
            Dim i As Janus.Windows.GridEX.EditControls.IntegerUpDown
            Dim p As Janus.Windows.GridEX.EditControls.NumericEditBox
            ' The whole field 361 block, including the special-category test inside it, is skipped
            ' when field 361 is 0.
            If txtDB001361.Value <> 0 Then
                ' Income total for the 43% cap on field 361, taken over fields 1 to 5.
                Dim a4B As Decimal = txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value
                Dim a4D As Decimal = 0
                If a4B <> 0 Then
                    ' Example: fields 1 to 5 summing to 20000 give a cap of 8600, and 8600.01 in
                    ' field 361 is flagged. When the total is 0 the cap stays 0, so any positive
                    ' 361 is flagged.
                    a4D = a4B * 43 / 100
                End If
                ' Equality passes. With a cap of 8600, exactly 8600 in field 361 is accepted.
                If txtDB001361.Value > a4D Then
                    If MsgBox("Il campo 361 non può essere superiore del 43% della somma die campi 1, 2, 3, 4 e 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Or evaluates both comparisons. With category Z or Z1, any non-zero field 361 is
                ' questioned, and focus goes to field 361.
                If (cmbCATECORIEPARTICOLARI.SelectedValue = "Z" Or cmbCATECORIEPARTICOLARI.SelectedValue = "Z1") Then
                    If MsgBox("In presenza del caso particolare 'Z' o 'Z1' il campo 101 non deve essere compilato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '366 
            If txtDB001366.Value > 1200 Then
                ' The limit is inclusive, so 1200 passes and 1200.01 is questioned. No lower bound
                ' is checked.
                If MsgBox("Il campo 366 non può essere superiore a 1.200. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG4").Selected = True
                    txtDB001366.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '367 
            If txtDB001367.Value > 1880 Then
                ' Field 367 has the same inclusive style of limit at 1880. It is also part of the
                ' total computed just below.
                If MsgBox("Il campo 367 non può essere superiore a 1.880. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG4").Selected = True
                    txtDB001367.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            ' This total and the remainder below are local Decimals, rebuilt from the current
            ' field values on every call.
            Dim SommaF371_F374 As Decimal
            Dim DatoF375 As Decimal

            SommaF371_F374 = 0

            ' The total covers fields 362, 363, 367, 368, 369 and 370. Example: 362 = 100, 363 =
            ' 50, 367 = 200 and the rest 0 give 350.
            SommaF371_F374 = txtDB001362.Value + txtDB001363.Value + txtDB001367.Value + txtDB001368.Value + txtDB001369.Value + txtDB001370.Value

            '374
            If SommaF371_F374 <= txtDB001361.Value Then
                ' Runs only when that total does not exceed 361. Field 374 is then accepted if it
                ' equals the total or equals 361: with 361 = 500 and a total of 350, 374 may be
                ' 350 or 500 and nothing else. When the total is above 361, field 374 is not
                ' checked at all.
                If SommaF371_F374 <> txtDB001374.Value Then
                    ' A prompt needs both inequalities. Field 374 matching either the total or
                    ' field 361 is enough to pass.
                    If txtDB001374.Value <> txtDB001361.Value Then
                        If MsgBox("Il campo 374 deve essere uguale alla somma dei campi 362 363 367 365 369 370 o deve essere uguale al campo 361. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001374.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

            End If
            ' Expected remainder for field 375, floored at zero. Example: 361 = 500 and 374 = 350
            ' give 150; 374 = 600 gives -100, which becomes 0.
            DatoF375 = txtDB001361.Value - txtDB001374.Value
            ' Without this floor, a field 374 above field 361 would give a negative remainder. The
            ' test below would then question even a zero field 375.
            If DatoF375 < 0 Then DatoF375 = 0

            ' Only an excess of more than 1 over that remainder is flagged. With a remainder of
            ' 150, a 375 of 151 passes and 151.01 is flagged. A 375 below the remainder is never
            ' flagged.
            If txtDB001375.Value - DatoF375 > 1 Then
                ' Example: with a remainder of 0, a field 375 of 1 passes and 1.5 is questioned.
                If MsgBox("Il campo 375 non può essere uguale al risultato del  campo 361 meno il campo 374. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG4").Selected = True
                    txtDB001375.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '391 

            If txtDB001001.Value + txtDB001002.Value <> 0 Then
                ' Fields 391 and 400 are required only when field 1 or field 2 holds an amount. An
                ' unselected combo compares equal to vbNullString here, and the test against 0
                ' just below also treats code 0 as missing.
                If cmbDB001391.SelectedValue = vbNullString Then
                    ' Prompts from here on select UiTabPageG4. The 391 and 400 requirements are
                    ' skipped when fields 1 and 2 add up to 0.
                    If MsgBox("Il campo 391 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001391.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' A combo holding code 0 passes the empty test above and is caught by this one.
                If cmbDB001391.SelectedValue = 0 Then
                    If MsgBox("Il campo 391 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001391.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 392 follows 391: with code 1 it must be non-zero, with code 2 it must be
                ' 0. Any other code leaves 392 unchecked.
                If cmbDB001391.SelectedValue = 1 Then
                    ' With code 1 in field 391, field 392 must hold an amount. A zero value is
                    ' questioned.
                    If txtDB001392.Value = 0 Then
                        If MsgBox("Il campo 392 è obbligatorio se il campo 391 è uguale a 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001392.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                Else
                    ' This test is reached only when the code is not 1. Code 2 then requires field
                    ' 392 to be exactly 0.
                    If cmbDB001391.SelectedValue = 2 Then
                        If txtDB001392.Value <> 0 Then
                            If MsgBox("Il campo 392 deve essere 0 se il campo 391 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                                tabCertificazione.TabPages.Item("tabG").Selected = True
                                UiTabPageG.TabPages("UiTabPageG4").Selected = True
                                txtDB001392.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                End If
                ' Field 400 gets the same pair of missing-value tests as field 391.
                If cmbDB001400.SelectedValue = vbNullString Then
                    If MsgBox("Il campo 400 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001400.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Code 0 in field 400 is treated as missing, as it is for field 391.
                If cmbDB001400.SelectedValue = 0 Then
                    If MsgBox("Il campo 400 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001400.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 401 depends on 400 the same way 392 depends on 391.
                If cmbDB001400.SelectedValue = 1 Then
                    ' Code 1 in field 400 requires an amount in field 401.
                    If txtDB001401.Value = 0 Then
                        If MsgBox("Il campo 401 è obbligatorio se il campo 400 è uguale a 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001401.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                Else
                    ' Code 2 in field 400 requires field 401 to be 0.
                    If cmbDB001400.SelectedValue = 2 Then
                        If txtDB001401.Value <> 0 Then
                            If MsgBox("Il campo 401 deve essere 0 se il campo 400 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                                tabCertificazione.TabPages.Item("tabG").Selected = True
                                UiTabPageG.TabPages("UiTabPageG4").Selected = True
                                txtDB001401.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                End If
            End If

            '399 
            If txtDB001399.Text = "" Then
                ' Field 399 is required by either 396 or 397. The two are tested one after the
                ' other, so with both filled and 399 blank the user is asked twice.
                If txtDB001396.Value <> 0 Then
                    ' The text is compared with "" exactly, so a field 399 holding spaces counts
                    ' as filled and skips both prompts.
                    If MsgBox("Il campo 399 è obbligatorio se valorizzato il campo 396. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001399.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 397 on its own also requires field 399, independently of field 396.
            If txtDB001399.Text = "" Then
                If txtDB001397.Value <> 0 Then
                    If MsgBox("Il campo 399 è obbligatorio se valorizzato il campo 397. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001399.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '411 
            If cmbDB001411.SelectedValue = vbNullString Then
                ' The trigger list leaves out fields 414 and 415, so amounts in those two alone do
                ' not make 411 required.
                If txtDB001412.Value + txtDB001413.Value + txtDB001416.Value + txtDB001417.Value + txtDB001418.Value + txtDB001419.Value + txtDB001420.Value + txtDB001421.Value + txtDB001422.Value + txtDB001423.Value <> 0 Then
                    ' Prompts here select UiTabPageG5. The trigger is the sum of the ten listed
                    ' amounts, so a single non-zero one is enough.
                    If MsgBox("Il campo 411 è obbligatorio se è presente almeno un campo da 412 a 423. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG5").Selected = True
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' This is still inside the branch for an empty field 411. A filled field 415 alone
                ' brings up this prompt, and focus goes to the 411 combo rather than to field 415.
                If txtDB001415.Text <> "" Then
                    If MsgBox("Il campo 415 è obbligatorio se è presente almeno un campo da 411. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG5").Selected = True
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If

                End If

            Else
                ' Once 411 has a code above 0, at least one of 412 and 413 must be non-zero.
                If cmbDB001411.SelectedValue > 0 Then
                    ' Example: code 2 in field 411 with fields 412 and 413 both at 0 is
                    ' questioned. An amount in either one passes.
                    If txtDB001412.Value + txtDB001413.Value = 0 Then
                        If MsgBox("Se campo 411 è compilato deve essere presente un valore nel campo 412 o 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG5").Selected = True
                            txtDB001412.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                If txtDB001417.Value <> 0 Then
                    ' Field 417 is tied to code 3 in field 411, so with any other code a non-zero
                    ' 417 is questioned.
                    If cmbDB001411.SelectedValue <> 3 Then
                        ' Example: code 3 with field 417 at 500 passes this test. Any other code
                        ' with a non-zero field 417 is questioned.
                        If MsgBox("Il campo 417 può essere valorizzato solo se il campo 411 assume il valore 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG5").Selected = True
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                    ' The amount limit runs whatever the code, after the code test. 2583 passes
                    ' and 2583.01 is questioned.
                    If txtDB001417.Value > 2583 Then
                        If MsgBox("Il campo 147 può essere maggiore di 2.583,00. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG5").Selected = True
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If

            '415 
            If txtDB001415.Text <> "" Then
                ' IsDate parses with the current culture, so the accepted day and month order
                ' depends on the machine's regional settings.
                If Not IsDate(txtDB001415.Text) Then
                    ' A blank field 415 skips the date test, so only text that is present has to
                    ' parse.
                    If MsgBox("Il campo 415 non è una data valida. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG5").Selected = True
                        txtDB001415.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '420 
            If txtDB001420.Value > 19 Then
                ' Field 420 is capped at 19 inclusive. No lower bound is checked here.
                If MsgBox("Il campo 420 non può essere maggiore di 19. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001420.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '422 
            If txtDB001422.Value > txtDB001412.Value Then
                ' Fields 422 and 423 are capped pairwise, by 412 and by 413 respectively.
                If MsgBox("Il campo 422 non può essere maggiore del campo 412. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001422.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '423 
            If txtDB001423.Value > txtDB001413.Value Then
                ' Field 423 may equal field 413. A zero field 413 means any positive field 423 is
                ' questioned.
                If MsgBox("Il campo 423 non può essere maggiore del campo 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001423.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            '440
            If txtDB001440.Value > (txtDB001438.Value + txtDB001439.Value) Then
                ' Field 440 may equal 438 + 439; only a larger value is questioned.
                If MsgBox("Il campo 440 non può essere maggiore alla somma dei camp1 438 e 439. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    ' Example: fields 438 = 100 and 439 = 50 allow up to 150 in field 440.
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001440.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '458 
            If txtDB001458.Value > txtDB001457.Value Then
                ' Prompts from here on select UiTabPageG6. Field 458 may equal field 457.
                If MsgBox("Il campo 458 non può essere maggiore del campo 457. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001458.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            '468 
            If txtDB001468.Value > txtDB001021.Value Then
                ' Fields 468 and 470 are each capped by field 21 on its own.
                If MsgBox("Il campo 468 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001468.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '470 
            If txtDB001470.Value > txtDB001021.Value Then
                ' Field 470 is compared with field 21 alone, the same cap as field 468.
                If MsgBox("Il campo 470 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001470.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '483 
            If txtDB001483.Value > txtDB001482.Value Then
                ' Field 483 may equal field 482. Only a larger value is questioned.
                If MsgBox("Il campo 483 non può essere maggiore del campo 482. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001483.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '488 
            If txtDB001488.Value > txtDB001487.Value Then
                ' Field 488 may equal field 487. Only a larger value is questioned.
                If MsgBox("Il campo 488 non può essere maggiore del campo 487. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001488.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '498 
            If txtDB001498.Value <> 0 Then
                ' Fields 498 and 499 each need an amount in 496 or 497. As with the other
                ' any-present tests, a sum of 0 is taken to mean both are empty.
                If txtDB001496.Value + txtDB001497.Value = 0 Then
                    If MsgBox("Il campo 498 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG6").Selected = True
                        txtDB001498.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '499 
            If txtDB001499.Value <> 0 Then
                ' Field 499 needs the same non-zero sum of fields 496 and 497 as field 498.
                If txtDB001496.Value + txtDB001497.Value = 0 Then
                    If MsgBox("Il campo 499 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG6").Selected = True
                        txtDB001499.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '500 
            If txtDB001500.Value > txtDB001498.Value Then
                ' Fields 500 and 501 are capped by 498 and 499. A 498 of 0 means any positive 500
                ' is flagged.
                If MsgBox("Il campo 500 non può essere maggiore del campo 498. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001500.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            '501 
            If txtDB001501.Value > txtDB001499.Value Then
                ' Field 501 is capped by field 499, which is itself allowed only with fields 496
                ' or 497.
                If MsgBox("Il campo 501 non può essere maggiore del campo 499. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001501.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            '519 
            If IsNumeric(txtDB001519.Text) Then

                ' The IsNumeric guard keeps CInt away from non-numeric text, and a blank field
                ' skips the check entirely. CInt rounds, so 2019.5 becomes 2020 and is flagged. A
                ' numeric text beyond the Integer range still raises an error and lands in Errore.
                If CInt((txtDB001519.Text)) >= 2020 Then
                    ' Example: 2019 passes and 2020 is questioned. Prompts here select
                    ' UiTabPageG7.
                    If MsgBox("Il campo 519 deve essere minore del 2020. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG7").Selected = True
                        txtDB001519.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '523 
            If txtDB001523.Value > txtDB001522.Value Then
                ' Field 523 may equal field 522. Only a larger value is questioned.
                If MsgBox("Il campo 523 non può essere maggiore del campo 522. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001523.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '525 
            If IsNumeric(txtDB001525.Text) Then

                ' Same year limit as field 519. This test only applies when the text is numeric;
                ' whether the field is filled at all is checked just below.
                If CInt((txtDB001525.Text)) >= 2020 Then
                    ' Example: 2019 passes and 2025 is questioned. A non-numeric field 525 skips
                    ' this test.
                    If MsgBox("Il campo 525 deve essere minore del 2020. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG7").Selected = True
                        txtDB001525.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 525 is required only when field 524 holds an amount.
            If txtDB001525.Text = "" Then
                ' The text is compared with "" exactly. A field 525 holding spaces is not asked
                ' about here, and IsNumeric above does not pass it either.
                If txtDB001524.Value <> 0 Then
                    If MsgBox("Il campo 525 è obbligatorio se valorizzato il campo 524. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG7").Selected = True
                        txtDB001525.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '531 
            If txtDB001531.Value > txtDB001001.Value Then
                ' Fields 531 to 535 each mirror one of fields 1 to 5 and may not exceed it. These
                ' are separate caps, not a cap on the total.
                If MsgBox("Il campo 531 non può essere maggiore del campo 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001531.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '532 
            If txtDB001532.Value > txtDB001002.Value Then
                ' Each of fields 531 to 535 is compared with its own counterpart. Example: field 2
                ' at 800 allows up to 800 in field 532.
                If MsgBox("Il campo 532 non può essere maggiore del campo 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001532.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '533 
            If txtDB001533.Value > txtDB001003.Value Then
                ' Field 533 is capped by field 3 alone. A zero field 3 means any positive field
                ' 533 is questioned.
                If MsgBox("Il campo 533 non può essere maggiore del campo 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001533.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '534 
            If txtDB001534.Value > txtDB001004.Value Then
                ' Field 534 may equal field 4. Only a larger value is questioned.
                If MsgBox("Il campo 534 non può essere maggiore del campo 4. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001534.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '535 
            If txtDB001535.Value > txtDB001005.Value Then
                ' Field 535 may equal field 5. Only a larger value is questioned.
                If MsgBox("Il campo 535 non può essere maggiore del campo 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001535.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            '571-572-573-574-575-576-577-578-579 
            If cmbDB001571.SelectedValue = vbNullString Or cmbDB001571.Text = "" Then
                ' Or evaluates both sides, so the combo counts as empty when either its value is
                ' unset or its visible text is blank.
                If txtDB001572.Value + txtDB001573.Value + txtDB001574.Value + txtDB001575.Value + txtDB001576.Value + txtDB001577.Value + txtDB001578.Value + txtDB001579.Value <> 0 Then
                    ' Prompts here select UiTabPageG8. The eight amounts are added, so one
                    ' non-zero field is enough to require field 571.
                    If MsgBox("Il campo 571 è obbligatorio se presente une dei campi 572, 573, 574, 575, 576, 577, 578 o 579. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG8").Selected = True
                        cmbDB001571.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If


                End If
            End If

            '581-582-583-584-585-586-587-588-589
            If cmbDB001591.SelectedValue = vbNullString Or cmbDB001591.Text = "" Then
                ' This block pairs the 591 combo with amount fields 592 to 599. It uses the same
                ' empty test on value or text as field 571.
                If txtDB001592.Value + txtDB001593.Value + txtDB001594.Value + txtDB001595.Value + txtDB001596.Value + txtDB001597.Value + txtDB001598.Value + txtDB001599.Value <> 0 Then
                    If MsgBox("Il campo 581 è obbligatorio se presente une dei campi 582, 583, 584, 585, 586, 587, 588, o 589. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG8").Selected = True
                        cmbDB001591.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            ' Both holders are cleared right before use, so the comparison below depends only on
            ' the combos' current selections.
            tempVal = ""
            tempVal1 = ""
            ' Unselected combos are left as "", and the comparison runs only when 571 has a value,
            ' so two empty combos are never reported as equal. The same code in both is flagged;
            ' 571 set with the other empty passes.
            If cmbDB001571.SelectedValue <> vbNullString Then
                ' The selected value is stored as text, so the equality test below compares the
                ' two selections as strings.
                tempVal = cmbDB001571.SelectedValue
            End If
            ' An unselected 591 leaves tempVal1 as "". That can never equal a filled tempVal, so
            ' field 571 set on its own passes.
            If cmbDB001591.SelectedValue <> vbNullString Then
                tempVal1 = cmbDB001591.SelectedValue
            End If
            If tempVal <> "" Then
                ' Two combos holding the same value are questioned, and focus goes to field 571
                ' rather than 591.
                If tempVal = tempVal1 Then
                    If MsgBox("Il campo 571 non può essere uguale al campo 581. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG8").Selected = True
                        cmbDB001571.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '613 
            If txtDB001613.Text = "" Then
                ' Field 613 is required when either 611 or 612 holds an amount.
                If txtDB001611.Value + txtDB001612.Value <> 0 Then
                    ' Fields 611 and 612 are added, so an amount in either one requires field 613.
                    ' Field 613 is tested on raw text.
                    If MsgBox("Il campo 613 è obbligatorio se presente une dei campi 611 0 612. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG8").Selected = True
                        txtDB001613.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            '601 004
            If chkDB601001.Checked Then
                ' With the spouse box ticked, the spouse's tax code and a month count from 1 to 12
                ' are required, and the code, when present, is also checked for form. None of this
                ' runs when the box is clear.
                If Trim(txtDB601004.Text) = "" Then
                    ' Prompts here select UiTabPageG9. A code of spaces alone counts as missing
                    ' because of the Trim.
                    If MsgBox("Il campo Codice fiscale coniuge obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        txtDB601004.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' This second test runs only after the blank prompt was passed or accepted. An
                ' empty code therefore never reaches CheckCodFiscale.
                If Trim(txtDB601004.Text) <> "" Then
                    ' Only the personal-code rule is used here. An eleven-digit code always fails,
                    ' because CheckCodFiscale requires letters in the first six positions.
                    If Not CheckCodFiscale(txtDB601004.Text) Then
                        If MsgBox("Il campo Codice fiscale coniuge formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            txtDB601004.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Month counts are whole numbers, so the valid range is 1 to 12, and 0 and 13 are
                ' the first values flagged.
                If udDB601005.Value <= 0 Or udDB601005.Value >= 13 Then
                    ' Or evaluates both bounds. Example: 12 passes, while 0 or 13 is questioned.
                    If MsgBox("Il campo mesi a carico coniuge deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        udDB601005.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


            End If
            ' This runs whether or not the spouse box is ticked. A code entered with the box clear
            ' is questioned, and focus goes to the box.
            If Trim(txtDB601004.Text) <> "" Then
                If Not (chkDB601001.Checked) Then
                    If MsgBox("In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        chkDB601001.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If

                End If
            End If
            '(602, 603, 604, 605, 606, 607, 608 e 609) 004, 001 e A07
            t = txtDB602004
            c = cmbDB602001
            n = udDB602005
            i = udDB602006
            p = txtDB602A07
            ' Rows 602 to 609 share one set of checks, and each Case points t, c, n, i and p at
            ' that row's controls. A new row needs both a new Case and a larger upper bound.
            For sa As Integer = 2 To 9
                ' The counter sa runs from 2 to 9 and picks rows 602 to 609. A value with no Case
                ' would leave the previous row's controls in place.
                Select Case sa
                    Case 2
                        t = txtDB602004
                        c = cmbDB602001
                        n = udDB602005
                        i = udDB602006
                        p = txtDB602A07
                    Case 3
                        t = txtDB603004
                        c = cmbDB603001
                        n = udDB603005
                        i = udDB603006
                        p = txtDB603A07
                    Case 4
                        t = txtDB604004
                        c = cmbDB604001
                        n = udDB604005
                        i = udDB604006
                        p = txtDB604A07
                    Case 5
                        t = txtDB605004
                        c = cmbDB605001
                        n = udDB605005
                        i = udDB605006
                        p = txtDB605A07
                    Case 6
                        t = txtDB606004
                        c = cmbDB606001
                        n = udDB606005
                        i = udDB606006
                        p = txtDB606A07
                    Case 7
                        t = txtDB607004
                        c = cmbDB607001
                        n = udDB607005
                        i = udDB607006
                        p = txtDB607A07
                    Case 8
                        t = txtDB608004
                        c = cmbDB608001
                        n = udDB608005
                        i = udDB608006
                        p = txtDB608A07
                    Case 9
                        t = txtDB609004
                        c = cmbDB609001
                        n = udDB609005
                        i = udDB609006
                        p = txtDB609A07
                End Select

                ' Each child row is checked only as far as it is filled. A blank code skips the
                ' form check here and the month and percentage checks further down.
                If Trim(t.Text) <> "" Then
                    ' Child codes also use only the personal-code rule, so an eleven-digit code in
                    ' any row fails here.
                    If Not CheckCodFiscale(t.Text) Then
                        If MsgBox("Il campo Codice fiscale del figlio formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            t.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Code and type must come together. A code without a type and a type without a
                ' code are both questioned, while an empty row passes.
                If (Trim(t.Text) <> "" And c.SelectedValue = vbNullString) Then
                    ' And evaluates both sides. A filled code with no type selected is questioned,
                    ' and focus goes to the type combo.
                    If MsgBox("In presenza del Codice fiscale del figlio a carico è obbligatorio indicare il tipo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        c.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' A type selected with a blank code is questioned, and focus goes to that row's
                ' code field.
                If (Trim(t.Text) = "" And c.SelectedValue <> vbNullString) Then
                    If MsgBox("In presenza del tipo famigliare a carico è obbligatorio indicare il codice fiscale. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        t.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


                If Trim(t.Text) <> "" Then
                    ' The month count is checked only for rows with a code. Example: 12 passes,
                    ' while 0 or 13 is questioned.
                    If n.Value <= 0 Or n.Value >= 13 Then
                        If MsgBox("Il campo mesi a carico deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            n.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' The months in i are added to the months in n, and the total must stay within
                    ' 1 to 12. Example: 8 and 5 make 13 and are flagged; 8 and 4 pass.
                    If i.Value + n.Value <= 0 Or i.Value + n.Value >= 13 Then
                        ' Example: n = 12 with i = 0 gives 12 and passes. n = 10 with i = 3 gives
                        ' 13 and is questioned, and focus goes to n.
                        If MsgBox("La somma dei mesi a carico e minore di 3 anni deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            n.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' The percentage is capped at 100, with no lower bound checked here.
                    If p.Value > 100 Then
                        ' Each row's percentage may be exactly 100. Only values above it are
                        ' questioned.
                        If MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            p.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            Next

            '610 
            If txtDB610001.Value > 100 Then
                ' This cap of 100 applies to field 610, which sits outside the per-row loop above.
                If MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    ' This check runs once, after all eight rows have passed through the loop.
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG9").Selected = True
                    txtDB610001.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The company code must be exactly 10 characters. This runs whenever the employee
            ' section is ticked, so an empty code is questioned too.
            If Not Len(txtDC001001.Text) = 10 Then
                ' Prompts here select UiTabPageG11. Len counts every character, spaces included,
                ' so ten spaces pass this test.
                If MsgBox("La matricola azienda deve essere di 10 caratteri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG11").Selected = True
                    txtDC001001.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If


        If chkQuadroH.Checked Then
            ' The full self-employed checks run only when the module counter is at 1. At any other
            ' value only the field 6 requirement in the Else branch applies.
            If udNModuliH.Value = 1 Then

                '1 

                If cmbAU001001.SelectedValue = vbNullString Then
                    ' Field 1 is required only while field 101 is empty.
                    If txtAU001101.Text = "" Then
                        ' Prompts in this block select tabH and UiTabPageH1. An unselected combo
                        ' with field 101 filled passes without a prompt.
                        If MsgBox("Il campo 1 del quadro lavoratore autonomo è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            cmbAU001001.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                End If

                '2
                If Trim(txtAU001002.Text) = "" Then
                    ' The year in field 2 is required for codes G, H and I, and also whenever box
                    ' 3 is ticked, whatever the code.
                    If (cmbAU001001.SelectedValue = "G" Or cmbAU001001.SelectedValue = "H" Or cmbAU001001.SelectedValue = "I") Or chkAU001003.Checked = True Then
                        ' Or evaluates every term. Box 3 being ticked requires the year even when
                        ' field 1 is unselected.
                        If MsgBox("Il campo 2 anno del quadro lavoratore autonomo è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            txtAU001002.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                End If

                ' The three nested tests require field 1 to be neither X nor Y and box 3 to be
                ' clear. The two inner tests on field 4 and field 101 must then both hold before
                ' the prompt appears.
                If cmbAU001001.SelectedValue <> "X" Then
                    If cmbAU001001.SelectedValue <> "Y" Then
                        If chkAU001003.Checked = False Then
                            ' Amount 4 is required only when field 1 is neither X nor Y, box 3 is
                            ' clear and field 101 is empty. All of these must hold before the
                            ' prompt appears.
                            If txtAU001004.Value = 0 Then
                                If txtAU001101.Text = "" Then
                                    If MsgBox("Il campo 4 ammontare lordo corrisposto del quadro lavoratore autonomo è obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                                        tabCertificazione.TabPages.Item("tabH").Selected = True
                                        UiTabPageH.TabPages("UiTabPageH1").Selected = True
                                        txtAU001004.Focus()
                                        ControllaDati = False
                                        Exit Function
                                    Else
                                        DatoAnomaloDettagli = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                '7<=4-5   L'ammontare lordo corrisposto è il campo 4, che deve essere maggiore o uguale alla somma dei campi 5+7
                If txtAU001005.Value + txtAU001007.Value > txtAU001004.Value Then

                    ' An excess is only questioned, and after Continue the field 8 checks below
                    ' still work from the same values.
                    If MsgBox("La somma dei campi 5 e 7 non può essere maggiore al valore del campo 4 nel quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        ' Focus goes to field 4 rather than 5 or 7. Example: 4 = 1000, 5 = 600 and
                        ' 7 = 500 give 1100 and are questioned.
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages("UiTabPageH1").Selected = True
                        txtAU001004.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If

                End If

                If txtAU001007.Value <> 0 Then
                    ' Field 6 is required as soon as field 7 holds an amount, whether or not field
                    ' 4 is filled.
                    If cmbAU001006.SelectedValue = vbNullString Then
                        ' The test reads SelectedValue only. Field 6 counts as missing when that
                        ' value compares equal to vbNullString.
                        If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            cmbAU001006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Dato8 can be negative when fields 5 and 7 exceed field 4 after a Continue.
                ' Example: 1000 - 600 - 500 gives -100, which then only the exact-match test below
                ' can question.
                Dim Dato8 As Decimal
                ' Expected value of field 8. Example: 4 = 1000, 5 = 200 and 7 = 300 give 500. Each
                ' operand goes through CDec, so the subtraction stays in Decimal.
                Dato8 = CDec(txtAU001004.Value) - CDec(txtAU001005.Value) - CDec(txtAU001007.Value)


                If udNModuliH.Value = 1 Then
                    ' A zero field 8 is not compared with the computed value here. Instead, when
                    ' the module counter allows only one module and the computed value is
                    ' positive, the user is offered a second module for the difference. This
                    ' prompt has no DefaultButton2, so Enter answers Yes. Yes only records
                    ' CreaModuloH2 and the difference in DiiferenzaH4H7; No only marks the
                    ' anomaly; neither answer stops the save. With a higher maximum, or a computed
                    ' value of 0 or less, a zero field 8 passes without any prompt.
                    If CDec(txtAU001008.Value) = 0 Then
                        ' This reads the counter's Maximum, not its Value. The offer of a second
                        ' module appears only when the counter cannot yet go above 1.
                        If udNModuliH.Maximum = 1 Then
                            If Dato8 > 0 Then
                                If MsgBox("L'ammontare lordo corrisposto (campo 4) è superiore alla somma del campo 5 più campo 7. Vuoi generare un nuovo modulo con la differenza?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Controllo") = MsgBoxResult.Yes Then
                                    ' Nothing in this method resets these two values, unlike
                                    ' DatoAnomaloDettagli at the start. They keep whatever a Yes
                                    ' here last set.
                                    CreaModuloH2 = True
                                    DiiferenzaH4H7 = Dato8
                                Else
                                    DatoAnomaloDettagli = True
                                End If
                            End If
                        End If
                    Else
                        '8=4-5-7
                        If CDec(txtAU001008.Value) <> Dato8 Then
                            ' Field 8 must match the computed value exactly. Unlike field 375
                            ' there is no tolerance of 1, so 500.01 against 500 is questioned.
                            If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                                tabCertificazione.TabPages.Item("tabH").Selected = True
                                UiTabPageH.TabPages("UiTabPageH1").Selected = True
                                txtAU001008.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                Else
                    If CDec(txtAU001008.Value) <> Dato8 Then
                        If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            txtAU001008.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                '8 >= 9 + 10 
                If CDec(txtAU001009.Value) + CDec(txtAU001010.Value) > CDec(txtAU001008.Value) Then
                    ' Strict bound, so 9 + 10 may equal 8. Example: field 8 = 500 allows 9 = 300
                    ' with 10 = 200.
                    If MsgBox("La somma del campo 9 più il campo 10 non può essere maggiore del campo 8 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        ' Focus goes to field 8, the limit, rather than to fields 9 or 10.
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages("UiTabPageH1").Selected = True
                        txtAU001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If cmbAU001001.SelectedValue <> "N" Then
                    ' For any code other than N, field 12 must be 0.
                    If txtAU001012.Value <> 0 Then
                        ' Each of fields 12, 13, 15 and 16 is tested separately. With several
                        ' filled, the user is asked about each in turn.
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 12 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            txtAU001012.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    If txtAU001013.Value <> 0 Then
                        ' Field 13 gets the same zero requirement as field 12. Focus goes to field
                        ' 13.
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 13 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            txtAU001013.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    If txtAU001015.Value <> 0 Then
                        ' Field 15 gets the same zero requirement as fields 12 and 13. Focus goes
                        ' to field 15.
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 15 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            txtAU001015.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    If txtAU001016.Value <> 0 Then
                        ' This is the last of the four zero requirements. The caps on fields 14,
                        ' 17 and 19 below run for every code.
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 16 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            txtAU001016.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                '14<=12+13
                If txtAU001014.Value > txtAU001012.Value + txtAU001013.Value Then

                    ' Field 14 may equal 12 + 13; only a larger value is questioned.
                    If MsgBox("Il campo 14 non può essere superiore alla somma del campo 12 più il campo 13 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        ' Example: fields 12 = 300 and 13 = 200 allow up to 500 in field 14.
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages("UiTabPageH1").Selected = True
                        txtAU001014.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If

                End If

                '17 <= 15+16
                If txtAU001017.Value > txtAU001015.Value + txtAU001016.Value Then
                    ' Example: fields 15 = 100 and 16 = 50 allow up to 150 in field 17.
                    If MsgBox("Il campo 17 non può essere superiore alla somma del campo 15 più il campo 16 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages("UiTabPageH1").Selected = True
                        txtAU001017.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If


                End If

                '19<=18
                If txtAU001019.Value > txtAU001018.Value Then
                    ' Field 19 may equal field 18. A zero field 18 means any positive field 19 is
                    ' questioned.
                    If MsgBox("Campo 19 non può essere superiore al campo 18 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages("UiTabPageH1").Selected = True
                        txtAU001019.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


            Else

                ' With the module counter at any value other than 1, only field 6 is enforced when
                ' field 7 holds an amount. The totals and field 8 checks above are skipped.
                If txtAU001007.Value <> 0 Then

                    ' This repeats the field 6 requirement from the full branch, so field 6 is
                    ' checked at any module count.
                    If cmbAU001006.SelectedValue = vbNullString Then
                        If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No Then
                            tabCertificazione.TabPages.Item("tabH").Selected = True
                            UiTabPageH.TabPages("UiTabPageH1").Selected = True
                            cmbAU001006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If

        End If
        ' The lease section works differently from the sections above. Each problem is a hard
        ' error with an OK button only, no anomaly is recorded, and the save stops until the row
        ' is corrected.
        If chkQuadroL.Checked = True Then

            '001
            If txtLB001001.Value <> 0 Then
                ' Each lease row is checked only when its first field is non-zero. An empty row is
                ' skipped even if its other fields hold values.
                If chkLB001002.Checked = False And chkLB001003.Checked = False Then
                    ' Each lease prompt is a plain OK box, so its result is ignored and the method
                    ' always returns False right after it.
                    MsgBox("Indicare almeno uno tra i campi 2 Unità immobiliare intera e 3 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001002.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Boxes 2 and 3 are exclusive. Together with the check above, this means exactly
                ' one of them must be ticked.
                If chkLB001002.Checked And chkLB001003.Checked Then
                    ' This test is reached only when at least one box is ticked, so it catches the
                    ' case where both are ticked.
                    MsgBox("Campo 2 Unità immobiliare intera e 3 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001002.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The duration is checked for 0 first, so a zero duration is never reported as too
                ' long.
                If txtLB001005.Value = 0 Then
                    MsgBox("Campo 5 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001005.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The duration must be between 1 and 365 days; 0 is caught just above.
                If txtLB001005.Value > 365 Then
                    ' Exactly 365 passes, and 366 is blocked.
                    MsgBox("Campo 5 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001005.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The codes and the address are tested on trimmed text, so spaces alone count as
                ' empty.
                If Trim(txtLB001008.Text) = "" Then
                    ' The town code is required only for rows whose field 1 is non-zero. Its
                    ' format is not checked.
                    MsgBox("Campo 8 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001008.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001010.Text) = "" Then
                    ' The address needs only some non-blank text. Spaces alone are rejected
                    ' because of the Trim.
                    MsgBox("Campo 10 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001010.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The amount and the withholding must both be non-zero for a filled row.
                If txtLB001014.Value = 0 Then
                    ' A zero amount blocks the save outright. Unlike the other sections, there is
                    ' no Continue option.
                    MsgBox("Campo 14 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001014.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001015.Value = 0 Then
                    ' The withholding is checked last for the row, so it is reported only after
                    ' every earlier field of the row is valid.
                    MsgBox("Campo 15 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001015.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If

            '101
            If txtLB001101.Value <> 0 Then
                ' Same rules as the first row, here for the row starting at field 101. Rows 201
                ' and 301 repeat them on the same page.
                If chkLB001102.Checked = False And chkLB001103.Checked = False Then
                    ' Row 101 is checked only after row 1 has passed. A problem in row 1 therefore
                    ' hides any problem in this row.
                    MsgBox("Indicare almeno uno tra i campi 102 Unità immobiliare intera e 103 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001102.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001102.Checked And chkLB001103.Checked Then
                    MsgBox("Campo 102 Unità immobiliare intera e 103 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001102.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Durations in row 101 follow the same 1 to 365 range as row 1.
                If txtLB001105.Value = 0 Then
                    MsgBox("Campo 105 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001105.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001105.Value > 365 Then
                    MsgBox("Campo 105 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001105.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The row 101 town code follows the same blank-after-trim rule as row 1.
                If Trim(txtLB001108.Text) = "" Then
                    MsgBox("Campo 108 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001108.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001110.Text) = "" Then
                    MsgBox("Campo 110 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001110.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The row 101 amount must be non-zero, as in row 1.
                If txtLB001114.Value = 0 Then
                    MsgBox("Campo 114 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001114.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001115.Value = 0 Then
                    MsgBox("Campo 115 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001115.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If

            '201
            If txtLB001201.Value <> 0 Then
                ' Row 201 is reached only after rows 1 and 101 have passed, and it uses boxes 202
                ' and 203.
                If chkLB001202.Checked = False And chkLB001203.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 202 Unità immobiliare intera e 203 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001202.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001202.Checked And chkLB001203.Checked Then
                    MsgBox("Campo 202 Unità immobiliare intera e 203 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001202.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001205.Value = 0 Then
                    MsgBox("Campo 205 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001205.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Exactly 365 passes for row 201 as well.
                If txtLB001205.Value > 365 Then
                    MsgBox("Campo 205 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001205.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001208.Text) = "" Then
                    MsgBox("Campo 208 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001208.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001210.Text) = "" Then
                    MsgBox("Campo 210 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001210.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The row 201 amount must be non-zero, as in the rows above.
                If txtLB001214.Value = 0 Then
                    MsgBox("Campo 214 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001214.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001215.Value = 0 Then
                    MsgBox("Campo 215 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001215.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If

            '301
            If txtLB001301.Value <> 0 Then
                ' Row 301 is the last row on the first lease page, with boxes 302 and 303.
                If chkLB001302.Checked = False And chkLB001303.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 302 Unità immobiliare intera e 303 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001302.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001302.Checked And chkLB001303.Checked Then
                    MsgBox("Campo 302 Unità immobiliare intera e 303 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    chkLB001302.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001305.Value = 0 Then
                    MsgBox("Campo 305 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001305.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The 365-day limit applies to row 301 too.
                If txtLB001305.Value > 365 Then
                    MsgBox("Campo 305 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001305.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001308.Text) = "" Then
                    MsgBox("Campo 308 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001308.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001310.Text) = "" Then
                    MsgBox("Campo 310 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001310.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The row 301 amount must be non-zero, as in the rows above.
                If txtLB001314.Value = 0 Then
                    MsgBox("Campo 314 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001314.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001315.Value = 0 Then
                    MsgBox("Campo 315 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL1").Selected = True
                    txtLB001315.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If


            '401 quadro L Colonna 2
            If txtLB001401.Value <> 0 Then
                ' The row at 401 sits on the second lease page, so that page is selected instead
                ' of the first.
                If chkLB001402.Checked = False And chkLB001403.Checked = False Then
                    ' Row 401 is checked last. Its prompts select UiTabPageL2 before moving focus.
                    MsgBox("Indicare almeno uno tra i campi 402 Unità immobiliare intera e 403 Unità immobiliare parziale.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    chkLB001402.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001402.Checked And chkLB001403.Checked Then
                    MsgBox("Campo 402 Unità immobiliare intera e 403 Unità immobiliare parziale sono alternativi.", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    chkLB001402.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001405.Value = 0 Then
                    MsgBox("Campo 405 - Durata del contratto obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    txtLB001405.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Row 401 uses the same inclusive 365-day limit as the rows on the first page.
                If txtLB001405.Value > 365 Then
                    MsgBox("Campo 405 - Durata del contratto non può essere superiore a 365 gg", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    txtLB001405.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001408.Text) = "" Then
                    MsgBox("Campo 408 - Codice comune obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    txtLB001408.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001410.Text) = "" Then
                    MsgBox("Campo 410 - Indirizzo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    txtLB001410.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If txtLB001414.Value = 0 Then
                    MsgBox("Campo 414 - Importo corrispettivo obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    txtLB001414.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' This is the last check in the method. Passing it leads to the Exit Function that
                ' returns the current result.
                If txtLB001415.Value = 0 Then
                    MsgBox("Campo 415 - Ritenuta operata obbligatorio", MsgBoxStyle.Exclamation, "Controllo")
                    tabCertificazione.TabPages.Item("tabL").Selected = True
                    UiTabPageL.TabPages("UiTabPageL2").Selected = True
                    txtLB001415.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If

        End If

        ' Keeps normal flow from falling into the Errore handler below.
        Exit Function
' Reached only through On Error. The default cursor and an enabled form are restored before the
' error is reported, so the screen is usable whatever state the failing step left it in.
Errore:
        Cursor.Current = Cursors.Default
        ' Enabling the form here lets the user interact again when an error arises after some
        ' other step has disabled it.
        Me.Enabled = True
        ' If GestioneERRORE returns anything but "N", execution resumes after the failing
        ' statement and the remaining checks keep running. ControllaDati is still True at that
        ' point, because every False above is followed by Exit Function, so a resumed error never
        ' blocks the save by itself. On "N" the End statement below ends the whole application,
        ' not just this method.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ControllaDati", False) <> "N" Then
            ' The form caption and the method name are passed together as context for the error
            ' report. Resume Next clears the Err object before the checks continue.
            Resume Next
        End If
        End
    End Function

#End Region
End Class

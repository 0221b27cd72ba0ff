' Handles the quadri G, H and L pages and their numbered modules of a certification form. Checkbox
' handlers enable or disable dependent controls, and button handlers jump to tab pages. SalvaG,
' SalvaH and SalvaL share one flow: they call the matching frmModello.EliminaRecord* method,
' create a header row in table D from the Dato array when ProgressivoCU is still 0, and then call
' CreaRecord*. The Nuovo/Elimina module handlers wrap this. Each one runs ControllaDati and Salva
' first, and then moves the udNModuli* spinner so that its Maximum stays equal to the module
' count.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports ADODB
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows.ReportViewer
Imports Janus.Windows.UI
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.UI.StateManagement
Imports Janus.Windows.UI.Tab
Imports KEY
Imports System.Runtime.InteropServices

Imports RegistrazioneCU2021.RegistraCU

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    Private Sub chkQuadroL_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroL.CheckedChanged
        ' TabPages(3) is the fourth page by zero-based index. This handler ties it and the
        ' cmdQuadroL jump button to the checkbox, so quadro L can only be reached while chkQuadroL
        ' is ticked.
        tabCertificazione.TabPages(3).Enabled = chkQuadroL.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked
    End Sub

    Private Sub chkDC001007_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001007.CheckedChanged
        ' Ticking chkDC001007 unticks all twelve chkDC001008_n boxes and disables them. Unticking
        ' it only re-enables them, so earlier ticks are not restored.
        If chkDC001007.Checked Then
            chkDC001008_1.Checked = False : chkDC001008_2.Checked = False : chkDC001008_3.Checked = False :
            chkDC001008_4.Checked = False : chkDC001008_5.Checked = False : chkDC001008_6.Checked = False :
            chkDC001008_7.Checked = False : chkDC001008_8.Checked = False : chkDC001008_9.Checked = False :
            chkDC001008_10.Checked = False : chkDC001008_11.Checked = False : chkDC001008_12.Checked = False
        End If
        ' Runs on both transitions, so the Enabled state always equals Not chkDC001007.Checked.
        chkDC001008_1.Enabled = Not chkDC001007.Checked : chkDC001008_2.Enabled = Not chkDC001007.Checked : chkDC001008_3.Enabled = Not chkDC001007.Checked :
        chkDC001008_4.Enabled = Not chkDC001007.Checked : chkDC001008_5.Enabled = Not chkDC001007.Checked : chkDC001008_6.Enabled = Not chkDC001007.Checked :
        chkDC001008_7.Enabled = Not chkDC001007.Checked : chkDC001008_8.Enabled = Not chkDC001007.Checked : chkDC001008_9.Enabled = Not chkDC001007.Checked :
        chkDC001008_10.Enabled = Not chkDC001007.Checked : chkDC001008_11.Enabled = Not chkDC001007.Checked : chkDC001008_12.Enabled = Not chkDC001007.Checked
    End Sub

    Private Sub chkDC001049_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001049.CheckedChanged
        ' Same rule as chkDC001007, applied to chkDC001049 and its twelve chkDC001050_n boxes.
        If chkDC001049.Checked Then
            chkDC001050_1.Checked = False : chkDC001050_2.Checked = False : chkDC001050_3.Checked = False :
            chkDC001050_4.Checked = False : chkDC001050_5.Checked = False : chkDC001050_6.Checked = False :
            chkDC001050_7.Checked = False : chkDC001050_8.Checked = False : chkDC001050_9.Checked = False :
            chkDC001050_10.Checked = False : chkDC001050_11.Checked = False : chkDC001050_12.Checked = False
        End If
        chkDC001050_1.Enabled = Not chkDC001049.Checked : chkDC001050_2.Enabled = Not chkDC001049.Checked : chkDC001050_3.Enabled = Not chkDC001049.Checked :
        chkDC001050_4.Enabled = Not chkDC001049.Checked : chkDC001050_5.Enabled = Not chkDC001049.Checked : chkDC001050_6.Enabled = Not chkDC001049.Checked :
        chkDC001050_7.Enabled = Not chkDC001049.Checked : chkDC001050_8.Enabled = Not chkDC001049.Checked : chkDC001050_9.Enabled = Not chkDC001049.Checked :
        chkDC001050_10.Enabled = Not chkDC001049.Checked : chkDC001050_11.Enabled = Not chkDC001049.Checked : chkDC001050_12.Enabled = Not chkDC001049.Checked
    End Sub

    Private Sub chkDC001037_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001037.CheckedChanged
        ' Same rule again, for chkDC001037 and its twelve chkDC001038_n boxes.
        If chkDC001037.Checked Then
            chkDC001038_1.Checked = False : chkDC001038_2.Checked = False : chkDC001038_3.Checked = False :
            chkDC001038_4.Checked = False : chkDC001038_5.Checked = False : chkDC001038_6.Checked = False :
            chkDC001038_7.Checked = False : chkDC001038_8.Checked = False : chkDC001038_9.Checked = False :
            chkDC001038_10.Checked = False : chkDC001038_11.Checked = False : chkDC001038_12.Checked = False
        End If
        chkDC001038_1.Enabled = Not chkDC001037.Checked : chkDC001038_2.Enabled = Not chkDC001037.Checked : chkDC001038_3.Enabled = Not chkDC001037.Checked :
        chkDC001038_4.Enabled = Not chkDC001037.Checked : chkDC001038_5.Enabled = Not chkDC001037.Checked : chkDC001038_6.Enabled = Not chkDC001037.Checked :
        chkDC001038_7.Enabled = Not chkDC001037.Checked : chkDC001038_8.Enabled = Not chkDC001037.Checked : chkDC001038_9.Enabled = Not chkDC001037.Checked :
        chkDC001038_10.Enabled = Not chkDC001037.Checked : chkDC001038_11.Enabled = Not chkDC001037.Checked : chkDC001038_12.Enabled = Not chkDC001037.Checked
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' 36 + 256 combines the Question icon (32), Yes/No buttons (4) and the second button as
        ' default (256), so pressing Enter answers No. A return of 7 means No, and the form then
        ' stays open with its edits.
        If MsgBox("Annullare le modifiche in corso?", 36 + 256, "Annulla") = 7 Then Exit Sub
        ' Empties Dato(0) before closing the form. Other code reading Dato after the form has gone
        ' will see an empty value there.
        Dato(0) = ""

        Close()
        Dispose()
    End Sub

    Private Sub cmdQuadroG_Click(sender As Object, e As EventArgs) Handles cmdQuadroG.Click
        ' Selects the quadro G tab by key, then forces its first inner page, so the user always
        ' lands on module page G1.
        tabCertificazione.TabPages("tabG").Selected = True
        UiTabPageG.TabPages("UiTabPageG1").Selected = True
    End Sub

    Private Sub cmdQuadroH_Click(sender As Object, e As EventArgs) Handles cmdQuadroH.Click
        tabCertificazione.TabPages("tabH").Selected = True
        UiTabPageH.TabPages("UiTabPageH1").Selected = True
    End Sub

    Private Sub cmdQuadroL_Click(sender As Object, e As EventArgs) Handles cmdQuadroL.Click
        tabCertificazione.TabPages("tabL").Selected = True
        UiTabPageL.TabPages("UiTabPageL1").Selected = True
    End Sub

    Private Sub txtAU00100457_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAU001004.KeyUp, txtAU001005.KeyUp, txtAU001007.KeyUp
        ' Recomputes AU001008 as AU001004 minus AU001005 minus AU001007 on every key release in
        ' any of the three inputs, for example 1000 - 200 - 50 = 750. Values set from code raise
        ' no KeyUp, so they do not update the result.
        txtAU001008.Value = txtAU001004.Value - txtAU001005.Value - txtAU001007.Value
    End Sub

    Private Sub SalvaL()
        On Error GoTo errORE

        ' Called with the module number currently shown in udNModuliL, before CreaRecordL further
        ' down. When the certification is new, this call still receives ProgressivoCU = 0, because
        ' the number is assigned only in the block below.
        frmModello.EliminaRecordL(ProgressivoCU, udNModuliL.Value)

        ' ProgressivoCU = 0 marks a certification with no header row yet. It gets the number from
        ' frmModello.ProgressivoLibero, and a row in table D is filled from Dato so that the
        ' module records created next have a PROGRESSIVO to point at.
        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero
            Dim myRow As DataRow
            myRow = frmModello.dsD.Tables("D").NewRow
            ' The row is attached to table D before its fields are set. The edits between
            ' BeginEdit and EndEdit are then applied to a row that is already in the table.
            frmModello.dsD.Tables("D").Rows.Add(myRow)
            myRow.BeginEdit()
            myRow.Item("PROGRESSIVO") = ProgressivoCU
            myRow.Item("CF") = Dato(1)
            myRow.Item("COGNOME") = Dato(2)
            myRow.Item("NOME") = Dato(3)
            myRow.Item("SESSO") = Dato(4)
            myRow.Item("DATANASCITA") = Dato(5)
            myRow.Item("COMUNENASCITA") = Dato(6)
            myRow.Item("PRNASCITA") = Dato(7)
            ' Dato indexes do not follow the column order. STATOESTERO comes from Dato(37),
            ' QUADROL from 35, NMODULIL from 36, ENORESSHUMAKER from 32, and the FUSIONECOMUNI
            ' pair from 33 and 34. Any change to how Dato is filled must keep these positions.
            myRow.Item("CATECORIEPARTICOLARI") = Dato(8)
            myRow.Item("EVENTIECCEZ") = Dato(9)
            myRow.Item("CASIDIESCLUSIONE") = Dato(10)
            myRow.Item("STATOESTERO") = Dato(37)
            myRow.Item("COMUNE2020") = Dato(11)
            myRow.Item("PR2020") = Dato(12)
            myRow.Item("CODICECOMUNE2020") = Dato(13)
            myRow.Item("COMUNE2021") = Dato(14)
            myRow.Item("PR2021") = Dato(15)
            myRow.Item("CODICECOMUNE2021") = Dato(16)
            myRow.Item("RCF") = Dato(17)
            myRow.Item("ECF") = Dato(18)
            myRow.Item("ELOCALITA") = Dato(19)
            myRow.Item("EINDIRIZZO") = Dato(20)
            myRow.Item("ECODICESTATO") = Dato(21)
            myRow.Item("ENORESSHUMAKER") = Dato(32)
            myRow.Item("QUADROG") = Dato(22)
            myRow.Item("QUADROH") = Dato(23)
            myRow.Item("QUADROL") = Dato(35)
            myRow.Item("DatoAnomalo") = Dato(24)
            myRow.Item("ORDINEINTERNO") = Dato(25)
            myRow.Item("NMODULIG") = Dato(26)
            myRow.Item("NMODULIH") = Dato(27)
            myRow.Item("NMODULIL") = Dato(36)
            myRow.Item("TIPOINVIO") = Dato(28)
            myRow.Item("PROTOCOLLO_SOST_ANN") = Dato(29)
            myRow.Item("PROTOCOLLO") = Dato(30)
            myRow.Item("FUSIONECOMUNI2021") = Dato(33)
            myRow.Item("FUSIONECOMUNI2020") = Dato(34)
            myRow.EndEdit()
            ' Setting Modifica records that table D now has an unsaved new row.
            Modifica = True
        End If

        ' Uses the possibly just-assigned ProgressivoCU and the current module number, so the L
        ' records belong to the header created above.
        frmModello.CreaRecordL(ProgressivoCU, udNModuliL.Value)

        Exit Sub

errORE:

        ' Puts the cursor back to the default before the error is reported.
        Cursor.Current = Cursors.Default

        ' If GestioneERRORE returns anything other than "N", execution resumes at the statement
        ' after the one that failed. If it returns "N", the sub simply ends.
        If GestioneERRORE(Err.Number, Err.Description, "SalvaL", False) <> "N" Then Resume Next

    End Sub

    Private Sub SalvaH()
        On Error GoTo errORE

        ' Mirrors SalvaL for quadro H, using udNModuliH and the EliminaRecordH/CreaRecordH pair.
        frmModello.EliminaRecordH(ProgressivoCU, udNModuliH.Value)

        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero
            Dim myRow As DataRow
            myRow = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(myRow)
            myRow.BeginEdit()
            myRow.Item("PROGRESSIVO") = ProgressivoCU
            myRow.Item("CF") = Dato(1)
            myRow.Item("COGNOME") = Dato(2)
            myRow.Item("NOME") = Dato(3)
            myRow.Item("SESSO") = Dato(4)
            myRow.Item("DATANASCITA") = Dato(5)
            myRow.Item("COMUNENASCITA") = Dato(6)
            myRow.Item("PRNASCITA") = Dato(7)
            myRow.Item("CATECORIEPARTICOLARI") = Dato(8)
            myRow.Item("EVENTIECCEZ") = Dato(9)
            myRow.Item("CASIDIESCLUSIONE") = Dato(10)
            myRow.Item("STATOESTERO") = Dato(37)
            myRow.Item("COMUNE2020") = Dato(11)
            myRow.Item("PR2020") = Dato(12)
            myRow.Item("CODICECOMUNE2020") = Dato(13)
            myRow.Item("COMUNE2021") = Dato(14)
            myRow.Item("PR2021") = Dato(15)
            myRow.Item("CODICECOMUNE2021") = Dato(16)
            myRow.Item("RCF") = Dato(17)
            myRow.Item("ECF") = Dato(18)
            myRow.Item("ELOCALITA") = Dato(19)
            myRow.Item("EINDIRIZZO") = Dato(20)
            myRow.Item("ECODICESTATO") = Dato(21)
            myRow.Item("ENORESSHUMAKER") = Dato(32)
            myRow.Item("QUADROG") = Dato(22)
            myRow.Item("QUADROH") = Dato(23)
            myRow.Item("QUADROL") = Dato(35)
            myRow.Item("DatoAnomalo") = Dato(24)
            myRow.Item("ORDINEINTERNO") = Dato(25)
            myRow.Item("NMODULIG") = Dato(26)
            myRow.Item("NMODULIH") = Dato(27)
            myRow.Item("NMODULIL") = Dato(36)
            myRow.Item("TIPOINVIO") = Dato(28)
            myRow.Item("PROTOCOLLO_SOST_ANN") = Dato(29)
            myRow.Item("PROTOCOLLO") = Dato(30)
            myRow.Item("FUSIONECOMUNI2021") = Dato(33)
            myRow.Item("FUSIONECOMUNI2020") = Dato(34)
            myRow.EndEdit()
            Modifica = True
        End If

        frmModello.CreaRecordH(ProgressivoCU, udNModuliH.Value)

        Exit Sub

errORE:

        Cursor.Current = Cursors.Default

        If GestioneERRORE(Err.Number, Err.Description, "SalvaH", False) <> "N" Then Resume Next

    End Sub

    Private Sub cmdNuovoModuloH_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloH.Click
        ' Nothing is saved or added unless ControllaDati returns True. Salva runs before SalvaH,
        ' so the main data is stored before the current H module.
        If ControllaDati() Then
            Salva()
            SalvaH()
            Modifica = True
            ' The spinner moves only after SalvaH has used its old Value. With 2 modules, Maximum
            ' becomes 3 and the new module 3 is selected.
            udNModuliH.Maximum = udNModuliH.Maximum + 1
            udNModuliH.Value = udNModuliH.Maximum
        End If
    End Sub

    Private Sub cmdEliminaModuloH_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloH.Click
        On Error GoTo errORE

        ' Targets the module that is currently shown in the spinner.
        frmModello.EliminaRecordH(ProgressivoCU, udNModuliH.Value)

        Dim bsModulo As New BindingSource
        bsModulo.DataSource = frmModello.dsH
        bsModulo.DataMember = "H"
        ' Limits the view to this certification's H rows; ProgressivoCU = 15 gives the filter
        ' "PROGRESSIVO =15".
        bsModulo.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        ' Renumbers the rows left in the filtered view as 1 to Count in view order, so MODULO
        ' values stay contiguous. For example, three rows in the view get the numbers 1, 2 and 3.
        For i As Integer = 0 To bsModulo.Count - 1
            Dim dvr As DataRowView = CType(bsModulo(i), DataRowView)
            dvr.BeginEdit()
            dvr.Item("MODULO") = i + 1
            dvr.EndEdit()
        Next

        ' Shrinks the spinner by one and selects the last module; a Maximum of 3 becomes 2 with
        ' Value 2. The else branch keeps at least one module selectable, at Maximum 1 and Value 1.
        If udNModuliH.Maximum > 1 Then
            udNModuliH.Maximum = udNModuliH.Maximum - 1
            udNModuliH.Value = udNModuliH.Maximum
        Else
            udNModuliH.Maximum = 1
            udNModuliH.Value = 1
        End If

        ' The handler is called directly, so its code runs even when the assignments above left
        ' Value unchanged.
        udNModuliH_ValueChanged(Nothing, Nothing)

        Exit Sub

errORE:
        ' When GestioneERRORE returns "N", the End statement that follows stops the whole
        ' application, not just this handler.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloH_Click", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub cmdNuovoModuloL_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloL.Click
        ' Same sequence as cmdNuovoModuloH_Click, for quadro L: validate, save the main data, save
        ' the current L module, then add and select one more module.
        If ControllaDati() Then
            Salva()
            SalvaL()
            Modifica = True
            udNModuliL.Maximum = udNModuliL.Maximum + 1
            udNModuliL.Value = udNModuliL.Maximum
        End If
    End Sub

    Private Sub cmdEliminaModuloL_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloL.Click
        On Error GoTo errORE

        frmModello.EliminaRecordL(ProgressivoCU, udNModuliL.Value)

        Dim bsModulo As New BindingSource
        ' Same renumbering as the H handler, on table L of frmModello.dsL, filtered by this
        ' certification's PROGRESSIVO.
        bsModulo.DataSource = frmModello.dsL
        bsModulo.DataMember = "L"
        bsModulo.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        For i As Integer = 0 To bsModulo.Count - 1
            Dim dvr As DataRowView = CType(bsModulo(i), DataRowView)
            dvr.BeginEdit()
            dvr.Item("MODULO") = i + 1
            dvr.EndEdit()
        Next

        ' The lower bound is again 1, so deleting the only module leaves the spinner at module 1.
        If udNModuliL.Maximum > 1 Then
            udNModuliL.Maximum = udNModuliL.Maximum - 1
            udNModuliL.Value = udNModuliL.Maximum
        Else
            udNModuliL.Maximum = 1
            udNModuliL.Value = 1
        End If

        ' Called directly so the L module display is refreshed even when Value did not change.
        udNModuliL_ValueChanged(Nothing, Nothing)

        Exit Sub

errORE:
        ' As in the H handler, an "N" answer from GestioneERRORE reaches End and stops the
        ' application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloL_Click", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub SalvaG()
        On Error GoTo errORE

        ' Quadro G is stored across three record sets. All three EliminaRecordG* calls run for the
        ' current module before any CreaRecordG* call.
        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)

        ' Same header-row creation as in SalvaL and SalvaH, run only when ProgressivoCU is still
        ' 0.
        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero
            Dim myRow As DataRow
            myRow = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(myRow)
            myRow.BeginEdit()
            myRow.Item("PROGRESSIVO") = ProgressivoCU
            myRow.Item("CF") = Dato(1)
            myRow.Item("COGNOME") = Dato(2)
            myRow.Item("NOME") = Dato(3)
            myRow.Item("SESSO") = Dato(4)
            myRow.Item("DATANASCITA") = Dato(5)
            myRow.Item("COMUNENASCITA") = Dato(6)
            myRow.Item("PRNASCITA") = Dato(7)
            myRow.Item("CATECORIEPARTICOLARI") = Dato(8)
            myRow.Item("EVENTIECCEZ") = Dato(9)
            myRow.Item("CASIDIESCLUSIONE") = Dato(10)
            myRow.Item("STATOESTERO") = Dato(37)
            myRow.Item("COMUNE2020") = Dato(11)
            myRow.Item("PR2020") = Dato(12)
            myRow.Item("CODICECOMUNE2020") = Dato(13)
            myRow.Item("COMUNE2021") = Dato(14)
            myRow.Item("PR2021") = Dato(15)
            myRow.Item("CODICECOMUNE2021") = Dato(16)
            myRow.Item("RCF") = Dato(17)
            myRow.Item("ECF") = Dato(18)
            myRow.Item("ELOCALITA") = Dato(19)
            myRow.Item("EINDIRIZZO") = Dato(20)
            myRow.Item("ECODICESTATO") = Dato(21)
            myRow.Item("ENORESSHUMAKER") = Dato(32)
            myRow.Item("QUADROG") = Dato(22)
            myRow.Item("QUADROH") = Dato(23)
            myRow.Item("QUADROL") = Dato(35)
            myRow.Item("DatoAnomalo") = Dato(24)
            myRow.Item("ORDINEINTERNO") = Dato(25)
            myRow.Item("NMODULIG") = Dato(26)
            myRow.Item("NMODULIH") = Dato(27)
            myRow.Item("NMODULIL") = Dato(36)
            myRow.Item("TIPOINVIO") = Dato(28)
            myRow.Item("PROTOCOLLO_SOST_ANN") = Dato(29)
            myRow.Item("PROTOCOLLO") = Dato(30)
            myRow.Item("FUSIONECOMUNI2021") = Dato(33)
            myRow.Item("FUSIONECOMUNI2020") = Dato(34)
            myRow.EndEdit()
            Modifica = True
        End If

        ' The three CreaRecordG* calls run in the order G1, G2, G3 with the same ProgressivoCU and
        ' module number. Under On Error with Resume Next, a failure in one of them does not stop
        ' the others.
        frmModello.CreaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG3(ProgressivoCU, udNModuliG.Value)

        Exit Sub

errORE:

        Cursor.Current = Cursors.Default

        ' Same error policy as the other Salva methods: continue after the failing statement
        ' unless GestioneERRORE returns "N".
        If GestioneERRORE(Err.Number, Err.Description, "SalvaG", False) <> "N" Then Resume Next

    End Sub

    Private Sub cmdNuovoModuloG_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloG.Click
        ' Validates, saves the main data and the current G module, then grows udNModuliG by one
        ' and selects the new last module.
        If ControllaDati() Then
            Salva()
            SalvaG()
            Modifica = True
            udNModuliG.Maximum = udNModuliG.Maximum + 1
            udNModuliG.Value = udNModuliG.Maximum
        End If
    End Sub

End Class

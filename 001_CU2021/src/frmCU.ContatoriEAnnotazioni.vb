' Handlers for the G, H and L module counters, the send-type option, the annotation-code boxes,
' the annotation help button and form closing. Each counter change runs the same three calls:
' SvuotaCampiGHL, then RiempiDatiHGL, then RiempiCampiGHL. Only the section whose counter moved
' gets a True flag and its counter value, and the others get False and 0. Double-clicking an
' annotation-code box looks the code up in _TCANNOTAZIONI and appends the matching description to
' txtANNOTAZIONI on a new line. Closing the form blanks the CUAperta registry value under
' CU2021\Run.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form



    Private Sub udNModuliG_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliG.ValueChanged

        Call SvuotaCampiGHL(True, False, False)
        Call RiempiDatiHGL(ProgressivoCU, False, 0, True, udNModuliG.Value, False, 0)
        Call RiempiCampiGHL()

    End Sub
    Private Sub udNModuliH_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliH.ValueChanged

        Call SvuotaCampiGHL(False, True, False)
        Call RiempiDatiHGL(ProgressivoCU, True, udNModuliH.Value, False, 0, False, 0)
        Call RiempiCampiGHL()

    End Sub
    Private Sub udNModuliL_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliL.ValueChanged

        Call SvuotaCampiGHL(False, False, True)
        Call RiempiDatiHGL(ProgressivoCU, False, 0, False, 0, True, udNModuliL.Value)
        Call RiempiCampiGHL()

    End Sub
    Private Sub optTipoInvio_2_CheckedChanged(sender As Object, e As EventArgs) Handles optTipoInvio_2.CheckedChanged
        If optTipoInvio_2.Checked = True Then
            chkQuadroG.Checked = False
            chkQuadroG.Enabled = False
            chkQuadroG_CheckedChanged(Nothing, Nothing)
            chkQuadroH.Checked = False
            chkQuadroH.Enabled = False
            chkQuadroH_CheckedChanged(Nothing, Nothing)
            chkQuadroL.Checked = False
            chkQuadroL.Enabled = False
            chkQuadroL_CheckedChanged(Nothing, Nothing)
        Else
            chkQuadroG.Enabled = True
            chkQuadroG_CheckedChanged(Nothing, Nothing)
            chkQuadroH.Enabled = True
            chkQuadroH_CheckedChanged(Nothing, Nothing)
            chkQuadroL.Enabled = True
            chkQuadroL_CheckedChanged(Nothing, Nothing)
        End If
    End Sub
    Private Sub txtDN0010XX_DoubleClick(sender As Object, e As EventArgs) Handles txtDN001020.DoubleClick, txtDN001019.DoubleClick, txtDN001018.DoubleClick, _
        txtDN001017.DoubleClick, txtDN001016.DoubleClick, txtDN001015.DoubleClick, txtDN001014.DoubleClick, txtDN001013.DoubleClick, _
        txtDN001012.DoubleClick, txtDN001011.DoubleClick, txtDN001010.DoubleClick, txtDN001009.DoubleClick, txtDN001008.DoubleClick, _
        txtDN001007.DoubleClick, txtDN001006.DoubleClick, txtDN001005.DoubleClick, txtDN001004.DoubleClick, txtDN001003.DoubleClick, _
        txtDN001002.DoubleClick, txtDN001001.DoubleClick, txtDN001043.DoubleClick, txtDN001042.DoubleClick, txtDN001041.DoubleClick, _
        txtDN001040.DoubleClick, txtDN001039.DoubleClick, txtDN001038.DoubleClick, txtDN001037.DoubleClick, txtDN001036.DoubleClick, _
        txtDN001035.DoubleClick, txtDN001034.DoubleClick, txtDN001033.DoubleClick, txtDN001032.DoubleClick, txtDN001031.DoubleClick, _
        txtDN001030.DoubleClick, txtDN001029.DoubleClick, txtDN001028.DoubleClick, txtDN001027.DoubleClick, txtDN001026.DoubleClick, _
        txtDN001025.DoubleClick, txtDN001024.DoubleClick, txtDN001023.DoubleClick, txtDN001022.DoubleClick, txtDN001021.DoubleClick, _
        txtDN001046.DoubleClick, txtDN001045.DoubleClick, txtDN001044.DoubleClick, txtDN001053.DoubleClick, txtDN001052.DoubleClick, _
        txtDN001051.DoubleClick, txtDN001050.DoubleClick, txtDN001049.DoubleClick, txtDN001048.DoubleClick, txtDN001047.DoubleClick

        On Error GoTo ERR_txtDN0010XX_DoubleClick
        Dim mRis As New ADODB.Recordset
        Dim mCB As Janus.Windows.GridEX.EditControls.EditBox
        mCB = sender
        If Trim(mCB.Text) <> "" Then
            ' Quotes are doubled so the code stays a single SQL literal.
            Call mRis.Open("SELECT DESCRIZIONE FROM _TCANNOTAZIONI WHERE CODICE='" & Replace(mCB.Text, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If Not mRis.EOF Then
                If Not IsDBNull(mRis.Fields!DESCRIZIONE.Value) Then
                    txtANNOTAZIONI.Text = txtANNOTAZIONI.Text & vbNewLine & mRis.Fields!DESCRIZIONE.Value
                End If
            Else
                MsgBox("Codice assente in Tabella C annotazioni", MsgBoxStyle.Exclamation, "Controllo")
                mCB.Focus()
            End If
        End If
        If mRis.State = ADODB.ObjectStateEnum.adStateOpen Then mRis.Close()
        Exit Sub

ERR_txtDN0010XX_DoubleClick:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtDN0010XX_DoubleClick", False) <> "N" Then
            Resume Next
        End If
        If mRis.State = ADODB.ObjectStateEnum.adStateOpen Then mRis.Close()

    End Sub
    Private Sub cmdHelpAnnotazioni_Click(sender As Object, e As EventArgs) Handles cmdHelpAnnotazioni.Click
        frmRicerca.CortruisciRicerca("_TCANNOTAZIONI", "")
        frmRicerca.ShowDialog()
    End Sub
    Private Sub frmCU_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveSetting("CU2021", "Run", "CUAperta", "")
    End Sub
End Class

' Drives the recipient entry form: loading a record into the controls, checking and saving it on
' OK, and filling province and municipality codes from a municipality name. Rigo must run before
' the form is used. It stores the mode and the G/H/L section flags in fields, fills the combos,
' copies the shared Dato values into the controls and enables only the checked section tabs.
' cmdOK_Click then validates through ControllaDati, saves, and passes Modifica, the module
' counters and ProgressivoCU to frmModello.AggiungiRiga before closing. The KeyPress and LostFocus
' handlers on the municipality boxes work as a pair: typing clears the derived fields and leaving
' the box derives them again.
Imports ADODB
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls declared in this part of the partial class; WithEvents lets event handlers bind to
    ''' them through Handles clauses.
    ''' </summary>
    Friend WithEvents chkDC001050_12 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_11 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_10 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_9 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_8 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_7 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_6 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_5 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_4 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_3 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_2 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkDC001050_1 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents chkDC001049 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label806 As System.Windows.Forms.Label
    Friend WithEvents txtAU001022 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cmbDB001400 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbDB001405 As Janus.Windows.EditControls.UIComboBox

    ''' <summary>
    ''' Shows the wait cursor while InitializeComponent builds the controls, then restores the
    ''' default cursor.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' Chiamata richiesta dalla finestra di progettazione.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        InitializeComponent()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub
    ''' <summary>
    ''' The Dato indexes are not in order (37 for the foreign state, 33 and 34 for the merger
    ''' fields), so a new field needs its own index. On error, any GestioneERRORE answer other than
    ''' "N" resumes at the next statement, so one bad Dato value skips only its own assignment.
    ''' </summary>
    Public Sub Rigo(ByVal bModifica As Boolean,
                    ByVal bQuadroH As Boolean, ByVal bQuadroG As Boolean, ByVal bQuadroL As Boolean,
                    ByVal bProgressivo As Long, ByVal bTipoModello As String)

        On Error GoTo errori
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Modifica = bModifica
        QuadroH = bQuadroH
        QuadroG = bQuadroG
        QuadroL = bQuadroL
        ProgressivoCU = bProgressivo
        TipoModello = bTipoModello
        'Combo
        RiempiCombo()
        If Modifica = True Then

            txtCF.Text = Dato(1)
            txtCOGNOME.Text = Dato(2)
            txtNOME.Text = Dato(3)
            cmbSESSO.SelectedValue = Dato(4)
            txtDATANASCITA.Text = Dato(5)
            txtCOMUNENASCITA.Text = Dato(6)
            txtPRNASCITA.Text = Dato(7)
            cmbCATECORIEPARTICOLARI.SelectedValue = Dato(8)
            cmbEVENTIECCEZ.SelectedValue = Dato(9)
            cmbCASIDIESCLUSIONE.SelectedValue = Dato(10)
            txtSTATOESTERO.Text = Dato(37)
            txtCOMUNE2020.Text = Dato(11)
            txtPR2020.Text = Dato(12)
            txtCODICECOMUNE2020.Text = Dato(13)
            txtFUSIONECOMUNI2020.Text = Dato(34)
            txtCOMUNE2021.Text = Dato(14)
            txtPR2021.Text = Dato(15)
            txtCODICECOMUNE2021.Text = Dato(16)
            txtFUSIONECOMUNI2021.Text = Dato(33)
            txtRCF.Text = Dato(17)
            txtECF.Text = Dato(18)
            txtELOCALITA.Text = Dato(19)
            txtEINDIRIZZO.Text = Dato(20)
            cmbECODICESTATO.SelectedValue = Dato(21)
            chkENORESSHUMAKER.Checked = Dato(32)
            chkQuadroG.Checked = QuadroG
            chkQuadroH.Checked = QuadroH
            chkQuadroL.Checked = QuadroL
            txtORDINEINTERNO.Text = Dato(25)
            ' The module count is raised to at least 1, and Maximum is set before Value so Value
            ' stays within range. Example: Dato(26) = 0 becomes 1, giving Maximum 1 and Value 1.
            ' The handler is then called with Nothing arguments, so its work runs even when
            ' setting Value raised no event.
            If QuadroG = True Then
                If Dato(26) < 1 Then
                    Dato(26) = 1
                End If
                udNModuliG.Maximum = Dato(26)
                udNModuliG.Value = Dato(26)
                udNModuliG_ValueChanged(Nothing, Nothing)
            End If

            If QuadroH = True Then
                If Dato(27) < 1 Then
                    Dato(27) = 1
                End If
                udNModuliH.Maximum = Dato(27)
                udNModuliH.Value = Dato(27)
                udNModuliH_ValueChanged(Nothing, Nothing)
            End If
            If QuadroL = True Then
                If Dato(36) < 1 Then
                    Dato(36) = 1
                End If
                udNModuliL.Maximum = Dato(36)
                udNModuliL.Value = Dato(36)
                udNModuliL_ValueChanged(Nothing, Nothing)
            End If


            ' Model type "0" hides the send-type group. Otherwise Dato(28) "1" or "2" picks the
            ' matching option, and any other value leaves both options as the designer set them.
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                Else
                    If Dato(28) = "2" Then
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                    End If
                End If
            End If

            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)

        Else
            ' A new record still reads Dato(28) to Dato(30), so the caller must fill those slots
            ' even when not editing.
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                Else
                    If Dato(28) = "2" Then
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                    End If
                End If
            End If

            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
        End If
        ' Tab pages 1, 2 and 3 belong to sections G, H and L. For a new record the checkboxes keep
        ' their designer state, so that state decides which tabs start enabled.
        tabCertificazione.TabPages(2).Enabled = chkQuadroH.Checked
        tabCertificazione.TabPages(1).Enabled = chkQuadroG.Checked
        tabCertificazione.TabPages(3).Enabled = chkQuadroL.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
errori:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' Any answer other than "N" resumes at the statement after the failing one; "N" abandons
        ' the rest of the load.
        If GestioneERRORE(Err.Number, Err.Description, "Rigo", False) <> "N" Then
            Resume Next
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' True means the row already exists. The value goes to AggiungiRiga, and cmdOK_Click also sets
    ''' it to True after saving an extra H module.
    ''' </summary>
    Public Modifica As Boolean = False
    Public QuadroH As Boolean
    Public QuadroG As Boolean
    Public QuadroL As Boolean
    Public DatoAnomaloDettagli As Boolean = False
    ''' <summary>
    ''' Stays "0", which hides the send-type group, until Rigo sets it.
    ''' </summary>
    Dim TipoModello As String = "0"
    ''' <summary>
    ''' CreaModuloH2 is reset before ControllaDati, so only a True value left by that check adds a
    ''' module. In that case the current H module is saved, the H counter grows by one and selects
    ''' the new module, and its fields are preset. Example: Maximum 2 becomes 3 and Value becomes 3.
    ''' Salva then runs again and the row goes to frmModello. Failed checks keep the form open.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'Controlli
        CreaModuloH2 = False
        If ControllaDati() = True Then
            If CreaModuloH2 Then
                'vedi Aggiungi riga quadroH (ciclo udnmoduliH
                Salva()
                SalvaH()
                Modifica = True
                udNModuliH.Maximum = udNModuliH.Maximum + 1
                udNModuliH.Value = udNModuliH.Maximum
                '11-10-2019()
                cmbAU001001.SelectedValue = ""
                txtAU001004.Value = 0
                ' Presets for the added H module: no AU001001 selection, zero AU001004, code "8",
                ' and AU001007 taken from DiiferenzaH4H7.
                cmbAU001006.SelectedValue = "8"
                '20-10-2020 (09/2020)
                txtAU001007.Value = DiiferenzaH4H7
            End If
            Salva()
            frmModello.AggiungiRiga(Modifica, NModuloQH, NModuloQG, NModuloQL, False, ProgressivoCU)
            Me.Close()
            Me.Dispose()
        Else
            'dati non corretti
        End If
    End Sub
    ''' <summary>
    ''' Read by cmdOK_Click after ControllaDati. DiiferenzaH4H7 seeds AU001007 of the added H
    ''' module.
    ''' </summary>
    Dim CreaModuloH2 As Boolean = False
    Dim DiiferenzaH4H7 As Decimal = 0
    ''' <summary>
    ''' Any key in a municipality box clears the province and code fields that depend on it. This
    ''' lets LostFocus derive them again from the edited name instead of keeping stale values.
    ''' </summary>
    Private Sub txtComune_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCOMUNENASCITA.KeyPress, txtCOMUNE2021.KeyPress, txtCOMUNE2020.KeyPress
        'Gestisce l'input da tastiera dei campi comune
        On Error GoTo seguente

        Dim ogg As EditBox = sender
        ' The sender's Name picks which dependent fields to clear, so a renamed control falls
        ' through every case and clears nothing.
        Select Case sender.Name

            Case "txtCOMUNENASCITA"
                txtPRNASCITA.Text = ""
            Case "txtCOMUNE2020"
                txtPR2020.Text = ""
                txtCODICECOMUNE2020.Text = ""
            Case "txtCOMUNE2021"
                txtPR2021.Text = ""
                txtCODICECOMUNE2021.Text = ""
        End Select
        Exit Sub
seguente:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_KeyPress", False) <> "N" Then
            Resume Next
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Fills only dependent fields that are empty after Trim, so values typed by hand are kept. The
    ''' birth municipality gets only a province. Each txtLB box ending in 06 feeds the boxes ending
    ''' in 07 (province) and 08 (municipality code) of the same group.
    ''' </summary>
    Private Sub txtComune_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOMUNENASCITA.LostFocus, txtCOMUNE2021.LostFocus, txtCOMUNE2020.LostFocus, txtLB001006.LostFocus, txtLB001106.LostFocus, txtLB001206.LostFocus, txtLB001306.LostFocus, txtLB001406.LostFocus
        'Gestisce la perdita del focus dei campi comune
        On Error GoTo seguente
        Dim ogg As EditBox = sender
        ' Name-based dispatch: a new municipality box needs both a Handles entry and a case here.
        Select Case sender.Name
            Case "txtCOMUNENASCITA"
                If Trim(txtPRNASCITA.Text) = "" Then txtPRNASCITA.Text = ProvinciaDaComune(ogg.Text)
            Case "txtCOMUNE2020"
                If Trim(txtPR2020.Text) = "" Then txtPR2020.Text = ProvinciaDaComune(txtCOMUNE2020.Text)
                If Trim(txtCODICECOMUNE2020.Text) = "" Then txtCODICECOMUNE2020.Text = CodiceComuneDaComune(txtCOMUNE2020.Text)
            Case "txtCOMUNE2021"
                If Trim(txtPR2021.Text) = "" Then txtPR2021.Text = ProvinciaDaComune(txtCOMUNE2021.Text)
                If Trim(txtCODICECOMUNE2021.Text) = "" Then txtCODICECOMUNE2021.Text = CodiceComuneDaComune(txtCOMUNE2021.Text)
            Case "txtLB001006"
                If Trim(txtLB001007.Text) = "" Then txtLB001007.Text = ProvinciaDaComune(txtLB001006.Text)
                If Trim(txtLB001008.Text) = "" Then txtLB001008.Text = CodiceComuneDaComune(txtLB001006.Text)
            Case "txtLB001106"
                If Trim(txtLB001107.Text) = "" Then txtLB001107.Text = ProvinciaDaComune(txtLB001106.Text)
                If Trim(txtLB001108.Text) = "" Then txtLB001108.Text = CodiceComuneDaComune(txtLB001106.Text)
            Case "txtLB001206"
                If Trim(txtLB001207.Text) = "" Then txtLB001207.Text = ProvinciaDaComune(txtLB001206.Text)
                If Trim(txtLB001208.Text) = "" Then txtLB001208.Text = CodiceComuneDaComune(txtLB001206.Text)
            Case "txtLB001306"
                If Trim(txtLB001307.Text) = "" Then txtLB001307.Text = ProvinciaDaComune(txtLB001306.Text)
                If Trim(txtLB001308.Text) = "" Then txtLB001308.Text = CodiceComuneDaComune(txtLB001306.Text)
            Case "txtLB001406"
                If Trim(txtLB001407.Text) = "" Then txtLB001407.Text = ProvinciaDaComune(txtLB001406.Text)
                If Trim(txtLB001408.Text) = "" Then txtLB001408.Text = CodiceComuneDaComune(txtLB001406.Text)
        End Select
        Exit Sub
seguente:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' Same recovery as the KeyPress handler: unless GestioneERRORE answers "N", the next
        ' lookup still runs.
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_LostFocus", False) <> "N" Then
            Resume Next
        Else
            Exit Sub
        End If
    End Sub
End Class

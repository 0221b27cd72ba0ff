Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Me.txtDN001018.Name = "txtDN001018"
        Me.txtDN001018.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001018.TabIndex = 35
        Me.txtDN001018.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(694, 14)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(30, 16)
        Me.Label184.TabIndex = 32
        Me.Label184.Text = "17"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001017
        '
        Me.txtDN001017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001017.Location = New System.Drawing.Point(694, 33)
        Me.txtDN001017.MaxLength = 2
        Me.txtDN001017.Name = "txtDN001017"
        Me.txtDN001017.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001017.TabIndex = 33
        Me.txtDN001017.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(651, 14)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(30, 16)
        Me.Label185.TabIndex = 30
        Me.Label185.Text = "16"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001016
        '
        Me.txtDN001016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001016.Location = New System.Drawing.Point(651, 33)
        Me.txtDN001016.MaxLength = 2
        Me.txtDN001016.Name = "txtDN001016"
        Me.txtDN001016.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001016.TabIndex = 31
        Me.txtDN001016.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(608, 14)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(30, 16)
        Me.Label186.TabIndex = 28
        Me.Label186.Text = "15"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001015
        '
        Me.txtDN001015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001015.Location = New System.Drawing.Point(608, 33)
        Me.txtDN001015.MaxLength = 2
        Me.txtDN001015.Name = "txtDN001015"
        Me.txtDN001015.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001015.TabIndex = 29
        Me.txtDN001015.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(565, 14)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(30, 16)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = "14"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001014
        '
        Me.txtDN001014.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001014.Location = New System.Drawing.Point(565, 33)
        Me.txtDN001014.MaxLength = 2
        Me.txtDN001014.Name = "txtDN001014"
        Me.txtDN001014.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001014.TabIndex = 27
        Me.txtDN001014.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001014.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(522, 14)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(30, 16)
        Me.Label188.TabIndex = 24
        Me.Label188.Text = "13"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001013
        '
        Me.txtDN001013.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001013.Location = New System.Drawing.Point(522, 33)
        Me.txtDN001013.MaxLength = 2
        Me.txtDN001013.Name = "txtDN001013"
        Me.txtDN001013.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001013.TabIndex = 25
        Me.txtDN001013.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001013.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(479, 14)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(30, 16)
        Me.Label177.TabIndex = 22
        Me.Label177.Text = "12"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001012
        '
        Me.txtDN001012.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001012.Location = New System.Drawing.Point(479, 33)
        Me.txtDN001012.MaxLength = 2
        Me.txtDN001012.Name = "txtDN001012"
        Me.txtDN001012.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001012.TabIndex = 23
        Me.txtDN001012.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(436, 14)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(30, 16)
        Me.Label178.TabIndex = 20
        Me.Label178.Text = "11"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001011
        '
        Me.txtDN001011.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001011.Location = New System.Drawing.Point(436, 33)
        Me.txtDN001011.MaxLength = 2
        Me.txtDN001011.Name = "txtDN001011"
        Me.txtDN001011.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001011.TabIndex = 21
        Me.txtDN001011.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(393, 14)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(30, 16)
        Me.Label179.TabIndex = 18
        Me.Label179.Text = "10"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001010
        '
        Me.txtDN001010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001010.Location = New System.Drawing.Point(393, 33)
        Me.txtDN001010.MaxLength = 2
        Me.txtDN001010.Name = "txtDN001010"
        Me.txtDN001010.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001010.TabIndex = 19
        Me.txtDN001010.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(350, 14)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(30, 16)
        Me.Label180.TabIndex = 16
        Me.Label180.Text = "9"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001009
        '
        Me.txtDN001009.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001009.Location = New System.Drawing.Point(350, 33)
        Me.txtDN001009.MaxLength = 2
        Me.txtDN001009.Name = "txtDN001009"
        Me.txtDN001009.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001009.TabIndex = 17
        Me.txtDN001009.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(307, 14)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(30, 16)
        Me.Label181.TabIndex = 14
        Me.Label181.Text = "8"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001008
        '
        Me.txtDN001008.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001008.Location = New System.Drawing.Point(307, 33)
        Me.txtDN001008.MaxLength = 2
        Me.txtDN001008.Name = "txtDN001008"
        Me.txtDN001008.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001008.TabIndex = 15
        Me.txtDN001008.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(264, 14)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(30, 16)
        Me.Label182.TabIndex = 12
        Me.Label182.Text = "7"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001007
        '
        Me.txtDN001007.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001007.Location = New System.Drawing.Point(264, 33)
        Me.txtDN001007.MaxLength = 2
        Me.txtDN001007.Name = "txtDN001007"
        Me.txtDN001007.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001007.TabIndex = 13
        Me.txtDN001007.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(221, 14)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(30, 16)
        Me.Label174.TabIndex = 10
        Me.Label174.Text = "6"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001006
        '
        Me.txtDN001006.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001006.Location = New System.Drawing.Point(221, 33)
        Me.txtDN001006.MaxLength = 2
        Me.txtDN001006.Name = "txtDN001006"
        Me.txtDN001006.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001006.TabIndex = 11
        Me.txtDN001006.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(178, 14)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(30, 16)
        Me.Label175.TabIndex = 8
        Me.Label175.Text = "5"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001005
        '
        Me.txtDN001005.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001005.Location = New System.Drawing.Point(178, 33)
        Me.txtDN001005.MaxLength = 2
        Me.txtDN001005.Name = "txtDN001005"
        Me.txtDN001005.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001005.TabIndex = 9
        Me.txtDN001005.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(135, 14)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(30, 16)
        Me.Label176.TabIndex = 6
        Me.Label176.Text = "4"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001004
        '
        Me.txtDN001004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001004.Location = New System.Drawing.Point(135, 33)
        Me.txtDN001004.MaxLength = 2
        Me.txtDN001004.Name = "txtDN001004"
        Me.txtDN001004.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001004.TabIndex = 7
        Me.txtDN001004.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(92, 14)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(30, 16)
        Me.Label173.TabIndex = 4
        Me.Label173.Text = "3"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001003
        '
        Me.txtDN001003.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001003.Location = New System.Drawing.Point(92, 33)
        Me.txtDN001003.MaxLength = 2
        Me.txtDN001003.Name = "txtDN001003"
        Me.txtDN001003.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001003.TabIndex = 5
        Me.txtDN001003.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001003.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(49, 14)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(30, 16)
        Me.Label172.TabIndex = 2
        Me.Label172.Text = "2"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001002
        '
        Me.txtDN001002.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001002.Location = New System.Drawing.Point(49, 33)
        Me.txtDN001002.MaxLength = 2
        Me.txtDN001002.Name = "txtDN001002"
        Me.txtDN001002.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001002.TabIndex = 3
        Me.txtDN001002.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(6, 14)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(30, 16)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "1"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001001
        '
        Me.txtDN001001.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001001.Location = New System.Drawing.Point(6, 33)
        Me.txtDN001001.MaxLength = 2
        Me.txtDN001001.Name = "txtDN001001"
        Me.txtDN001001.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001001.TabIndex = 1
        Me.txtDN001001.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'tabH
        '
        Me.tabH.Controls.Add(Me.UiTabPageH)
        Me.tabH.Key = "tabH"
        Me.tabH.Location = New System.Drawing.Point(1, 21)
        Me.tabH.Name = "tabH"
        Me.tabH.Size = New System.Drawing.Size(874, 673)
        Me.tabH.TabStop = True
        Me.tabH.Text = "Lavoro Autonomo Provvigioni e Redditi Diversi"
        '
        'UiTabPageH
        '
        Me.UiTabPageH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiTabPageH.Location = New System.Drawing.Point(3, 3)
        Me.UiTabPageH.Name = "UiTabPageH"
        Me.UiTabPageH.Size = New System.Drawing.Size(868, 667)
        Me.UiTabPageH.TabIndex = 0
        Me.UiTabPageH.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageH1, Me.UiTabPageH2, Me.UiTabPageH3})
        Me.UiTabPageH.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPageH1
        '
        Me.UiTabPageH1.Controls.Add(Me.UiGroupBox42)
        Me.UiTabPageH1.Controls.Add(Me.UiGroupBox40)
        Me.UiTabPageH1.Controls.Add(Me.UiGroupBox12)
        Me.UiTabPageH1.Key = "UiTabPageH1"
        Me.UiTabPageH1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageH1.Name = "UiTabPageH1"
        Me.UiTabPageH1.Size = New System.Drawing.Size(866, 645)
        Me.UiTabPageH1.TabStop = True
        Me.UiTabPageH1.Text = "Tipologia Reddituale - Dati Fiscali"
        '
        'UiGroupBox42
        '
        Me.UiGroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox42.Controls.Add(Me.Label68)
        Me.UiGroupBox42.Controls.Add(Me.cmbAU001001)
        Me.UiGroupBox42.Location = New System.Drawing.Point(280, 3)
        Me.UiGroupBox42.Name = "UiGroupBox42"
        Me.UiGroupBox42.Size = New System.Drawing.Size(569, 49)
        Me.UiGroupBox42.TabIndex = 1
        Me.UiGroupBox42.Text = "TIPOLOGIA REDDITUALE"
        Me.UiGroupBox42.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(6, 23)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(61, 13)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "1 - Causale"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbAU001001
        '
        Me.cmbAU001001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbAU001001.Location = New System.Drawing.Point(73, 19)
        Me.cmbAU001001.Name = "cmbAU001001"
        Me.cmbAU001001.Size = New System.Drawing.Size(490, 20)
        Me.cmbAU001001.TabIndex = 1
        Me.cmbAU001001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox40
        '
        Me.UiGroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox40.Controls.Add(Me.cmdEliminaModuloH)
        Me.UiGroupBox40.Controls.Add(Me.cmdNuovoModuloH)
        Me.UiGroupBox40.Controls.Add(Me.udNModuliH)
        Me.UiGroupBox40.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox40.Name = "UiGroupBox40"
        Me.UiGroupBox40.Size = New System.Drawing.Size(271, 50)
        Me.UiGroupBox40.TabIndex = 0
        Me.UiGroupBox40.Text = "Numero Modulo"
        Me.UiGroupBox40.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmdEliminaModuloH
        '
        Me.cmdEliminaModuloH.Location = New System.Drawing.Point(169, 18)
        Me.cmdEliminaModuloH.Name = "cmdEliminaModuloH"
        Me.cmdEliminaModuloH.Size = New System.Drawing.Size(91, 21)
        Me.cmdEliminaModuloH.TabIndex = 2
        Me.cmdEliminaModuloH.Text = "Elimina modulo"
        Me.cmdEliminaModuloH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdNuovoModuloH
        '
        Me.cmdNuovoModuloH.Location = New System.Drawing.Point(72, 18)
        Me.cmdNuovoModuloH.Name = "cmdNuovoModuloH"
        Me.cmdNuovoModuloH.Size = New System.Drawing.Size(91, 21)
        Me.cmdNuovoModuloH.TabIndex = 1
        Me.cmdNuovoModuloH.Text = "Aggiungi modulo"
        Me.cmdNuovoModuloH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'udNModuliH
        '
        Me.udNModuliH.Location = New System.Drawing.Point(13, 19)
        Me.udNModuliH.Maximum = 1
        Me.udNModuliH.Minimum = 1
        Me.udNModuliH.Name = "udNModuliH"
        Me.udNModuliH.Size = New System.Drawing.Size(53, 20)
        Me.udNModuliH.TabIndex = 0
        Me.udNModuliH.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.udNModuliH.Value = 1
        Me.udNModuliH.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox12
        '
        Me.UiGroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox12.Controls.Add(Me.Label806)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001022)
        Me.UiGroupBox12.Controls.Add(Me.cmbAU001006)
        Me.UiGroupBox12.Controls.Add(Me.Label87)
        Me.UiGroupBox12.Controls.Add(Me.Label88)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001021)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001020)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001019)
        Me.UiGroupBox12.Controls.Add(Me.Label86)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001018)
        Me.UiGroupBox12.Controls.Add(Me.Label83)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001017)
        Me.UiGroupBox12.Controls.Add(Me.Label82)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001016)
        Me.UiGroupBox12.Controls.Add(Me.Label81)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001015)
        Me.UiGroupBox12.Controls.Add(Me.Label80)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001014)
        Me.UiGroupBox12.Controls.Add(Me.Label79)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001013)
        Me.UiGroupBox12.Controls.Add(Me.Label78)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001012)
        Me.UiGroupBox12.Controls.Add(Me.Label77)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001011)
        Me.UiGroupBox12.Controls.Add(Me.Label76)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001010)
        Me.UiGroupBox12.Controls.Add(Me.Label75)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001009)
        Me.UiGroupBox12.Controls.Add(Me.Label72)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001008)
        Me.UiGroupBox12.Controls.Add(Me.Label71)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001004)
        Me.UiGroupBox12.Controls.Add(Me.Label70)
        Me.UiGroupBox12.Controls.Add(Me.Label64)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001005)
        Me.UiGroupBox12.Controls.Add(Me.Label69)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001002)
        Me.UiGroupBox12.Controls.Add(Me.Label67)
        Me.UiGroupBox12.Controls.Add(Me.chkAU001003)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001007)
        Me.UiGroupBox12.Controls.Add(Me.Label66)
        Me.UiGroupBox12.Location = New System.Drawing.Point(3, 59)
        Me.UiGroupBox12.Name = "UiGroupBox12"
        Me.UiGroupBox12.Size = New System.Drawing.Size(846, 365)
        Me.UiGroupBox12.TabIndex = 2
        Me.UiGroupBox12.Text = "DATI FISCALI"
        Me.UiGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label806
        '
        Me.Label806.BackColor = System.Drawing.Color.Transparent
        Me.Label806.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label806.Location = New System.Drawing.Point(362, 292)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(174, 34)
        Me.Label806.TabIndex = 39
        Me.Label806.Text = "22 - Somme restituite al netto della ritenuta subita"
        Me.Label806.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001022
        '
        Me.txtAU001022.DecimalDigits = 2
        Me.txtAU001022.Location = New System.Drawing.Point(365, 329)
        Me.txtAU001022.Name = "txtAU001022"
        Me.txtAU001022.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001022.TabIndex = 40
        Me.txtAU001022.Text = "0,00"
        Me.txtAU001022.Value = 0.0R
        Me.txtAU001022.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmbAU001006
        '
        Me.cmbAU001006.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbAU001006.Location = New System.Drawing.Point(10, 109)
        Me.cmbAU001006.Name = "cmbAU001006"
        Me.cmbAU001006.Size = New System.Drawing.Size(529, 20)
        Me.cmbAU001006.TabIndex = 8
        Me.cmbAU001006.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(185, 292)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(174, 34)
        Me.Label87.TabIndex = 37
        Me.Label87.Text = "21 - Ritenute rimborsate"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 292)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(174, 34)
        Me.Label88.TabIndex = 35
        Me.Label88.Text = "20 - Spese rimborsate"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001021
        '
        Me.txtAU001021.DecimalDigits = 2
        Me.txtAU001021.Location = New System.Drawing.Point(188, 329)
        Me.txtAU001021.Name = "txtAU001021"
        Me.txtAU001021.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001021.TabIndex = 38
        Me.txtAU001021.Text = "0,00"
        Me.txtAU001021.Value = 0.0R
        Me.txtAU001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtAU001020
        '
        Me.txtAU001020.DecimalDigits = 2
        Me.txtAU001020.Location = New System.Drawing.Point(11, 329)
        Me.txtAU001020.Name = "txtAU001020"
        Me.txtAU001020.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001020.TabIndex = 36
        Me.txtAU001020.Text = "0,00"
        Me.txtAU001020.Value = 0.0R
        Me.txtAU001020.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001020.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtAU001019
        '
        Me.txtAU001019.DecimalDigits = 2
        Me.txtAU001019.Location = New System.Drawing.Point(541, 271)
        Me.txtAU001019.Name = "txtAU001019"
        Me.txtAU001019.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001019.TabIndex = 34
        Me.txtAU001019.Text = "0,00"
        Me.txtAU001019.Value = 0.0R
        Me.txtAU001019.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001019.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(539, 234)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(174, 34)
        Me.Label86.TabIndex = 33
        Me.Label86.Text = "19 - Ritenute operate anni precedenti"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001018
        '
        Me.txtAU001018.DecimalDigits = 2
        Me.txtAU001018.Location = New System.Drawing.Point(365, 271)
        Me.txtAU001018.Name = "txtAU001018"
        Me.txtAU001018.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001018.TabIndex = 32
        Me.txtAU001018.Text = "0,00"
        Me.txtAU001018.Value = 0.0R
        Me.txtAU001018.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(364, 234)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(174, 34)
        Me.Label83.TabIndex = 31
        Me.Label83.Text = "18 - Imponibile anni precedenti"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001017
        '
        Me.txtAU001017.DecimalDigits = 2
        Me.txtAU001017.Location = New System.Drawing.Point(188, 271)
        Me.txtAU001017.Name = "txtAU001017"
        Me.txtAU001017.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001017.TabIndex = 30
        Me.txtAU001017.Text = "0,00"
        Me.txtAU001017.Value = 0.0R
        Me.txtAU001017.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(187, 234)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(174, 34)
        Me.Label82.TabIndex = 29
        Me.Label82.Text = "17 - Addizionale comunale sospesa"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001016
        '
        Me.txtAU001016.DecimalDigits = 2
        Me.txtAU001016.Location = New System.Drawing.Point(10, 271)
        Me.txtAU001016.Name = "txtAU001016"
        Me.txtAU001016.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001016.TabIndex = 28
        Me.txtAU001016.Text = "0,00"
        Me.txtAU001016.Value = 0.0R
        Me.txtAU001016.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(10, 234)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(174, 34)
        Me.Label81.TabIndex = 27
        Me.Label81.Text = "16 - Addizionale comunale a titolo d'imposta"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001015
        '
        Me.txtAU001015.DecimalDigits = 2
        Me.txtAU001015.Location = New System.Drawing.Point(541, 211)
        Me.txtAU001015.Name = "txtAU001015"
        Me.txtAU001015.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001015.TabIndex = 26
        Me.txtAU001015.Text = "0,00"
        Me.txtAU001015.Value = 0.0R
        Me.txtAU001015.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(542, 174)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(174, 34)
        Me.Label80.TabIndex = 25
        Me.Label80.Text = "15 - Addizionale comunale a titolo d'acconto"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001014
        '
        Me.txtAU001014.DecimalDigits = 2
        Me.txtAU001014.Location = New System.Drawing.Point(365, 211)
        Me.txtAU001014.Name = "txtAU001014"
        Me.txtAU001014.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001014.TabIndex = 24
        Me.txtAU001014.Text = "0,00"
        Me.txtAU001014.Value = 0.0R
        Me.txtAU001014.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001014.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(365, 174)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(174, 34)
        Me.Label79.TabIndex = 23
        Me.Label79.Text = "14 - Addizionale regionale sospesa"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001013
        '
        Me.txtAU001013.DecimalDigits = 2
        Me.txtAU001013.Location = New System.Drawing.Point(191, 211)
        Me.txtAU001013.Name = "txtAU001013"
        Me.txtAU001013.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001013.TabIndex = 22
        Me.txtAU001013.Text = "0,00"
        Me.txtAU001013.Value = 0.0R
        Me.txtAU001013.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001013.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(188, 174)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(174, 34)
        Me.Label78.TabIndex = 21
        Me.Label78.Text = "13 - Addizionale regionale a titolo d'imposta"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001012
        '
        Me.txtAU001012.DecimalDigits = 2
        Me.txtAU001012.Location = New System.Drawing.Point(14, 211)
        Me.txtAU001012.Name = "txtAU001012"
        Me.txtAU001012.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001012.TabIndex = 20
        Me.txtAU001012.Text = "0,00"
        Me.txtAU001012.Value = 0.0R
        Me.txtAU001012.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(11, 174)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(174, 34)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = "12 - Addizionale regionale a titolo d'acconto"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001011
        '
        Me.txtAU001011.DecimalDigits = 2
        Me.txtAU001011.Location = New System.Drawing.Point(542, 151)
        Me.txtAU001011.Name = "txtAU001011"
        Me.txtAU001011.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001011.TabIndex = 18
        Me.txtAU001011.Text = "0,00"
        Me.txtAU001011.Value = 0.0R
        Me.txtAU001011.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(542, 130)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(174, 18)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = "11 - Ritenute sospese"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001010
        '
        Me.txtAU001010.DecimalDigits = 2
        Me.txtAU001010.Location = New System.Drawing.Point(365, 151)
        Me.txtAU001010.Name = "txtAU001010"
        Me.txtAU001010.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001010.TabIndex = 16
        Me.txtAU001010.Text = "0,00"
        Me.txtAU001010.Value = 0.0R
        Me.txtAU001010.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(365, 130)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(174, 18)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "10 - Ritenute a titolo d'imposta"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001009
        '
        Me.txtAU001009.DecimalDigits = 2
        Me.txtAU001009.Location = New System.Drawing.Point(188, 151)
        Me.txtAU001009.Name = "txtAU001009"
        Me.txtAU001009.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001009.TabIndex = 14
        Me.txtAU001009.Text = "0,00"
        Me.txtAU001009.Value = 0.0R
        Me.txtAU001009.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(185, 132)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(174, 18)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "9 - Ritenute a titolo d'acconto"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001008
        '
        Me.txtAU001008.DecimalDigits = 2
        Me.txtAU001008.Location = New System.Drawing.Point(11, 151)
        Me.txtAU001008.Name = "txtAU001008"
        Me.txtAU001008.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001008.TabIndex = 12
        Me.txtAU001008.Text = "0,00"
        Me.txtAU001008.Value = 0.0R
        Me.txtAU001008.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(7, 132)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(174, 18)
        Me.Label71.TabIndex = 11
        Me.Label71.Text = "8 - Imponibile"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001004
        '
        Me.txtAU001004.DecimalDigits = 2
        Me.txtAU001004.Location = New System.Drawing.Point(191, 53)
        Me.txtAU001004.Name = "txtAU001004"
        Me.txtAU001004.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001004.TabIndex = 4
        Me.txtAU001004.Text = "0,00"
        Me.txtAU001004.Value = 0.0R
        Me.txtAU001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(191, 17)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(171, 34)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "4 - Ammontare lordo corrisposto"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(10, 93)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 13)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "6 - Codice"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAU001005
        '
        Me.txtAU001005.DecimalDigits = 2
        Me.txtAU001005.Location = New System.Drawing.Point(368, 53)
        Me.txtAU001005.Name = "txtAU001005"
        Me.txtAU001005.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001005.TabIndex = 6
        Me.txtAU001005.Text = "0,00"
        Me.txtAU001005.Value = 0.0R
        Me.txtAU001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(365, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(174, 34)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "5 - Somma non soggetta a ritenuta per regime convenzionale"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001002
        '
        Me.txtAU001002.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001002.Location = New System.Drawing.Point(10, 53)
        Me.txtAU001002.MaxLength = 4
        Me.txtAU001002.Name = "txtAU001002"
        Me.txtAU001002.Size = New System.Drawing.Size(60, 20)
        Me.txtAU001002.TabIndex = 1
        Me.txtAU001002.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtAU001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 37)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "2 - Anno"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAU001003
        '
        Me.chkAU001003.Location = New System.Drawing.Point(76, 55)
        Me.chkAU001003.Name = "chkAU001003"
        Me.chkAU001003.Size = New System.Drawing.Size(112, 15)
        Me.chkAU001003.TabIndex = 2
        Me.chkAU001003.Text = "3 - Anticipazione"
        Me.chkAU001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtAU001007
        '
        Me.txtAU001007.DecimalDigits = 2
        Me.txtAU001007.Location = New System.Drawing.Point(541, 109)
        Me.txtAU001007.Name = "txtAU001007"
        Me.txtAU001007.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001007.TabIndex = 10
        Me.txtAU001007.Text = "0,00"
        Me.txtAU001007.Value = 0.0R
        Me.txtAU001007.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(545, 74)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(174, 34)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "7 - Altre somme non soggette a ritenuta"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageH2
        '
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox45)
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox44)
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox43)
        Me.UiTabPageH2.Key = "UiTabPageH2"
        Me.UiTabPageH2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageH2.Name = "UiTabPageH2"
        Me.UiTabPageH2.Size = New System.Drawing.Size(866, 645)
        Me.UiTabPageH2.TabStop = True
        Me.UiTabPageH2.Text = "Dati Previdenziali  - Fallimento e liquidazione coatta amministrativa - Redditi ero" & _
            "gati da altri soggetti"
        '
        'UiGroupBox45
        '
        Me.UiGroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox45.Controls.Add(Me.txtAU001062)
        Me.UiGroupBox45.Controls.Add(Me.Label288)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001061)
        Me.UiGroupBox45.Controls.Add(Me.Label287)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001060)
        Me.UiGroupBox45.Controls.Add(Me.Label286)
    End Sub
End Class

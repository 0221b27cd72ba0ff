Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        txtDF001811.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label480.BackColor = Color.Transparent
        Label480.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label480.Location = New Point(6, 122)
        Label480.Name = "Label480"
        Label480.Size = New Size(152, 27)
        Label480.TabIndex = 20
        Label480.Text = "811 - TFR mat. fino al 31/12/2000 e ver. al f.do"
        Label480.TextAlign = ContentAlignment.BottomCenter
        txtDF001810.DecimalDigits = 2
        txtDF001810.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001810.Location = New Point(629, 99)
        txtDF001810.Name = "txtDF001810"
        txtDF001810.Size = New Size(149, 20)
        txtDF001810.TabIndex = 19
        txtDF001810.Text = "0,00"
        txtDF001810.Value = 0.0R
        txtDF001810.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001810.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label481.BackColor = Color.Transparent
        Label481.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label481.Location = New Point(626, 69)
        Label481.Name = "Label481"
        Label481.Size = New Size(152, 27)
        Label481.TabIndex = 18
        Label481.Text = "810 - TFR maturato dall’ 1/1/2001 e rimasto in azienda"
        Label481.TextAlign = ContentAlignment.BottomCenter
        txtDF001809.DecimalDigits = 2
        txtDF001809.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001809.Location = New Point(474, 99)
        txtDF001809.Name = "txtDF001809"
        txtDF001809.Size = New Size(149, 20)
        txtDF001809.TabIndex = 17
        txtDF001809.Text = "0,00"
        txtDF001809.Value = 0.0R
        txtDF001809.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001809.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label482.BackColor = Color.Transparent
        Label482.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label482.Location = New Point(471, 69)
        Label482.Name = "Label482"
        Label482.Size = New Size(152, 27)
        Label482.TabIndex = 16
        Label482.Text = "809 - TFR mat. fino al 31/12/2000 e rimasto in az."
        Label482.TextAlign = ContentAlignment.BottomCenter
        Label483.BackColor = Color.Transparent
        Label483.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label483.Location = New Point(316, 69)
        Label483.Name = "Label483"
        Label483.Size = New Size(152, 27)
        Label483.TabIndex = 14
        Label483.Text = "808 - Quota spett. per ind. erog. ai sensi art. 2122 c.c."
        Label483.TextAlign = ContentAlignment.BottomCenter
        txtDF001807.DecimalDigits = 2
        txtDF001807.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001807.Location = New Point(164, 99)
        txtDF001807.Name = "txtDF001807"
        txtDF001807.Size = New Size(149, 20)
        txtDF001807.TabIndex = 13
        txtDF001807.Text = "0,00"
        txtDF001807.Value = 0.0R
        txtDF001807.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001807.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label484.BackColor = Color.Transparent
        Label484.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label484.Location = New Point(161, 69)
        Label484.Name = "Label484"
        Label484.Size = New Size(152, 27)
        Label484.TabIndex = 12
        Label484.Text = "807 - Ritenute di anni precedenti sospese"
        Label484.TextAlign = ContentAlignment.BottomCenter
        txtDF001806.DecimalDigits = 2
        txtDF001806.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001806.Location = New Point(9, 99)
        txtDF001806.Name = "txtDF001806"
        txtDF001806.Size = New Size(149, 20)
        txtDF001806.TabIndex = 11
        txtDF001806.Text = "0,00"
        txtDF001806.Value = 0.0R
        txtDF001806.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001806.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label485.BackColor = Color.Transparent
        Label485.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label485.Location = New Point(6, 69)
        Label485.Name = "Label485"
        Label485.Size = New Size(152, 27)
        Label485.TabIndex = 10
        Label485.Text = "806 - Ritenute operate in anni precedenti"
        Label485.TextAlign = ContentAlignment.BottomCenter
        txtDF001805.DecimalDigits = 2
        txtDF001805.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001805.Location = New Point(629, 46)
        txtDF001805.Name = "txtDF001805"
        txtDF001805.Size = New Size(149, 20)
        txtDF001805.TabIndex = 9
        txtDF001805.Text = "0,00"
        txtDF001805.Value = 0.0R
        txtDF001805.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001805.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label486.BackColor = Color.Transparent
        Label486.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label486.Location = New Point(626, 16)
        Label486.Name = "Label486"
        Label486.Size = New Size(152, 27)
        Label486.TabIndex = 8
        Label486.Text = "805 - Ritenute sospese"
        Label486.TextAlign = ContentAlignment.BottomCenter
        txtDF001804.DecimalDigits = 2
        txtDF001804.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001804.Location = New Point(474, 46)
        txtDF001804.Name = "txtDF001804"
        txtDF001804.Size = New Size(149, 20)
        txtDF001804.TabIndex = 7
        txtDF001804.Text = "0,00"
        txtDF001804.Value = 0.0R
        txtDF001804.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001804.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label487.BackColor = Color.Transparent
        Label487.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label487.Location = New Point(471, 16)
        Label487.Name = "Label487"
        Label487.Size = New Size(152, 27)
        Label487.TabIndex = 6
        Label487.Text = "804 - Ritenuta netta operata nell’anno"
        Label487.TextAlign = ContentAlignment.BottomCenter
        txtDF001803.DecimalDigits = 2
        txtDF001803.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001803.Location = New Point(319, 46)
        txtDF001803.Name = "txtDF001803"
        txtDF001803.Size = New Size(149, 20)
        txtDF001803.TabIndex = 5
        txtDF001803.Text = "0,00"
        txtDF001803.Value = 0.0R
        txtDF001803.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001803.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label488.BackColor = Color.Transparent
        Label488.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label488.Location = New Point(316, 16)
        Label488.Name = "Label488"
        Label488.Size = New Size(152, 27)
        Label488.TabIndex = 4
        Label488.Text = "803 - Detrazione"
        Label488.TextAlign = ContentAlignment.BottomCenter
        txtDF001802.DecimalDigits = 2
        txtDF001802.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001802.Location = New Point(164, 46)
        txtDF001802.Name = "txtDF001802"
        txtDF001802.Size = New Size(149, 20)
        txtDF001802.TabIndex = 3
        txtDF001802.Text = "0,00"
        txtDF001802.Value = 0.0R
        txtDF001802.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001802.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label489.BackColor = Color.Transparent
        Label489.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label489.Location = New Point(161, 16)
        Label489.Name = "Label489"
        Label489.Size = New Size(152, 27)
        Label489.TabIndex = 2
        Label489.Text = "802 - Acconti ed anticipazioni erogati in anni precedenti"
        Label489.TextAlign = ContentAlignment.BottomCenter
        txtDF001801.DecimalDigits = 2
        txtDF001801.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001801.Location = New Point(9, 46)
        txtDF001801.Name = "txtDF001801"
        txtDF001801.Size = New Size(149, 20)
        txtDF001801.TabIndex = 1
        txtDF001801.Text = "0,00"
        txtDF001801.Value = 0.0R
        txtDF001801.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001801.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label490.BackColor = Color.Transparent
        Label490.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label490.Location = New Point(6, 16)
        Label490.Name = "Label490"
        Label490.Size = New Size(152, 27)
        Label490.TabIndex = 0
        Label490.Text = "801 - Ind., acc., ant. e somme erogate nell’anno"
        Label490.TextAlign = ContentAlignment.BottomCenter
        UiTabPageG14.Controls.Add(UiGroupBox21)
        UiTabPageG14.Controls.Add(UiGroupBox19)
        UiTabPageG14.Key = "UiTabPageG14"
        UiTabPageG14.Location = New Point(1, 39)
        UiTabPageG14.Name = "UiTabPageG14"
        UiTabPageG14.Size = New Size(868, 627)
        UiTabPageG14.TabStop = True
        UiTabPageG14.Text = "T.F.R.  pag.14"
        UiGroupBox21.BackColor = Color.Transparent
        UiGroupBox21.Controls.Add(txtDF001862)
        UiGroupBox21.Controls.Add(Label561)
        UiGroupBox21.Controls.Add(txtDF001873)
        UiGroupBox21.Controls.Add(chkDF001855)
        UiGroupBox21.Controls.Add(chkDF001854)
        UiGroupBox21.Controls.Add(txtDF001868)
        UiGroupBox21.Controls.Add(Label563)
        UiGroupBox21.Controls.Add(Label564)
        UiGroupBox21.Controls.Add(Label565)
        UiGroupBox21.Controls.Add(txtDF001856)
        UiGroupBox21.Controls.Add(Label566)
        UiGroupBox21.Controls.Add(txtDF001871)
        UiGroupBox21.Controls.Add(Label567)
        UiGroupBox21.Controls.Add(Label568)
        UiGroupBox21.Controls.Add(txtDF001872)
        UiGroupBox21.Controls.Add(Label569)
        UiGroupBox21.Controls.Add(txtDF001870)
        UiGroupBox21.Controls.Add(txtDF001869)
        UiGroupBox21.Controls.Add(Label570)
        UiGroupBox21.Controls.Add(txtDF001866)
        UiGroupBox21.Controls.Add(Label571)
        UiGroupBox21.Controls.Add(Label572)
        UiGroupBox21.Controls.Add(txtDF001867)
        UiGroupBox21.Controls.Add(Label573)
        UiGroupBox21.Controls.Add(txtDF001865)
        UiGroupBox21.Controls.Add(txtDF001864)
        UiGroupBox21.Controls.Add(Label574)
        UiGroupBox21.Controls.Add(txtDF001863)
        UiGroupBox21.Controls.Add(txtDF001861)
        UiGroupBox21.Controls.Add(Label575)
        UiGroupBox21.Controls.Add(Label576)
        UiGroupBox21.Controls.Add(txtDF001860)
        UiGroupBox21.Controls.Add(Label577)
        UiGroupBox21.Controls.Add(txtDF001B59)
        UiGroupBox21.Controls.Add(txtDF001A59)
        UiGroupBox21.Controls.Add(Label578)
        UiGroupBox21.Controls.Add(Label579)
        UiGroupBox21.Controls.Add(Label580)
        UiGroupBox21.Controls.Add(txtDF001B58)
        UiGroupBox21.Controls.Add(txtDF001A58)
        UiGroupBox21.Controls.Add(Label581)
        UiGroupBox21.Controls.Add(Label582)
        UiGroupBox21.Controls.Add(Label583)
        UiGroupBox21.Controls.Add(txtDF001B57)
        UiGroupBox21.Controls.Add(txtDF001A57)
        UiGroupBox21.Controls.Add(Label584)
        UiGroupBox21.Controls.Add(Label585)
        UiGroupBox21.Controls.Add(Label586)
        UiGroupBox21.Location = New Point(7, 224)
        UiGroupBox21.Name = "UiGroupBox21"
        UiGroupBox21.Size = New Size(851, 259)
        UiGroupBox21.TabIndex = 1
        UiGroupBox21.Text = "TFR ED ALTRE INDENNITÀ MATURATE DAL 1/1/2001"
        UiGroupBox21.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        txtDF001862.DecimalDigits = 2
        txtDF001862.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001862.Location = New Point(508, 112)
        txtDF001862.Name = "txtDF001862"
        txtDF001862.Size = New Size(123, 20)
        txtDF001862.TabIndex = 25
        txtDF001862.Text = "0,00"
        txtDF001862.Value = 0.0R
        txtDF001862.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001862.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label561.Location = New Point(420, 200)
        Label561.Name = "Label561"
        Label561.Size = New Size(253, 27)
        Label561.TabIndex = 46
        Label561.Text = "873 - Codice fiscale del sostituto (vedere istruzioni)"
        Label561.TextAlign = ContentAlignment.BottomLeft
        txtDF001873.CharacterCasing = CharacterCasing.Upper
        txtDF001873.Location = New Point(471, 230)
        txtDF001873.MaxLength = 16
        txtDF001873.Name = "txtDF001873"
        txtDF001873.Size = New Size(160, 20)
        txtDF001873.TabIndex = 47
        txtDF001873.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        chkDF001855.Location = New Point(141, 43)
        chkDF001855.Name = "chkDF001855"
        chkDF001855.Size = New Size(163, 15)
        chkDF001855.TabIndex = 1
        chkDF001855.Text = "855 - Fondo di tesoreria"
        chkDF001855.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        chkDF001854.Location = New Point(11, 43)
        chkDF001854.Name = "chkDF001854"
        chkDF001854.Size = New Size(124, 15)
        chkDF001854.TabIndex = 0
        chkDF001854.Text = "854 - Datore di lavoro"
        chkDF001854.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        txtDF001868.DecimalDigits = 2
        txtDF001868.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001868.Location = New Point(518, 163)
        txtDF001868.Name = "txtDF001868"
        txtDF001868.Size = New Size(124, 20)
        txtDF001868.TabIndex = 36
        txtDF001868.Text = "0,00"
        txtDF001868.Value = 0.0R
        txtDF001868.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001868.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label563.BackColor = Color.Transparent
        Label563.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label563.Location = New Point(515, 133)
        Label563.Name = "Label563"
        Label563.Size = New Size(127, 27)
        Label563.TabIndex = 35
        Label563.Text = "868 - TFR destinato al fondo"
        Label563.TextAlign = ContentAlignment.BottomCenter
        Label564.BackColor = Color.Transparent
        Label564.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label564.Location = New Point(497, 97)
        Label564.Name = "Label564"
        Label564.Size = New Size(145, 12)
        Label564.TabIndex = 24
        Label564.Text = "862 - TFR erogato nel 2020"
        Label564.TextAlign = ContentAlignment.BottomCenter
        Label565.Location = New Point(268, 13)
        Label565.Name = "Label565"
        Label565.Size = New Size(253, 27)
        Label565.TabIndex = 2
        Label565.Text = "856 - Codice fiscale del datore di lavoro che ha erogato il TFR maturato al 31/12/" &
    "2006"
        Label565.TextAlign = ContentAlignment.BottomLeft
        txtDF001856.CharacterCasing = CharacterCasing.Upper
        txtDF001856.Location = New Point(319, 43)
        txtDF001856.MaxLength = 16
        txtDF001856.Name = "txtDF001856"
        txtDF001856.Size = New Size(160, 20)
        txtDF001856.TabIndex = 3
        txtDF001856.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label566.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Label566.Location = New Point(14, 186)
        Label566.Name = "Label566"
        Label566.Size = New Size(368, 17)
        Label566.TabIndex = 37
        Label566.Text = "                                        Altre indennità                                             "
        Label566.TextAlign = ContentAlignment.TopCenter
        txtDF001871.DecimalDigits = 2
        txtDF001871.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001871.Location = New Point(211, 230)
        txtDF001871.Name = "txtDF001871"
        txtDF001871.Size = New Size(98, 20)
        txtDF001871.TabIndex = 43
        txtDF001871.Text = "0,00"
        txtDF001871.Value = 0.0R
        txtDF001871.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001871.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label567.BackColor = Color.Transparent
        Label567.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label567.Location = New Point(208, 200)
        Label567.Name = "Label567"
        Label567.Size = New Size(101, 27)
        Label567.TabIndex = 42
        Label567.Text = "871 - Erogato in anni precedenti"
        Label567.TextAlign = ContentAlignment.BottomCenter
        Label568.BackColor = Color.Transparent
        Label568.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label568.Location = New Point(306, 200)
        Label568.Name = "Label568"
        Label568.Size = New Size(73, 29)
        Label568.TabIndex = 44
        Label568.Text = "872 - Anno di ultima erog."
        Label568.TextAlign = ContentAlignment.BottomCenter
        txtDF001872.CharacterCasing = CharacterCasing.Upper
        txtDF001872.Location = New Point(324, 230)
        txtDF001872.MaxLength = 4
        txtDF001872.Name = "txtDF001872"
        txtDF001872.Size = New Size(37, 20)
        txtDF001872.TabIndex = 45
        txtDF001872.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001872.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label569.BackColor = Color.Transparent
        Label569.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label569.Location = New Point(166, 200)
        Label569.Name = "Label569"
        Label569.Size = New Size(37, 27)
        Label569.TabIndex = 40
        Label569.Text = "870 - Titolo"
        Label569.TextAlign = ContentAlignment.BottomCenter
        txtDF001870.CharacterCasing = CharacterCasing.Upper
        txtDF001870.Location = New Point(166, 230)
        txtDF001870.MaxLength = 1
        txtDF001870.Name = "txtDF001870"
        txtDF001870.Size = New Size(37, 20)
        txtDF001870.TabIndex = 41
        txtDF001870.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001870.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDF001869.DecimalDigits = 2
        txtDF001869.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001869.Location = New Point(11, 230)
        txtDF001869.Name = "txtDF001869"
        txtDF001869.Size = New Size(149, 20)
        txtDF001869.TabIndex = 39
        txtDF001869.Text = "0,00"
        txtDF001869.Value = 0.0R
        txtDF001869.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001869.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label570.BackColor = Color.Transparent
        Label570.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label570.Location = New Point(8, 200)
        Label570.Name = "Label570"
        Label570.Size = New Size(152, 27)
        Label570.TabIndex = 38
        Label570.Text = "869 - Ammontare erogato nel 2020"
        Label570.TextAlign = ContentAlignment.BottomCenter
        txtDF001866.DecimalDigits = 2
        txtDF001866.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001866.Location = New Point(305, 163)
        txtDF001866.Name = "txtDF001866"
        txtDF001866.Size = New Size(124, 20)
        txtDF001866.TabIndex = 32
        txtDF001866.Text = "0,00"
        txtDF001866.Value = 0.0R
        txtDF001866.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001866.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label571.BackColor = Color.Transparent
        Label571.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label571.Location = New Point(302, 133)
        Label571.Name = "Label571"
        Label571.Size = New Size(127, 27)
        Label571.TabIndex = 31
        Label571.Text = "866 - TFR erogato in anni precedenti"
        Label571.TextAlign = ContentAlignment.BottomCenter
        Label572.BackColor = Color.Transparent
        Label572.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label572.Location = New Point(431, 133)
        Label572.Name = "Label572"
        Label572.Size = New Size(81, 29)
        Label572.TabIndex = 33
        Label572.Text = "867 - Anno di ultima erog."
        Label572.TextAlign = ContentAlignment.BottomCenter
        txtDF001867.CharacterCasing = CharacterCasing.Upper
        txtDF001867.Location = New Point(449, 163)
        txtDF001867.MaxLength = 4
        txtDF001867.Name = "txtDF001867"
        txtDF001867.Size = New Size(37, 20)
        txtDF001867.TabIndex = 34
        txtDF001867.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001867.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label573.BackColor = Color.Transparent
        Label573.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label573.Location = New Point(61, 133)
        Label573.Name = "Label573"
        Label573.Size = New Size(88, 27)
        Label573.TabIndex = 28
        Label573.Text = "864 - Rate - 865"
        Label573.TextAlign = ContentAlignment.BottomCenter
        txtDF001865.DecimalDigits = 0
        txtDF001865.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001865.FormatString = "0"
        txtDF001865.Location = New Point(102, 163)
        txtDF001865.Name = "txtDF001865"
        txtDF001865.Size = New Size(41, 20)
        txtDF001865.TabIndex = 30
        txtDF001865.Text = "0"
        txtDF001865.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001865.Value = 0
        txtDF001865.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001865.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDF001864.DecimalDigits = 0
        txtDF001864.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001864.FormatString = "0"
        txtDF001864.Location = New Point(55, 163)
        txtDF001864.Name = "txtDF001864"
        txtDF001864.Size = New Size(41, 20)
        txtDF001864.TabIndex = 29
        txtDF001864.Text = "0"
        txtDF001864.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001864.Value = 0
        txtDF001864.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001864.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label574.BackColor = Color.Transparent
        Label574.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label574.Location = New Point(12, 133)
        Label574.Name = "Label574"
        Label574.Size = New Size(37, 27)
        Label574.TabIndex = 26
        Label574.Text = "863 - Titolo"
        Label574.TextAlign = ContentAlignment.BottomCenter
        txtDF001863.CharacterCasing = CharacterCasing.Upper
        txtDF001863.Location = New Point(12, 163)
        txtDF001863.MaxLength = 1
        txtDF001863.Name = "txtDF001863"
        txtDF001863.Size = New Size(37, 20)
        txtDF001863.TabIndex = 27
        txtDF001863.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001863.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDF001861.DecimalDigits = 2
        txtDF001861.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001861.Location = New Point(371, 112)
        txtDF001861.Name = "txtDF001861"
        txtDF001861.Size = New Size(123, 20)
        txtDF001861.TabIndex = 22
        txtDF001861.Text = "0,00"
        txtDF001861.Value = 0.0R
        txtDF001861.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001861.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label575.BackColor = Color.Transparent
        Label575.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label575.Location = New Point(368, 97)
        Label575.Name = "Label575"
        Label575.Size = New Size(126, 12)
        Label575.TabIndex = 21
        Label575.Text = "861 - TFR maturato"
        Label575.TextAlign = ContentAlignment.BottomCenter
        Label576.BackColor = Color.Transparent
        Label576.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label576.Location = New Point(327, 97)
        Label576.Name = "Label576"
        Label576.Size = New Size(41, 14)
        Label576.TabIndex = 19
        Label576.Text = "%"
        Label576.TextAlign = ContentAlignment.BottomCenter
        txtDF001860.DecimalDigits = 3
        txtDF001860.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001860.Location = New Point(317, 112)
        txtDF001860.Name = "txtDF001860"
        txtDF001860.Size = New Size(48, 20)
        txtDF001860.TabIndex = 20
        txtDF001860.Text = "0,000"
        txtDF001860.Value = 0.0R
        txtDF001860.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001860.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label577.BackColor = Color.Transparent
        Label577.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label577.Location = New Point(270, 97)
        Label577.Name = "Label577"
        Label577.Size = New Size(41, 14)
        Label577.TabIndex = 17
        Label577.Text = "mesi"
        Label577.TextAlign = ContentAlignment.BottomCenter
        txtDF001B59.DecimalDigits = 0
        txtDF001B59.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001B59.FormatString = "0"
        txtDF001B59.Location = New Point(270, 112)
        txtDF001B59.Name = "txtDF001B59"
        txtDF001B59.Size = New Size(41, 20)
        txtDF001B59.TabIndex = 18
        txtDF001B59.Text = "0"
        txtDF001B59.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001B59.Value = 0
        txtDF001B59.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B59.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDF001A59.DecimalDigits = 0
        txtDF001A59.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001A59.FormatString = "0"
        txtDF001A59.Location = New Point(223, 112)
        txtDF001A59.Name = "txtDF001A59"
        txtDF001A59.Size = New Size(41, 20)
        txtDF001A59.TabIndex = 16
        txtDF001A59.Text = "0"
        txtDF001A59.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001A59.Value = 0
        txtDF001A59.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A59.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label578.BackColor = Color.Transparent
        Label578.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label578.Location = New Point(223, 97)
        Label578.Name = "Label578"
        Label578.Size = New Size(41, 14)
        Label578.TabIndex = 15
        Label578.Text = "anni"
        Label578.TextAlign = ContentAlignment.BottomCenter
        Label579.BackColor = Color.Transparent
        Label579.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label579.Location = New Point(220, 82)
        Label579.Name = "Label579"
        Label579.Size = New Size(148, 15)
        Label579.TabIndex = 14
        Label579.Text = "859 - Tempo parziale - 860"
        Label579.TextAlign = ContentAlignment.BottomCenter
        Label580.BackColor = Color.Transparent
        Label580.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label580.Location = New Point(157, 97)
        Label580.Name = "Label580"
        Label580.Size = New Size(41, 14)
        Label580.TabIndex = 12
        Label580.Text = "mesi"
        Label580.TextAlign = ContentAlignment.BottomCenter
        txtDF001B58.DecimalDigits = 0
        txtDF001B58.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001B58.FormatString = "0"
        txtDF001B58.Location = New Point(157, 112)
        txtDF001B58.Name = "txtDF001B58"
        txtDF001B58.Size = New Size(41, 20)
        txtDF001B58.TabIndex = 13
        txtDF001B58.Text = "0"
        txtDF001B58.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001B58.Value = 0
        txtDF001B58.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B58.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDF001A58.DecimalDigits = 0
        txtDF001A58.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001A58.FormatString = "0"
        txtDF001A58.Location = New Point(110, 112)
        txtDF001A58.Name = "txtDF001A58"
        txtDF001A58.Size = New Size(41, 20)
        txtDF001A58.TabIndex = 11
        txtDF001A58.Text = "0"
        txtDF001A58.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001A58.Value = 0
        txtDF001A58.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A58.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label581.BackColor = Color.Transparent
        Label581.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label581.Location = New Point(110, 97)
        Label581.Name = "Label581"
        Label581.Size = New Size(41, 14)
        Label581.TabIndex = 10
        Label581.Text = "anni"
        Label581.TextAlign = ContentAlignment.BottomCenter
        Label582.BackColor = Color.Transparent
        Label582.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label582.Location = New Point(107, 70)
        Label582.Name = "Label582"
        Label582.Size = New Size(91, 27)
        Label582.TabIndex = 9
        Label582.Text = "858 - Periodo convenzionale"
        Label582.TextAlign = ContentAlignment.BottomCenter
        Label583.BackColor = Color.Transparent
        Label583.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label583.Location = New Point(60, 97)
        Label583.Name = "Label583"
        Label583.Size = New Size(41, 14)
        Label583.TabIndex = 7
        Label583.Text = "mesi"
        Label583.TextAlign = ContentAlignment.BottomCenter
        txtDF001B57.DecimalDigits = 0
        txtDF001B57.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001B57.FormatString = "0"
        txtDF001B57.Location = New Point(60, 112)
        txtDF001B57.Name = "txtDF001B57"
        txtDF001B57.Size = New Size(41, 20)
        txtDF001B57.TabIndex = 8
        txtDF001B57.Text = "0"
        txtDF001B57.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001B57.Value = 0
        txtDF001B57.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B57.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDF001A57.DecimalDigits = 0
        txtDF001A57.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001A57.FormatString = "0"
        txtDF001A57.Location = New Point(13, 112)
        txtDF001A57.Name = "txtDF001A57"
        txtDF001A57.Size = New Size(41, 20)
        txtDF001A57.TabIndex = 6
        txtDF001A57.Text = "0"
        txtDF001A57.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001A57.Value = 0
        txtDF001A57.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A57.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label584.BackColor = Color.Transparent
        Label584.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label584.Location = New Point(13, 97)
        Label584.Name = "Label584"
        Label584.Size = New Size(41, 14)
        Label584.TabIndex = 5
        Label584.Text = "anni"
        Label584.TextAlign = ContentAlignment.BottomCenter
        Label585.BackColor = Color.Transparent
        Label585.Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label585.Location = New Point(10, 70)
        Label585.Name = "Label585"
        Label585.Size = New Size(91, 27)
        Label585.TabIndex = 4
        Label585.Text = "857 - Periodo di commisurazione"
        Label585.TextAlign = ContentAlignment.BottomCenter
        Label586.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Label586.Location = New Point(367, 66)
        Label586.Name = "Label586"
        Label586.Size = New Size(288, 16)
        Label586.TabIndex = 23
        Label586.Text = "                                                TFR                                         "
        Label586.TextAlign = ContentAlignment.TopCenter
        UiGroupBox19.BackColor = Color.Transparent
        UiGroupBox19.Controls.Add(txtDF001848)
        UiGroupBox19.Controls.Add(Label560)
        UiGroupBox19.Controls.Add(Label559)
        UiGroupBox19.Controls.Add(txtDF001847)
        UiGroupBox19.Controls.Add(txtDF001846)
        UiGroupBox19.Controls.Add(Label558)
        UiGroupBox19.Controls.Add(txtDF001840)
        UiGroupBox19.Controls.Add(Label557)
        UiGroupBox19.Controls.Add(Label535)
        UiGroupBox19.Controls.Add(txtDF001853)
        UiGroupBox19.Controls.Add(Label536)
        UiGroupBox19.Controls.Add(txtDF001851)
        UiGroupBox19.Controls.Add(Label537)
        UiGroupBox19.Controls.Add(Label538)
        UiGroupBox19.Controls.Add(txtDF001852)
        UiGroupBox19.Controls.Add(Label539)
        UiGroupBox19.Controls.Add(txtDF001850)
        UiGroupBox19.Controls.Add(txtDF001849)
        UiGroupBox19.Controls.Add(Label540)
        UiGroupBox19.Controls.Add(txtDF001844)
        UiGroupBox19.Controls.Add(Label541)
        UiGroupBox19.Controls.Add(Label542)
        UiGroupBox19.Controls.Add(txtDF001845)
        UiGroupBox19.Controls.Add(Label543)
        UiGroupBox19.Controls.Add(txtDF001843)
        UiGroupBox19.Controls.Add(txtDF001842)
        UiGroupBox19.Controls.Add(Label544)
        UiGroupBox19.Controls.Add(txtDF001841)
        UiGroupBox19.Controls.Add(txtDF001839)
        UiGroupBox19.Controls.Add(Label545)
        UiGroupBox19.Controls.Add(Label546)
        UiGroupBox19.Controls.Add(txtDF001838)
        UiGroupBox19.Controls.Add(Label547)
        UiGroupBox19.Controls.Add(txtDF001B37)
        UiGroupBox19.Controls.Add(txtDF001A37)
        UiGroupBox19.Controls.Add(Label548)
        UiGroupBox19.Controls.Add(Label549)
        UiGroupBox19.Controls.Add(Label550)
        UiGroupBox19.Controls.Add(txtDF001B36)
        UiGroupBox19.Controls.Add(txtDF001A36)
        UiGroupBox19.Controls.Add(Label551)
        UiGroupBox19.Controls.Add(Label552)
        UiGroupBox19.Controls.Add(Label553)
        UiGroupBox19.Controls.Add(txtDF001B35)
        UiGroupBox19.Controls.Add(txtDF001A35)
        UiGroupBox19.Controls.Add(Label554)
        UiGroupBox19.Controls.Add(Label555)
        UiGroupBox19.Controls.Add(Label556)
        UiGroupBox19.Location = New Point(7, 3)
        UiGroupBox19.Name = "UiGroupBox19"
        UiGroupBox19.Size = New Size(851, 219)
        UiGroupBox19.TabIndex = 0
        UiGroupBox19.Text = "TFR ED ALTRE INDENNITÀ MATURATE AL 31/12/2000 – PASSAGGI DA INDENNITÀ EQUIPOLLENT" &
    "I A TFR"
        UiGroupBox19.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        txtDF001848.DecimalDigits = 2
        txtDF001848.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtDF001848.Location = New Point(456, 124)
        txtDF001848.Name = "txtDF001848"
        txtDF001848.Size = New Size(124, 20)
        txtDF001848.TabIndex = 36
        txtDF001848.Text = "0,00"
        txtDF001848.Value = 0.0R
        txtDF001848.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
    End Sub

End Class

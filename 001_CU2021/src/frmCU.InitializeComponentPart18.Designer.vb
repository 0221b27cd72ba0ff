Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l’editor del codice.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UIComboBoxItem177 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem178 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem179 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem180 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem181 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem182 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem183 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem184 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem185 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem186 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem187 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem188 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem189 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem190 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        txtDC001072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001072.FormatString = "00000000000"
        txtDC001072.Location = New System.Drawing.Point(124, 47)
        txtDC001072.MaxLength = 11
        txtDC001072.Name = "txtDC001072"
        txtDC001072.Size = New System.Drawing.Size(110, 20)
        txtDC001072.TabIndex = 3
        txtDC001072.Text = "00000000000"
        txtDC001072.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDC001072.Value = 0L
        txtDC001072.ValueType = Janus.Windows.GridEX.NumericEditValueType.CustomFormat
        txtDC001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        chkDC001076.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001076.Location = New System.Drawing.Point(614, 47)
        chkDC001076.Name = "chkDC001076"
        chkDC001076.Size = New System.Drawing.Size(154, 20)
        chkDC001076.TabIndex = 10
        chkDC001076.Text = "76 - Personale viaggiante"
        chkDC001076.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Label263.AutoSize = True
        Label263.Location = New System.Drawing.Point(503, 31)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(103, 13)
        Label263.TabIndex = 8
        Label263.Text = "75 - Codice Comune"
        txtDC001075.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001075.Location = New System.Drawing.Point(519, 47)
        txtDC001075.MaxLength = 4
        txtDC001075.Name = "txtDC001075"
        txtDC001075.Size = New System.Drawing.Size(73, 20)
        txtDC001075.TabIndex = 9
        txtDC001075.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDC001075.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDC001073.Location = New System.Drawing.Point(300, 47)
        txtDC001073.Mask = "00/00"
        txtDC001073.MaxLength = 10
        txtDC001073.Name = "txtDC001073"
        txtDC001073.Numeric = True
        txtDC001073.Size = New System.Drawing.Size(46, 20)
        txtDC001073.TabIndex = 5
        txtDC001073.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDC001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label262.AutoSize = True
        Label262.Location = New System.Drawing.Point(388, 31)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(113, 13)
        Label262.TabIndex = 6
        Label262.Text = "74 - Data fine GG/MM"
        txtDC001074.Location = New System.Drawing.Point(416, 47)
        txtDC001074.Mask = "00/00"
        txtDC001074.MaxLength = 10
        txtDC001074.Name = "txtDC001074"
        txtDC001074.Numeric = True
        txtDC001074.Size = New System.Drawing.Size(46, 20)
        txtDC001074.TabIndex = 7
        txtDC001074.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDC001074.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label261.AutoSize = True
        Label261.Location = New System.Drawing.Point(267, 31)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(119, 13)
        Label261.TabIndex = 4
        Label261.Text = "73 - Data inizio GG/MM"
        Label260.AutoSize = True
        Label260.Location = New System.Drawing.Point(81, 31)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(180, 13)
        Label260.TabIndex = 2
        Label260.Text = "72 - Posizione assicurativa territoriale"
        cmbDC001071.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem177.FormatStyle.Alpha = 0
        UIComboBoxItem177.IsSeparator = False
        UIComboBoxItem177.Text = ""
        UIComboBoxItem177.Value = ""
        UIComboBoxItem178.FormatStyle.Alpha = 0
        UIComboBoxItem178.IsSeparator = False
        UIComboBoxItem178.Text = "B"
        UIComboBoxItem178.Value = "B"
        UIComboBoxItem179.FormatStyle.Alpha = 0
        UIComboBoxItem179.IsSeparator = False
        UIComboBoxItem179.Text = "C"
        UIComboBoxItem179.Value = "C"
        UIComboBoxItem180.FormatStyle.Alpha = 0
        UIComboBoxItem180.IsSeparator = False
        UIComboBoxItem180.Text = "D"
        UIComboBoxItem180.Value = "D"
        UIComboBoxItem181.FormatStyle.Alpha = 0
        UIComboBoxItem181.IsSeparator = False
        UIComboBoxItem181.Text = "E"
        UIComboBoxItem181.Value = "E"
        UIComboBoxItem182.FormatStyle.Alpha = 0
        UIComboBoxItem182.IsSeparator = False
        UIComboBoxItem182.Text = "F"
        UIComboBoxItem182.Value = "F"
        UIComboBoxItem183.FormatStyle.Alpha = 0
        UIComboBoxItem183.IsSeparator = False
        UIComboBoxItem183.Text = "G"
        UIComboBoxItem183.Value = "G"
        UIComboBoxItem184.FormatStyle.Alpha = 0
        UIComboBoxItem184.IsSeparator = False
        UIComboBoxItem184.Text = "H"
        UIComboBoxItem184.Value = "H"
        UIComboBoxItem185.FormatStyle.Alpha = 0
        UIComboBoxItem185.IsSeparator = False
        UIComboBoxItem185.Text = "L"
        UIComboBoxItem185.Value = "L"
        UIComboBoxItem186.FormatStyle.Alpha = 0
        UIComboBoxItem186.IsSeparator = False
        UIComboBoxItem186.Text = "M"
        UIComboBoxItem186.Value = "M"
        UIComboBoxItem187.FormatStyle.Alpha = 0
        UIComboBoxItem187.IsSeparator = False
        UIComboBoxItem187.Text = "N"
        UIComboBoxItem187.Value = "N"
        UIComboBoxItem188.FormatStyle.Alpha = 0
        UIComboBoxItem188.IsSeparator = False
        UIComboBoxItem188.Text = "P"
        UIComboBoxItem188.Value = "P"
        UIComboBoxItem189.FormatStyle.Alpha = 0
        UIComboBoxItem189.IsSeparator = False
        UIComboBoxItem189.Text = "Q"
        UIComboBoxItem189.Value = "Q"
        UIComboBoxItem190.FormatStyle.Alpha = 0
        UIComboBoxItem190.IsSeparator = False
        UIComboBoxItem190.Text = "Z"
        UIComboBoxItem190.Value = "Z"
        cmbDC001071.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem177, UIComboBoxItem178, UIComboBoxItem179, UIComboBoxItem180, UIComboBoxItem181, UIComboBoxItem182, UIComboBoxItem183, UIComboBoxItem184, UIComboBoxItem185, UIComboBoxItem186, UIComboBoxItem187, UIComboBoxItem188, UIComboBoxItem189, UIComboBoxItem190})
        cmbDC001071.Location = New System.Drawing.Point(9, 47)
        cmbDC001071.Name = "cmbDC001071"
        cmbDC001071.Size = New System.Drawing.Size(49, 20)
        cmbDC001071.TabIndex = 1
        cmbDC001071.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Label259.AutoSize = True
        Label259.Location = New System.Drawing.Point(6, 31)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(69, 13)
        Label259.TabIndex = 0
        Label259.Text = "71 - Qualifica"
        UiTabPageG13.Controls.Add(Me.UiGroupBox18)
        UiTabPageG13.Controls.Add(Me.UiGroupBox11)
        UiTabPageG13.Controls.Add(Me.UiGroupBox14)
        UiTabPageG13.Key = "UiTabPageG13"
        UiTabPageG13.Location = New System.Drawing.Point(1, 39)
        UiTabPageG13.Name = "UiTabPageG13"
        UiTabPageG13.Size = New System.Drawing.Size(868, 627)
        UiTabPageG13.TabStop = True
        UiTabPageG13.Text = "T.F.R. pag.13"
        '
        'UiGroupBox18
        '
        Me.UiGroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox18.Controls.Add(Me.Label534)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001834)
        Me.UiGroupBox18.Controls.Add(Me.Label533)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001832)
        Me.UiGroupBox18.Controls.Add(Me.Label529)
        Me.UiGroupBox18.Controls.Add(Me.Label530)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001833)
        Me.UiGroupBox18.Controls.Add(Me.Label531)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001831)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001830)
        Me.UiGroupBox18.Controls.Add(Me.Label532)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001828)
        Me.UiGroupBox18.Controls.Add(Me.Label528)
        Me.UiGroupBox18.Controls.Add(Me.Label527)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001829)
        Me.UiGroupBox18.Controls.Add(Me.Label526)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001827)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001826)
        Me.UiGroupBox18.Controls.Add(Me.Label525)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001825)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001824)
        Me.UiGroupBox18.Controls.Add(Me.Label524)
        Me.UiGroupBox18.Controls.Add(Me.Label523)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001823)
        Me.UiGroupBox18.Controls.Add(Me.Label520)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001B22)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001A22)
        Me.UiGroupBox18.Controls.Add(Me.Label521)
        Me.UiGroupBox18.Controls.Add(Me.Label522)
        Me.UiGroupBox18.Controls.Add(Me.Label514)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001B21)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001A21)
        Me.UiGroupBox18.Controls.Add(Me.Label515)
        Me.UiGroupBox18.Controls.Add(Me.Label516)
        Me.UiGroupBox18.Controls.Add(Me.Label505)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001B20)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001A20)
        Me.UiGroupBox18.Controls.Add(Me.Label506)
        Me.UiGroupBox18.Controls.Add(Me.Label507)
        Me.UiGroupBox18.Controls.Add(Me.Label503)
        Me.UiGroupBox18.Location = New System.Drawing.Point(7, 250)
        Me.UiGroupBox18.Name = "UiGroupBox18"
        Me.UiGroupBox18.Size = New System.Drawing.Size(844, 161)
        Me.UiGroupBox18.TabIndex = 2
        Me.UiGroupBox18.Text = "INDENNITÀ EQUIPOLLENTI ED ALTRE INDENNITÀ"
        Me.UiGroupBox18.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.[Default]
        '
        'Label534
        '
        Me.Label534.Location = New System.Drawing.Point(454, 106)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(253, 27)
        Me.Label534.TabIndex = 38
        Me.Label534.Text = "834 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001834
        '
        Me.txtDF001834.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001834.Location = New System.Drawing.Point(505, 136)
        Me.txtDF001834.MaxLength = 16
        Me.txtDF001834.Name = "txtDF001834"
        Me.txtDF001834.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001834.TabIndex = 39
        Me.txtDF001834.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label533
        '
        Me.Label533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(15, 89)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(368, 17)
        Me.Label533.TabIndex = 29
        Me.Label533.Text = "                                        Altre indennità                                             "
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001832
        '
        Me.txtDF001832.DecimalDigits = 2
        Me.txtDF001832.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001832.Location = New System.Drawing.Point(215, 136)
        Me.txtDF001832.Name = "txtDF001832"
        Me.txtDF001832.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001832.TabIndex = 35
        Me.txtDF001832.Text = "0,00"
        Me.txtDF001832.Value = 0.0R
        Me.txtDF001832.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001832.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.Color.Transparent
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(212, 106)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(101, 27)
        Me.Label529.TabIndex = 34
        Me.Label529.Text = "832 - Erogato in anni precedenti"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label530
        '
        Me.Label530.BackColor = System.Drawing.Color.Transparent
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(310, 106)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(73, 29)
        Me.Label530.TabIndex = 36
        Me.Label530.Text = "833 - Anno di ultima erog."
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001833
        '
        Me.txtDF001833.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001833.Location = New System.Drawing.Point(328, 136)
        Me.txtDF001833.MaxLength = 4
        Me.txtDF001833.Name = "txtDF001833"
        Me.txtDF001833.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001833.TabIndex = 37
        Me.txtDF001833.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001833.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label531
        '
        Me.Label531.BackColor = System.Drawing.Color.Transparent
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(170, 106)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(37, 27)
        Me.Label531.TabIndex = 32
        Me.Label531.Text = "831 - Titolo"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001831
        '
        Me.txtDF001831.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001831.Location = New System.Drawing.Point(170, 136)
        Me.txtDF001831.MaxLength = 1
        Me.txtDF001831.Name = "txtDF001831"
        Me.txtDF001831.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001831.TabIndex = 33
        Me.txtDF001831.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001831.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001830
        '
        Me.txtDF001830.DecimalDigits = 2
        Me.txtDF001830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001830.Location = New System.Drawing.Point(15, 136)
        Me.txtDF001830.Name = "txtDF001830"
        Me.txtDF001830.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001830.TabIndex = 31
        Me.txtDF001830.Text = "0,00"
        Me.txtDF001830.Value = 0.0R
        Me.txtDF001830.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001830.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label532
        '
        Me.Label532.BackColor = System.Drawing.Color.Transparent
        Me.Label532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(12, 106)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(152, 27)
        Me.Label532.TabIndex = 30
        Me.Label532.Text = "830 - Ammontare erogato nel 2020"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001828
        '
        Me.txtDF001828.DecimalDigits = 2
        Me.txtDF001828.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001828.Location = New System.Drawing.Point(662, 67)
        Me.txtDF001828.Name = "txtDF001828"
        Me.txtDF001828.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001828.TabIndex = 26
        Me.txtDF001828.Text = "0,00"
        Me.txtDF001828.Value = 0.0R
        Me.txtDF001828.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001828.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label528
        '
        Me.Label528.BackColor = System.Drawing.Color.Transparent
        Me.Label528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(659, 37)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(101, 27)
        Me.Label528.TabIndex = 25
        Me.Label528.Text = "828 - Erogato in anni precedenti"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.Color.Transparent
        Me.Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(757, 27)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(81, 39)
        Me.Label527.TabIndex = 27
        Me.Label527.Text = "829 - Anno di ultima erog."
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001829
        '
        Me.txtDF001829.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001829.Location = New System.Drawing.Point(775, 67)
        Me.txtDF001829.MaxLength = 4
        Me.txtDF001829.Name = "txtDF001829"
        Me.txtDF001829.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001829.TabIndex = 28
        Me.txtDF001829.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001829.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label526
        '
        Me.Label526.BackColor = System.Drawing.Color.Transparent
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(568, 39)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(88, 27)
        Me.Label526.TabIndex = 22
        Me.Label526.Text = "826 - Rate - 827"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001827
        '
        Me.txtDF001827.DecimalDigits = 0
        Me.txtDF001827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001827.FormatString = "0"
        Me.txtDF001827.Location = New System.Drawing.Point(615, 67)
        Me.txtDF001827.Name = "txtDF001827"
        Me.txtDF001827.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001827.TabIndex = 24
        Me.txtDF001827.Text = "0"
        Me.txtDF001827.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001827.Value = 0
        Me.txtDF001827.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001827.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001826
        '
        Me.txtDF001826.DecimalDigits = 0
        Me.txtDF001826.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001826.FormatString = "0"
        Me.txtDF001826.Location = New System.Drawing.Point(568, 67)
        Me.txtDF001826.Name = "txtDF001826"
        Me.txtDF001826.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001826.TabIndex = 23
        Me.txtDF001826.Text = "0"
        Me.txtDF001826.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001826.Value = 0
        Me.txtDF001826.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001826.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.Color.Transparent
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(525, 37)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(37, 27)
        Me.Label525.TabIndex = 20
        Me.Label525.Text = "825 - Titolo"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001825
        '
        Me.txtDF001825.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001825.Location = New System.Drawing.Point(525, 67)
        Me.txtDF001825.MaxLength = 1
        Me.txtDF001825.Name = "txtDF001825"
        Me.txtDF001825.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001825.TabIndex = 21
        Me.txtDF001825.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001825.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001824
        '
        Me.txtDF001824.DecimalDigits = 2
        Me.txtDF001824.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001824.Location = New System.Drawing.Point(370, 67)
        Me.txtDF001824.Name = "txtDF001824"
        Me.txtDF001824.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001824.TabIndex = 19
        Me.txtDF001824.Text = "0,00"
        Me.txtDF001824.Value = 0.0R
        Me.txtDF001824.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001824.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.Transparent
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(367, 37)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(152, 27)
        Me.Label524.TabIndex = 18
        Me.Label524.Text = "824 - Ammontare erogato nel 2020"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.Color.Transparent
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(326, 52)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(41, 14)
        Me.Label523.TabIndex = 16
        Me.Label523.Text = "%"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001823
        '
        Me.txtDF001823.DecimalDigits = 3
        Me.txtDF001823.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001823.Location = New System.Drawing.Point(316, 67)
        Me.txtDF001823.Name = "txtDF001823"
        Me.txtDF001823.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001823.TabIndex = 17
        Me.txtDF001823.Text = "0,000"
        Me.txtDF001823.Value = 0.0R
        Me.txtDF001823.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001823.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label520
        '
        Me.Label520.BackColor = System.Drawing.Color.Transparent
        Me.Label520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.Location = New System.Drawing.Point(269, 52)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(41, 14)
        Me.Label520.TabIndex = 14
        Me.Label520.Text = "mesi"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B22
        '
        Me.txtDF001B22.DecimalDigits = 0
        Me.txtDF001B22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B22.FormatString = "0"
        Me.txtDF001B22.Location = New System.Drawing.Point(269, 67)
        Me.txtDF001B22.Name = "txtDF001B22"
        Me.txtDF001B22.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B22.TabIndex = 15
        Me.txtDF001B22.Text = "0"
        Me.txtDF001B22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B22.Value = 0
        Me.txtDF001B22.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001B22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A22
        '
        Me.txtDF001A22.DecimalDigits = 0
        Me.txtDF001A22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A22.FormatString = "0"
        Me.txtDF001A22.Location = New System.Drawing.Point(222, 67)
        Me.txtDF001A22.Name = "txtDF001A22"
        Me.txtDF001A22.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A22.TabIndex = 13
        Me.txtDF001A22.Text = "0"
        Me.txtDF001A22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A22.Value = 0
        Me.txtDF001A22.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001A22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.Color.Transparent
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(222, 52)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(41, 14)
        Me.Label521.TabIndex = 12
        Me.Label521.Text = "anni"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.Transparent
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(219, 37)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(148, 15)
        Me.Label522.TabIndex = 11
        Me.Label522.Text = "822 - Tempo parziale - 823"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.Color.Transparent
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(156, 52)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(41, 14)
        Me.Label514.TabIndex = 9
        Me.Label514.Text = "mesi"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B21
        '
        Me.txtDF001B21.DecimalDigits = 0
        Me.txtDF001B21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B21.FormatString = "0"
        Me.txtDF001B21.Location = New System.Drawing.Point(156, 67)
        Me.txtDF001B21.Name = "txtDF001B21"
        Me.txtDF001B21.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B21.TabIndex = 10
        Me.txtDF001B21.Text = "0"
        Me.txtDF001B21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B21.Value = 0
        Me.txtDF001B21.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001B21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A21
        '
        Me.txtDF001A21.DecimalDigits = 0
        Me.txtDF001A21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A21.FormatString = "0"
        Me.txtDF001A21.Location = New System.Drawing.Point(109, 67)
        Me.txtDF001A21.Name = "txtDF001A21"
        Me.txtDF001A21.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A21.TabIndex = 8
        Me.txtDF001A21.Text = "0"
        Me.txtDF001A21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A21.Value = 0
        Me.txtDF001A21.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001A21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.Color.Transparent
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(109, 52)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(41, 14)
        Me.Label515.TabIndex = 7
        Me.Label515.Text = "anni"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.Color.Transparent
        Me.Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(106, 25)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(91, 27)
        Me.Label516.TabIndex = 6
        Me.Label516.Text = "821 - Periodo convenzionale"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label505
        '
        Me.Label505.BackColor = System.Drawing.Color.Transparent
        Me.Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(59, 52)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(41, 14)
        Me.Label505.TabIndex = 4
        Me.Label505.Text = "mesi"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B20
        '
        Me.txtDF001B20.DecimalDigits = 0
        Me.txtDF001B20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B20.FormatString = "0"
        Me.txtDF001B20.Location = New System.Drawing.Point(59, 67)
        Me.txtDF001B20.Name = "txtDF001B20"
        Me.txtDF001B20.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B20.TabIndex = 5
        Me.txtDF001B20.Text = "0"
        Me.txtDF001B20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B20.Value = 0
        Me.txtDF001B20.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001B20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A20
        '
        Me.txtDF001A20.DecimalDigits = 0
        Me.txtDF001A20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A20.FormatString = "0"
        Me.txtDF001A20.Location = New System.Drawing.Point(12, 67)
        Me.txtDF001A20.Name = "txtDF001A20"
        Me.txtDF001A20.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A20.TabIndex = 3
        Me.txtDF001A20.Text = "0"
        Me.txtDF001A20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A20.Value = 0
        Me.txtDF001A20.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001A20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.Color.Transparent
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(12, 52)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(41, 14)
        Me.Label506.TabIndex = 2
        Me.Label506.Text = "anni"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.Color.Transparent
        Me.Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.Location = New System.Drawing.Point(9, 25)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(91, 27)
        Me.Label507.TabIndex = 1
        Me.Label507.Text = "820 - Periodo di commisurazione"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label503
        '
        Me.Label503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(15, 8)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(797, 13)
        Me.Label503.TabIndex = 0
        Me.Label503.Text = resources.GetString("Label503.Text")
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiGroupBox11
        '
        Me.UiGroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox11.Controls.Add(Me.Label502)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001819)
        Me.UiGroupBox11.Controls.Add(Me.chkDF001818)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001817)
        Me.UiGroupBox11.Controls.Add(Me.Label501)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001816)
        Me.UiGroupBox11.Controls.Add(Me.Label500)
        Me.UiGroupBox11.Controls.Add(Me.Label264)
        Me.UiGroupBox11.Controls.Add(Me.Label499)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001815)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001814)
        Me.UiGroupBox11.Location = New System.Drawing.Point(7, 183)
        Me.UiGroupBox11.Name = "UiGroupBox11"
        Me.UiGroupBox11.Size = New System.Drawing.Size(844, 66)
        Me.UiGroupBox11.TabIndex = 1
        Me.UiGroupBox11.Text = "DATI RELATIVI AL RAPPORTO DI LAVORO"
        Me.UiGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.[Default]
        '
        'Label502
        '
        Me.Label502.Location = New System.Drawing.Point(587, 12)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(160, 27)
        Me.Label502.TabIndex = 9
        Me.Label502.Text = "819 - Operazioni straordinarie (codice fiscale del sostituto)"
        '
        'txtDF001819
        '
        Me.txtDF001819.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001819.Location = New System.Drawing.Point(587, 42)
        Me.txtDF001819.MaxLength = 16
        Me.txtDF001819.Name = "txtDF001819"
        Me.txtDF001819.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001819.TabIndex = 10
        Me.txtDF001819.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDF001818
        '
        Me.chkDF001818.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDF001818.Location = New System.Drawing.Point(474, 42)
        Me.chkDF001818.Name = "chkDF001818"
        Me.chkDF001818.Size = New System.Drawing.Size(119, 20)
        Me.chkDF001818.TabIndex = 8
        Me.chkDF001818.Text = "818 - Tempo deter."
        Me.chkDF001818.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDF001817
        '
        Me.txtDF001817.DecimalDigits = 0
        Me.txtDF001817.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001817.Location = New System.Drawing.Point(421, 42)
        Me.txtDF001817.Name = "txtDF001817"
        Me.txtDF001817.Size = New System.Drawing.Size(47, 20)
        Me.txtDF001817.TabIndex = 7
        Me.txtDF001817.Text = "0"
        Me.txtDF001817.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001817.Value = 0
        Me.txtDF001817.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericText
        Me.txtDF001817.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label501
        '
        Me.Label501.BackColor = System.Drawing.Color.Transparent
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.Location = New System.Drawing.Point(388, 12)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(111, 27)
        Me.Label501.TabIndex = 6
        Me.Label501.Text = "817 - Giorni di sospensione"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001816
        '
        Me.txtDF001816.DecimalDigits = 2
        Me.txtDF001816.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001816.Location = New System.Drawing.Point(257, 42)
        Me.txtDF001816.Name = "txtDF001816"
        Me.txtDF001816.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001816.TabIndex = 5
        Me.txtDF001816.Text = "0,00"
        Me.txtDF001816.Value = 0.0R
        Me.txtDF001816.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001816.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label500
        '
        Me.Label500.BackColor = System.Drawing.Color.Transparent
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(254, 12)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(152, 27)
        Me.Label500.TabIndex = 4
        Me.Label500.Text = "816 - Quota eccedente"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(125, 5)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(138, 34)
        Me.Label264.TabIndex = 2
        Me.Label264.Text = "815 - Data di cessazione rapporto di lavoro"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label499
        '
        Me.Label499.BackColor = System.Drawing.Color.Transparent
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(9, 5)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(118, 34)
        Me.Label499.TabIndex = 0
        Me.Label499.Text = "814 - Data di inizio rapporto di lavoro"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001815
        '
        Me.txtDF001815.Location = New System.Drawing.Point(133, 42)
        Me.txtDF001815.Mask = "00/00/0000"
        Me.txtDF001815.MaxLength = 10
        Me.txtDF001815.Name = "txtDF001815"
        Me.txtDF001815.Numeric = True
        Me.txtDF001815.Size = New System.Drawing.Size(118, 20)
        Me.txtDF001815.TabIndex = 3
        Me.txtDF001815.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001815.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001814
        '
        Me.txtDF001814.Location = New System.Drawing.Point(9, 42)
        Me.txtDF001814.Mask = "00/00/0000"
        Me.txtDF001814.MaxLength = 10
        Me.txtDF001814.Name = "txtDF001814"
        Me.txtDF001814.Numeric = True
        Me.txtDF001814.Size = New System.Drawing.Size(118, 20)
        Me.txtDF001814.TabIndex = 1
        Me.txtDF001814.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001814.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox14
        '
        Me.UiGroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox14.Controls.Add(Me.txtDF001808)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001813)
        Me.UiGroupBox14.Controls.Add(Me.Label478)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001812)
        Me.UiGroupBox14.Controls.Add(Me.Label479)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001811)
        Me.UiGroupBox14.Controls.Add(Me.Label480)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001810)
        Me.UiGroupBox14.Controls.Add(Me.Label481)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001809)
        Me.UiGroupBox14.Controls.Add(Me.Label482)
        Me.UiGroupBox14.Controls.Add(Me.Label483)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001807)
        Me.UiGroupBox14.Controls.Add(Me.Label484)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001806)
        Me.UiGroupBox14.Controls.Add(Me.Label485)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001805)
        Me.UiGroupBox14.Controls.Add(Me.Label486)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001804)
        Me.UiGroupBox14.Controls.Add(Me.Label487)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001803)
        Me.UiGroupBox14.Controls.Add(Me.Label488)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001802)
        Me.UiGroupBox14.Controls.Add(Me.Label489)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001801)
        Me.UiGroupBox14.Controls.Add(Me.Label490)
        Me.UiGroupBox14.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox14.Name = "UiGroupBox14"
        Me.UiGroupBox14.Size = New System.Drawing.Size(844, 179)
        Me.UiGroupBox14.TabIndex = 0
        Me.UiGroupBox14.Text = "TRATTAMENTO DI FINE RAPPORTO, ALTRE INDENNITÀ E SOMME SOGGETTE A TASSAZIONE SEPAR" & _
            "ATA"
        Me.UiGroupBox14.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.[Default]
        '
        'txtDF001808
        '
        Me.txtDF001808.DecimalDigits = 3
        Me.txtDF001808.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001808.Location = New System.Drawing.Point(370, 99)
        Me.txtDF001808.Name = "txtDF001808"
        Me.txtDF001808.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001808.TabIndex = 15
        Me.txtDF001808.Text = "0,000"
        Me.txtDF001808.Value = 0.0R
        Me.txtDF001808.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001808.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001813
        '
        Me.txtDF001813.DecimalDigits = 2
        Me.txtDF001813.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001813.Location = New System.Drawing.Point(319, 152)
        Me.txtDF001813.Name = "txtDF001813"
        Me.txtDF001813.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001813.TabIndex = 25
        Me.txtDF001813.Text = "0,00"
        Me.txtDF001813.Value = 0.0R
        Me.txtDF001813.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001813.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label478
        '
        Me.Label478.BackColor = System.Drawing.Color.Transparent
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(316, 122)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(152, 27)
        Me.Label478.TabIndex = 24
        Me.Label478.Text = "813 - TFR mat. dall’1/1/2007 e versato al fondo"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001812
        '
        Me.txtDF001812.DecimalDigits = 2
        Me.txtDF001812.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001812.Location = New System.Drawing.Point(164, 152)
        Me.txtDF001812.Name = "txtDF001812"
        Me.txtDF001812.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001812.TabIndex = 23
        Me.txtDF001812.Text = "0,00"
        Me.txtDF001812.Value = 0.0R
        Me.txtDF001812.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDF001812.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label479
        '
        Me.Label479.BackColor = System.Drawing.Color.Transparent
        Me.Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.Location = New System.Drawing.Point(161, 122)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(152, 27)
        Me.Label479.TabIndex = 22
        Me.Label479.Text = "812 - TFR mat. dall’1/1/2001 al 31/12/2006 e vers. al fondo"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001811
        '
        Me.txtDF001811.DecimalDigits = 2
        Me.txtDF001811.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001811.Location = New System.Drawing.Point(9, 152)
        Me.txtDF001811.Name = "txtDF001811"
        Me.txtDF001811.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001811.TabIndex = 21
        Me.txtDF001811.Text = "0,00"
        Me.txtDF001811.Value = 0.0R
        Me.txtDF001811.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
    End Sub

End Class

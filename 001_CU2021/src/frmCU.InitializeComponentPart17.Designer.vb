Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim UiComboBoxItem78 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem79 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem80 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem81 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem82 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem83 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem84 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem85 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem86 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem87 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem88 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem89 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem90 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem91 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem92 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem93 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem94 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem95 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem96 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Label226.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label225
        '
        Label225.BackColor = System.Drawing.Color.Transparent
        Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label225.Location = New System.Drawing.Point(517, 29)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(152, 16)
        Label225.TabIndex = 3
        Label225.Text = "8 - Tutti con l’esclusione di"
        Label225.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001007
        '
        chkDC001007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001007.Location = New System.Drawing.Point(297, 48)
        chkDC001007.Name = "chkDC001007"
        chkDC001007.Size = New System.Drawing.Size(20, 20)
        chkDC001007.TabIndex = 2
        chkDC001007.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label224
        '
        Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label224.Location = New System.Drawing.Point(280, 16)
        Label224.Name = "Label224"
        Label224.Size = New System.Drawing.Size(545, 13)
        Label224.TabIndex = 0
        Label224.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens                " & _
            "                        "
        Label224.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox26
        '
        UiGroupBox26.BackColor = System.Drawing.Color.Transparent
        UiGroupBox26.Controls.Add(txtDC001006)
        UiGroupBox26.Controls.Add(Label223)
        UiGroupBox26.Controls.Add(txtDC001005)
        UiGroupBox26.Controls.Add(Label222)
        UiGroupBox26.Controls.Add(txtDC001004)
        UiGroupBox26.Controls.Add(Label221)
        UiGroupBox26.Controls.Add(chkDC001003)
        UiGroupBox26.Controls.Add(chkDC001002)
        UiGroupBox26.Controls.Add(txtDC001001)
        UiGroupBox26.Controls.Add(Label220)
        UiGroupBox26.Location = New System.Drawing.Point(7, 3)
        UiGroupBox26.Name = "UiGroupBox26"
        UiGroupBox26.Size = New System.Drawing.Size(846, 51)
        UiGroupBox26.TabIndex = 0
        UiGroupBox26.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDC001006
        '
        txtDC001006.DecimalDigits = 2
        txtDC001006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001006.Location = New System.Drawing.Point(653, 26)
        txtDC001006.Name = "txtDC001006"
        txtDC001006.Size = New System.Drawing.Size(149, 20)
        txtDC001006.TabIndex = 9
        txtDC001006.Text = "0,00"
        txtDC001006.Value = 0R
        txtDC001006.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label223
        '
        Label223.BackColor = System.Drawing.Color.Transparent
        Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label223.Location = New System.Drawing.Point(611, 8)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(229, 15)
        Label223.TabIndex = 8
        Label223.Text = "6 - Contributi a carico del lavoratore trattenuti  "
        Label223.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001005
        '
        txtDC001005.DecimalDigits = 2
        txtDC001005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001005.Location = New System.Drawing.Point(456, 26)
        txtDC001005.Name = "txtDC001005"
        txtDC001005.Size = New System.Drawing.Size(149, 20)
        txtDC001005.TabIndex = 7
        txtDC001005.Text = "0,00"
        txtDC001005.Value = 0R
        txtDC001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label222
        '
        Label222.BackColor = System.Drawing.Color.Transparent
        Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label222.Location = New System.Drawing.Point(453, 8)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(152, 15)
        Label222.TabIndex = 6
        Label222.Text = "5 - Imponibile ai fini IVS"
        Label222.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001004
        '
        txtDC001004.DecimalDigits = 2
        txtDC001004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001004.Location = New System.Drawing.Point(301, 26)
        txtDC001004.Name = "txtDC001004"
        txtDC001004.Size = New System.Drawing.Size(149, 20)
        txtDC001004.TabIndex = 5
        txtDC001004.Text = "0,00"
        txtDC001004.Value = 0R
        txtDC001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label221
        '
        Label221.BackColor = System.Drawing.Color.Transparent
        Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label221.Location = New System.Drawing.Point(298, 8)
        Label221.Name = "Label221"
        Label221.Size = New System.Drawing.Size(152, 15)
        Label221.TabIndex = 4
        Label221.Text = "4 - Imponibile previdenziale"
        Label221.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001003
        '
        chkDC001003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001003.Location = New System.Drawing.Point(195, 26)
        chkDC001003.Name = "chkDC001003"
        chkDC001003.Size = New System.Drawing.Size(53, 20)
        chkDC001003.TabIndex = 3
        chkDC001003.Text = "3 - Altro"
        chkDC001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001002
        '
        chkDC001002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001002.Location = New System.Drawing.Point(119, 26)
        chkDC001002.Name = "chkDC001002"
        chkDC001002.Size = New System.Drawing.Size(70, 20)
        chkDC001002.TabIndex = 2
        chkDC001002.Text = "2 - INPS"
        chkDC001002.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtDC001001
        '
        txtDC001001.DecimalDigits = 0
        txtDC001001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001001.FormatString = "0000000000"
        txtDC001001.Location = New System.Drawing.Point(18, 26)
        txtDC001001.MaxLength = 10
        txtDC001001.Name = "txtDC001001"
        txtDC001001.Size = New System.Drawing.Size(95, 20)
        txtDC001001.TabIndex = 1
        txtDC001001.Text = "0000000000"
        txtDC001001.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001001.Value = 0L
        txtDC001001.ValueType = Janus.Windows.GridEX.NumericEditValueType.LongInteger
        txtDC001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label220
        '
        Label220.BackColor = System.Drawing.Color.Transparent
        Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label220.Location = New System.Drawing.Point(6, 8)
        Label220.Name = "Label220"
        Label220.Size = New System.Drawing.Size(124, 15)
        Label220.TabIndex = 0
        Label220.Text = "1 -Matricola azienda"
        Label220.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG12
        '
        UiTabPageG12.Controls.Add(UiGroupBox36)
        UiTabPageG12.Controls.Add(UiGroupBox65)
        UiTabPageG12.Controls.Add(UiGroupBox17)
        UiTabPageG12.Controls.Add(UiGroupBox39)
        UiTabPageG12.Key = "UiTabPageG12"
        UiTabPageG12.Location = New System.Drawing.Point(1, 39)
        UiTabPageG12.Name = "UiTabPageG12"
        UiTabPageG12.Size = New System.Drawing.Size(868, 627)
        UiTabPageG12.TabStop = True
        UiTabPageG12.Text = "PREVIDENZIALI ED ASSICURATIVI INAIL pag.12"
        '
        'UiGroupBox36
        '
        UiGroupBox36.BackColor = System.Drawing.Color.Transparent
        UiGroupBox36.Controls.Add(Label662)
        UiGroupBox36.Controls.Add(txtDC001052)
        UiGroupBox36.Controls.Add(Label661)
        UiGroupBox36.Controls.Add(cmbDC001051)
        UiGroupBox36.Controls.Add(txtDC001048)
        UiGroupBox36.Controls.Add(Label239)
        UiGroupBox36.Controls.Add(txtDC001047)
        UiGroupBox36.Controls.Add(Label230)
        UiGroupBox36.Controls.Add(txtDC001046)
        UiGroupBox36.Controls.Add(Label234)
        UiGroupBox36.Controls.Add(txtDC001045)
        UiGroupBox36.Controls.Add(Label238)
        UiGroupBox36.Controls.Add(chkDC001050_12)
        UiGroupBox36.Controls.Add(chkDC001050_11)
        UiGroupBox36.Controls.Add(chkDC001050_10)
        UiGroupBox36.Controls.Add(chkDC001050_9)
        UiGroupBox36.Controls.Add(chkDC001050_8)
        UiGroupBox36.Controls.Add(chkDC001050_7)
        UiGroupBox36.Controls.Add(chkDC001050_6)
        UiGroupBox36.Controls.Add(chkDC001050_5)
        UiGroupBox36.Controls.Add(chkDC001050_4)
        UiGroupBox36.Controls.Add(chkDC001050_3)
        UiGroupBox36.Controls.Add(chkDC001050_2)
        UiGroupBox36.Controls.Add(chkDC001050_1)
        UiGroupBox36.Controls.Add(Label227)
        UiGroupBox36.Controls.Add(Label228)
        UiGroupBox36.Controls.Add(chkDC001049)
        UiGroupBox36.Controls.Add(Label229)
        UiGroupBox36.Location = New System.Drawing.Point(7, 3)
        UiGroupBox36.Name = "UiGroupBox36"
        UiGroupBox36.Size = New System.Drawing.Size(854, 123)
        UiGroupBox36.TabIndex = 0
        UiGroupBox36.Text = "SEZIONE 3 INPS GESTIONE SEPARATA PARASUBORDINATI"
        UiGroupBox36.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label662
        '
        Label662.AutoSize = True
        Label662.Location = New System.Drawing.Point(652, 85)
        Label662.Name = "Label662"
        Label662.Size = New System.Drawing.Size(168, 13)
        Label662.TabIndex = 26
        Label662.Text = "52 - Codice fiscale PPAA/Azienda"
        '
        'txtDC001052
        '
        txtDC001052.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001052.Location = New System.Drawing.Point(655, 101)
        txtDC001052.MaxLength = 16
        txtDC001052.Name = "txtDC001052"
        txtDC001052.Size = New System.Drawing.Size(160, 20)
        txtDC001052.TabIndex = 27
        txtDC001052.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label661
        '
        Label661.BackColor = System.Drawing.Color.Transparent
        Label661.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label661.Location = New System.Drawing.Point(582, 71)
        Label661.Name = "Label661"
        Label661.Size = New System.Drawing.Size(62, 27)
        Label661.TabIndex = 24
        Label661.Text = "51 - Tipo rapporto"
        Label661.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDC001051
        '
        cmbDC001051.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem78.FormatStyle.Alpha = 0
        UiComboBoxItem78.IsSeparator = False
        UiComboBoxItem78.Text = ""
        UiComboBoxItem78.Value = ""
        UiComboBoxItem79.FormatStyle.Alpha = 0
        UiComboBoxItem79.IsSeparator = False
        UiComboBoxItem79.Text = "1A"
        UiComboBoxItem79.Value = "1A"
        UiComboBoxItem80.FormatStyle.Alpha = 0
        UiComboBoxItem80.IsSeparator = False
        UiComboBoxItem80.Text = "1E"
        UiComboBoxItem80.Value = "1E"
        UiComboBoxItem81.FormatStyle.Alpha = 0
        UiComboBoxItem81.IsSeparator = False
        UiComboBoxItem81.Text = "1B"
        UiComboBoxItem81.Value = "1B"
        UiComboBoxItem82.FormatStyle.Alpha = 0
        UiComboBoxItem82.IsSeparator = False
        UiComboBoxItem82.Text = "1C"
        UiComboBoxItem82.Value = "1C"
        UiComboBoxItem83.FormatStyle.Alpha = 0
        UiComboBoxItem83.IsSeparator = False
        UiComboBoxItem83.Text = "1D"
        UiComboBoxItem83.Value = "1D"
        UiComboBoxItem84.FormatStyle.Alpha = 0
        UiComboBoxItem84.IsSeparator = False
        UiComboBoxItem84.Text = "02"
        UiComboBoxItem84.Value = "02"
        UiComboBoxItem85.FormatStyle.Alpha = 0
        UiComboBoxItem85.IsSeparator = False
        UiComboBoxItem85.Text = "03"
        UiComboBoxItem85.Value = "03"
        UiComboBoxItem86.FormatStyle.Alpha = 0
        UiComboBoxItem86.IsSeparator = False
        UiComboBoxItem86.Text = "04"
        UiComboBoxItem86.Value = "04"
        UiComboBoxItem87.FormatStyle.Alpha = 0
        UiComboBoxItem87.IsSeparator = False
        UiComboBoxItem87.Text = "05"
        UiComboBoxItem87.Value = "05"
        UiComboBoxItem88.FormatStyle.Alpha = 0
        UiComboBoxItem88.IsSeparator = False
        UiComboBoxItem88.Text = "06"
        UiComboBoxItem88.Value = "06"
        UiComboBoxItem89.FormatStyle.Alpha = 0
        UiComboBoxItem89.IsSeparator = False
        UiComboBoxItem89.Text = "07"
        UiComboBoxItem89.Value = "07"
        UiComboBoxItem90.FormatStyle.Alpha = 0
        UiComboBoxItem90.IsSeparator = False
        UiComboBoxItem90.Text = "09"
        UiComboBoxItem90.Value = "09"
        UiComboBoxItem91.FormatStyle.Alpha = 0
        UiComboBoxItem91.IsSeparator = False
        UiComboBoxItem91.Text = "11"
        UiComboBoxItem91.Value = "11"
        UiComboBoxItem92.FormatStyle.Alpha = 0
        UiComboBoxItem92.IsSeparator = False
        UiComboBoxItem92.Text = "14"
        UiComboBoxItem92.Value = "14"
        UiComboBoxItem93.FormatStyle.Alpha = 0
        UiComboBoxItem93.IsSeparator = False
        UiComboBoxItem93.Text = "17"
        UiComboBoxItem93.Value = "17"
        UiComboBoxItem94.FormatStyle.Alpha = 0
        UiComboBoxItem94.IsSeparator = False
        UiComboBoxItem94.Text = "18"
        UiComboBoxItem94.Value = "18"
        UiComboBoxItem95.FormatStyle.Alpha = 0
        UiComboBoxItem95.IsSeparator = False
        UiComboBoxItem95.Text = "98"
        UiComboBoxItem95.Value = "98"
        UiComboBoxItem96.FormatStyle.Alpha = 0
        UiComboBoxItem96.IsSeparator = False
        UiComboBoxItem96.Text = "99"
        UiComboBoxItem96.Value = "99"
        cmbDC001051.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem78, UiComboBoxItem79, UiComboBoxItem80, UiComboBoxItem81, UiComboBoxItem82, UiComboBoxItem83, UiComboBoxItem84, UiComboBoxItem85, UiComboBoxItem86, UiComboBoxItem87, UiComboBoxItem88, UiComboBoxItem89, UiComboBoxItem90, UiComboBoxItem91, UiComboBoxItem92, UiComboBoxItem93, UiComboBoxItem94, UiComboBoxItem95, UiComboBoxItem96})
        cmbDC001051.Location = New System.Drawing.Point(583, 101)
        cmbDC001051.Name = "cmbDC001051"
        cmbDC001051.Size = New System.Drawing.Size(49, 20)
        cmbDC001051.TabIndex = 25
        cmbDC001051.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtDC001048
        '
        txtDC001048.DecimalDigits = 2
        txtDC001048.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001048.Location = New System.Drawing.Point(474, 46)
        txtDC001048.Name = "txtDC001048"
        txtDC001048.Size = New System.Drawing.Size(149, 20)
        txtDC001048.TabIndex = 7
        txtDC001048.Text = "0,00"
        txtDC001048.Value = 0R
        txtDC001048.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001048.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label239
        '
        Label239.BackColor = System.Drawing.Color.Transparent
        Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label239.Location = New System.Drawing.Point(471, 16)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(152, 27)
        Label239.TabIndex = 6
        Label239.Text = "48 - Contributi versati"
        Label239.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001047
        '
        txtDC001047.DecimalDigits = 2
        txtDC001047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001047.Location = New System.Drawing.Point(319, 46)
        txtDC001047.Name = "txtDC001047"
        txtDC001047.Size = New System.Drawing.Size(149, 20)
        txtDC001047.TabIndex = 5
        txtDC001047.Text = "0,00"
        txtDC001047.Value = 0R
        txtDC001047.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001047.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label230
        '
        Label230.BackColor = System.Drawing.Color.Transparent
        Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label230.Location = New System.Drawing.Point(316, 16)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(152, 27)
        Label230.TabIndex = 4
        Label230.Text = "47 - Contributi a carico del lavoratore"
        Label230.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001046
        '
        txtDC001046.DecimalDigits = 2
        txtDC001046.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001046.Location = New System.Drawing.Point(164, 46)
        txtDC001046.Name = "txtDC001046"
        txtDC001046.Size = New System.Drawing.Size(149, 20)
        txtDC001046.TabIndex = 3
        txtDC001046.Text = "0,00"
        txtDC001046.Value = 0R
        txtDC001046.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001046.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label234
        '
        Label234.BackColor = System.Drawing.Color.Transparent
        Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label234.Location = New System.Drawing.Point(161, 16)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(152, 27)
        Label234.TabIndex = 2
        Label234.Text = "46 - Contributi dovuti"
        Label234.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001045
        '
        txtDC001045.DecimalDigits = 2
        txtDC001045.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001045.Location = New System.Drawing.Point(9, 46)
        txtDC001045.Name = "txtDC001045"
        txtDC001045.Size = New System.Drawing.Size(149, 20)
        txtDC001045.TabIndex = 1
        txtDC001045.Text = "0,00"
        txtDC001045.Value = 0R
        txtDC001045.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001045.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label238
        '
        Label238.BackColor = System.Drawing.Color.Transparent
        Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label238.Location = New System.Drawing.Point(6, 16)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(152, 27)
        Label238.TabIndex = 0
        Label238.Text = "45 - Compensi corrisposti al parasubordinato"
        Label238.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001050_12
        '
        chkDC001050_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_12.Location = New System.Drawing.Point(518, 101)
        chkDC001050_12.Name = "chkDC001050_12"
        chkDC001050_12.Size = New System.Drawing.Size(34, 20)
        chkDC001050_12.TabIndex = 23
        chkDC001050_12.Text = "D"
        chkDC001050_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_11
        '
        chkDC001050_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_11.Location = New System.Drawing.Point(478, 101)
        chkDC001050_11.Name = "chkDC001050_11"
        chkDC001050_11.Size = New System.Drawing.Size(34, 20)
        chkDC001050_11.TabIndex = 22
        chkDC001050_11.Text = "N"
        chkDC001050_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_10
        '
        chkDC001050_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_10.Location = New System.Drawing.Point(438, 101)
        chkDC001050_10.Name = "chkDC001050_10"
        chkDC001050_10.Size = New System.Drawing.Size(34, 20)
        chkDC001050_10.TabIndex = 21
        chkDC001050_10.Text = "O"
        chkDC001050_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_9
        '
        chkDC001050_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_9.Location = New System.Drawing.Point(402, 101)
        chkDC001050_9.Name = "chkDC001050_9"
        chkDC001050_9.Size = New System.Drawing.Size(34, 20)
        chkDC001050_9.TabIndex = 20
        chkDC001050_9.Text = "S"
        chkDC001050_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_8
        '
        chkDC001050_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_8.Location = New System.Drawing.Point(362, 101)
        chkDC001050_8.Name = "chkDC001050_8"
        chkDC001050_8.Size = New System.Drawing.Size(34, 20)
        chkDC001050_8.TabIndex = 19
        chkDC001050_8.Text = "A"
        chkDC001050_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_7
        '
        chkDC001050_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_7.Location = New System.Drawing.Point(322, 101)
        chkDC001050_7.Name = "chkDC001050_7"
        chkDC001050_7.Size = New System.Drawing.Size(34, 20)
        chkDC001050_7.TabIndex = 18
        chkDC001050_7.Text = "L"
        chkDC001050_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_6
        '
        chkDC001050_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_6.Location = New System.Drawing.Point(282, 101)
        chkDC001050_6.Name = "chkDC001050_6"
        chkDC001050_6.Size = New System.Drawing.Size(34, 20)
        chkDC001050_6.TabIndex = 17
        chkDC001050_6.Text = "G"
        chkDC001050_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_5
        '
        chkDC001050_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_5.Location = New System.Drawing.Point(242, 101)
        chkDC001050_5.Name = "chkDC001050_5"
        chkDC001050_5.Size = New System.Drawing.Size(34, 20)
        chkDC001050_5.TabIndex = 16
        chkDC001050_5.Text = "M"
        chkDC001050_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_4
        '
        chkDC001050_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_4.Location = New System.Drawing.Point(202, 101)
        chkDC001050_4.Name = "chkDC001050_4"
        chkDC001050_4.Size = New System.Drawing.Size(34, 20)
        chkDC001050_4.TabIndex = 14
        chkDC001050_4.Text = "A"
        chkDC001050_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_3
        '
        chkDC001050_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_3.Location = New System.Drawing.Point(162, 101)
        chkDC001050_3.Name = "chkDC001050_3"
        chkDC001050_3.Size = New System.Drawing.Size(34, 20)
        chkDC001050_3.TabIndex = 13
        chkDC001050_3.Text = "M"
        chkDC001050_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_2
        '
        chkDC001050_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_2.Location = New System.Drawing.Point(122, 101)
        chkDC001050_2.Name = "chkDC001050_2"
        chkDC001050_2.Size = New System.Drawing.Size(34, 20)
        chkDC001050_2.TabIndex = 12
        chkDC001050_2.Text = "F"
        chkDC001050_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001050_1
        '
        chkDC001050_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001050_1.Location = New System.Drawing.Point(82, 101)
        chkDC001050_1.Name = "chkDC001050_1"
        chkDC001050_1.Size = New System.Drawing.Size(34, 20)
        chkDC001050_1.TabIndex = 11
        chkDC001050_1.Text = "G"
        chkDC001050_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label227
        '
        Label227.BackColor = System.Drawing.Color.Transparent
        Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label227.Location = New System.Drawing.Point(7, 82)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(51, 16)
        Label227.TabIndex = 9
        Label227.Text = "49 - Tutti"
        Label227.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label228
        '
        Label228.BackColor = System.Drawing.Color.Transparent
        Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label228.Location = New System.Drawing.Point(244, 82)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(152, 16)
        Label228.TabIndex = 15
        Label228.Text = "50 - Tutti con l’esclusione di"
        Label228.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001049
        '
        chkDC001049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001049.Location = New System.Drawing.Point(24, 101)
        chkDC001049.Name = "chkDC001049"
        chkDC001049.Size = New System.Drawing.Size(20, 20)
        chkDC001049.TabIndex = 10
        chkDC001049.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label229
        '
        Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label229.Location = New System.Drawing.Point(7, 69)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(545, 13)
        Label229.TabIndex = 8
        Label229.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens                " & _
            "                        "
        Label229.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox65
        '
        UiGroupBox65.BackColor = System.Drawing.Color.Transparent
        UiGroupBox65.Controls.Add(txtDC001055)
        UiGroupBox65.Controls.Add(Label827)
        UiGroupBox65.Controls.Add(txtDC001053)
        UiGroupBox65.Controls.Add(Label155)
        UiGroupBox65.Controls.Add(txtDC001054)
        UiGroupBox65.Controls.Add(Label421)
        UiGroupBox65.Controls.Add(Label154)
        UiGroupBox65.Location = New System.Drawing.Point(7, 132)
        UiGroupBox65.Name = "UiGroupBox65"
        UiGroupBox65.Size = New System.Drawing.Size(854, 70)
        UiGroupBox65.TabIndex = 2
        UiGroupBox65.Text = "SEZIONE 4 INPS SOCI COOPERATIVE ARTIGIANE"
        UiGroupBox65.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDC001055
        '
        txtDC001055.DecimalDigits = 2
        txtDC001055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001055.Location = New System.Drawing.Point(281, 45)
        txtDC001055.Name = "txtDC001055"
        txtDC001055.Size = New System.Drawing.Size(149, 20)
        txtDC001055.TabIndex = 6
        txtDC001055.Text = "0,00"
        txtDC001055.Value = 0R
        txtDC001055.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001055.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label827
        '
        Label827.BackColor = System.Drawing.Color.Transparent
        Label827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label827.Location = New System.Drawing.Point(278, 15)
        Label827.Name = "Label827"
        Label827.Size = New System.Drawing.Size(152, 27)
        Label827.TabIndex = 5
        Label827.Text = "55 - Reddito"
        Label827.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001053
        '
        txtDC001053.Location = New System.Drawing.Point(47, 45)
        txtDC001053.Mask = "00/0000"
        txtDC001053.MaxLength = 10
        txtDC001053.Name = "txtDC001053"
        txtDC001053.Numeric = True
        txtDC001053.Size = New System.Drawing.Size(46, 20)
        txtDC001053.TabIndex = 2
        txtDC001053.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001053.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.Location = New System.Drawing.Point(143, 29)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(91, 13)
        Label155.TabIndex = 3
        Label155.Text = "54 - Al MM/AAAA"
        '
        'txtDC001054
        '
        txtDC001054.Location = New System.Drawing.Point(160, 45)
        txtDC001054.Mask = "00/0000"
        txtDC001054.MaxLength = 10
        txtDC001054.Name = "txtDC001054"
        txtDC001054.Numeric = True
        txtDC001054.Size = New System.Drawing.Size(46, 20)
        txtDC001054.TabIndex = 4
        txtDC001054.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001054.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label421
        '
        Label421.AutoSize = True
        Label421.Location = New System.Drawing.Point(30, 29)
        Label421.Name = "Label421"
        Label421.Size = New System.Drawing.Size(98, 13)
        Label421.TabIndex = 1
        Label421.Text = "53 - Dal MM/AAAA"
        '
        'Label154
        '
        Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.Location = New System.Drawing.Point(6, 16)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(255, 13)
        Label154.TabIndex = 0
        Label154.Text = "                         PERIODO                         "
        Label154.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox17
        '
        UiGroupBox17.BackColor = System.Drawing.Color.Transparent
        UiGroupBox17.Controls.Add(Label519)
        UiGroupBox17.Controls.Add(cmbDC001059)
        UiGroupBox17.Controls.Add(Label518)
        UiGroupBox17.Controls.Add(txtDC001058)
        UiGroupBox17.Controls.Add(txtDC001065)
        UiGroupBox17.Controls.Add(Label504)
        UiGroupBox17.Controls.Add(Label508)
        UiGroupBox17.Controls.Add(txtDC001057)
        UiGroupBox17.Controls.Add(Label509)
        UiGroupBox17.Controls.Add(txtDC001056)
        UiGroupBox17.Controls.Add(txtDC001063)
        UiGroupBox17.Controls.Add(Label510)
        UiGroupBox17.Controls.Add(txtDC001062)
        UiGroupBox17.Controls.Add(Label511)
        UiGroupBox17.Controls.Add(txtDC001061)
        UiGroupBox17.Controls.Add(Label512)
        UiGroupBox17.Controls.Add(txtDC001060)
        UiGroupBox17.Controls.Add(Label513)
        UiGroupBox17.Controls.Add(chkDC001064)
        UiGroupBox17.Location = New System.Drawing.Point(7, 208)
        UiGroupBox17.Name = "UiGroupBox17"
        UiGroupBox17.Size = New System.Drawing.Size(854, 157)
        UiGroupBox17.TabIndex = 1
        UiGroupBox17.Text = "SEZIONE 5 ALTRI ENTI"
        UiGroupBox17.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label519
        '
        Label519.AutoSize = True
        Label519.Location = New System.Drawing.Point(172, 60)
        Label519.Name = "Label519"
        Label519.Size = New System.Drawing.Size(73, 13)
        Label519.TabIndex = 6
        Label519.Text = "59 - Categoria"
        '
        'cmbDC001059
        '
        cmbDC001059.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbDC001059.Location = New System.Drawing.Point(172, 76)
        cmbDC001059.Name = "cmbDC001059"
        cmbDC001059.Size = New System.Drawing.Size(160, 20)
        cmbDC001059.TabIndex = 7
        cmbDC001059.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label518
        '
        Label518.AutoSize = True
        Label518.Location = New System.Drawing.Point(6, 60)
        Label518.Name = "Label518"
        Label518.Size = New System.Drawing.Size(101, 13)
        Label518.TabIndex = 4
        Label518.Text = "58 - Codice azienda"
        '
        'txtDC001058
        '
        txtDC001058.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001058.Location = New System.Drawing.Point(6, 76)
        txtDC001058.MaxLength = 16
        txtDC001058.Name = "txtDC001058"
        txtDC001058.Size = New System.Drawing.Size(160, 20)
        txtDC001058.TabIndex = 5
        txtDC001058.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001065
        '
        txtDC001065.DecimalDigits = 2
        txtDC001065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001065.Location = New System.Drawing.Point(448, 131)
        txtDC001065.Name = "txtDC001065"
        txtDC001065.Size = New System.Drawing.Size(149, 20)
        txtDC001065.TabIndex = 18
        txtDC001065.Text = "0,00"
        txtDC001065.Value = 0R
        txtDC001065.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001065.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label504
        '
        Label504.BackColor = System.Drawing.Color.Transparent
        Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label504.Location = New System.Drawing.Point(445, 101)
        Label504.Name = "Label504"
        Label504.Size = New System.Drawing.Size(152, 27)
        Label504.TabIndex = 17
        Label504.Text = "65 - Importo altri contributi"
        Label504.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label508
        '
        Label508.AutoSize = True
        Label508.Location = New System.Drawing.Point(196, 21)
        Label508.Name = "Label508"
        Label508.Size = New System.Drawing.Size(191, 13)
        Label508.TabIndex = 2
        Label508.Text = "57 - Denominazione Ente previdenziale"
        '
        'txtDC001057
        '
        txtDC001057.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001057.Location = New System.Drawing.Point(196, 37)
        txtDC001057.MaxLength = 50
        txtDC001057.Name = "txtDC001057"
        txtDC001057.Size = New System.Drawing.Size(500, 20)
        txtDC001057.TabIndex = 3
        txtDC001057.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label509
        '
        Label509.AutoSize = True
        Label509.Location = New System.Drawing.Point(6, 21)
        Label509.Name = "Label509"
        Label509.Size = New System.Drawing.Size(184, 13)
        Label509.TabIndex = 0
        Label509.Text = "56 - Codice fiscale Ente previdenziale"
        '
        'txtDC001056
        '
        txtDC001056.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001056.Location = New System.Drawing.Point(6, 37)
        txtDC001056.MaxLength = 16
        txtDC001056.Name = "txtDC001056"
        txtDC001056.Size = New System.Drawing.Size(160, 20)
        txtDC001056.TabIndex = 1
        txtDC001056.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001063
        '
        txtDC001063.DecimalDigits = 2
        txtDC001063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001063.Location = New System.Drawing.Point(172, 131)
        txtDC001063.Name = "txtDC001063"
        txtDC001063.Size = New System.Drawing.Size(149, 20)
        txtDC001063.TabIndex = 15
        txtDC001063.Text = "0,00"
        txtDC001063.Value = 0R
        txtDC001063.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001063.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label510
        '
        Label510.BackColor = System.Drawing.Color.Transparent
        Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label510.Location = New System.Drawing.Point(169, 101)
        Label510.Name = "Label510"
        Label510.Size = New System.Drawing.Size(152, 27)
        Label510.TabIndex = 14
        Label510.Text = "63 - Contributi versati"
        Label510.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001062
        '
        txtDC001062.DecimalDigits = 2
        txtDC001062.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001062.Location = New System.Drawing.Point(6, 131)
        txtDC001062.Name = "txtDC001062"
        txtDC001062.Size = New System.Drawing.Size(160, 20)
        txtDC001062.TabIndex = 13
        txtDC001062.Text = "0,00"
        txtDC001062.Value = 0R
        txtDC001062.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001062.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label511
        '
        Label511.BackColor = System.Drawing.Color.Transparent
        Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label511.Location = New System.Drawing.Point(14, 101)
        Label511.Name = "Label511"
        Label511.Size = New System.Drawing.Size(152, 27)
        Label511.TabIndex = 12
        Label511.Text = "62 - Contributi a carico del lavoratore trattenuti"
        Label511.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001061
        '
        txtDC001061.DecimalDigits = 2
        txtDC001061.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001061.Location = New System.Drawing.Point(495, 76)
        txtDC001061.Name = "txtDC001061"
        txtDC001061.Size = New System.Drawing.Size(149, 20)
        txtDC001061.TabIndex = 11
        txtDC001061.Text = "0,00"
        txtDC001061.Value = 0R
        txtDC001061.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001061.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label512
        '
        Label512.BackColor = System.Drawing.Color.Transparent
        Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label512.Location = New System.Drawing.Point(493, 58)
        Label512.Name = "Label512"
        Label512.Size = New System.Drawing.Size(152, 15)
        Label512.TabIndex = 10
        Label512.Text = "61 - Contributi dovuti"
        Label512.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001060
        '
        txtDC001060.DecimalDigits = 2
        txtDC001060.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001060.Location = New System.Drawing.Point(338, 76)
        txtDC001060.Name = "txtDC001060"
        txtDC001060.Size = New System.Drawing.Size(149, 20)
        txtDC001060.TabIndex = 9
        txtDC001060.Text = "0,00"
        txtDC001060.Value = 0R
        txtDC001060.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        txtDC001060.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label513
        '
        Label513.BackColor = System.Drawing.Color.Transparent
        Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label513.Location = New System.Drawing.Point(335, 58)
        Label513.Name = "Label513"
        Label513.Size = New System.Drawing.Size(152, 15)
        Label513.TabIndex = 8
        Label513.Text = "60 - Imponibile previdenziale"
        Label513.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001064
        '
        chkDC001064.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001064.Location = New System.Drawing.Point(327, 131)
        chkDC001064.Name = "chkDC001064"
        chkDC001064.Size = New System.Drawing.Size(115, 20)
        chkDC001064.TabIndex = 16
        chkDC001064.Text = "64 - Altri contributi"
        chkDC001064.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox39
        '
        UiGroupBox39.BackColor = System.Drawing.Color.Transparent
        UiGroupBox39.Controls.Add(txtDC001072)
        UiGroupBox39.Controls.Add(chkDC001076)
        UiGroupBox39.Controls.Add(Label263)
        UiGroupBox39.Controls.Add(txtDC001075)
        UiGroupBox39.Controls.Add(txtDC001073)
        UiGroupBox39.Controls.Add(Label262)
        UiGroupBox39.Controls.Add(txtDC001074)
        UiGroupBox39.Controls.Add(Label261)
        UiGroupBox39.Controls.Add(Label260)
        UiGroupBox39.Controls.Add(cmbDC001071)
        UiGroupBox39.Controls.Add(Label259)
        UiGroupBox39.Location = New System.Drawing.Point(7, 366)
        UiGroupBox39.Name = "UiGroupBox39"
        UiGroupBox39.Size = New System.Drawing.Size(854, 84)
        UiGroupBox39.TabIndex = 3
        UiGroupBox39.Text = "DATI ASSICURATIVI INAIL"
        UiGroupBox39.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDC001072
        '
        txtDC001072.DecimalDigits = 0
    End Sub

End Class

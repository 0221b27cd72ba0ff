Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.txtDF001905.Location = New System.Drawing.Point(393, 98)
        Me.txtDF001905.Name = "txtDF001905"
        Me.txtDF001905.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001905.TabIndex = 27
        Me.txtDF001905.Text = "0,00"
        Me.txtDF001905.Value = 0.0R
        Me.txtDF001905.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001905.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label621
        '
        Me.Label621.BackColor = System.Drawing.Color.Transparent
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.Location = New System.Drawing.Point(392, 66)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(95, 29)
        Me.Label621.TabIndex = 26
        Me.Label621.Text = "905 - Ritenute operate nel 2020"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001904
        '
        Me.txtDF001904.DecimalDigits = 2
        Me.txtDF001904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001904.Location = New System.Drawing.Point(293, 99)
        Me.txtDF001904.Name = "txtDF001904"
        Me.txtDF001904.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001904.TabIndex = 25
        Me.txtDF001904.Text = "0,00"
        Me.txtDF001904.Value = 0.0R
        Me.txtDF001904.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001904.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label620
        '
        Me.Label620.BackColor = System.Drawing.Color.Transparent
        Me.Label620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.Location = New System.Drawing.Point(276, 67)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(111, 29)
        Me.Label620.TabIndex = 24
        Me.Label620.Text = "904 - Ritenute di anni precedenti sospese"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001903
        '
        Me.txtDF001903.DecimalDigits = 2
        Me.txtDF001903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001903.Location = New System.Drawing.Point(158, 100)
        Me.txtDF001903.Name = "txtDF001903"
        Me.txtDF001903.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001903.TabIndex = 23
        Me.txtDF001903.Text = "0,00"
        Me.txtDF001903.Value = 0.0R
        Me.txtDF001903.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001903.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label619
        '
        Me.Label619.BackColor = System.Drawing.Color.Transparent
        Me.Label619.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.Location = New System.Drawing.Point(147, 67)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(123, 29)
        Me.Label619.TabIndex = 22
        Me.Label619.Text = "903 - Ritenute operate in anni precedenti"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001902
        '
        Me.txtDF001902.DecimalDigits = 2
        Me.txtDF001902.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001902.Location = New System.Drawing.Point(9, 100)
        Me.txtDF001902.Name = "txtDF001902"
        Me.txtDF001902.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001902.TabIndex = 21
        Me.txtDF001902.Text = "0,00"
        Me.txtDF001902.Value = 0.0R
        Me.txtDF001902.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001902.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label618
        '
        Me.Label618.BackColor = System.Drawing.Color.Transparent
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(9, 65)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(132, 29)
        Me.Label618.TabIndex = 20
        Me.Label618.Text = "902 - Detrazione di cui al decreto 20/03/08"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001901
        '
        Me.txtDF001901.DecimalDigits = 2
        Me.txtDF001901.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001901.Location = New System.Drawing.Point(729, 44)
        Me.txtDF001901.Name = "txtDF001901"
        Me.txtDF001901.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001901.TabIndex = 19
        Me.txtDF001901.Text = "0,00"
        Me.txtDF001901.Value = 0.0R
        Me.txtDF001901.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001901.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label617
        '
        Me.Label617.BackColor = System.Drawing.Color.Transparent
        Me.Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(729, 12)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(94, 29)
        Me.Label617.TabIndex = 18
        Me.Label617.Text = "901 - Detrazioni d’imposta"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001900
        '
        Me.txtDF001900.DecimalDigits = 2
        Me.txtDF001900.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001900.Location = New System.Drawing.Point(629, 44)
        Me.txtDF001900.Name = "txtDF001900"
        Me.txtDF001900.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001900.TabIndex = 17
        Me.txtDF001900.Text = "0,00"
        Me.txtDF001900.Value = 0.0R
        Me.txtDF001900.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001900.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label616
        '
        Me.Label616.BackColor = System.Drawing.Color.Transparent
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(629, 12)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(94, 29)
        Me.Label616.TabIndex = 16
        Me.Label616.Text = "900 - Imposta complessiva"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001899
        '
        Me.txtDF001899.DecimalDigits = 2
        Me.txtDF001899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001899.Location = New System.Drawing.Point(529, 44)
        Me.txtDF001899.Name = "txtDF001899"
        Me.txtDF001899.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001899.TabIndex = 15
        Me.txtDF001899.Text = "0,00"
        Me.txtDF001899.Value = 0.0R
        Me.txtDF001899.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001899.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label615
        '
        Me.Label615.BackColor = System.Drawing.Color.Transparent
        Me.Label615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.Location = New System.Drawing.Point(529, 12)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(94, 29)
        Me.Label615.TabIndex = 14
        Me.Label615.Text = "899 - Totale imponibile"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001898
        '
        Me.txtDF001898.DecimalDigits = 2
        Me.txtDF001898.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001898.Location = New System.Drawing.Point(429, 44)
        Me.txtDF001898.Name = "txtDF001898"
        Me.txtDF001898.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001898.TabIndex = 13
        Me.txtDF001898.Text = "0,00"
        Me.txtDF001898.Value = 0.0R
        Me.txtDF001898.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001898.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label614
        '
        Me.Label614.BackColor = System.Drawing.Color.Transparent
        Me.Label614.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.Location = New System.Drawing.Point(429, 28)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(94, 13)
        Me.Label614.TabIndex = 12
        Me.Label614.Text = "898 - Riduzioni"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label612
        '
        Me.Label612.BackColor = System.Drawing.Color.Transparent
        Me.Label612.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.Location = New System.Drawing.Point(367, 29)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(50, 14)
        Me.Label612.TabIndex = 10
        Me.Label612.Text = "Clausola"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B97
        '
        Me.txtDF001B97.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B97.Location = New System.Drawing.Point(370, 44)
        Me.txtDF001B97.MaxLength = 1
        Me.txtDF001B97.Name = "txtDF001B97"
        Me.txtDF001B97.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001B97.TabIndex = 11
        Me.txtDF001B97.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B97.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label613
        '
        Me.Label613.BackColor = System.Drawing.Color.Transparent
        Me.Label613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.Location = New System.Drawing.Point(313, 17)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(104, 12)
        Me.Label613.TabIndex = 8
        Me.Label613.Text = "897 - Aliquota"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001A97
        '
        Me.txtDF001A97.DecimalDigits = 3
        Me.txtDF001A97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A97.Location = New System.Drawing.Point(316, 44)
        Me.txtDF001A97.Name = "txtDF001A97"
        Me.txtDF001A97.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001A97.TabIndex = 9
        Me.txtDF001A97.Text = "0,000"
        Me.txtDF001A97.Value = 0.0R
        Me.txtDF001A97.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001A97.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label611
        '
        Me.Label611.BackColor = System.Drawing.Color.Transparent
        Me.Label611.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label611.Location = New System.Drawing.Point(255, 29)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(50, 14)
        Me.Label611.TabIndex = 6
        Me.Label611.Text = "Clausola"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B96
        '
        Me.txtDF001B96.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B96.Location = New System.Drawing.Point(258, 44)
        Me.txtDF001B96.MaxLength = 1
        Me.txtDF001B96.Name = "txtDF001B96"
        Me.txtDF001B96.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001B96.TabIndex = 7
        Me.txtDF001B96.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B96.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label610
        '
        Me.Label610.BackColor = System.Drawing.Color.Transparent
        Me.Label610.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.Location = New System.Drawing.Point(201, 17)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(104, 12)
        Me.Label610.TabIndex = 4
        Me.Label610.Text = "896 - Aliquota"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001A96
        '
        Me.txtDF001A96.DecimalDigits = 3
        Me.txtDF001A96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A96.Location = New System.Drawing.Point(204, 44)
        Me.txtDF001A96.Name = "txtDF001A96"
        Me.txtDF001A96.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001A96.TabIndex = 5
        Me.txtDF001A96.Text = "0,000"
        Me.txtDF001A96.Value = 0.0R
        Me.txtDF001A96.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001A96.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'chkDF001895
        '
        Me.chkDF001895.Location = New System.Drawing.Point(119, 27)
        Me.chkDF001895.Name = "chkDF001895"
        Me.chkDF001895.Size = New System.Drawing.Size(102, 35)
        Me.chkDF001895.TabIndex = 3
        Me.chkDF001895.Text = "895 - Vedere istruzioni"
        Me.chkDF001895.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtDF001894
        '
        Me.txtDF001894.DecimalDigits = 2
        Me.txtDF001894.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001894.Location = New System.Drawing.Point(9, 44)
        Me.txtDF001894.Name = "txtDF001894"
        Me.txtDF001894.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001894.TabIndex = 1
        Me.txtDF001894.Text = "0,00"
        Me.txtDF001894.Value = 0.0R
        Me.txtDF001894.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001894.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label609
        '
        Me.Label609.BackColor = System.Drawing.Color.Transparent
        Me.Label609.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.Location = New System.Drawing.Point(3, 16)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(104, 28)
        Me.Label609.TabIndex = 0
        Me.Label609.Text = "894 - Reddito di riferimento"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox50
        '
        Me.UiGroupBox50.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox50.Controls.Add(Me.txtDF001893)
        Me.UiGroupBox50.Controls.Add(Me.Label608)
        Me.UiGroupBox50.Controls.Add(Me.txtDF001892)
        Me.UiGroupBox50.Controls.Add(Me.Label607)
        Me.UiGroupBox50.Location = New System.Drawing.Point(349, 222)
        Me.UiGroupBox50.Name = "UiGroupBox50"
        Me.UiGroupBox50.Size = New System.Drawing.Size(509, 55)
        Me.UiGroupBox50.TabIndex = 3
        Me.UiGroupBox50.Text = "RAPPORTI DI LAVORO CESSATI AL 31/12/1973"
        Me.UiGroupBox50.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDF001893
        '
        Me.txtDF001893.DecimalDigits = 2
        Me.txtDF001893.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001893.Location = New System.Drawing.Point(272, 31)
        Me.txtDF001893.Name = "txtDF001893"
        Me.txtDF001893.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001893.TabIndex = 3
        Me.txtDF001893.Text = "0,00"
        Me.txtDF001893.Value = 0.0R
        Me.txtDF001893.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001893.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label608
        '
        Me.Label608.BackColor = System.Drawing.Color.Transparent
        Me.Label608.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label608.Location = New System.Drawing.Point(266, 15)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(145, 13)
        Me.Label608.TabIndex = 2
        Me.Label608.Text = "893 - Totale imponibile"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001892
        '
        Me.txtDF001892.DecimalDigits = 2
        Me.txtDF001892.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001892.Location = New System.Drawing.Point(55, 31)
        Me.txtDF001892.Name = "txtDF001892"
        Me.txtDF001892.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001892.TabIndex = 1
        Me.txtDF001892.Text = "0,00"
        Me.txtDF001892.Value = 0.0R
        Me.txtDF001892.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001892.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label607
        '
        Me.Label607.BackColor = System.Drawing.Color.Transparent
        Me.Label607.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.Location = New System.Drawing.Point(8, 16)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(217, 13)
        Me.Label607.TabIndex = 0
        Me.Label607.Text = "892 - Erogazioni rapporti cessati ante 1974"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox28
        '
        Me.UiGroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox28.Controls.Add(Me.Label606)
        Me.UiGroupBox28.Controls.Add(Me.txtDF001891)
        Me.UiGroupBox28.Controls.Add(Me.txtDF001890)
        Me.UiGroupBox28.Controls.Add(Me.Label605)
        Me.UiGroupBox28.Location = New System.Drawing.Point(7, 222)
        Me.UiGroupBox28.Name = "UiGroupBox28"
        Me.UiGroupBox28.Size = New System.Drawing.Size(336, 55)
        Me.UiGroupBox28.TabIndex = 2
        Me.UiGroupBox28.Text = "ART. 4, 3° COMMA, LEGGE N. 482/1985"
        Me.UiGroupBox28.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label606
        '
        Me.Label606.BackColor = System.Drawing.Color.Transparent
        Me.Label606.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label606.Location = New System.Drawing.Point(238, 17)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(80, 12)
        Me.Label606.TabIndex = 2
        Me.Label606.Text = "891 - Aliquota"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001891
        '
        Me.txtDF001891.DecimalDigits = 3
        Me.txtDF001891.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001891.Location = New System.Drawing.Point(246, 31)
        Me.txtDF001891.Name = "txtDF001891"
        Me.txtDF001891.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001891.TabIndex = 3
        Me.txtDF001891.Text = "0,000"
        Me.txtDF001891.Value = 0.0R
        Me.txtDF001891.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001891.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001890
        '
        Me.txtDF001890.DecimalDigits = 2
        Me.txtDF001890.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001890.Location = New System.Drawing.Point(31, 31)
        Me.txtDF001890.Name = "txtDF001890"
        Me.txtDF001890.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001890.TabIndex = 1
        Me.txtDF001890.Text = "0,00"
        Me.txtDF001890.Value = 0.0R
        Me.txtDF001890.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001890.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label605
        '
        Me.Label605.BackColor = System.Drawing.Color.Transparent
        Me.Label605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.Location = New System.Drawing.Point(0, 16)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(232, 12)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "890 - Retribuzione media biennio precedente"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox27
        '
        Me.UiGroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox27.Controls.Add(Me.chkDF001889)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001888)
        Me.UiGroupBox27.Controls.Add(Me.Label604)
        Me.UiGroupBox27.Controls.Add(Me.Label603)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001887)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001886)
        Me.UiGroupBox27.Controls.Add(Me.Label602)
        Me.UiGroupBox27.Controls.Add(Me.Label601)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001885)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001884)
        Me.UiGroupBox27.Controls.Add(Me.Label600)
        Me.UiGroupBox27.Controls.Add(Me.Label597)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001B83)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001A83)
        Me.UiGroupBox27.Controls.Add(Me.Label598)
        Me.UiGroupBox27.Controls.Add(Me.Label599)
        Me.UiGroupBox27.Location = New System.Drawing.Point(7, 140)
        Me.UiGroupBox27.Name = "UiGroupBox27"
        Me.UiGroupBox27.Size = New System.Drawing.Size(851, 81)
        Me.UiGroupBox27.TabIndex = 1
        Me.UiGroupBox27.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE DAL 1/1/2001 AL 31/12/2006 EROGATE DA F" & _
            "ORME PENSIONISTICHE"
        Me.UiGroupBox27.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkDF001889
        '
        Me.chkDF001889.Location = New System.Drawing.Point(723, 41)
        Me.chkDF001889.Name = "chkDF001889"
        Me.chkDF001889.Size = New System.Drawing.Size(121, 35)
        Me.chkDF001889.TabIndex = 15
        Me.chkDF001889.Text = "889 - Vecchi iscritti a vecchi fondi"
        Me.chkDF001889.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtDF001888
        '
        Me.txtDF001888.DecimalDigits = 2
        Me.txtDF001888.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001888.Location = New System.Drawing.Point(584, 57)
        Me.txtDF001888.Name = "txtDF001888"
        Me.txtDF001888.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001888.TabIndex = 14
        Me.txtDF001888.Text = "0,00"
        Me.txtDF001888.Value = 0.0R
        Me.txtDF001888.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001888.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label604
        '
        Me.Label604.BackColor = System.Drawing.Color.Transparent
        Me.Label604.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.Location = New System.Drawing.Point(581, 28)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(127, 27)
        Me.Label604.TabIndex = 13
        Me.Label604.Text = "888 - Redditi già assoggettati ad imposta"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label603
        '
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(503, 27)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(73, 29)
        Me.Label603.TabIndex = 11
        Me.Label603.Text = "887 - Anno di ultima erog."
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001887
        '
        Me.txtDF001887.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001887.Location = New System.Drawing.Point(521, 57)
        Me.txtDF001887.MaxLength = 4
        Me.txtDF001887.Name = "txtDF001887"
        Me.txtDF001887.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001887.TabIndex = 12
        Me.txtDF001887.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001887.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001886
        '
        Me.txtDF001886.DecimalDigits = 2
        Me.txtDF001886.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001886.Location = New System.Drawing.Point(381, 57)
        Me.txtDF001886.Name = "txtDF001886"
        Me.txtDF001886.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001886.TabIndex = 10
        Me.txtDF001886.Text = "0,00"
        Me.txtDF001886.Value = 0.0R
        Me.txtDF001886.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001886.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label602
        '
        Me.Label602.BackColor = System.Drawing.Color.Transparent
        Me.Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(359, 27)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(145, 27)
        Me.Label602.TabIndex = 9
        Me.Label602.Text = "886 - Erogato in anni precedenti"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label601
        '
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.Location = New System.Drawing.Point(316, 27)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(37, 27)
        Me.Label601.TabIndex = 7
        Me.Label601.Text = "885 - Titolo"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001885
        '
        Me.txtDF001885.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001885.Location = New System.Drawing.Point(316, 57)
        Me.txtDF001885.MaxLength = 1
        Me.txtDF001885.Name = "txtDF001885"
        Me.txtDF001885.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001885.TabIndex = 8
        Me.txtDF001885.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001885.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001884
        '
        Me.txtDF001884.DecimalDigits = 2
        Me.txtDF001884.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001884.Location = New System.Drawing.Point(171, 57)
        Me.txtDF001884.Name = "txtDF001884"
        Me.txtDF001884.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001884.TabIndex = 6
        Me.txtDF001884.Text = "0,00"
        Me.txtDF001884.Value = 0.0R
        Me.txtDF001884.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001884.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label600
        '
        Me.Label600.BackColor = System.Drawing.Color.Transparent
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(168, 28)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(145, 27)
        Me.Label600.TabIndex = 5
        Me.Label600.Text = "884 - Ammontare erogato nel 2020"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label597
        '
        Me.Label597.BackColor = System.Drawing.Color.Transparent
        Me.Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(78, 42)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(41, 14)
        Me.Label597.TabIndex = 3
        Me.Label597.Text = "mesi"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B83
        '
        Me.txtDF001B83.DecimalDigits = 0
        Me.txtDF001B83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B83.FormatString = "0"
        Me.txtDF001B83.Location = New System.Drawing.Point(78, 57)
        Me.txtDF001B83.Name = "txtDF001B83"
        Me.txtDF001B83.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B83.TabIndex = 4
        Me.txtDF001B83.Text = "0"
        Me.txtDF001B83.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B83.Value = 0
        Me.txtDF001B83.ValueType = Janus.Windows.GridEX.NumericEditValueType.UnsignedIntegerValue
        Me.txtDF001B83.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001A83
        '
        Me.txtDF001A83.DecimalDigits = 0
        Me.txtDF001A83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A83.FormatString = "0"
        Me.txtDF001A83.Location = New System.Drawing.Point(31, 57)
        Me.txtDF001A83.Name = "txtDF001A83"
        Me.txtDF001A83.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A83.TabIndex = 2
        Me.txtDF001A83.Text = "0"
        Me.txtDF001A83.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A83.Value = 0
        Me.txtDF001A83.ValueType = Janus.Windows.GridEX.NumericEditValueType.UnsignedIntegerValue
        Me.txtDF001A83.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label598
        '
        Me.Label598.BackColor = System.Drawing.Color.Transparent
        Me.Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(31, 42)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(41, 14)
        Me.Label598.TabIndex = 1
        Me.Label598.Text = "anni"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label599
        '
        Me.Label599.BackColor = System.Drawing.Color.Transparent
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(6, 16)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(146, 27)
        Me.Label599.TabIndex = 0
        Me.Label599.Text = "883 - Periodo di contribuzione al 31/12/2001"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox25
        '
        Me.UiGroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox25.Controls.Add(Me.txtDF001881)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001874)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001882)
        Me.UiGroupBox25.Controls.Add(Me.Label596)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001878)
        Me.UiGroupBox25.Controls.Add(Me.Label595)
        Me.UiGroupBox25.Controls.Add(Me.Label594)
        Me.UiGroupBox25.Controls.Add(Me.Label592)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001880)
        Me.UiGroupBox25.Controls.Add(Me.Label593)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001879)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001876)
        Me.UiGroupBox25.Controls.Add(Me.Label590)
        Me.UiGroupBox25.Controls.Add(Me.Label591)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001877)
        Me.UiGroupBox25.Controls.Add(Me.Label587)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001B75)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001A75)
        Me.UiGroupBox25.Controls.Add(Me.Label588)
        Me.UiGroupBox25.Controls.Add(Me.Label589)
        Me.UiGroupBox25.Controls.Add(Me.Label562)
        Me.UiGroupBox25.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox25.Name = "UiGroupBox25"
        Me.UiGroupBox25.Size = New System.Drawing.Size(851, 131)
        Me.UiGroupBox25.TabIndex = 0
        Me.UiGroupBox25.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE AL 31/12/2000 EROGATE DA FORME PENSIONI" & _
            "STICHE"
        Me.UiGroupBox25.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDF001881
        '
        Me.txtDF001881.DecimalDigits = 0
        Me.txtDF001881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001881.FormatString = "0"
        Me.txtDF001881.Location = New System.Drawing.Point(376, 105)
        Me.txtDF001881.Name = "txtDF001881"
        Me.txtDF001881.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001881.TabIndex = 18
        Me.txtDF001881.Text = "0"
        Me.txtDF001881.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001881.Value = 0
        Me.txtDF001881.ValueType = Janus.Windows.GridEX.NumericEditValueType.UnsignedIntegerValue
        Me.txtDF001881.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001874
        '
        Me.txtDF001874.DecimalDigits = 0
        Me.txtDF001874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001874.FormatString = "0"
        Me.txtDF001874.Location = New System.Drawing.Point(9, 54)
        Me.txtDF001874.Name = "txtDF001874"
        Me.txtDF001874.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001874.TabIndex = 1
        Me.txtDF001874.Text = "0"
        Me.txtDF001874.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001874.Value = 0
        Me.txtDF001874.ValueType = Janus.Windows.GridEX.NumericEditValueType.UnsignedIntegerValue
        Me.txtDF001874.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001882
        '
        Me.txtDF001882.DecimalDigits = 2
        Me.txtDF001882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001882.Location = New System.Drawing.Point(444, 105)
        Me.txtDF001882.Name = "txtDF001882"
        Me.txtDF001882.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001882.TabIndex = 20
        Me.txtDF001882.Text = "0,00"
        Me.txtDF001882.Value = 0.0R
        Me.txtDF001882.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001882.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label596
        '
        Me.Label596.BackColor = System.Drawing.Color.Transparent
        Me.Label596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.Location = New System.Drawing.Point(437, 75)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(145, 27)
        Me.Label596.TabIndex = 19
        Me.Label596.Text = "882 - TFR interamente destinato al fondo pensione"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001878
        '
        Me.txtDF001878.DecimalDigits = 2
        Me.txtDF001878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001878.Location = New System.Drawing.Point(444, 54)
        Me.txtDF001878.Name = "txtDF001878"
        Me.txtDF001878.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001878.TabIndex = 12
        Me.txtDF001878.Text = "0,00"
        Me.txtDF001878.Value = 0.0R
        Me.txtDF001878.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001878.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label595
        '
        Me.Label595.BackColor = System.Drawing.Color.Transparent
        Me.Label595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.Location = New System.Drawing.Point(422, 24)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(145, 27)
        Me.Label595.TabIndex = 11
        Me.Label595.Text = "878 - Erogato in anni precedenti"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label594
        '
        Me.Label594.BackColor = System.Drawing.Color.Transparent
        Me.Label594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.Location = New System.Drawing.Point(359, 74)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(73, 27)
        Me.Label594.TabIndex = 17
        Me.Label594.Text = "881 - Vedere istruzioni"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label592
        '
        Me.Label592.Location = New System.Drawing.Point(83, 75)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(253, 27)
        Me.Label592.TabIndex = 15
        Me.Label592.Text = "880 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001880
        '
        Me.txtDF001880.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001880.Location = New System.Drawing.Point(134, 105)
        Me.txtDF001880.MaxLength = 16
        Me.txtDF001880.Name = "txtDF001880"
        Me.txtDF001880.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001880.TabIndex = 16
        Me.txtDF001880.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label593
        '
        Me.Label593.BackColor = System.Drawing.Color.Transparent
        Me.Label593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.Location = New System.Drawing.Point(0, 75)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(73, 29)
        Me.Label593.TabIndex = 13
        Me.Label593.Text = "879 - Anno di ultima erog."
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001879
        '
        Me.txtDF001879.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001879.Location = New System.Drawing.Point(18, 105)
        Me.txtDF001879.MaxLength = 4
        Me.txtDF001879.Name = "txtDF001879"
        Me.txtDF001879.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001879.TabIndex = 14
        Me.txtDF001879.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001879.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001876
        '
        Me.txtDF001876.DecimalDigits = 2
        Me.txtDF001876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001876.Location = New System.Drawing.Point(230, 54)
        Me.txtDF001876.Name = "txtDF001876"
        Me.txtDF001876.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001876.TabIndex = 8
        Me.txtDF001876.Text = "0,00"
        Me.txtDF001876.Value = 0.0R
        Me.txtDF001876.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001876.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label590
        '
        Me.Label590.BackColor = System.Drawing.Color.Transparent
        Me.Label590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.Location = New System.Drawing.Point(227, 25)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(145, 27)
        Me.Label590.TabIndex = 7
        Me.Label590.Text = "876 - Ammontare erogato nel 2020"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label591
        '
        Me.Label591.BackColor = System.Drawing.Color.Transparent
        Me.Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(378, 24)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(37, 27)
        Me.Label591.TabIndex = 9
        Me.Label591.Text = "877 - Titolo"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001877
        '
        Me.txtDF001877.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001877.Location = New System.Drawing.Point(378, 54)
        Me.txtDF001877.MaxLength = 1
        Me.txtDF001877.Name = "txtDF001877"
        Me.txtDF001877.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001877.TabIndex = 10
        Me.txtDF001877.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001877.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label587
        '
        Me.Label587.BackColor = System.Drawing.Color.Transparent
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(147, 39)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(41, 14)
        Me.Label587.TabIndex = 5
        Me.Label587.Text = "mesi"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B75
        '
        Me.txtDF001B75.DecimalDigits = 0
        Me.txtDF001B75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B75.FormatString = "0"
        Me.txtDF001B75.Location = New System.Drawing.Point(147, 54)
        Me.txtDF001B75.Name = "txtDF001B75"
        Me.txtDF001B75.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B75.TabIndex = 6
        Me.txtDF001B75.Text = "0"
        Me.txtDF001B75.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B75.Value = 0
        Me.txtDF001B75.ValueType = Janus.Windows.GridEX.NumericEditValueType.UnsignedIntegerValue
        Me.txtDF001B75.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDF001A75
        '
        Me.txtDF001A75.DecimalDigits = 0
        Me.txtDF001A75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A75.FormatString = "0"
        Me.txtDF001A75.Location = New System.Drawing.Point(100, 54)
        Me.txtDF001A75.Name = "txtDF001A75"
        Me.txtDF001A75.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A75.TabIndex = 4
        Me.txtDF001A75.Text = "0"
        Me.txtDF001A75.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A75.Value = 0
        Me.txtDF001A75.ValueType = Janus.Windows.GridEX.NumericEditValueType.UnsignedIntegerValue
        Me.txtDF001A75.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label588
        '
        Me.Label588.BackColor = System.Drawing.Color.Transparent
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(100, 39)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(41, 14)
        Me.Label588.TabIndex = 3
        Me.Label588.Text = "anni"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label589
        '
        Me.Label589.BackColor = System.Drawing.Color.Transparent
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(75, 13)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(146, 27)
        Me.Label589.TabIndex = 2
        Me.Label589.Text = "875 - Periodo di contribuzione al 31/12/2000"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.Location = New System.Drawing.Point(6, 13)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(48, 39)
        Me.Label562.TabIndex = 0
        Me.Label562.Text = "874 - Natura iscritto"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG16
        '
        Me.UiTabPageG16.Controls.Add(Me.UiGroupBox24)
        Me.UiTabPageG16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiTabPageG16.Key = "UiTabPageG16"
        Me.UiTabPageG16.Location = New System.Drawing.Point(1, 39)
        Me.UiTabPageG16.Name = "UiTabPageG16"
        Me.UiTabPageG16.Size = New System.Drawing.Size(868, 627)
        Me.UiTabPageG16.TabStop = True
        Me.UiTabPageG16.Text = "NOTE pag.16"
        '
        'UiGroupBox24
        '
        Me.UiGroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox24.Controls.Add(Me.Label805)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001053)
        Me.UiGroupBox24.Controls.Add(Me.Label804)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001052)
        Me.UiGroupBox24.Controls.Add(Me.Label803)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001051)
        Me.UiGroupBox24.Controls.Add(Me.Label802)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001050)
        Me.UiGroupBox24.Controls.Add(Me.Label801)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001049)
        Me.UiGroupBox24.Controls.Add(Me.Label800)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001048)
        Me.UiGroupBox24.Controls.Add(Me.Label799)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001047)
        Me.UiGroupBox24.Controls.Add(Me.Label677)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001046)
        Me.UiGroupBox24.Controls.Add(Me.Label676)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001045)
        Me.UiGroupBox24.Controls.Add(Me.Label675)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001044)
    End Sub

End Class

Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Label667
        '
        Me.Label667.TabIndex = 43
        Me.Label667.Text = "32 - Contributi ENPDEP dovuti"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(652, 104)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(158, 15)
        Me.Label253.TabIndex = 33
        Me.Label253.Text = "27 - Contr. TFR ult. elementi"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001031
        '
        Me.txtDC001031.DecimalDigits = 2
        Me.txtDC001031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001031.Location = New System.Drawing.Point(500, 174)
        Me.txtDC001031.Name = "txtDC001031"
        Me.txtDC001031.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001031.TabIndex = 42
        Me.txtDC001031.Text = "0,00"
        Me.txtDC001031.Value = 0.0R
        Me.txtDC001031.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001026
        '
        Me.txtDC001026.DecimalDigits = 2
        Me.txtDC001026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001026.Location = New System.Drawing.Point(500, 122)
        Me.txtDC001026.Name = "txtDC001026"
        Me.txtDC001026.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001026.TabIndex = 32
        Me.txtDC001026.Text = "0,00"
        Me.txtDC001026.Value = 0.0R
        Me.txtDC001026.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001026.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label666
        '
        Me.Label666.BackColor = System.Drawing.Color.Transparent
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.Location = New System.Drawing.Point(497, 145)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(152, 26)
        Me.Label666.TabIndex = 41
        Me.Label666.Text = "31 - Imponibile ENPDEP"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(497, 104)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(152, 15)
        Me.Label254.TabIndex = 31
        Me.Label254.Text = "26 - Impon. TFR ult. elementi"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001030
        '
        Me.txtDC001030.DecimalDigits = 2
        Me.txtDC001030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001030.Location = New System.Drawing.Point(334, 174)
        Me.txtDC001030.Name = "txtDC001030"
        Me.txtDC001030.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001030.TabIndex = 40
        Me.txtDC001030.Text = "0,00"
        Me.txtDC001030.Value = 0.0R
        Me.txtDC001030.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001025
        '
        Me.txtDC001025.DecimalDigits = 2
        Me.txtDC001025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001025.Location = New System.Drawing.Point(334, 122)
        Me.txtDC001025.Name = "txtDC001025"
        Me.txtDC001025.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001025.TabIndex = 30
        Me.txtDC001025.Text = "0,00"
        Me.txtDC001025.Value = 0.0R
        Me.txtDC001025.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001025.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label665
        '
        Me.Label665.BackColor = System.Drawing.Color.Transparent
        Me.Label665.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.Location = New System.Drawing.Point(342, 145)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(152, 26)
        Me.Label665.TabIndex = 39
        Me.Label665.Text = "30 - Contr. Gest. cred. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tratt.i a carico del lavoratore"
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(342, 104)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(152, 15)
        Me.Label255.TabIndex = 29
        Me.Label255.Text = "25 - Contr. TFR dovuti"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001029
        '
        Me.txtDC001029.DecimalDigits = 2
        Me.txtDC001029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001029.Location = New System.Drawing.Point(171, 174)
        Me.txtDC001029.Name = "txtDC001029"
        Me.txtDC001029.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001029.TabIndex = 38
        Me.txtDC001029.Text = "0,00"
        Me.txtDC001029.Value = 0.0R
        Me.txtDC001029.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001024
        '
        Me.txtDC001024.DecimalDigits = 2
        Me.txtDC001024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001024.Location = New System.Drawing.Point(171, 122)
        Me.txtDC001024.Name = "txtDC001024"
        Me.txtDC001024.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001024.TabIndex = 28
        Me.txtDC001024.Text = "0,00"
        Me.txtDC001024.Value = 0.0R
        Me.txtDC001024.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001024.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label664
        '
        Me.Label664.BackColor = System.Drawing.Color.Transparent
        Me.Label664.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.Location = New System.Drawing.Point(168, 145)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(152, 26)
        Me.Label664.TabIndex = 37
        Me.Label664.Text = "29 - Contributo Gestione Credito dovuti"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(168, 104)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(152, 15)
        Me.Label256.TabIndex = 27
        Me.Label256.Text = "24 - Imponibile TFR"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001028
        '
        Me.txtDC001028.DecimalDigits = 2
        Me.txtDC001028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001028.Location = New System.Drawing.Point(6, 174)
        Me.txtDC001028.Name = "txtDC001028"
        Me.txtDC001028.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001028.TabIndex = 36
        Me.txtDC001028.Text = "0,00"
        Me.txtDC001028.Value = 0.0R
        Me.txtDC001028.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label663
        '
        Me.Label663.BackColor = System.Drawing.Color.Transparent
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.Location = New System.Drawing.Point(3, 145)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(152, 26)
        Me.Label663.TabIndex = 35
        Me.Label663.Text = "28 - Imponibile Gestione Credito"
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001023
        '
        Me.txtDC001023.DecimalDigits = 2
        Me.txtDC001023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001023.Location = New System.Drawing.Point(6, 122)
        Me.txtDC001023.Name = "txtDC001023"
        Me.txtDC001023.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001023.TabIndex = 26
        Me.txtDC001023.Text = "0,00"
        Me.txtDC001023.Value = 0.0R
        Me.txtDC001023.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001023.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(3, 104)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(162, 15)
        Me.Label257.TabIndex = 25
        Me.Label257.Text = "23 - Contr. TFS a carico lav.tratt."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001022
        '
        Me.txtDC001022.DecimalDigits = 2
        Me.txtDC001022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001022.Location = New System.Drawing.Point(655, 81)
        Me.txtDC001022.Name = "txtDC001022"
        Me.txtDC001022.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001022.TabIndex = 24
        Me.txtDC001022.Text = "0,00"
        Me.txtDC001022.Value = 0.0R
        Me.txtDC001022.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(652, 63)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(152, 15)
        Me.Label252.TabIndex = 23
        Me.Label252.Text = "22 - Contributi TFS"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(754, 24)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(71, 14)
        Me.Label251.TabIndex = 13
        Me.Label251.Text = "17 - Anno rif."
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001017
        '
        Me.txtDC001017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001017.Location = New System.Drawing.Point(774, 40)
        Me.txtDC001017.MaxLength = 4
        Me.txtDC001017.Name = "txtDC001017"
        Me.txtDC001017.Size = New System.Drawing.Size(36, 20)
        Me.txtDC001017.TabIndex = 14
        Me.txtDC001017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(514, 13)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(239, 24)
        Me.Label250.TabIndex = 6
        Me.Label250.Text = "Gest. Pens. - Prev. - Cred. - Enpdep  - Enam" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      12             13          1" &
    "4             15           16"
        '
        'txtDC001015
        '
        Me.txtDC001015.DecimalDigits = 0
        Me.txtDC001015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001015.FormatString = "0"
        Me.txtDC001015.Location = New System.Drawing.Point(678, 40)
        Me.txtDC001015.Name = "txtDC001015"
        Me.txtDC001015.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001015.TabIndex = 11
        Me.txtDC001015.Text = "0"
        Me.txtDC001015.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001015.Value = 0
        Me.txtDC001015.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001014
        '
        Me.txtDC001014.DecimalDigits = 0
        Me.txtDC001014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001014.FormatString = "0"
        Me.txtDC001014.Location = New System.Drawing.Point(625, 40)
        Me.txtDC001014.Name = "txtDC001014"
        Me.txtDC001014.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001014.TabIndex = 10
        Me.txtDC001014.Text = "0"
        Me.txtDC001014.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001014.Value = 0
        Me.txtDC001014.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001014.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001B13
        '
        Me.txtDC001B13.DecimalDigits = 0
        Me.txtDC001B13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001B13.FormatString = "0"
        Me.txtDC001B13.Location = New System.Drawing.Point(592, 40)
        Me.txtDC001B13.Name = "txtDC001B13"
        Me.txtDC001B13.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001B13.TabIndex = 9
        Me.txtDC001B13.Text = "0"
        Me.txtDC001B13.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001B13.Value = 0
        Me.txtDC001B13.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001B13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001A13
        '
        Me.txtDC001A13.DecimalDigits = 0
        Me.txtDC001A13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001A13.FormatString = "0"
        Me.txtDC001A13.Location = New System.Drawing.Point(574, 40)
        Me.txtDC001A13.Name = "txtDC001A13"
        Me.txtDC001A13.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001A13.TabIndex = 8
        Me.txtDC001A13.Text = "0"
        Me.txtDC001A13.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001A13.Value = 0
        Me.txtDC001A13.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001A13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001012
        '
        Me.txtDC001012.DecimalDigits = 0
        Me.txtDC001012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001012.FormatString = "0"
        Me.txtDC001012.Location = New System.Drawing.Point(534, 40)
        Me.txtDC001012.Name = "txtDC001012"
        Me.txtDC001012.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001012.TabIndex = 7
        Me.txtDC001012.Text = "0"
        Me.txtDC001012.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001012.Value = 0
        Me.txtDC001012.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(354, 24)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(112, 13)
        Me.Label249.TabIndex = 4
        Me.Label249.Text = "11 - NoiPa dichiarante"
        '
        'txtDC001011
        '
        Me.txtDC001011.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001011.Location = New System.Drawing.Point(334, 40)
        Me.txtDC001011.MaxLength = 16
        Me.txtDC001011.Name = "txtDC001011"
        Me.txtDC001011.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001011.TabIndex = 5
        Me.txtDC001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(186, 24)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(124, 13)
        Me.Label248.TabIndex = 2
        Me.Label248.Text = "10 - Progressivo Azienda"
        '
        'txtDC001010
        '
        Me.txtDC001010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001010.Location = New System.Drawing.Point(196, 40)
        Me.txtDC001010.MaxLength = 16
        Me.txtDC001010.Name = "txtDC001010"
        Me.txtDC001010.Size = New System.Drawing.Size(124, 20)
        Me.txtDC001010.TabIndex = 3
        Me.txtDC001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 24)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(160, 13)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "9 - Codice fiscale Amm./Azienda"
        '
        'txtDC001009
        '
        Me.txtDC001009.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001009.Location = New System.Drawing.Point(6, 40)
        Me.txtDC001009.MaxLength = 16
        Me.txtDC001009.Name = "txtDC001009"
        Me.txtDC001009.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001009.TabIndex = 1
        Me.txtDC001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001021
        '
        Me.txtDC001021.DecimalDigits = 2
        Me.txtDC001021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001021.Location = New System.Drawing.Point(500, 81)
        Me.txtDC001021.Name = "txtDC001021"
        Me.txtDC001021.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001021.TabIndex = 22
        Me.txtDC001021.Text = "0,00"
        Me.txtDC001021.Value = 0.0R
        Me.txtDC001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(497, 63)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 15)
        Me.Label240.TabIndex = 21
        Me.Label240.Text = "21 - Imponibili TFS"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001020
        '
        Me.txtDC001020.DecimalDigits = 2
        Me.txtDC001020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001020.Location = New System.Drawing.Point(334, 81)
        Me.txtDC001020.Name = "txtDC001020"
        Me.txtDC001020.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001020.TabIndex = 20
        Me.txtDC001020.Text = "0,00"
        Me.txtDC001020.Value = 0.0R
        Me.txtDC001020.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001020.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(330, 63)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(170, 15)
        Me.Label241.TabIndex = 19
        Me.Label241.Text = "20 - Contr.pens. a carico lav. tratt."
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001019
        '
        Me.txtDC001019.DecimalDigits = 2
        Me.txtDC001019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001019.Location = New System.Drawing.Point(171, 81)
        Me.txtDC001019.Name = "txtDC001019"
        Me.txtDC001019.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001019.TabIndex = 18
        Me.txtDC001019.Text = "0,00"
        Me.txtDC001019.Value = 0.0R
        Me.txtDC001019.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001019.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(168, 63)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(152, 15)
        Me.Label242.TabIndex = 17
        Me.Label242.Text = "19 - Contr.  pensionistici dovuti"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001018
        '
        Me.txtDC001018.DecimalDigits = 2
        Me.txtDC001018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001018.Location = New System.Drawing.Point(6, 81)
        Me.txtDC001018.Name = "txtDC001018"
        Me.txtDC001018.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001018.TabIndex = 16
        Me.txtDC001018.Text = "0,00"
        Me.txtDC001018.Value = 0.0R
        Me.txtDC001018.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 63)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(152, 15)
        Me.Label243.TabIndex = 15
        Me.Label243.Text = "18 - Imp. pensionistico"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001040_12
        '
        Me.chkDC001040_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_12.Location = New System.Drawing.Point(548, 352)
        Me.chkDC001040_12.Name = "chkDC001040_12"
        Me.chkDC001040_12.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_12.TabIndex = 83
        Me.chkDC001040_12.Text = "D"
        Me.chkDC001040_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_12
        '
        Me.chkDC001038_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_12.Location = New System.Drawing.Point(758, 310)
        Me.chkDC001038_12.Name = "chkDC001038_12"
        Me.chkDC001038_12.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_12.TabIndex = 68
        Me.chkDC001038_12.Text = "D"
        Me.chkDC001038_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_11
        '
        Me.chkDC001040_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_11.Location = New System.Drawing.Point(513, 352)
        Me.chkDC001040_11.Name = "chkDC001040_11"
        Me.chkDC001040_11.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_11.TabIndex = 82
        Me.chkDC001040_11.Text = "N"
        Me.chkDC001040_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_11
        '
        Me.chkDC001038_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_11.Location = New System.Drawing.Point(723, 310)
        Me.chkDC001038_11.Name = "chkDC001038_11"
        Me.chkDC001038_11.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_11.TabIndex = 67
        Me.chkDC001038_11.Text = "N"
        Me.chkDC001038_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_10
        '
        Me.chkDC001040_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_10.Location = New System.Drawing.Point(478, 352)
        Me.chkDC001040_10.Name = "chkDC001040_10"
        Me.chkDC001040_10.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_10.TabIndex = 81
        Me.chkDC001040_10.Text = "O"
        Me.chkDC001040_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_10
        '
        Me.chkDC001038_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_10.Location = New System.Drawing.Point(688, 310)
        Me.chkDC001038_10.Name = "chkDC001038_10"
        Me.chkDC001038_10.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_10.TabIndex = 66
        Me.chkDC001038_10.Text = "O"
        Me.chkDC001038_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_9
        '
        Me.chkDC001040_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_9.Location = New System.Drawing.Point(447, 352)
        Me.chkDC001040_9.Name = "chkDC001040_9"
        Me.chkDC001040_9.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_9.TabIndex = 80
        Me.chkDC001040_9.Text = "S"
        Me.chkDC001040_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_9
        '
        Me.chkDC001038_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_9.Location = New System.Drawing.Point(657, 310)
        Me.chkDC001038_9.Name = "chkDC001038_9"
        Me.chkDC001038_9.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_9.TabIndex = 65
        Me.chkDC001038_9.Text = "S"
        Me.chkDC001038_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_8
        '
        Me.chkDC001040_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_8.Location = New System.Drawing.Point(412, 352)
        Me.chkDC001040_8.Name = "chkDC001040_8"
        Me.chkDC001040_8.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_8.TabIndex = 79
        Me.chkDC001040_8.Text = "A"
        Me.chkDC001040_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_8
        '
        Me.chkDC001038_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_8.Location = New System.Drawing.Point(622, 310)
        Me.chkDC001038_8.Name = "chkDC001038_8"
        Me.chkDC001038_8.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_8.TabIndex = 64
        Me.chkDC001038_8.Text = "A"
        Me.chkDC001038_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_7
        '
        Me.chkDC001040_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_7.Location = New System.Drawing.Point(377, 352)
        Me.chkDC001040_7.Name = "chkDC001040_7"
        Me.chkDC001040_7.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_7.TabIndex = 78
        Me.chkDC001040_7.Text = "L"
        Me.chkDC001040_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_7
        '
        Me.chkDC001038_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_7.Location = New System.Drawing.Point(587, 310)
        Me.chkDC001038_7.Name = "chkDC001038_7"
        Me.chkDC001038_7.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_7.TabIndex = 63
        Me.chkDC001038_7.Text = "L"
        Me.chkDC001038_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_6
        '
        Me.chkDC001040_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_6.Location = New System.Drawing.Point(342, 352)
        Me.chkDC001040_6.Name = "chkDC001040_6"
        Me.chkDC001040_6.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_6.TabIndex = 77
        Me.chkDC001040_6.Text = "G"
        Me.chkDC001040_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_6
        '
        Me.chkDC001038_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_6.Location = New System.Drawing.Point(552, 310)
        Me.chkDC001038_6.Name = "chkDC001038_6"
        Me.chkDC001038_6.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_6.TabIndex = 62
        Me.chkDC001038_6.Text = "G"
        Me.chkDC001038_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_5
        '
        Me.chkDC001040_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_5.Location = New System.Drawing.Point(307, 352)
        Me.chkDC001040_5.Name = "chkDC001040_5"
        Me.chkDC001040_5.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_5.TabIndex = 76
        Me.chkDC001040_5.Text = "M"
        Me.chkDC001040_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_5
        '
        Me.chkDC001038_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_5.Location = New System.Drawing.Point(517, 310)
        Me.chkDC001038_5.Name = "chkDC001038_5"
        Me.chkDC001038_5.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_5.TabIndex = 61
        Me.chkDC001038_5.Text = "M"
        Me.chkDC001038_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_4
        '
        Me.chkDC001040_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_4.Location = New System.Drawing.Point(272, 352)
        Me.chkDC001040_4.Name = "chkDC001040_4"
        Me.chkDC001040_4.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_4.TabIndex = 75
        Me.chkDC001040_4.Text = "A"
        Me.chkDC001040_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_4
        '
        Me.chkDC001038_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_4.Location = New System.Drawing.Point(482, 310)
        Me.chkDC001038_4.Name = "chkDC001038_4"
        Me.chkDC001038_4.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_4.TabIndex = 60
        Me.chkDC001038_4.Text = "A"
        Me.chkDC001038_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_3
        '
        Me.chkDC001040_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_3.Location = New System.Drawing.Point(238, 352)
        Me.chkDC001040_3.Name = "chkDC001040_3"
        Me.chkDC001040_3.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_3.TabIndex = 74
        Me.chkDC001040_3.Text = "M"
        Me.chkDC001040_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_3
        '
        Me.chkDC001038_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_3.Location = New System.Drawing.Point(448, 310)
        Me.chkDC001038_3.Name = "chkDC001038_3"
        Me.chkDC001038_3.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_3.TabIndex = 59
        Me.chkDC001038_3.Text = "M"
        Me.chkDC001038_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_2
        '
        Me.chkDC001040_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_2.Location = New System.Drawing.Point(205, 352)
        Me.chkDC001040_2.Name = "chkDC001040_2"
        Me.chkDC001040_2.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_2.TabIndex = 73
        Me.chkDC001040_2.Text = "F"
        Me.chkDC001040_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_2
        '
        Me.chkDC001038_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_2.Location = New System.Drawing.Point(415, 310)
        Me.chkDC001038_2.Name = "chkDC001038_2"
        Me.chkDC001038_2.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_2.TabIndex = 58
        Me.chkDC001038_2.Text = "F"
        Me.chkDC001038_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001040_1
        '
        Me.chkDC001040_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001040_1.Location = New System.Drawing.Point(172, 351)
        Me.chkDC001040_1.Name = "chkDC001040_1"
        Me.chkDC001040_1.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001040_1.TabIndex = 72
        Me.chkDC001040_1.Text = "G"
        Me.chkDC001040_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001038_1
        '
        Me.chkDC001038_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_1.Location = New System.Drawing.Point(382, 309)
        Me.chkDC001038_1.Name = "chkDC001038_1"
        Me.chkDC001038_1.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_1.TabIndex = 57
        Me.chkDC001038_1.Text = "G"
        Me.chkDC001038_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(328, 291)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(51, 16)
        Me.Label244.TabIndex = 54
        Me.Label244.Text = "37 - Tutti"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label672
        '
        Me.Label672.BackColor = System.Drawing.Color.Transparent
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.Location = New System.Drawing.Point(172, 333)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(404, 16)
        Me.Label672.TabIndex = 71
        Me.Label672.Text = "40 - Periodi retributivi soggetto denuncia"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(517, 291)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 16)
        Me.Label245.TabIndex = 56
        Me.Label245.Text = "38 - Tutti con l’esclusione di"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001037
        '
        Me.chkDC001037.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001037.Location = New System.Drawing.Point(345, 310)
        Me.chkDC001037.Name = "chkDC001037"
        Me.chkDC001037.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001037.TabIndex = 55
        Me.chkDC001037.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(320, 278)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(505, 13)
        Me.Label246.TabIndex = 53
        Me.Label246.Text = "                         MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uni" &
    "emens                         "
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox35
        '
        Me.UiGroupBox35.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_12)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_11)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_10)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_9)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_8)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_7)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_6)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_5)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_4)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_3)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_2)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_1)
        Me.UiGroupBox35.Controls.Add(Me.Label226)
        Me.UiGroupBox35.Controls.Add(Me.Label225)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001007)
        Me.UiGroupBox35.Controls.Add(Me.Label224)
        Me.UiGroupBox35.Location = New System.Drawing.Point(9, 13)
        Me.UiGroupBox35.Name = "UiGroupBox35"
        Me.UiGroupBox35.Size = New System.Drawing.Size(831, 69)
        Me.UiGroupBox35.TabIndex = 0
        Me.UiGroupBox35.Text = "SEZIONE 1 LAVORATORI SUBORDINATI"
        Me.UiGroupBox35.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkDC001008_12
        '
        Me.chkDC001008_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_12.Location = New System.Drawing.Point(791, 48)
        Me.chkDC001008_12.Name = "chkDC001008_12"
        Me.chkDC001008_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_12.TabIndex = 15
        Me.chkDC001008_12.Text = "D"
        Me.chkDC001008_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_11
        '
        Me.chkDC001008_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_11.Location = New System.Drawing.Point(751, 48)
        Me.chkDC001008_11.Name = "chkDC001008_11"
        Me.chkDC001008_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_11.TabIndex = 14
        Me.chkDC001008_11.Text = "N"
        Me.chkDC001008_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_10
        '
        Me.chkDC001008_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_10.Location = New System.Drawing.Point(711, 48)
        Me.chkDC001008_10.Name = "chkDC001008_10"
        Me.chkDC001008_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_10.TabIndex = 13
        Me.chkDC001008_10.Text = "O"
        Me.chkDC001008_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_9
        '
        Me.chkDC001008_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_9.Location = New System.Drawing.Point(675, 48)
        Me.chkDC001008_9.Name = "chkDC001008_9"
        Me.chkDC001008_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_9.TabIndex = 12
        Me.chkDC001008_9.Text = "S"
        Me.chkDC001008_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_8
        '
        Me.chkDC001008_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_8.Location = New System.Drawing.Point(635, 48)
        Me.chkDC001008_8.Name = "chkDC001008_8"
        Me.chkDC001008_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_8.TabIndex = 11
        Me.chkDC001008_8.Text = "A"
        Me.chkDC001008_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_7
        '
        Me.chkDC001008_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_7.Location = New System.Drawing.Point(595, 48)
        Me.chkDC001008_7.Name = "chkDC001008_7"
        Me.chkDC001008_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_7.TabIndex = 10
        Me.chkDC001008_7.Text = "L"
        Me.chkDC001008_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_6
        '
        Me.chkDC001008_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_6.Location = New System.Drawing.Point(555, 48)
        Me.chkDC001008_6.Name = "chkDC001008_6"
        Me.chkDC001008_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_6.TabIndex = 9
        Me.chkDC001008_6.Text = "G"
        Me.chkDC001008_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_5
        '
        Me.chkDC001008_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_5.Location = New System.Drawing.Point(515, 48)
        Me.chkDC001008_5.Name = "chkDC001008_5"
        Me.chkDC001008_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_5.TabIndex = 8
        Me.chkDC001008_5.Text = "M"
        Me.chkDC001008_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_4
        '
        Me.chkDC001008_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_4.Location = New System.Drawing.Point(475, 48)
        Me.chkDC001008_4.Name = "chkDC001008_4"
        Me.chkDC001008_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_4.TabIndex = 7
        Me.chkDC001008_4.Text = "A"
        Me.chkDC001008_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_3
        '
        Me.chkDC001008_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_3.Location = New System.Drawing.Point(435, 48)
        Me.chkDC001008_3.Name = "chkDC001008_3"
        Me.chkDC001008_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_3.TabIndex = 6
        Me.chkDC001008_3.Text = "M"
        Me.chkDC001008_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_2
        '
        Me.chkDC001008_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_2.Location = New System.Drawing.Point(395, 48)
        Me.chkDC001008_2.Name = "chkDC001008_2"
        Me.chkDC001008_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_2.TabIndex = 5
        Me.chkDC001008_2.Text = "F"
        Me.chkDC001008_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001008_1
        '
        Me.chkDC001008_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_1.Location = New System.Drawing.Point(355, 48)
        Me.chkDC001008_1.Name = "chkDC001008_1"
        Me.chkDC001008_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_1.TabIndex = 4
        Me.chkDC001008_1.Text = "G"
        Me.chkDC001008_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(280, 29)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(51, 16)
        Me.Label226.TabIndex = 1
        Me.Label226.Text = "7 - Tutti"
    End Sub
End Class

Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtDB001274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001274.Location = New System.Drawing.Point(474, 100)
        Me.txtDB001274.Name = "txtDB001274"
        Me.txtDB001274.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001274.TabIndex = 17
        Me.txtDB001274.Text = "0,00"
        Me.txtDB001274.Value = 0R
        Me.txtDB001274.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001274.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label399
        '
        Me.Label399.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(471, 83)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(152, 15)
        Me.Label399.TabIndex = 16
        Me.Label399.Text = "274 - non rimborsato"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001273
        '
        Me.txtDB001273.DecimalDigits = 2
        Me.txtDB001273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001273.Location = New System.Drawing.Point(319, 100)
        Me.txtDB001273.Name = "txtDB001273"
        Me.txtDB001273.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001273.TabIndex = 15
        Me.txtDB001273.Text = "0,00"
        Me.txtDB001273.Value = 0R
        Me.txtDB001273.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001273.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label400
        '
        Me.Label400.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(316, 83)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(152, 15)
        Me.Label400.TabIndex = 14
        Me.Label400.Text = "273 - non trattenuto"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001272
        '
        Me.txtDB001272.DecimalDigits = 2
        Me.txtDB001272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001272.Location = New System.Drawing.Point(164, 100)
        Me.txtDB001272.Name = "txtDB001272"
        Me.txtDB001272.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001272.TabIndex = 13
        Me.txtDB001272.Text = "0,00"
        Me.txtDB001272.Value = 0R
        Me.txtDB001272.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001272.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label401
        '
        Me.Label401.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(161, 83)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(152, 15)
        Me.Label401.TabIndex = 12
        Me.Label401.Text = "272 - Rimborsato"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001271
        '
        Me.txtDB001271.DecimalDigits = 2
        Me.txtDB001271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001271.Location = New System.Drawing.Point(9, 100)
        Me.txtDB001271.Name = "txtDB001271"
        Me.txtDB001271.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001271.TabIndex = 11
        Me.txtDB001271.Text = "0,00"
        Me.txtDB001271.Value = 0R
        Me.txtDB001271.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001271.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label402
        '
        Me.Label402.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(6, 83)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(152, 15)
        Me.Label402.TabIndex = 10
        Me.Label402.Text = "271 - Trattenuto"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label403
        '
        Me.Label403.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(6, 8)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(819, 20)
        Me.Label403.TabIndex = 0
        Me.Label403.Text = resources.GetString("Label403.Text")
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001264
        '
        Me.txtDB001264.DecimalDigits = 2
        Me.txtDB001264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001264.Location = New System.Drawing.Point(471, 44)
        Me.txtDB001264.Name = "txtDB001264"
        Me.txtDB001264.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001264.TabIndex = 8
        Me.txtDB001264.Text = "0,00"
        Me.txtDB001264.Value = 0R
        Me.txtDB001264.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001264.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label404
        '
        Me.Label404.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(468, 27)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(152, 15)
        Me.Label404.TabIndex = 7
        Me.Label404.Text = "264 - non rimborsato"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001263
        '
        Me.txtDB001263.DecimalDigits = 2
        Me.txtDB001263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001263.Location = New System.Drawing.Point(316, 44)
        Me.txtDB001263.Name = "txtDB001263"
        Me.txtDB001263.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001263.TabIndex = 6
        Me.txtDB001263.Text = "0,00"
        Me.txtDB001263.Value = 0R
        Me.txtDB001263.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001263.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label405
        '
        Me.Label405.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(313, 27)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(152, 15)
        Me.Label405.TabIndex = 5
        Me.Label405.Text = "263 - non trattenuto"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001262
        '
        Me.txtDB001262.DecimalDigits = 2
        Me.txtDB001262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001262.Location = New System.Drawing.Point(161, 44)
        Me.txtDB001262.Name = "txtDB001262"
        Me.txtDB001262.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001262.TabIndex = 4
        Me.txtDB001262.Text = "0,00"
        Me.txtDB001262.Value = 0R
        Me.txtDB001262.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001262.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label406
        '
        Me.Label406.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(158, 27)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(152, 15)
        Me.Label406.TabIndex = 3
        Me.Label406.Text = "262 - Rimborsato"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001261
        '
        Me.txtDB001261.DecimalDigits = 2
        Me.txtDB001261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001261.Location = New System.Drawing.Point(6, 44)
        Me.txtDB001261.Name = "txtDB001261"
        Me.txtDB001261.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001261.TabIndex = 2
        Me.txtDB001261.Text = "0,00"
        Me.txtDB001261.Value = 0R
        Me.txtDB001261.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001261.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label407
        '
        Me.Label407.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(3, 27)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(152, 15)
        Me.Label407.TabIndex = 1
        Me.Label407.Text = "261 - Trattenuto"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox13
        '
        Me.UiGroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox13.Controls.Add(Me.txtDB001166)
        Me.UiGroupBox13.Controls.Add(Me.Label45)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001165)
        Me.UiGroupBox13.Controls.Add(Me.Label682)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001164)
        Me.UiGroupBox13.Controls.Add(Me.Label55)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001163)
        Me.UiGroupBox13.Controls.Add(Me.Label56)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001162)
        Me.UiGroupBox13.Controls.Add(Me.Label57)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001161)
        Me.UiGroupBox13.Controls.Add(Me.Label58)
        Me.UiGroupBox13.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox13.Name = "UiGroupBox13"
        Me.UiGroupBox13.Size = New System.Drawing.Size(855, 53)
        Me.UiGroupBox13.TabIndex = 0
        Me.UiGroupBox13.Text = "ASSISTENZA FISCALE SOSPESA"
        Me.UiGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDB001166
        '
        Me.txtDB001166.DecimalDigits = 2
        Me.txtDB001166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001166.Location = New System.Drawing.Point(623, 29)
        Me.txtDB001166.Name = "txtDB001166"
        Me.txtDB001166.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001166.TabIndex = 11
        Me.txtDB001166.Text = "0,00"
        Me.txtDB001166.Value = 0R
        Me.txtDB001166.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001166.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label45
        '
        Me.Label45.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(620, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "166-Ced.secca locaz."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001165
        '
        Me.txtDB001165.DecimalDigits = 2
        Me.txtDB001165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001165.Location = New System.Drawing.Point(508, 29)
        Me.txtDB001165.Name = "txtDB001165"
        Me.txtDB001165.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001165.TabIndex = 9
        Me.txtDB001165.Text = "0,00"
        Me.txtDB001165.Value = 0R
        Me.txtDB001165.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001165.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label682
        '
        Me.Label682.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label682.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.Location = New System.Drawing.Point(508, 11)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(132, 16)
        Me.Label682.TabIndex = 8
        Me.Label682.Text = "165-Imposta sostitutiva"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001164
        '
        Me.txtDB001164.DecimalDigits = 2
        Me.txtDB001164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001164.Location = New System.Drawing.Point(370, 29)
        Me.txtDB001164.Name = "txtDB001164"
        Me.txtDB001164.Size = New System.Drawing.Size(132, 20)
        Me.txtDB001164.TabIndex = 7
        Me.txtDB001164.Text = "0,00"
        Me.txtDB001164.Value = 0R
        Me.txtDB001164.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001164.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label55
        '
        Me.Label55.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(370, 11)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 16)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "164-Acc.tassaz.separata"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001163
        '
        Me.txtDB001163.DecimalDigits = 2
        Me.txtDB001163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001163.Location = New System.Drawing.Point(241, 29)
        Me.txtDB001163.Name = "txtDB001163"
        Me.txtDB001163.Size = New System.Drawing.Size(123, 20)
        Me.txtDB001163.TabIndex = 5
        Me.txtDB001163.Text = "0,00"
        Me.txtDB001163.Value = 0R
        Me.txtDB001163.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001163.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label56
        '
        Me.Label56.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(238, 11)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "163-Saldo add.com.Irpef"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001162
        '
        Me.txtDB001162.DecimalDigits = 2
        Me.txtDB001162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001162.Location = New System.Drawing.Point(125, 29)
        Me.txtDB001162.Name = "txtDB001162"
        Me.txtDB001162.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001162.TabIndex = 3
        Me.txtDB001162.Text = "0,00"
        Me.txtDB001162.Value = 0R
        Me.txtDB001162.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001162.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label57
        '
        Me.Label57.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(122, 11)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(118, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "162 - Add. reg. all’Irpef"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001161
        '
        Me.txtDB001161.DecimalDigits = 2
        Me.txtDB001161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001161.Location = New System.Drawing.Point(9, 29)
        Me.txtDB001161.Name = "txtDB001161"
        Me.txtDB001161.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001161.TabIndex = 1
        Me.txtDB001161.Text = "0,00"
        Me.txtDB001161.Value = 0R
        Me.txtDB001161.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001161.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label58
        '
        Me.Label58.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 11)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 16)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "161 - Saldo Irpef"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'UiTabPageG4
        '
        Me.UiTabPageG4.Controls.Add(Me.UiGroupBox8)
        Me.UiTabPageG4.Controls.Add(Me.UiGroupBox20)
        Me.UiTabPageG4.Key = "UiTabPageG4"
        Me.UiTabPageG4.Location = New System.Drawing.Point(1, 39)
        Me.UiTabPageG4.Name = "UiTabPageG4"
        Me.UiTabPageG4.Size = New System.Drawing.Size(868, 627)
        Me.UiTabPageG4.TabStop = True
        Me.UiTabPageG4.Text = "FISCALI pag.4"
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox8.Controls.Add(Me.txtDB001352)
        Me.UiGroupBox8.Controls.Add(Me.Label95)
        Me.UiGroupBox8.Controls.Add(Me.Label96)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001351)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001350)
        Me.UiGroupBox8.Controls.Add(Me.Label97)
        Me.UiGroupBox8.Controls.Add(Me.Label98)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001349)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001348)
        Me.UiGroupBox8.Controls.Add(Me.Label99)
        Me.UiGroupBox8.Controls.Add(Me.Label100)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001347)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001346)
        Me.UiGroupBox8.Controls.Add(Me.Label93)
        Me.UiGroupBox8.Controls.Add(Me.Label94)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001345)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001344)
        Me.UiGroupBox8.Controls.Add(Me.Label91)
        Me.UiGroupBox8.Controls.Add(Me.Label92)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001343)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001342)
        Me.UiGroupBox8.Controls.Add(Me.Label90)
        Me.UiGroupBox8.Controls.Add(Me.Label89)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001341)
        Me.UiGroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Size = New System.Drawing.Size(855, 104)
        Me.UiGroupBox8.TabIndex = 0
        Me.UiGroupBox8.Text = "ONERI DETRAIBILI"
        Me.UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDB001352
        '
        Me.txtDB001352.DecimalDigits = 2
        Me.txtDB001352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001352.Location = New System.Drawing.Point(699, 81)
        Me.txtDB001352.Name = "txtDB001352"
        Me.txtDB001352.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001352.TabIndex = 23
        Me.txtDB001352.Text = "0,00"
        Me.txtDB001352.Value = 0R
        Me.txtDB001352.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001352.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label95
        '
        Me.Label95.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(696, 60)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(93, 16)
        Me.Label95.TabIndex = 22
        Me.Label95.Text = "352 - Importo"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label96
        '
        Me.Label96.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(530, 60)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 16)
        Me.Label96.TabIndex = 20
        Me.Label96.Text = "351 - Codice onere"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001351
        '
        Me.cmbDB001351.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001351.Location = New System.Drawing.Point(533, 81)
        Me.cmbDB001351.Name = "cmbDB001351"
        Me.cmbDB001351.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001351.TabIndex = 21
        Me.cmbDB001351.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001350
        '
        Me.txtDB001350.DecimalDigits = 2
        Me.txtDB001350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001350.Location = New System.Drawing.Point(437, 81)
        Me.txtDB001350.Name = "txtDB001350"
        Me.txtDB001350.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001350.TabIndex = 19
        Me.txtDB001350.Text = "0,00"
        Me.txtDB001350.Value = 0R
        Me.txtDB001350.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001350.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label97
        '
        Me.Label97.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(434, 60)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(93, 16)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "350 - Importo"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label98
        '
        Me.Label98.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(268, 60)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(100, 16)
        Me.Label98.TabIndex = 16
        Me.Label98.Text = "349 - Codice onere"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001349
        '
        Me.cmbDB001349.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001349.Location = New System.Drawing.Point(271, 81)
        Me.cmbDB001349.Name = "cmbDB001349"
        Me.cmbDB001349.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001349.TabIndex = 17
        Me.cmbDB001349.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001348
        '
        Me.txtDB001348.DecimalDigits = 2
        Me.txtDB001348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001348.Location = New System.Drawing.Point(175, 81)
        Me.txtDB001348.Name = "txtDB001348"
        Me.txtDB001348.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001348.TabIndex = 15
        Me.txtDB001348.Text = "0,00"
        Me.txtDB001348.Value = 0R
        Me.txtDB001348.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001348.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label99
        '
        Me.Label99.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(172, 60)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(93, 16)
        Me.Label99.TabIndex = 14
        Me.Label99.Text = "348 - Importo"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label100
        '
        Me.Label100.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(6, 60)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 16)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "347 - Codice onere"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001347
        '
        Me.cmbDB001347.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001347.Location = New System.Drawing.Point(9, 81)
        Me.cmbDB001347.Name = "cmbDB001347"
        Me.cmbDB001347.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001347.TabIndex = 13
        Me.cmbDB001347.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001346
        '
        Me.txtDB001346.DecimalDigits = 2
        Me.txtDB001346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001346.Location = New System.Drawing.Point(699, 37)
        Me.txtDB001346.Name = "txtDB001346"
        Me.txtDB001346.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001346.TabIndex = 11
        Me.txtDB001346.Text = "0,00"
        Me.txtDB001346.Value = 0R
        Me.txtDB001346.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001346.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label93
        '
        Me.Label93.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(696, 16)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(93, 16)
        Me.Label93.TabIndex = 10
        Me.Label93.Text = "346 - Importo"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label94
        '
        Me.Label94.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(530, 16)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 16)
        Me.Label94.TabIndex = 8
        Me.Label94.Text = "345 - Codice onere"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001345
        '
        Me.cmbDB001345.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001345.Location = New System.Drawing.Point(533, 37)
        Me.cmbDB001345.Name = "cmbDB001345"
        Me.cmbDB001345.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001345.TabIndex = 9
        Me.cmbDB001345.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001344
        '
        Me.txtDB001344.DecimalDigits = 2
        Me.txtDB001344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001344.Location = New System.Drawing.Point(437, 37)
        Me.txtDB001344.Name = "txtDB001344"
        Me.txtDB001344.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001344.TabIndex = 7
        Me.txtDB001344.Text = "0,00"
        Me.txtDB001344.Value = 0R
        Me.txtDB001344.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001344.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label91
        '
        Me.Label91.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(434, 16)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(93, 16)
        Me.Label91.TabIndex = 6
        Me.Label91.Text = "344 - Importo"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label92
        '
        Me.Label92.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(268, 16)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(100, 16)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "343 - Codice onere"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001343
        '
        Me.cmbDB001343.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001343.Location = New System.Drawing.Point(271, 37)
        Me.cmbDB001343.Name = "cmbDB001343"
        Me.cmbDB001343.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001343.TabIndex = 5
        Me.cmbDB001343.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001342
        '
        Me.txtDB001342.DecimalDigits = 2
        Me.txtDB001342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001342.Location = New System.Drawing.Point(175, 37)
        Me.txtDB001342.Name = "txtDB001342"
        Me.txtDB001342.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001342.TabIndex = 3
        Me.txtDB001342.Text = "0,00"
        Me.txtDB001342.Value = 0R
        Me.txtDB001342.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001342.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label90
        '
        Me.Label90.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(172, 16)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(93, 16)
        Me.Label90.TabIndex = 2
        Me.Label90.Text = "342 - Importo"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label89
        '
        Me.Label89.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(100, 16)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "341 - Codice onere"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001341
        '
        Me.cmbDB001341.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001341.Location = New System.Drawing.Point(9, 37)
        Me.cmbDB001341.Name = "cmbDB001341"
        Me.cmbDB001341.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001341.TabIndex = 1
        Me.cmbDB001341.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox20
        '
        Me.UiGroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001405)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001400)
        Me.UiGroupBox20.Controls.Add(Me.Label821)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001410)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001409)
        Me.UiGroupBox20.Controls.Add(Me.Label816)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001408)
        Me.UiGroupBox20.Controls.Add(Me.Label817)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001407)
        Me.UiGroupBox20.Controls.Add(Me.Label818)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001406)
        Me.UiGroupBox20.Controls.Add(Me.Label819)
        Me.UiGroupBox20.Controls.Add(Me.Label820)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001404)
        Me.UiGroupBox20.Controls.Add(Me.Label815)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001403)
        Me.UiGroupBox20.Controls.Add(Me.Label814)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001402)
        Me.UiGroupBox20.Controls.Add(Me.Label813)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001401)
        Me.UiGroupBox20.Controls.Add(Me.Label812)
        Me.UiGroupBox20.Controls.Add(Me.Label780)
        Me.UiGroupBox20.Controls.Add(Me.Label779)
        Me.UiGroupBox20.Controls.Add(Me.Label778)
        Me.UiGroupBox20.Controls.Add(Me.Label777)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001376)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001375)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001385)
        Me.UiGroupBox20.Controls.Add(Me.Label776)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001384)
        Me.UiGroupBox20.Controls.Add(Me.Label775)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001383)
        Me.UiGroupBox20.Controls.Add(Me.Label774)
        Me.UiGroupBox20.Controls.Add(Me.Label773)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001382)
        Me.UiGroupBox20.Controls.Add(Me.Label337)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001381)
        Me.UiGroupBox20.Controls.Add(Me.Label338)
        Me.UiGroupBox20.Controls.Add(Me.Label44)
        Me.UiGroupBox20.Controls.Add(Me.Label360)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001399)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001397)
        Me.UiGroupBox20.Controls.Add(Me.Label74)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001396)
        Me.UiGroupBox20.Controls.Add(Me.Label73)
        Me.UiGroupBox20.Controls.Add(Me.Label65)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001395)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001398)
        Me.UiGroupBox20.Controls.Add(Me.Label686)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001394)
        Me.UiGroupBox20.Controls.Add(Me.Label63)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001393)
        Me.UiGroupBox20.Controls.Add(Me.Label43)
        Me.UiGroupBox20.Controls.Add(Me.Label120)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001392)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001378)
        Me.UiGroupBox20.Controls.Add(Me.Label121)
        Me.UiGroupBox20.Controls.Add(Me.Label118)
        Me.UiGroupBox20.Controls.Add(Me.Label119)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001391)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001377)
        Me.UiGroupBox20.Controls.Add(Me.Label116)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001380)
        Me.UiGroupBox20.Controls.Add(Me.Label117)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001379)
        Me.UiGroupBox20.Controls.Add(Me.Label111)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001374)
        Me.UiGroupBox20.Controls.Add(Me.Label112)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001373)
        Me.UiGroupBox20.Controls.Add(Me.Label113)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001372)
        Me.UiGroupBox20.Controls.Add(Me.Label114)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001371)
        Me.UiGroupBox20.Controls.Add(Me.Label115)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001370)
        Me.UiGroupBox20.Controls.Add(Me.Label109)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001369)
        Me.UiGroupBox20.Controls.Add(Me.Label110)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001368)
        Me.UiGroupBox20.Controls.Add(Me.Label101)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001367)
        Me.UiGroupBox20.Controls.Add(Me.Label102)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001366)
        Me.UiGroupBox20.Controls.Add(Me.Label103)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001365)
        Me.UiGroupBox20.Controls.Add(Me.Label104)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001364)
        Me.UiGroupBox20.Controls.Add(Me.Label105)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001363)
        Me.UiGroupBox20.Controls.Add(Me.Label106)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001362)
        Me.UiGroupBox20.Controls.Add(Me.Label107)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001361)
        Me.UiGroupBox20.Controls.Add(Me.Label108)
        Me.UiGroupBox20.Location = New System.Drawing.Point(3, 108)
        Me.UiGroupBox20.Name = "UiGroupBox20"
        Me.UiGroupBox20.Size = New System.Drawing.Size(855, 519)
        Me.UiGroupBox20.TabIndex = 1
        Me.UiGroupBox20.Text = "DETRAZIONI E CREDITI"
        Me.UiGroupBox20.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbDB001405
        '
        Me.cmbDB001405.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = ""
        UiComboBoxItem1.Value = 0
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "1"
        UiComboBoxItem2.Value = 1
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "2"
        UiComboBoxItem3.Value = 2
        Me.cmbDB001405.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3})
        Me.cmbDB001405.Location = New System.Drawing.Point(35, 474)
        Me.cmbDB001405.Name = "cmbDB001405"
        Me.cmbDB001405.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001405.TabIndex = 83
        Me.cmbDB001405.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB001400
        '
        Me.cmbDB001400.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = ""
        UiComboBoxItem4.Value = 0
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "1"
        UiComboBoxItem5.Value = 1
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "2"
        UiComboBoxItem6.Value = 2
        Me.cmbDB001400.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6})
        Me.cmbDB001400.Location = New System.Drawing.Point(35, 439)
        Me.cmbDB001400.Name = "cmbDB001400"
        Me.cmbDB001400.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001400.TabIndex = 73
        Me.cmbDB001400.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label821
        '
        Me.Label821.AutoSize = True
        Me.Label821.Location = New System.Drawing.Point(496, 501)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(142, 13)
        Me.Label821.TabIndex = 92
        Me.Label821.Text = "410 - Codice fiscale sostituto"
        '
        'txtDB001410
        '
        Me.txtDB001410.CharacterCasing = Global.System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001410.Location = New System.Drawing.Point(644, 497)
        Me.txtDB001410.MaxLength = 16
        Me.txtDB001410.Name = "txtDB001410"
        Me.txtDB001410.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001410.TabIndex = 93
        Me.txtDB001410.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDB001409
        '
        Me.txtDB001409.DecimalDigits = 2
        Me.txtDB001409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001409.Location = New System.Drawing.Point(655, 474)
        Me.txtDB001409.Name = "txtDB001409"
        Me.txtDB001409.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001409.TabIndex = 91
        Me.txtDB001409.Text = "0,00"
        Me.txtDB001409.Value = 0R
        Me.txtDB001409.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001409.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label816
        '
        Me.Label816.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label816.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label816.Location = New System.Drawing.Point(632, 460)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(199, 12)
        Me.Label816.TabIndex = 90
        Me.Label816.Text = "409 - Tr. da rec. succ. alle op. di cong."
        Me.Label816.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001408
        '
        Me.txtDB001408.DecimalDigits = 2
        Me.txtDB001408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001408.Location = New System.Drawing.Point(447, 474)
        Me.txtDB001408.Name = "txtDB001408"
        Me.txtDB001408.Size = New System.Drawing.Size(164, 20)
        Me.txtDB001408.TabIndex = 89
        Me.txtDB001408.Text = "0,00"
        Me.txtDB001408.Value = 0R
        Me.txtDB001408.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001408.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label817
        '
        Me.Label817.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label817.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label817.Location = New System.Drawing.Point(444, 460)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(179, 12)
        Me.Label817.TabIndex = 88
        Me.Label817.Text = "408 - Tr. rec. entro le op. di cong."
        Me.Label817.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001407
        '
        Me.txtDB001407.DecimalDigits = 2
        Me.txtDB001407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001407.Location = New System.Drawing.Point(292, 474)
        Me.txtDB001407.Name = "txtDB001407"
        Me.txtDB001407.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001407.TabIndex = 87
        Me.txtDB001407.Text = "0,00"
        Me.txtDB001407.Value = 0R
        Me.txtDB001407.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001407.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label818
        '
        Me.Label818.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label818.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label818.Location = New System.Drawing.Point(289, 461)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(152, 12)
        Me.Label818.TabIndex = 86
        Me.Label818.Text = "407 - Trattamento non erogato"
        Me.Label818.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001406
        '
        Me.txtDB001406.DecimalDigits = 2
        Me.txtDB001406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001406.Location = New System.Drawing.Point(136, 474)
        Me.txtDB001406.Name = "txtDB001406"
        Me.txtDB001406.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001406.TabIndex = 85
        Me.txtDB001406.Text = "0,00"
        Me.txtDB001406.Value = 0R
        Me.txtDB001406.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
    End Sub

End Class

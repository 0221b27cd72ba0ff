Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        txtDB001498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001498.Location = New System.Drawing.Point(281, 195)
        txtDB001498.Name = "txtDB001498"
        txtDB001498.Size = New System.Drawing.Size(100, 20)
        txtDB001498.TabIndex = 41
        txtDB001498.Text = "0,00"
        txtDB001498.Value = 0.0R
        txtDB001498.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001498.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label161.BackColor = System.Drawing.Color.Transparent
        Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label161.Location = New System.Drawing.Point(278, 156)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(100, 36)
        Label161.TabIndex = 40
        Label161.Text = "498 - Ritenute Irpef"
        Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001497.DecimalDigits = 2
        txtDB001497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001497.Location = New System.Drawing.Point(149, 195)
        txtDB001497.Name = "txtDB001497"
        txtDB001497.Size = New System.Drawing.Size(100, 20)
        txtDB001497.TabIndex = 39
        txtDB001497.Text = "0,00"
        txtDB001497.Value = 0.0R
        txtDB001497.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001497.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label162.BackColor = System.Drawing.Color.Transparent
        Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label162.Location = New System.Drawing.Point(146, 156)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(109, 36)
        Label162.TabIndex = 38
        Label162.Text = "497 - Quota imponibile"
        Label162.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001496.DecimalDigits = 2
        txtDB001496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001496.Location = New System.Drawing.Point(12, 195)
        txtDB001496.Name = "txtDB001496"
        txtDB001496.Size = New System.Drawing.Size(100, 20)
        txtDB001496.TabIndex = 37
        txtDB001496.Text = "0,00"
        txtDB001496.Value = 0.0R
        txtDB001496.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001496.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label163.BackColor = System.Drawing.Color.Transparent
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.Location = New System.Drawing.Point(9, 156)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(100, 36)
        Label163.TabIndex = 36
        Label163.Text = "496 - Quota esente"
        Label163.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label156.Location = New System.Drawing.Point(6, 16)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(462, 13)
        Label156.TabIndex = 1
        Label156.Text = "                  REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA                  "
        Label156.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001483.DecimalDigits = 2
        txtDB001483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001483.Location = New System.Drawing.Point(319, 46)
        txtDB001483.Name = "txtDB001483"
        txtDB001483.Size = New System.Drawing.Size(149, 20)
        txtDB001483.TabIndex = 7
        txtDB001483.Text = "0,00"
        txtDB001483.Value = 0.0R
        txtDB001483.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001483.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label157.BackColor = System.Drawing.Color.Transparent
        Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label157.Location = New System.Drawing.Point(316, 29)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(152, 14)
        Label157.TabIndex = 6
        Label157.Text = "483 - Tot rit. Irpef sospese"
        Label157.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001482.DecimalDigits = 2
        txtDB001482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001482.Location = New System.Drawing.Point(164, 46)
        txtDB001482.Name = "txtDB001482"
        txtDB001482.Size = New System.Drawing.Size(149, 20)
        txtDB001482.TabIndex = 5
        txtDB001482.Text = "0,00"
        txtDB001482.Value = 0.0R
        txtDB001482.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001482.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label158.BackColor = System.Drawing.Color.Transparent
        Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label158.Location = New System.Drawing.Point(161, 29)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(152, 14)
        Label158.TabIndex = 4
        Label158.Text = "482 - Totale ritenute Irpef"
        Label158.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001481.DecimalDigits = 2
        txtDB001481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001481.Location = New System.Drawing.Point(9, 46)
        txtDB001481.Name = "txtDB001481"
        txtDB001481.Size = New System.Drawing.Size(149, 20)
        txtDB001481.TabIndex = 3
        txtDB001481.Text = "0,00"
        txtDB001481.Value = 0.0R
        txtDB001481.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001481.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label159.BackColor = System.Drawing.Color.Transparent
        Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label159.Location = New System.Drawing.Point(6, 29)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(152, 14)
        Label159.TabIndex = 2
        Label159.Text = "481 - Totale redditi"
        Label159.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        UiTabPageG7.Controls.Add(UiGroupBox10)
        UiTabPageG7.Controls.Add(UiGroupBox30)
        UiTabPageG7.Key = "UiTabPageG7"
        UiTabPageG7.Location = New System.Drawing.Point(1, 39)
        UiTabPageG7.Name = "UiTabPageG7"
        UiTabPageG7.Size = New System.Drawing.Size(868, 627)
        UiTabPageG7.TabStop = True
        UiTabPageG7.Text = "FISCALI pag.7"
        UiGroupBox10.BackColor = System.Drawing.Color.Transparent
        UiGroupBox10.Controls.Add(txtDB001566)
        UiGroupBox10.Controls.Add(Label459)
        UiGroupBox10.Controls.Add(txtDB001565)
        UiGroupBox10.Controls.Add(Label458)
        UiGroupBox10.Controls.Add(txtDB001554)
        UiGroupBox10.Controls.Add(Label495)
        UiGroupBox10.Controls.Add(Label496)
        UiGroupBox10.Controls.Add(cmbDB001553)
        UiGroupBox10.Controls.Add(txtDB001552)
        UiGroupBox10.Controls.Add(Label497)
        UiGroupBox10.Controls.Add(Label498)
        UiGroupBox10.Controls.Add(cmbDB001551)
        UiGroupBox10.Controls.Add(txtDB001550)
        UiGroupBox10.Controls.Add(Label494)
        UiGroupBox10.Controls.Add(txtDB001549)
        UiGroupBox10.Controls.Add(Label493)
        UiGroupBox10.Controls.Add(txtDB001540)
        UiGroupBox10.Controls.Add(Label492)
        UiGroupBox10.Controls.Add(Label491)
        UiGroupBox10.Controls.Add(cmbDB001537)
        UiGroupBox10.Controls.Add(txtDB001532)
        UiGroupBox10.Controls.Add(Label452)
        UiGroupBox10.Controls.Add(txtDB001564)
        UiGroupBox10.Controls.Add(Label453)
        UiGroupBox10.Controls.Add(txtDB001563)
        UiGroupBox10.Controls.Add(Label454)
        UiGroupBox10.Controls.Add(txtDB001562)
        UiGroupBox10.Controls.Add(Label455)
        UiGroupBox10.Controls.Add(txtDB001561)
        UiGroupBox10.Controls.Add(Label456)
        UiGroupBox10.Controls.Add(Label457)
        UiGroupBox10.Controls.Add(Label461)
        UiGroupBox10.Controls.Add(txtDB001546)
        UiGroupBox10.Controls.Add(Label462)
        UiGroupBox10.Controls.Add(txtDB001545)
        UiGroupBox10.Controls.Add(Label463)
        UiGroupBox10.Controls.Add(txtDB001544)
        UiGroupBox10.Controls.Add(Label464)
        UiGroupBox10.Controls.Add(txtDB001548)
        UiGroupBox10.Controls.Add(Label465)
        UiGroupBox10.Controls.Add(txtDB001543)
        UiGroupBox10.Controls.Add(Label466)
        UiGroupBox10.Controls.Add(txtDB001547)
        UiGroupBox10.Controls.Add(Label467)
        UiGroupBox10.Controls.Add(txtDB001542)
        UiGroupBox10.Controls.Add(Label468)
        UiGroupBox10.Controls.Add(txtDB001541)
        UiGroupBox10.Controls.Add(Label469)
        UiGroupBox10.Controls.Add(txtDB001539)
        UiGroupBox10.Controls.Add(Label470)
        UiGroupBox10.Controls.Add(txtDB001538)
        UiGroupBox10.Controls.Add(Label471)
        UiGroupBox10.Controls.Add(Label472)
        UiGroupBox10.Controls.Add(txtDB001536)
        UiGroupBox10.Controls.Add(txtDB001535)
        UiGroupBox10.Controls.Add(Label473)
        UiGroupBox10.Controls.Add(txtDB001534)
        UiGroupBox10.Controls.Add(Label474)
        UiGroupBox10.Controls.Add(txtDB001533)
        UiGroupBox10.Controls.Add(Label475)
        UiGroupBox10.Controls.Add(txtDB001531)
        UiGroupBox10.Controls.Add(Label476)
        UiGroupBox10.Controls.Add(Label477)
        UiGroupBox10.Location = New System.Drawing.Point(3, 190)
        UiGroupBox10.Name = "UiGroupBox10"
        UiGroupBox10.Size = New System.Drawing.Size(848, 418)
        UiGroupBox10.TabIndex = 1
        UiGroupBox10.Text = "DATI RELATIVI AI CONGUAGLI"
        UiGroupBox10.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        txtDB001566.DecimalDigits = 2
        txtDB001566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001566.Location = New System.Drawing.Point(634, 394)
        txtDB001566.Name = "txtDB001566"
        txtDB001566.Size = New System.Drawing.Size(119, 20)
        txtDB001566.TabIndex = 62
        txtDB001566.Text = "0,00"
        txtDB001566.Value = 0.0R
        txtDB001566.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001566.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label459.BackColor = System.Drawing.Color.Transparent
        Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label459.Location = New System.Drawing.Point(631, 364)
        Label459.Name = "Label459"
        Label459.Size = New System.Drawing.Size(122, 27)
        Label459.TabIndex = 61
        Label459.Text = "566 - Addizionale reg. all’Irpef sospesa"
        Label459.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001565.DecimalDigits = 2
        txtDB001565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001565.Location = New System.Drawing.Point(509, 394)
        txtDB001565.Name = "txtDB001565"
        txtDB001565.Size = New System.Drawing.Size(119, 20)
        txtDB001565.TabIndex = 60
        txtDB001565.Text = "0,00"
        txtDB001565.Value = 0.0R
        txtDB001565.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001565.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label458.BackColor = System.Drawing.Color.Transparent
        Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label458.Location = New System.Drawing.Point(506, 364)
        Label458.Name = "Label458"
        Label458.Size = New System.Drawing.Size(122, 27)
        Label458.TabIndex = 59
        Label458.Text = "565 - Ritenute Irpef sospese"
        Label458.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001554.DecimalDigits = 2
        txtDB001554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001554.Location = New System.Drawing.Point(281, 326)
        txtDB001554.Name = "txtDB001554"
        txtDB001554.Size = New System.Drawing.Size(100, 20)
        txtDB001554.TabIndex = 49
        txtDB001554.Text = "0,00"
        txtDB001554.Value = 0.0R
        txtDB001554.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001554.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label495.BackColor = System.Drawing.Color.Transparent
        Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label495.Location = New System.Drawing.Point(281, 310)
        Label495.Name = "Label495"
        Label495.Size = New System.Drawing.Size(100, 13)
        Label495.TabIndex = 48
        Label495.Text = "554 - ammontare"
        Label495.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label496.BackColor = System.Drawing.Color.Transparent
        Label496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label496.Location = New System.Drawing.Point(203, 310)
        Label496.Name = "Label496"
        Label496.Size = New System.Drawing.Size(85, 13)
        Label496.TabIndex = 46
        Label496.Text = "553 - codice"
        Label496.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        cmbDB001553.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = ""
        UiComboBoxItem1.Value = 0
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "3"
        UiComboBoxItem2.Value = 3
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "4"
        UiComboBoxItem3.Value = 4
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "6"
        UiComboBoxItem4.Value = 6
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "7"
        UiComboBoxItem5.Value = 7
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "8"
        UiComboBoxItem6.Value = 8
        cmbDB001553.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6})
        cmbDB001553.Location = New System.Drawing.Point(220, 326)
        cmbDB001553.Name = "cmbDB001553"
        cmbDB001553.Size = New System.Drawing.Size(45, 20)
        cmbDB001553.TabIndex = 47
        cmbDB001553.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        txtDB001552.DecimalDigits = 2
        txtDB001552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001552.Location = New System.Drawing.Point(84, 326)
        txtDB001552.Name = "txtDB001552"
        txtDB001552.Size = New System.Drawing.Size(100, 20)
        txtDB001552.TabIndex = 45
        txtDB001552.Text = "0,00"
        txtDB001552.Value = 0.0R
        txtDB001552.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001552.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label497.BackColor = System.Drawing.Color.Transparent
        Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label497.Location = New System.Drawing.Point(84, 310)
        Label497.Name = "Label497"
        Label497.Size = New System.Drawing.Size(100, 13)
        Label497.TabIndex = 44
        Label497.Text = "552 - ammontare"
        Label497.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label498.BackColor = System.Drawing.Color.Transparent
        Label498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label498.Location = New System.Drawing.Point(6, 310)
        Label498.Name = "Label498"
        Label498.Size = New System.Drawing.Size(85, 13)
        Label498.TabIndex = 42
        Label498.Text = "551 - codice"
        Label498.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        cmbDB001551.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = ""
        UiComboBoxItem7.Value = 0
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "1"
        UiComboBoxItem8.Value = 1
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "5"
        UiComboBoxItem9.Value = 5
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "9"
        UiComboBoxItem10.Value = 9
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "10"
        UiComboBoxItem11.Value = 10
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "11"
        UiComboBoxItem12.Value = 11
        cmbDB001551.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12})
        cmbDB001551.Location = New System.Drawing.Point(23, 326)
        cmbDB001551.Name = "cmbDB001551"
        cmbDB001551.Size = New System.Drawing.Size(45, 20)
        cmbDB001551.TabIndex = 43
        cmbDB001551.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        txtDB001550.DecimalDigits = 2
        txtDB001550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001550.Location = New System.Drawing.Point(474, 273)
        txtDB001550.Name = "txtDB001550"
        txtDB001550.Size = New System.Drawing.Size(149, 20)
        txtDB001550.TabIndex = 40
        txtDB001550.Text = "0,00"
        txtDB001550.Value = 0.0R
        txtDB001550.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001550.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label494.BackColor = System.Drawing.Color.Transparent
        Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label494.Location = New System.Drawing.Point(471, 243)
        Label494.Name = "Label494"
        Label494.Size = New System.Drawing.Size(152, 27)
        Label494.TabIndex = 39
        Label494.Text = "550 - Addizionale comunale a saldo sospesa"
        Label494.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001549.DecimalDigits = 2
        txtDB001549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001549.Location = New System.Drawing.Point(319, 273)
        txtDB001549.Name = "txtDB001549"
        txtDB001549.Size = New System.Drawing.Size(149, 20)
        txtDB001549.TabIndex = 38
        txtDB001549.Text = "0,00"
        txtDB001549.Value = 0.0R
        txtDB001549.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001549.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label493.BackColor = System.Drawing.Color.Transparent
        Label493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label493.Location = New System.Drawing.Point(316, 243)
        Label493.Name = "Label493"
        Label493.Size = New System.Drawing.Size(152, 27)
        Label493.TabIndex = 37
        Label493.Text = "549 - Addizionale comunale in acconto sospesa"
        Label493.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001540.DecimalDigits = 2
        txtDB001540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001540.Location = New System.Drawing.Point(9, 168)
        txtDB001540.Name = "txtDB001540"
        txtDB001540.Size = New System.Drawing.Size(149, 20)
        txtDB001540.TabIndex = 20
        txtDB001540.Text = "0,00"
        txtDB001540.Value = 0.0R
        txtDB001540.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001540.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label492.BackColor = System.Drawing.Color.Transparent
        Label492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label492.Location = New System.Drawing.Point(6, 138)
        Label492.Name = "Label492"
        Label492.Size = New System.Drawing.Size(152, 27)
        Label492.TabIndex = 19
        Label492.Text = "540 - Reddito conguagliato già compreso nel punto 3"
        Label492.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label491.AutoSize = True
        Label491.Location = New System.Drawing.Point(182, 99)
        Label491.Name = "Label491"
        Label491.Size = New System.Drawing.Size(64, 13)
        Label491.TabIndex = 13
        Label491.Text = "537 - Causa"
        cmbDB001537.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbDB001537.Location = New System.Drawing.Point(182, 115)
        cmbDB001537.Name = "cmbDB001537"
        cmbDB001537.Size = New System.Drawing.Size(286, 20)
        cmbDB001537.TabIndex = 14
        cmbDB001537.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        txtDB001532.DecimalDigits = 2
        txtDB001532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001532.Location = New System.Drawing.Point(164, 59)
        txtDB001532.Name = "txtDB001532"
        txtDB001532.Size = New System.Drawing.Size(149, 20)
        txtDB001532.TabIndex = 4
        txtDB001532.Text = "0,00"
        txtDB001532.Value = 0.0R
        txtDB001532.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001532.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label452.BackColor = System.Drawing.Color.Transparent
        Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label452.Location = New System.Drawing.Point(161, 29)
        Label452.Name = "Label452"
        Label452.Size = New System.Drawing.Size(159, 27)
        Label452.TabIndex = 3
        Label452.Text = "532 - Totale redditi conguagliati già compresi nel punto 2"
        Label452.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001564.DecimalDigits = 2
        txtDB001564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001564.Location = New System.Drawing.Point(384, 394)
        txtDB001564.Name = "txtDB001564"
        txtDB001564.Size = New System.Drawing.Size(119, 20)
        txtDB001564.TabIndex = 58
        txtDB001564.Text = "0,00"
        txtDB001564.Value = 0.0R
        txtDB001564.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001564.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label453.BackColor = System.Drawing.Color.Transparent
        Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label453.Location = New System.Drawing.Point(381, 364)
        Label453.Name = "Label453"
        Label453.Size = New System.Drawing.Size(122, 27)
        Label453.TabIndex = 57
        Label453.Text = "564 - Addizionale regionale all’Irpef"
        Label453.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001563.DecimalDigits = 2
        txtDB001563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001563.Location = New System.Drawing.Point(259, 394)
        txtDB001563.Name = "txtDB001563"
        txtDB001563.Size = New System.Drawing.Size(119, 20)
        txtDB001563.TabIndex = 56
        txtDB001563.Text = "0,00"
        txtDB001563.Value = 0.0R
        txtDB001563.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001563.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label454.BackColor = System.Drawing.Color.Transparent
        Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label454.Location = New System.Drawing.Point(256, 364)
        Label454.Name = "Label454"
        Label454.Size = New System.Drawing.Size(122, 27)
        Label454.TabIndex = 55
        Label454.Text = "563 - Ritenute Irpef"
        Label454.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001562.DecimalDigits = 2
        txtDB001562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001562.Location = New System.Drawing.Point(134, 394)
        txtDB001562.Name = "txtDB001562"
        txtDB001562.Size = New System.Drawing.Size(119, 20)
        txtDB001562.TabIndex = 54
        txtDB001562.Text = "0,00"
        txtDB001562.Value = 0.0R
        txtDB001562.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001562.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label455.BackColor = System.Drawing.Color.Transparent
        Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label455.Location = New System.Drawing.Point(131, 364)
        Label455.Name = "Label455"
        Label455.Size = New System.Drawing.Size(122, 27)
        Label455.TabIndex = 53
        Label455.Text = "562 - Quota imponibile"
        Label455.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001561.DecimalDigits = 2
        txtDB001561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001561.Location = New System.Drawing.Point(9, 394)
        txtDB001561.Name = "txtDB001561"
        txtDB001561.Size = New System.Drawing.Size(119, 20)
        txtDB001561.TabIndex = 52
        txtDB001561.Text = "0,00"
        txtDB001561.Value = 0.0R
        txtDB001561.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001561.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label456.BackColor = System.Drawing.Color.Transparent
        Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label456.Location = New System.Drawing.Point(6, 364)
        Label456.Name = "Label456"
        Label456.Size = New System.Drawing.Size(122, 27)
        Label456.TabIndex = 51
        Label456.Text = "561 - Quota esente"
        Label456.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label457.Location = New System.Drawing.Point(6, 348)
        Label457.Name = "Label457"
        Label457.Size = New System.Drawing.Size(797, 13)
        Label457.TabIndex = 50
        Label457.Text = resources.GetString("Label457.Text")
        Label457.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label461.Location = New System.Drawing.Point(6, 296)
        Label461.Name = "Label461"
        Label461.Size = New System.Drawing.Size(391, 14)
        Label461.TabIndex = 41
        Label461.Text = "                                            REDDITI ESENTI                                                       "
        Label461.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001546.DecimalDigits = 2
        txtDB001546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001546.Location = New System.Drawing.Point(319, 219)
        txtDB001546.Name = "txtDB001546"
        txtDB001546.Size = New System.Drawing.Size(149, 20)
        txtDB001546.TabIndex = 32
        txtDB001546.Text = "0,00"
        txtDB001546.Value = 0.0R
        txtDB001546.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001546.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label462.BackColor = System.Drawing.Color.Transparent
        Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label462.Location = New System.Drawing.Point(316, 189)
        Label462.Name = "Label462"
        Label462.Size = New System.Drawing.Size(152, 27)
        Label462.TabIndex = 31
        Label462.Text = "546 - Addizionale comunale saldo 2020"
        Label462.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001545.DecimalDigits = 2
        txtDB001545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001545.Location = New System.Drawing.Point(164, 219)
        txtDB001545.Name = "txtDB001545"
        txtDB001545.Size = New System.Drawing.Size(149, 20)
        txtDB001545.TabIndex = 30
        txtDB001545.Text = "0,00"
        txtDB001545.Value = 0.0R
        txtDB001545.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001545.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label463.BackColor = System.Drawing.Color.Transparent
        Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label463.Location = New System.Drawing.Point(155, 189)
        Label463.Name = "Label463"
        Label463.Size = New System.Drawing.Size(152, 27)
        Label463.TabIndex = 29
        Label463.Text = "545 - Addizionale comunale acconto 2020"
        Label463.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001544.DecimalDigits = 2
        txtDB001544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001544.Location = New System.Drawing.Point(9, 219)
        txtDB001544.Name = "txtDB001544"
        txtDB001544.Size = New System.Drawing.Size(149, 20)
        txtDB001544.TabIndex = 28
        txtDB001544.Text = "0,00"
        txtDB001544.Value = 0.0R
        txtDB001544.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001544.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label464.BackColor = System.Drawing.Color.Transparent
        Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label464.Location = New System.Drawing.Point(6, 189)
        Label464.Name = "Label464"
        Label464.Size = New System.Drawing.Size(152, 27)
        Label464.TabIndex = 27
        Label464.Text = "544 - Addizionale regionale"
        Label464.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001548.DecimalDigits = 2
        txtDB001548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001548.Location = New System.Drawing.Point(164, 273)
        txtDB001548.Name = "txtDB001548"
        txtDB001548.Size = New System.Drawing.Size(149, 20)
        txtDB001548.TabIndex = 36
        txtDB001548.Text = "0,00"
        txtDB001548.Value = 0.0R
        txtDB001548.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001548.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label465.BackColor = System.Drawing.Color.Transparent
        Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label465.Location = New System.Drawing.Point(161, 243)
        Label465.Name = "Label465"
        Label465.Size = New System.Drawing.Size(152, 27)
        Label465.TabIndex = 35
        Label465.Text = "548 - Addizionale regionale sospesa"
        Label465.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001543.DecimalDigits = 2
        txtDB001543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001543.Location = New System.Drawing.Point(474, 167)
        txtDB001543.Name = "txtDB001543"
        txtDB001543.Size = New System.Drawing.Size(149, 20)
        txtDB001543.TabIndex = 26
        txtDB001543.Text = "0,00"
        txtDB001543.Value = 0.0R
        txtDB001543.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001543.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label466.BackColor = System.Drawing.Color.Transparent
        Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label466.Location = New System.Drawing.Point(471, 137)
        Label466.Name = "Label466"
        Label466.Size = New System.Drawing.Size(152, 27)
        Label466.TabIndex = 25
        Label466.Text = "543 - Ritenute"
        Label466.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001547.DecimalDigits = 2
        txtDB001547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001547.Location = New System.Drawing.Point(9, 273)
        txtDB001547.Name = "txtDB001547"
        txtDB001547.Size = New System.Drawing.Size(149, 20)
        txtDB001547.TabIndex = 34
        txtDB001547.Text = "0,00"
        txtDB001547.Value = 0.0R
        txtDB001547.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001547.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label467.BackColor = System.Drawing.Color.Transparent
        Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label467.Location = New System.Drawing.Point(6, 243)
        Label467.Name = "Label467"
        Label467.Size = New System.Drawing.Size(152, 27)
        Label467.TabIndex = 33
        Label467.Text = "547 - Ritenute sospese"
        Label467.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001542.DecimalDigits = 2
        txtDB001542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001542.Location = New System.Drawing.Point(319, 168)
        txtDB001542.Name = "txtDB001542"
        txtDB001542.Size = New System.Drawing.Size(149, 20)
        txtDB001542.TabIndex = 24
        txtDB001542.Text = "0,00"
        txtDB001542.Value = 0.0R
        txtDB001542.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001542.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label468.BackColor = System.Drawing.Color.Transparent
        Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label468.Location = New System.Drawing.Point(316, 138)
        Label468.Name = "Label468"
        Label468.Size = New System.Drawing.Size(152, 27)
        Label468.TabIndex = 23
        Label468.Text = "542 - Reddito conguagliato già compreso nel punto 5"
        Label468.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001541.DecimalDigits = 2
        txtDB001541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001541.Location = New System.Drawing.Point(164, 168)
        txtDB001541.Name = "txtDB001541"
        txtDB001541.Size = New System.Drawing.Size(149, 20)
        txtDB001541.TabIndex = 22
        txtDB001541.Text = "0,00"
        txtDB001541.Value = 0.0R
        txtDB001541.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001541.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label469.BackColor = System.Drawing.Color.Transparent
        Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label469.Location = New System.Drawing.Point(161, 138)
        Label469.Name = "Label469"
        Label469.Size = New System.Drawing.Size(152, 27)
        Label469.TabIndex = 21
        Label469.Text = "541 - Reddito conguagliato già compreso nel punto 4"
        Label469.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001539.DecimalDigits = 2
        txtDB001539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001539.Location = New System.Drawing.Point(629, 115)
        txtDB001539.Name = "txtDB001539"
        txtDB001539.Size = New System.Drawing.Size(149, 20)
        txtDB001539.TabIndex = 18
        txtDB001539.Text = "0,00"
        txtDB001539.Value = 0.0R
        txtDB001539.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001539.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label470.BackColor = System.Drawing.Color.Transparent
        Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label470.Location = New System.Drawing.Point(626, 85)
        Label470.Name = "Label470"
        Label470.Size = New System.Drawing.Size(152, 27)
        Label470.TabIndex = 17
        Label470.Text = "539 - Reddito conguagliato già compreso nel punto 2"
        Label470.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001538.DecimalDigits = 2
        txtDB001538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001538.Location = New System.Drawing.Point(474, 115)
        txtDB001538.Name = "txtDB001538"
        txtDB001538.Size = New System.Drawing.Size(149, 20)
        txtDB001538.TabIndex = 16
        txtDB001538.Text = "0,00"
        txtDB001538.Value = 0.0R
        txtDB001538.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001538.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label471.BackColor = System.Drawing.Color.Transparent
        Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label471.Location = New System.Drawing.Point(471, 85)
        Label471.Name = "Label471"
        Label471.Size = New System.Drawing.Size(152, 27)
        Label471.TabIndex = 15
        Label471.Text = "538 - Reddito conguagliato già compreso nel punto 1"
        Label471.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label472.AutoSize = True
        Label472.Location = New System.Drawing.Point(16, 99)
        Label472.Name = "Label472"
        Label472.Size = New System.Drawing.Size(100, 13)
        Label472.TabIndex = 11
        Label472.Text = "536 - Codice fiscale"
        txtDB001536.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001536.Location = New System.Drawing.Point(9, 117)
        txtDB001536.MaxLength = 16
        txtDB001536.Name = "txtDB001536"
        txtDB001536.Size = New System.Drawing.Size(160, 20)
        txtDB001536.TabIndex = 12
        txtDB001536.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDB001535.DecimalDigits = 2
        txtDB001535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001535.Location = New System.Drawing.Point(629, 59)
        txtDB001535.Name = "txtDB001535"
        txtDB001535.Size = New System.Drawing.Size(149, 20)
        txtDB001535.TabIndex = 10
        txtDB001535.Text = "0,00"
        txtDB001535.Value = 0.0R
        txtDB001535.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001535.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label473.BackColor = System.Drawing.Color.Transparent
        Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label473.Location = New System.Drawing.Point(626, 29)
        Label473.Name = "Label473"
        Label473.Size = New System.Drawing.Size(162, 27)
        Label473.TabIndex = 9
        Label473.Text = "535 - Totale redditi conguagliati già compresi nel punto 5"
        Label473.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001534.DecimalDigits = 2
        txtDB001534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001534.Location = New System.Drawing.Point(474, 59)
        txtDB001534.Name = "txtDB001534"
        txtDB001534.Size = New System.Drawing.Size(149, 20)
        txtDB001534.TabIndex = 8
        txtDB001534.Text = "0,00"
        txtDB001534.Value = 0.0R
        txtDB001534.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001534.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label474.BackColor = System.Drawing.Color.Transparent
        Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label474.Location = New System.Drawing.Point(471, 29)
        Label474.Name = "Label474"
        Label474.Size = New System.Drawing.Size(161, 27)
        Label474.TabIndex = 7
        Label474.Text = "534 - Totale redditi conguagliati già compresi nel punto 4"
        Label474.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001533.DecimalDigits = 2
        txtDB001533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001533.Location = New System.Drawing.Point(319, 59)
        txtDB001533.Name = "txtDB001533"
        txtDB001533.Size = New System.Drawing.Size(149, 20)
        txtDB001533.TabIndex = 6
        txtDB001533.Text = "0,00"
        txtDB001533.Value = 0.0R
        txtDB001533.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001533.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label475.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class

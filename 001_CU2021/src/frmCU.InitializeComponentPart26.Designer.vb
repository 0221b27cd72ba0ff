Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtLB001013.Name = "txtLB001013"
        Me.txtLB001013.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001013.TabIndex = 22
        Me.txtLB001013.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(658, 60)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(55, 13)
        Me.Label711.TabIndex = 19
        Me.Label711.Text = "12 - Scala"
        Me.txtLB001012.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001012.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001012.MaxLength = 16
        Me.txtLB001012.Name = "txtLB001012"
        Me.txtLB001012.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001012.TabIndex = 20
        Me.txtLB001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label710.AutoSize = True
        Me.Label710.Location = New System.Drawing.Point(582, 60)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(70, 13)
        Me.Label710.TabIndex = 17
        Me.Label710.Text = "11 - N. civico"
        Me.txtLB001011.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001011.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001011.MaxLength = 16
        Me.txtLB001011.Name = "txtLB001011"
        Me.txtLB001011.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001011.TabIndex = 18
        Me.txtLB001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label709.AutoSize = True
        Me.Label709.Location = New System.Drawing.Point(176, 60)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(66, 13)
        Me.Label709.TabIndex = 15
        Me.Label709.Text = "10 - Indirizzo"
        Me.txtLB001010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001010.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001010.MaxLength = 40
        Me.txtLB001010.Name = "txtLB001010"
        Me.txtLB001010.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001010.TabIndex = 16
        Me.txtLB001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label708.AutoSize = True
        Me.Label708.Location = New System.Drawing.Point(3, 60)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(151, 13)
        Me.Label708.TabIndex = 13
        Me.Label708.Text = "9 - Tipologia (via, piazza, ecc.)"
        Me.txtLB001009.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001009.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001009.MaxLength = 16
        Me.txtLB001009.Name = "txtLB001009"
        Me.txtLB001009.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001009.TabIndex = 14
        Me.txtLB001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label707.AutoSize = True
        Me.Label707.Location = New System.Drawing.Point(660, 41)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(97, 13)
        Me.Label707.TabIndex = 11
        Me.Label707.Text = "8 - Codice Comune"
        Me.txtLB001008.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001008.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001008.MaxLength = 4
        Me.txtLB001008.Name = "txtLB001008"
        Me.txtLB001008.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001008.TabIndex = 12
        Me.txtLB001008.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label706.AutoSize = True
        Me.Label706.Location = New System.Drawing.Point(507, 41)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(96, 13)
        Me.Label706.TabIndex = 9
        Me.Label706.Text = "7 - Provincia (sigla)"
        Me.Label705.AutoSize = True
        Me.Label705.Location = New System.Drawing.Point(3, 41)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(61, 13)
        Me.Label705.TabIndex = 7
        Me.Label705.Text = "6 - Comune"
        Me.txtLB001007.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001007.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001007.MaxLength = 2
        Me.txtLB001007.Name = "txtLB001007"
        Me.txtLB001007.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001007.TabIndex = 10
        Me.txtLB001007.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001006.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001006.Location = New System.Drawing.Point(89, 37)
        Me.txtLB001006.MaxLength = 40
        Me.txtLB001006.Name = "txtLB001006"
        Me.txtLB001006.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001006.TabIndex = 8
        Me.txtLB001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label704.BackColor = System.Drawing.Color.Transparent
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.Location = New System.Drawing.Point(654, 15)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(159, 12)
        Me.Label704.TabIndex = 5
        Me.Label704.Text = "5 - Durata del contratto anno rif."
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkLB001003.AutoSize = True
        Me.chkLB001003.Location = New System.Drawing.Point(346, 11)
        Me.chkLB001003.Name = "chkLB001003"
        Me.chkLB001003.Size = New System.Drawing.Size(154, 17)
        Me.chkLB001003.TabIndex = 3
        Me.chkLB001003.Text = "3 - Unità immobiliare parziale"
        Me.chkLB001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001002.AutoSize = True
        Me.chkLB001002.Location = New System.Drawing.Point(185, 10)
        Me.chkLB001002.Name = "chkLB001002"
        Me.chkLB001002.Size = New System.Drawing.Size(144, 17)
        Me.chkLB001002.TabIndex = 2
        Me.chkLB001002.Text = "2 - Unità immobiliare intera"
        Me.chkLB001002.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001001.DecimalDigits = 0
        Me.txtLB001001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001001.Location = New System.Drawing.Point(138, 9)
        Me.txtLB001001.Name = "txtLB001001"
        Me.txtLB001001.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001001.TabIndex = 1
        Me.txtLB001001.Text = "0"
        Me.txtLB001001.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001001.Value = 0
        Me.txtLB001001.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label703.AutoSize = True
        Me.Label703.BackColor = System.Drawing.Color.Transparent
        Me.Label703.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.Location = New System.Drawing.Point(3, 14)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(122, 13)
        Me.Label703.TabIndex = 0
        Me.Label703.Text = "1 - N. contratti locazione"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox55.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox55.Controls.Add(Me.cmdEliminaModuloL)
        Me.UiGroupBox55.Controls.Add(Me.cmdNuovoModuloL)
        Me.UiGroupBox55.Controls.Add(Me.udNModuliL)
        Me.UiGroupBox55.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox55.Name = "UiGroupBox55"
        Me.UiGroupBox55.Size = New System.Drawing.Size(271, 50)
        Me.UiGroupBox55.TabIndex = 0
        Me.UiGroupBox55.Text = "Numero Modulo"
        Me.UiGroupBox55.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.cmdEliminaModuloL.Location = New System.Drawing.Point(169, 18)
        Me.cmdEliminaModuloL.Name = "cmdEliminaModuloL"
        Me.cmdEliminaModuloL.Size = New System.Drawing.Size(91, 21)
        Me.cmdEliminaModuloL.TabIndex = 2
        Me.cmdEliminaModuloL.Text = "Elimina modulo"
        Me.cmdEliminaModuloL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.cmdNuovoModuloL.Location = New System.Drawing.Point(72, 18)
        Me.cmdNuovoModuloL.Name = "cmdNuovoModuloL"
        Me.cmdNuovoModuloL.Size = New System.Drawing.Size(91, 21)
        Me.cmdNuovoModuloL.TabIndex = 1
        Me.cmdNuovoModuloL.Text = "Aggiungi modulo"
        Me.cmdNuovoModuloL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.udNModuliL.Location = New System.Drawing.Point(13, 19)
        Me.udNModuliL.Maximum = 1
        Me.udNModuliL.Minimum = 1
        Me.udNModuliL.Name = "udNModuliL"
        Me.udNModuliL.Size = New System.Drawing.Size(53, 20)
        Me.udNModuliL.TabIndex = 0
        Me.udNModuliL.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.udNModuliL.Value = 1
        Me.udNModuliL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.UiTabPage1.Controls.Add(Me.UiGroupBox59)
        Me.UiTabPage1.Controls.Add(Me.UiGroupBox60)
        Me.UiTabPage1.Key = "UiTabPageL2"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(870, 645)
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Pagina 2"
        Me.UiGroupBox59.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox59.Controls.Add(Me.Label771)
        Me.UiGroupBox59.Controls.Add(Me.cmbLB001304)
        Me.UiGroupBox59.Controls.Add(Me.chkLB001316)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001315)
        Me.UiGroupBox59.Controls.Add(Me.Label739)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001314)
        Me.UiGroupBox59.Controls.Add(Me.Label740)
        Me.UiGroupBox59.Controls.Add(Me.Label741)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001313)
        Me.UiGroupBox59.Controls.Add(Me.Label742)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001312)
        Me.UiGroupBox59.Controls.Add(Me.Label743)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001311)
        Me.UiGroupBox59.Controls.Add(Me.Label744)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001310)
        Me.UiGroupBox59.Controls.Add(Me.Label745)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001309)
        Me.UiGroupBox59.Controls.Add(Me.Label746)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001308)
        Me.UiGroupBox59.Controls.Add(Me.Label747)
        Me.UiGroupBox59.Controls.Add(Me.Label748)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001307)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001306)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001305)
        Me.UiGroupBox59.Controls.Add(Me.Label749)
        Me.UiGroupBox59.Controls.Add(Me.chkLB001303)
        Me.UiGroupBox59.Controls.Add(Me.chkLB001302)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001301)
        Me.UiGroupBox59.Controls.Add(Me.Label750)
        Me.UiGroupBox59.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox59.Name = "UiGroupBox59"
        Me.UiGroupBox59.Size = New System.Drawing.Size(859, 127)
        Me.UiGroupBox59.TabIndex = 5
        Me.UiGroupBox59.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label771.AutoSize = True
        Me.Label771.Location = New System.Drawing.Point(520, 15)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(56, 13)
        Me.Label771.TabIndex = 36
        Me.Label771.Text = "304- Anno"
        Me.cmbLB001304.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = ""
        UIComboBoxItem1.Value = 0
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "2018"
        UIComboBoxItem2.Value = 2018
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "2019"
        UIComboBoxItem3.Value = 2019
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "2020"
        UIComboBoxItem4.Value = 2020
        Me.cmbLB001304.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4})
        Me.cmbLB001304.Location = New System.Drawing.Point(577, 11)
        Me.cmbLB001304.Name = "cmbLB001304"
        Me.cmbLB001304.Size = New System.Drawing.Size(65, 20)
        Me.cmbLB001304.TabIndex = 35
        Me.cmbLB001304.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001316.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001316.Name = "chkLB001316"
        Me.chkLB001316.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001316.TabIndex = 27
        Me.chkLB001316.Text = "316 - Locatore non proprietario"
        Me.chkLB001316.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001315.DecimalDigits = 2
        Me.txtLB001315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001315.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001315.Name = "txtLB001315"
        Me.txtLB001315.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001315.TabIndex = 26
        Me.txtLB001315.Text = "0,00"
        Me.txtLB001315.Value = 0.0R
        Me.txtLB001315.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001315.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label739.AutoSize = True
        Me.Label739.BackColor = System.Drawing.Color.Transparent
        Me.Label739.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.Location = New System.Drawing.Point(293, 106)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(113, 13)
        Me.Label739.TabIndex = 25
        Me.Label739.Text = "315 - Ritenuta operata"
        Me.txtLB001314.DecimalDigits = 2
        Me.txtLB001314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001314.Location = New System.Drawing.Point(138, 102)
        Me.txtLB001314.Name = "txtLB001314"
        Me.txtLB001314.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001314.TabIndex = 24
        Me.txtLB001314.Text = "0,00"
        Me.txtLB001314.Value = 0.0R
        Me.txtLB001314.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001314.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label740.AutoSize = True
        Me.Label740.BackColor = System.Drawing.Color.Transparent
        Me.Label740.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.Location = New System.Drawing.Point(3, 106)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(129, 13)
        Me.Label740.TabIndex = 23
        Me.Label740.Text = "314 - Importo corrispettivo"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(731, 60)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(67, 13)
        Me.Label741.TabIndex = 21
        Me.Label741.Text = "313 - Interno"
        Me.txtLB001313.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001313.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001313.MaxLength = 16
        Me.txtLB001313.Name = "txtLB001313"
        Me.txtLB001313.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001313.TabIndex = 22
        Me.txtLB001313.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label742.AutoSize = True
        Me.Label742.Location = New System.Drawing.Point(661, 60)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(61, 13)
        Me.Label742.TabIndex = 19
        Me.Label742.Text = "312 - Scala"
        Me.txtLB001312.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001312.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001312.MaxLength = 16
        Me.txtLB001312.Name = "txtLB001312"
        Me.txtLB001312.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001312.TabIndex = 20
        Me.txtLB001312.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(582, 60)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(76, 13)
        Me.Label743.TabIndex = 17
        Me.Label743.Text = "311 - N. civico"
        Me.txtLB001311.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001311.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001311.MaxLength = 16
        Me.txtLB001311.Name = "txtLB001311"
        Me.txtLB001311.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001311.TabIndex = 18
        Me.txtLB001311.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label744.AutoSize = True
        Me.Label744.Location = New System.Drawing.Point(176, 60)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(72, 13)
        Me.Label744.TabIndex = 15
        Me.Label744.Text = "310 - Indirizzo"
        Me.txtLB001310.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001310.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001310.MaxLength = 40
        Me.txtLB001310.Name = "txtLB001310"
        Me.txtLB001310.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001310.TabIndex = 16
        Me.txtLB001310.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label745.AutoSize = True
        Me.Label745.Location = New System.Drawing.Point(3, 60)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(163, 13)
        Me.Label745.TabIndex = 13
        Me.Label745.Text = "309 - Tipologia (via, piazza, ecc.)"
        Me.txtLB001309.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001309.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001309.MaxLength = 16
        Me.txtLB001309.Name = "txtLB001309"
        Me.txtLB001309.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001309.TabIndex = 14
        Me.txtLB001309.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label746.AutoSize = True
        Me.Label746.Location = New System.Drawing.Point(648, 41)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(109, 13)
        Me.Label746.TabIndex = 11
        Me.Label746.Text = "308 - Codice Comune"
        Me.txtLB001308.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001308.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001308.MaxLength = 4
        Me.txtLB001308.Name = "txtLB001308"
        Me.txtLB001308.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001308.TabIndex = 12
        Me.txtLB001308.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001308.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label747.AutoSize = True
        Me.Label747.Location = New System.Drawing.Point(495, 40)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(108, 13)
        Me.Label747.TabIndex = 9
        Me.Label747.Text = "307 - Provincia (sigla)"
        Me.Label748.AutoSize = True
        Me.Label748.Location = New System.Drawing.Point(3, 41)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(73, 13)
        Me.Label748.TabIndex = 7
        Me.Label748.Text = "306 - Comune"
        Me.txtLB001307.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001307.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001307.MaxLength = 2
        Me.txtLB001307.Name = "txtLB001307"
        Me.txtLB001307.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001307.TabIndex = 10
        Me.txtLB001307.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001307.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001306.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001306.Location = New System.Drawing.Point(89, 36)
        Me.txtLB001306.MaxLength = 40
        Me.txtLB001306.Name = "txtLB001306"
        Me.txtLB001306.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001306.TabIndex = 8
        Me.txtLB001306.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001305.DecimalDigits = 0
        Me.txtLB001305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001305.FormatString = "000"
        Me.txtLB001305.Location = New System.Drawing.Point(819, 11)
        Me.txtLB001305.Name = "txtLB001305"
        Me.txtLB001305.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001305.TabIndex = 6
        Me.txtLB001305.Text = "000"
        Me.txtLB001305.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001305.Value = 0
        Me.txtLB001305.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001305.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label749.AutoSize = True
        Me.Label749.BackColor = System.Drawing.Color.Transparent
        Me.Label749.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.Location = New System.Drawing.Point(651, 15)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(169, 13)
        Me.Label749.TabIndex = 5
        Me.Label749.Text = "305 - Durata del contratto anno rif."
        Me.Label749.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkLB001303.AutoSize = True
        Me.chkLB001303.Location = New System.Drawing.Point(343, 12)
        Me.chkLB001303.Name = "chkLB001303"
        Me.chkLB001303.Size = New System.Drawing.Size(166, 17)
        Me.chkLB001303.TabIndex = 3
        Me.chkLB001303.Text = "303 - Unità immobiliare parziale"
        Me.chkLB001303.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001302.AutoSize = True
        Me.chkLB001302.Location = New System.Drawing.Point(185, 12)
        Me.chkLB001302.Name = "chkLB001302"
        Me.chkLB001302.Size = New System.Drawing.Size(156, 17)
        Me.chkLB001302.TabIndex = 2
        Me.chkLB001302.Text = "302 - Unità immobiliare intera"
        Me.chkLB001302.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001301.DecimalDigits = 0
        Me.txtLB001301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001301.Location = New System.Drawing.Point(138, 10)
        Me.txtLB001301.Name = "txtLB001301"
        Me.txtLB001301.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001301.TabIndex = 1
        Me.txtLB001301.Text = "0"
        Me.txtLB001301.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001301.Value = 0
        Me.txtLB001301.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001301.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label750.AutoSize = True
        Me.Label750.BackColor = System.Drawing.Color.Transparent
        Me.Label750.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.Location = New System.Drawing.Point(3, 14)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(134, 13)
        Me.Label750.TabIndex = 0
        Me.Label750.Text = "301 - N. contratti locazione"
        Me.Label750.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox60.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox60.Controls.Add(Me.Label772)
        Me.UiGroupBox60.Controls.Add(Me.cmbLB001404)
        Me.UiGroupBox60.Controls.Add(Me.chkLB001416)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001415)
        Me.UiGroupBox60.Controls.Add(Me.Label751)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001414)
        Me.UiGroupBox60.Controls.Add(Me.Label752)
        Me.UiGroupBox60.Controls.Add(Me.Label753)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001413)
        Me.UiGroupBox60.Controls.Add(Me.Label754)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001412)
        Me.UiGroupBox60.Controls.Add(Me.Label755)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001411)
        Me.UiGroupBox60.Controls.Add(Me.Label756)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001410)
        Me.UiGroupBox60.Controls.Add(Me.Label757)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001409)
        Me.UiGroupBox60.Controls.Add(Me.Label758)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001408)
        Me.UiGroupBox60.Controls.Add(Me.Label759)
        Me.UiGroupBox60.Controls.Add(Me.Label760)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001407)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001406)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001405)
        Me.UiGroupBox60.Controls.Add(Me.Label761)
        Me.UiGroupBox60.Controls.Add(Me.chkLB001403)
        Me.UiGroupBox60.Controls.Add(Me.chkLB001402)
        Me.UiGroupBox60.Controls.Add(Me.txtLB001401)
        Me.UiGroupBox60.Controls.Add(Me.Label762)
        Me.UiGroupBox60.Location = New System.Drawing.Point(3, 136)
        Me.UiGroupBox60.Name = "UiGroupBox60"
        Me.UiGroupBox60.Size = New System.Drawing.Size(858, 127)
        Me.UiGroupBox60.TabIndex = 0
        Me.UiGroupBox60.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label772.AutoSize = True
        Me.Label772.Location = New System.Drawing.Point(520, 15)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(56, 13)
        Me.Label772.TabIndex = 36
        Me.Label772.Text = "404- Anno"
        Me.cmbLB001404.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = ""
        UIComboBoxItem5.Value = 0
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "2018"
        UIComboBoxItem6.Value = 2018
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "2019"
        UIComboBoxItem7.Value = 2019
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "2020"
        UIComboBoxItem8.Value = 2020
        Me.cmbLB001404.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8})
        Me.cmbLB001404.Location = New System.Drawing.Point(577, 11)
        Me.cmbLB001404.Name = "cmbLB001404"
        Me.cmbLB001404.Size = New System.Drawing.Size(65, 20)
        Me.cmbLB001404.TabIndex = 35
        Me.cmbLB001404.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001416.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001416.Name = "chkLB001416"
        Me.chkLB001416.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001416.TabIndex = 0
        Me.chkLB001416.Text = "416 - Locatore non proprietario"
        Me.chkLB001416.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001415.DecimalDigits = 2
        Me.txtLB001415.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001415.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001415.Name = "txtLB001415"
        Me.txtLB001415.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001415.TabIndex = 27
        Me.txtLB001415.Text = "0,00"
        Me.txtLB001415.Value = 0.0R
        Me.txtLB001415.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001415.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label751.AutoSize = True
        Me.Label751.BackColor = System.Drawing.Color.Transparent
        Me.Label751.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.Location = New System.Drawing.Point(293, 106)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(113, 13)
        Me.Label751.TabIndex = 26
        Me.Label751.Text = "415 - Ritenuta operata"
        Me.txtLB001414.DecimalDigits = 2
        Me.txtLB001414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001414.Location = New System.Drawing.Point(138, 102)
        Me.txtLB001414.Name = "txtLB001414"
        Me.txtLB001414.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001414.TabIndex = 25
        Me.txtLB001414.Text = "0,00"
        Me.txtLB001414.Value = 0.0R
        Me.txtLB001414.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001414.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label752.AutoSize = True
        Me.Label752.BackColor = System.Drawing.Color.Transparent
        Me.Label752.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label752.Location = New System.Drawing.Point(3, 106)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(129, 13)
        Me.Label752.TabIndex = 24
        Me.Label752.Text = "414 - Importo corrispettivo"
        Me.Label752.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label753.AutoSize = True
        Me.Label753.Location = New System.Drawing.Point(731, 60)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(67, 13)
        Me.Label753.TabIndex = 22
        Me.Label753.Text = "413 - Interno"
        Me.txtLB001413.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001413.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001413.MaxLength = 16
        Me.txtLB001413.Name = "txtLB001413"
        Me.txtLB001413.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001413.TabIndex = 23
        Me.txtLB001413.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label754.AutoSize = True
        Me.Label754.Location = New System.Drawing.Point(661, 60)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(61, 13)
        Me.Label754.TabIndex = 20
        Me.Label754.Text = "412 - Scala"
        Me.txtLB001412.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001412.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001412.MaxLength = 16
        Me.txtLB001412.Name = "txtLB001412"
        Me.txtLB001412.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001412.TabIndex = 21
        Me.txtLB001412.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label755.AutoSize = True
        Me.Label755.Location = New System.Drawing.Point(582, 60)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(76, 13)
        Me.Label755.TabIndex = 18
        Me.Label755.Text = "411 - N. civico"
        Me.txtLB001411.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001411.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001411.MaxLength = 16
        Me.txtLB001411.Name = "txtLB001411"
        Me.txtLB001411.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001411.TabIndex = 19
        Me.txtLB001411.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label756.AutoSize = True
        Me.Label756.Location = New System.Drawing.Point(176, 60)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(72, 13)
        Me.Label756.TabIndex = 16
        Me.Label756.Text = "410 - Indirizzo"
        Me.txtLB001410.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001410.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001410.MaxLength = 40
        Me.txtLB001410.Name = "txtLB001410"
        Me.txtLB001410.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001410.TabIndex = 17
        Me.txtLB001410.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label757.AutoSize = True
        Me.Label757.Location = New System.Drawing.Point(3, 60)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(163, 13)
        Me.Label757.TabIndex = 14
        Me.Label757.Text = "409 - Tipologia (via, piazza, ecc.)"
        Me.txtLB001409.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001409.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001409.MaxLength = 16
        Me.txtLB001409.Name = "txtLB001409"
        Me.txtLB001409.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001409.TabIndex = 15
        Me.txtLB001409.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label758.AutoSize = True
        Me.Label758.Location = New System.Drawing.Point(648, 41)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(109, 13)
        Me.Label758.TabIndex = 12
        Me.Label758.Text = "408 - Codice Comune"
        Me.txtLB001408.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001408.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001408.MaxLength = 4
        Me.txtLB001408.Name = "txtLB001408"
        Me.txtLB001408.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001408.TabIndex = 13
        Me.txtLB001408.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001408.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label759.AutoSize = True
        Me.Label759.Location = New System.Drawing.Point(495, 40)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(108, 13)
        Me.Label759.TabIndex = 10
        Me.Label759.Text = "407 - Provincia (sigla)"
        Me.Label760.AutoSize = True
        Me.Label760.Location = New System.Drawing.Point(3, 41)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(73, 13)
        Me.Label760.TabIndex = 8
        Me.Label760.Text = "406 - Comune"
        Me.txtLB001407.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001407.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001407.MaxLength = 2
        Me.txtLB001407.Name = "txtLB001407"
        Me.txtLB001407.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001407.TabIndex = 11
        Me.txtLB001407.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001407.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001406.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001406.Location = New System.Drawing.Point(89, 36)
        Me.txtLB001406.MaxLength = 40
        Me.txtLB001406.Name = "txtLB001406"
        Me.txtLB001406.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001406.TabIndex = 9
        Me.txtLB001406.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001405.DecimalDigits = 0
        Me.txtLB001405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001405.FormatString = "000"
        Me.txtLB001405.Location = New System.Drawing.Point(819, 11)
        Me.txtLB001405.Name = "txtLB001405"
        Me.txtLB001405.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001405.TabIndex = 7
        Me.txtLB001405.Text = "000"
        Me.txtLB001405.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001405.Value = 0
        Me.txtLB001405.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001405.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label761.AutoSize = True
        Me.Label761.BackColor = System.Drawing.Color.Transparent
        Me.Label761.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label761.Location = New System.Drawing.Point(650, 15)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(169, 13)
        Me.Label761.TabIndex = 6
        Me.Label761.Text = "405 - Durata del contratto anno rif."
        Me.Label761.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkLB001403.AutoSize = True
        Me.chkLB001403.Location = New System.Drawing.Point(343, 12)
        Me.chkLB001403.Name = "chkLB001403"
        Me.chkLB001403.Size = New System.Drawing.Size(166, 17)
        Me.chkLB001403.TabIndex = 3
        Me.chkLB001403.Text = "403 - Unità immobiliare parziale"
        Me.chkLB001403.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001402.AutoSize = True
        Me.chkLB001402.Location = New System.Drawing.Point(185, 12)
        Me.chkLB001402.Name = "chkLB001402"
        Me.chkLB001402.Size = New System.Drawing.Size(156, 17)
        Me.chkLB001402.TabIndex = 2
        Me.chkLB001402.Text = "402 - Unità immobiliare intera"
        Me.chkLB001402.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001401.DecimalDigits = 0
        Me.txtLB001401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001401.Location = New System.Drawing.Point(138, 10)
        Me.txtLB001401.Name = "txtLB001401"
        Me.txtLB001401.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001401.TabIndex = 1
        Me.txtLB001401.Text = "0"
        Me.txtLB001401.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtLB001401.Value = 0
        Me.txtLB001401.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001401.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label762.AutoSize = True
        Me.Label762.BackColor = System.Drawing.Color.Transparent
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.Location = New System.Drawing.Point(3, 14)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(134, 13)
        Me.Label762.TabIndex = 0
        Me.Label762.Text = "401 - N. contratti locazione"
        Me.Label762.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdCancel.Location = New System.Drawing.Point(107, 701)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(91, 21)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "&Annulla"
        Me.cmdCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.cmdOK.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdOK.Location = New System.Drawing.Point(10, 701)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(91, 21)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "&Ok"
        Me.cmdOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.JanusSuperTip1.AutoPopDelay = 2000
        Me.JanusSuperTip1.ImageList = Nothing
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(874, 733)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabCertificazione)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Certificazione Unica 2021"
        CType(Me.tabCertificazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCertificazione.ResumeLayout(False)
        Me.tabPercipiente.ResumeLayout(False)
        CType(Me.grpTIPOINVIO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTIPOINVIO.ResumeLayout(False)
        Me.grpTIPOINVIO.PerformLayout()
        CType(Me.UiGroupBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox38.ResumeLayout(False)
        Me.UiGroupBox38.PerformLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
    End Sub

End Class

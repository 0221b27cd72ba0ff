Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim cmbLB001204_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001204_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001204_Item3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001204_Item4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001104_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001104_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001104_Item3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001104_Item4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001004_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001004_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001004_Item3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim cmbLB001004_Item4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label292.Location = New System.Drawing.Point(3, 16)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(194, 16)
        Me.Label292.TabIndex = 0
        Me.Label292.Text = "101 - Codice fiscale debitore principale"
        Me.txtAU001101.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001101.Location = New System.Drawing.Point(9, 35)
        Me.txtAU001101.MaxLength = 16
        Me.txtAU001101.Name = "txtAU001101"
        Me.txtAU001101.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001101.TabIndex = 1
        Me.txtAU001101.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.UiGroupBox46.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox46.Controls.Add(Me.Label291)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001073)
        Me.UiGroupBox46.Controls.Add(Me.Label290)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001072)
        Me.UiGroupBox46.Controls.Add(Me.Label289)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001071)
        Me.UiGroupBox46.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox46.Name = "UiGroupBox46"
        Me.UiGroupBox46.Size = New System.Drawing.Size(844, 72)
        Me.UiGroupBox46.TabIndex = 0
        Me.UiGroupBox46.Text = "Casi particolari Operazioni straordinarie"
        Me.UiGroupBox46.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label291.Location = New System.Drawing.Point(373, 16)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(163, 27)
        Me.Label291.TabIndex = 4
        Me.Label291.Text = "73 - Codice fiscale (sezione indennità di esproprio)"
        Me.txtAU001073.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001073.Location = New System.Drawing.Point(376, 46)
        Me.txtAU001073.MaxLength = 16
        Me.txtAU001073.Name = "txtAU001073"
        Me.txtAU001073.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001073.TabIndex = 5
        Me.txtAU001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label290.Location = New System.Drawing.Point(190, 16)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(163, 27)
        Me.Label290.TabIndex = 2
        Me.Label290.Text = "72 - Codice fiscale (sezione pignoramento presso terzi)"
        Me.txtAU001072.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001072.Location = New System.Drawing.Point(193, 46)
        Me.txtAU001072.MaxLength = 16
        Me.txtAU001072.Name = "txtAU001072"
        Me.txtAU001072.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001072.TabIndex = 3
        Me.txtAU001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label289.Location = New System.Drawing.Point(6, 16)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(178, 27)
        Me.Label289.TabIndex = 0
        Me.Label289.Text = "71 - Codice fiscale (sezione lavoro autonomo e redditi diversi)"
        Me.txtAU001071.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001071.Location = New System.Drawing.Point(6, 46)
        Me.txtAU001071.MaxLength = 16
        Me.txtAU001071.Name = "txtAU001071"
        Me.txtAU001071.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001071.TabIndex = 1
        Me.txtAU001071.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.tabL.Controls.Add(Me.UiTabPageL)
        Me.tabL.Key = "tabL"
        Me.tabL.Location = New System.Drawing.Point(1, 21)
        Me.tabL.Name = "tabL"
        Me.tabL.Size = New System.Drawing.Size(874, 673)
        Me.tabL.TabStop = True
        Me.tabL.Text = "Certificazione Redditi - Locazioni Brevi"
        Me.UiTabPageL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiTabPageL.Location = New System.Drawing.Point(-1, 3)
        Me.UiTabPageL.Name = "UiTabPageL"
        Me.UiTabPageL.Size = New System.Drawing.Size(872, 667)
        Me.UiTabPageL.TabIndex = 0
        Me.UiTabPageL.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageL1, Me.UiTabPage1})
        Me.UiTabPageL.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2007
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox58)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox57)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox56)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox55)
        Me.UiTabPageL1.Key = "UiTabPageL1"
        Me.UiTabPageL1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageL1.Name = "UiTabPageL1"
        Me.UiTabPageL1.Size = New System.Drawing.Size(870, 645)
        Me.UiTabPageL1.TabStop = True
        Me.UiTabPageL1.Text = "Pagina 1"
        Me.UiGroupBox58.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox58.Controls.Add(Me.Label770)
        Me.UiGroupBox58.Controls.Add(Me.cmbLB001204)
        Me.UiGroupBox58.Controls.Add(Me.chkLB001216)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001215)
        Me.UiGroupBox58.Controls.Add(Me.Label727)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001214)
        Me.UiGroupBox58.Controls.Add(Me.Label728)
        Me.UiGroupBox58.Controls.Add(Me.Label729)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001213)
        Me.UiGroupBox58.Controls.Add(Me.Label730)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001212)
        Me.UiGroupBox58.Controls.Add(Me.Label731)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001211)
        Me.UiGroupBox58.Controls.Add(Me.Label732)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001210)
        Me.UiGroupBox58.Controls.Add(Me.Label733)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001209)
        Me.UiGroupBox58.Controls.Add(Me.Label734)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001208)
        Me.UiGroupBox58.Controls.Add(Me.Label735)
        Me.UiGroupBox58.Controls.Add(Me.Label736)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001207)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001206)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001205)
        Me.UiGroupBox58.Controls.Add(Me.Label737)
        Me.UiGroupBox58.Controls.Add(Me.chkLB001203)
        Me.UiGroupBox58.Controls.Add(Me.chkLB001202)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001201)
        Me.UiGroupBox58.Controls.Add(Me.Label738)
        Me.UiGroupBox58.Location = New System.Drawing.Point(6, 333)
        Me.UiGroupBox58.Name = "UiGroupBox58"
        Me.UiGroupBox58.Size = New System.Drawing.Size(858, 127)
        Me.UiGroupBox58.TabIndex = 3
        Me.UiGroupBox58.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label770.AutoSize = True
        Me.Label770.Location = New System.Drawing.Point(517, 15)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(56, 13)
        Me.Label770.TabIndex = 34
        Me.Label770.Text = "204- Anno"
        Me.cmbLB001204.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbLB001204_Item1.FormatStyle.Alpha = 0
        cmbLB001204_Item1.IsSeparator = False
        cmbLB001204_Item1.Text = ""
        cmbLB001204_Item1.Value = 0
        cmbLB001204_Item2.FormatStyle.Alpha = 0
        cmbLB001204_Item2.IsSeparator = False
        cmbLB001204_Item2.Text = "2018"
        cmbLB001204_Item2.Value = 2018
        cmbLB001204_Item3.FormatStyle.Alpha = 0
        cmbLB001204_Item3.IsSeparator = False
        cmbLB001204_Item3.Text = "2019"
        cmbLB001204_Item3.Value = 2019
        cmbLB001204_Item4.FormatStyle.Alpha = 0
        cmbLB001204_Item4.IsSeparator = False
        cmbLB001204_Item4.Text = "2020"
        cmbLB001204_Item4.Value = 2020
        Me.cmbLB001204.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cmbLB001204_Item1, cmbLB001204_Item2, cmbLB001204_Item3, cmbLB001204_Item4})
        Me.cmbLB001204.Location = New System.Drawing.Point(574, 11)
        Me.cmbLB001204.Name = "cmbLB001204"
        Me.cmbLB001204.Size = New System.Drawing.Size(65, 20)
        Me.cmbLB001204.TabIndex = 33
        Me.cmbLB001204.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001216.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001216.Name = "chkLB001216"
        Me.chkLB001216.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001216.TabIndex = 27
        Me.chkLB001216.Text = "216 - Locatore non proprietario"
        Me.chkLB001216.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001215.DecimalDigits = 2
        Me.txtLB001215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001215.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001215.Name = "txtLB001215"
        Me.txtLB001215.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001215.TabIndex = 26
        Me.txtLB001215.Text = "0,00"
        Me.txtLB001215.Value = 0.0R
        Me.txtLB001215.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001215.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label727.AutoSize = True
        Me.Label727.BackColor = System.Drawing.Color.Transparent
        Me.Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.Location = New System.Drawing.Point(293, 106)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(113, 13)
        Me.Label727.TabIndex = 25
        Me.Label727.Text = "215 - Ritenuta operata"
        Me.txtLB001214.DecimalDigits = 2
        Me.txtLB001214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001214.Location = New System.Drawing.Point(138, 102)
        Me.txtLB001214.Name = "txtLB001214"
        Me.txtLB001214.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001214.TabIndex = 24
        Me.txtLB001214.Text = "0,00"
        Me.txtLB001214.Value = 0.0R
        Me.txtLB001214.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001214.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label728.AutoSize = True
        Me.Label728.BackColor = System.Drawing.Color.Transparent
        Me.Label728.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(3, 106)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(129, 13)
        Me.Label728.TabIndex = 23
        Me.Label728.Text = "214 - Importo corrispettivo"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label729.AutoSize = True
        Me.Label729.Location = New System.Drawing.Point(731, 60)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(67, 13)
        Me.Label729.TabIndex = 21
        Me.Label729.Text = "213 - Interno"
        Me.txtLB001213.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001213.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001213.MaxLength = 16
        Me.txtLB001213.Name = "txtLB001213"
        Me.txtLB001213.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001213.TabIndex = 22
        Me.txtLB001213.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label730.AutoSize = True
        Me.Label730.Location = New System.Drawing.Point(661, 60)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(61, 13)
        Me.Label730.TabIndex = 19
        Me.Label730.Text = "212 - Scala"
        Me.txtLB001212.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001212.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001212.MaxLength = 16
        Me.txtLB001212.Name = "txtLB001212"
        Me.txtLB001212.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001212.TabIndex = 20
        Me.txtLB001212.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label731.AutoSize = True
        Me.Label731.Location = New System.Drawing.Point(582, 60)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(76, 13)
        Me.Label731.TabIndex = 17
        Me.Label731.Text = "211 - N. civico"
        Me.txtLB001211.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001211.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001211.MaxLength = 16
        Me.txtLB001211.Name = "txtLB001211"
        Me.txtLB001211.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001211.TabIndex = 18
        Me.txtLB001211.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label732.AutoSize = True
        Me.Label732.Location = New System.Drawing.Point(176, 60)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(72, 13)
        Me.Label732.TabIndex = 15
        Me.Label732.Text = "210 - Indirizzo"
        Me.txtLB001210.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001210.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001210.MaxLength = 40
        Me.txtLB001210.Name = "txtLB001210"
        Me.txtLB001210.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001210.TabIndex = 16
        Me.txtLB001210.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label733.AutoSize = True
        Me.Label733.Location = New System.Drawing.Point(3, 60)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(163, 13)
        Me.Label733.TabIndex = 13
        Me.Label733.Text = "209 - Tipologia (via, piazza, ecc.)"
        Me.txtLB001209.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001209.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001209.MaxLength = 16
        Me.txtLB001209.Name = "txtLB001209"
        Me.txtLB001209.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001209.TabIndex = 14
        Me.txtLB001209.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label734.AutoSize = True
        Me.Label734.Location = New System.Drawing.Point(648, 41)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(109, 13)
        Me.Label734.TabIndex = 11
        Me.Label734.Text = "208 - Codice Comune"
        Me.txtLB001208.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001208.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001208.MaxLength = 4
        Me.txtLB001208.Name = "txtLB001208"
        Me.txtLB001208.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001208.TabIndex = 12
        Me.txtLB001208.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001208.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label735.AutoSize = True
        Me.Label735.Location = New System.Drawing.Point(495, 40)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(108, 13)
        Me.Label735.TabIndex = 9
        Me.Label735.Text = "207 - Provincia (sigla)"
        Me.Label736.AutoSize = True
        Me.Label736.Location = New System.Drawing.Point(3, 41)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(73, 13)
        Me.Label736.TabIndex = 7
        Me.Label736.Text = "206 - Comune"
        Me.txtLB001207.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001207.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001207.MaxLength = 2
        Me.txtLB001207.Name = "txtLB001207"
        Me.txtLB001207.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001207.TabIndex = 10
        Me.txtLB001207.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001207.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001206.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001206.Location = New System.Drawing.Point(89, 36)
        Me.txtLB001206.MaxLength = 40
        Me.txtLB001206.Name = "txtLB001206"
        Me.txtLB001206.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001206.TabIndex = 8
        Me.txtLB001206.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001205.DecimalDigits = 0
        Me.txtLB001205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001205.FormatString = "000"
        Me.txtLB001205.Location = New System.Drawing.Point(819, 11)
        Me.txtLB001205.Name = "txtLB001205"
        Me.txtLB001205.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001205.TabIndex = 6
        Me.txtLB001205.Text = "000"
        Me.txtLB001205.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001205.Value = 0
        Me.txtLB001205.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001205.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label737.AutoSize = True
        Me.Label737.BackColor = System.Drawing.Color.Transparent
        Me.Label737.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.Location = New System.Drawing.Point(641, 15)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(169, 13)
        Me.Label737.TabIndex = 5
        Me.Label737.Text = "205 - Durata del contratto anno rif."
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkLB001203.AutoSize = True
        Me.chkLB001203.Location = New System.Drawing.Point(343, 12)
        Me.chkLB001203.Name = "chkLB001203"
        Me.chkLB001203.Size = New System.Drawing.Size(166, 17)
        Me.chkLB001203.TabIndex = 3
        Me.chkLB001203.Text = "203 - Unità immobiliare parziale"
        Me.chkLB001203.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001202.AutoSize = True
        Me.chkLB001202.Location = New System.Drawing.Point(185, 12)
        Me.chkLB001202.Name = "chkLB001202"
        Me.chkLB001202.Size = New System.Drawing.Size(156, 17)
        Me.chkLB001202.TabIndex = 2
        Me.chkLB001202.Text = "202 - Unità immobiliare intera"
        Me.chkLB001202.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001201.DecimalDigits = 0
        Me.txtLB001201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001201.Location = New System.Drawing.Point(138, 10)
        Me.txtLB001201.Name = "txtLB001201"
        Me.txtLB001201.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001201.TabIndex = 1
        Me.txtLB001201.Text = "0"
        Me.txtLB001201.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001201.Value = 0
        Me.txtLB001201.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001201.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label738.AutoSize = True
        Me.Label738.BackColor = System.Drawing.Color.Transparent
        Me.Label738.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.Location = New System.Drawing.Point(3, 14)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(134, 13)
        Me.Label738.TabIndex = 0
        Me.Label738.Text = "201 - N. contratti locazione"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox57.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox57.Controls.Add(Me.Label700)
        Me.UiGroupBox57.Controls.Add(Me.cmbLB001104)
        Me.UiGroupBox57.Controls.Add(Me.chkLB001116)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001115)
        Me.UiGroupBox57.Controls.Add(Me.Label715)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001114)
        Me.UiGroupBox57.Controls.Add(Me.Label716)
        Me.UiGroupBox57.Controls.Add(Me.Label717)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001113)
        Me.UiGroupBox57.Controls.Add(Me.Label718)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001112)
        Me.UiGroupBox57.Controls.Add(Me.Label719)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001111)
        Me.UiGroupBox57.Controls.Add(Me.Label720)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001110)
        Me.UiGroupBox57.Controls.Add(Me.Label721)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001109)
        Me.UiGroupBox57.Controls.Add(Me.Label722)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001108)
        Me.UiGroupBox57.Controls.Add(Me.Label723)
        Me.UiGroupBox57.Controls.Add(Me.Label724)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001107)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001106)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001105)
        Me.UiGroupBox57.Controls.Add(Me.Label725)
        Me.UiGroupBox57.Controls.Add(Me.chkLB001103)
        Me.UiGroupBox57.Controls.Add(Me.chkLB001102)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001101)
        Me.UiGroupBox57.Controls.Add(Me.Label726)
        Me.UiGroupBox57.Location = New System.Drawing.Point(3, 193)
        Me.UiGroupBox57.Name = "UiGroupBox57"
        Me.UiGroupBox57.Size = New System.Drawing.Size(858, 139)
        Me.UiGroupBox57.TabIndex = 2
        Me.UiGroupBox57.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label700.AutoSize = True
        Me.Label700.Location = New System.Drawing.Point(520, 14)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(56, 13)
        Me.Label700.TabIndex = 32
        Me.Label700.Text = "104- Anno"
        Me.cmbLB001104.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbLB001104_Item1.FormatStyle.Alpha = 0
        cmbLB001104_Item1.IsSeparator = False
        cmbLB001104_Item1.Text = ""
        cmbLB001104_Item1.Value = 0
        cmbLB001104_Item2.FormatStyle.Alpha = 0
        cmbLB001104_Item2.IsSeparator = False
        cmbLB001104_Item2.Text = "2018"
        cmbLB001104_Item2.Value = 2018
        cmbLB001104_Item3.FormatStyle.Alpha = 0
        cmbLB001104_Item3.IsSeparator = False
        cmbLB001104_Item3.Text = "2019"
        cmbLB001104_Item3.Value = 2019
        cmbLB001104_Item4.FormatStyle.Alpha = 0
        cmbLB001104_Item4.IsSeparator = False
        cmbLB001104_Item4.Text = "2020"
        cmbLB001104_Item4.Value = 2020
        Me.cmbLB001104.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cmbLB001104_Item1, cmbLB001104_Item2, cmbLB001104_Item3, cmbLB001104_Item4})
        Me.cmbLB001104.Location = New System.Drawing.Point(577, 11)
        Me.cmbLB001104.Name = "cmbLB001104"
        Me.cmbLB001104.Size = New System.Drawing.Size(65, 20)
        Me.cmbLB001104.TabIndex = 31
        Me.cmbLB001104.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001116.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001116.Name = "chkLB001116"
        Me.chkLB001116.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001116.TabIndex = 27
        Me.chkLB001116.Text = "116 - Locatore non proprietario"
        Me.chkLB001116.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001115.DecimalDigits = 2
        Me.txtLB001115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001115.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001115.Name = "txtLB001115"
        Me.txtLB001115.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001115.TabIndex = 26
        Me.txtLB001115.Text = "0,00"
        Me.txtLB001115.Value = 0.0R
        Me.txtLB001115.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001115.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label715.AutoSize = True
        Me.Label715.BackColor = System.Drawing.Color.Transparent
        Me.Label715.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label715.Location = New System.Drawing.Point(293, 106)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(113, 13)
        Me.Label715.TabIndex = 25
        Me.Label715.Text = "115 - Ritenuta operata"
        Me.txtLB001114.DecimalDigits = 2
        Me.txtLB001114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001114.Location = New System.Drawing.Point(138, 102)
        Me.txtLB001114.Name = "txtLB001114"
        Me.txtLB001114.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001114.TabIndex = 24
        Me.txtLB001114.Text = "0,00"
        Me.txtLB001114.Value = 0.0R
        Me.txtLB001114.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001114.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label716.AutoSize = True
        Me.Label716.BackColor = System.Drawing.Color.Transparent
        Me.Label716.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label716.Location = New System.Drawing.Point(3, 106)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(129, 13)
        Me.Label716.TabIndex = 23
        Me.Label716.Text = "114 - Importo corrispettivo"
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label717.AutoSize = True
        Me.Label717.Location = New System.Drawing.Point(731, 60)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(67, 13)
        Me.Label717.TabIndex = 21
        Me.Label717.Text = "113 - Interno"
        Me.txtLB001113.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001113.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001113.MaxLength = 16
        Me.txtLB001113.Name = "txtLB001113"
        Me.txtLB001113.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001113.TabIndex = 22
        Me.txtLB001113.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label718.AutoSize = True
        Me.Label718.Location = New System.Drawing.Point(661, 60)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(61, 13)
        Me.Label718.TabIndex = 19
        Me.Label718.Text = "112 - Scala"
        Me.txtLB001112.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001112.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001112.MaxLength = 16
        Me.txtLB001112.Name = "txtLB001112"
        Me.txtLB001112.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001112.TabIndex = 20
        Me.txtLB001112.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label719.AutoSize = True
        Me.Label719.Location = New System.Drawing.Point(582, 60)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(76, 13)
        Me.Label719.TabIndex = 17
        Me.Label719.Text = "111 - N. civico"
        Me.txtLB001111.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001111.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001111.MaxLength = 16
        Me.txtLB001111.Name = "txtLB001111"
        Me.txtLB001111.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001111.TabIndex = 18
        Me.txtLB001111.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label720.AutoSize = True
        Me.Label720.Location = New System.Drawing.Point(176, 60)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(72, 13)
        Me.Label720.TabIndex = 15
        Me.Label720.Text = "110 - Indirizzo"
        Me.txtLB001110.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001110.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001110.MaxLength = 40
        Me.txtLB001110.Name = "txtLB001110"
        Me.txtLB001110.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001110.TabIndex = 16
        Me.txtLB001110.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label721.AutoSize = True
        Me.Label721.Location = New System.Drawing.Point(3, 60)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(163, 13)
        Me.Label721.TabIndex = 13
        Me.Label721.Text = "109 - Tipologia (via, piazza, ecc.)"
        Me.txtLB001109.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001109.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001109.MaxLength = 16
        Me.txtLB001109.Name = "txtLB001109"
        Me.txtLB001109.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001109.TabIndex = 14
        Me.txtLB001109.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label722.AutoSize = True
        Me.Label722.Location = New System.Drawing.Point(648, 41)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(109, 13)
        Me.Label722.TabIndex = 11
        Me.Label722.Text = "108 - Codice Comune"
        Me.txtLB001108.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001108.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001108.MaxLength = 4
        Me.txtLB001108.Name = "txtLB001108"
        Me.txtLB001108.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001108.TabIndex = 12
        Me.txtLB001108.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001108.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label723.AutoSize = True
        Me.Label723.Location = New System.Drawing.Point(495, 40)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(108, 13)
        Me.Label723.TabIndex = 9
        Me.Label723.Text = "107 - Provincia (sigla)"
        Me.Label724.AutoSize = True
        Me.Label724.Location = New System.Drawing.Point(3, 41)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(73, 13)
        Me.Label724.TabIndex = 7
        Me.Label724.Text = "106 - Comune"
        Me.txtLB001107.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001107.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001107.MaxLength = 2
        Me.txtLB001107.Name = "txtLB001107"
        Me.txtLB001107.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001107.TabIndex = 10
        Me.txtLB001107.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001107.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001106.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001106.Location = New System.Drawing.Point(89, 36)
        Me.txtLB001106.MaxLength = 40
        Me.txtLB001106.Name = "txtLB001106"
        Me.txtLB001106.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001106.TabIndex = 8
        Me.txtLB001106.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtLB001105.DecimalDigits = 0
        Me.txtLB001105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001105.FormatString = "000"
        Me.txtLB001105.Location = New System.Drawing.Point(819, 11)
        Me.txtLB001105.Name = "txtLB001105"
        Me.txtLB001105.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001105.TabIndex = 6
        Me.txtLB001105.Text = "000"
        Me.txtLB001105.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001105.Value = 0
        Me.txtLB001105.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001105.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label725.AutoSize = True
        Me.Label725.BackColor = System.Drawing.Color.Transparent
        Me.Label725.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label725.Location = New System.Drawing.Point(648, 15)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(169, 13)
        Me.Label725.TabIndex = 5
        Me.Label725.Text = "105 - Durata del contratto anno rif."
        Me.Label725.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkLB001103.AutoSize = True
        Me.chkLB001103.Location = New System.Drawing.Point(343, 12)
        Me.chkLB001103.Name = "chkLB001103"
        Me.chkLB001103.Size = New System.Drawing.Size(166, 17)
        Me.chkLB001103.TabIndex = 3
        Me.chkLB001103.Text = "103 - Unità immobiliare parziale"
        Me.chkLB001103.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkLB001102.AutoSize = True
        Me.chkLB001102.Location = New System.Drawing.Point(185, 12)
        Me.chkLB001102.Name = "chkLB001102"
        Me.chkLB001102.Size = New System.Drawing.Size(156, 17)
        Me.chkLB001102.TabIndex = 2
        Me.chkLB001102.Text = "102 - Unità immobiliare intera"
        Me.chkLB001102.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001101.DecimalDigits = 0
        Me.txtLB001101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001101.Location = New System.Drawing.Point(138, 10)
        Me.txtLB001101.Name = "txtLB001101"
        Me.txtLB001101.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001101.TabIndex = 1
        Me.txtLB001101.Text = "0"
        Me.txtLB001101.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001101.Value = 0
        Me.txtLB001101.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001101.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label726.AutoSize = True
        Me.Label726.BackColor = System.Drawing.Color.Transparent
        Me.Label726.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label726.Location = New System.Drawing.Point(3, 14)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(134, 13)
        Me.Label726.TabIndex = 0
        Me.Label726.Text = "101 - N. contratti locazione"
        Me.Label726.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox56.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox56.Controls.Add(Me.Label678)
        Me.UiGroupBox56.Controls.Add(Me.cmbLB001004)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001005)
        Me.UiGroupBox56.Controls.Add(Me.chkLB001016)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001015)
        Me.UiGroupBox56.Controls.Add(Me.Label714)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001014)
        Me.UiGroupBox56.Controls.Add(Me.Label713)
        Me.UiGroupBox56.Controls.Add(Me.Label712)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001013)
        Me.UiGroupBox56.Controls.Add(Me.Label711)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001012)
        Me.UiGroupBox56.Controls.Add(Me.Label710)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001011)
        Me.UiGroupBox56.Controls.Add(Me.Label709)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001010)
        Me.UiGroupBox56.Controls.Add(Me.Label708)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001009)
        Me.UiGroupBox56.Controls.Add(Me.Label707)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001008)
        Me.UiGroupBox56.Controls.Add(Me.Label706)
        Me.UiGroupBox56.Controls.Add(Me.Label705)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001007)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001006)
        Me.UiGroupBox56.Controls.Add(Me.Label704)
        Me.UiGroupBox56.Controls.Add(Me.chkLB001003)
        Me.UiGroupBox56.Controls.Add(Me.chkLB001002)
        Me.UiGroupBox56.Controls.Add(Me.txtLB001001)
        Me.UiGroupBox56.Controls.Add(Me.Label703)
        Me.UiGroupBox56.Location = New System.Drawing.Point(3, 54)
        Me.UiGroupBox56.Name = "UiGroupBox56"
        Me.UiGroupBox56.Size = New System.Drawing.Size(858, 133)
        Me.UiGroupBox56.TabIndex = 1
        Me.UiGroupBox56.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label678.AutoSize = True
        Me.Label678.Location = New System.Drawing.Point(527, 13)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(44, 13)
        Me.Label678.TabIndex = 30
        Me.Label678.Text = "4- Anno"
        Me.cmbLB001004.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmbLB001004_Item1.FormatStyle.Alpha = 0
        cmbLB001004_Item1.IsSeparator = False
        cmbLB001004_Item1.Text = ""
        cmbLB001004_Item1.Value = 0
        cmbLB001004_Item2.FormatStyle.Alpha = 0
        cmbLB001004_Item2.IsSeparator = False
        cmbLB001004_Item2.Text = "2018"
        cmbLB001004_Item2.Value = 2018
        cmbLB001004_Item3.FormatStyle.Alpha = 0
        cmbLB001004_Item3.IsSeparator = False
        cmbLB001004_Item3.Text = "2019"
        cmbLB001004_Item3.Value = 2019
        cmbLB001004_Item4.FormatStyle.Alpha = 0
        cmbLB001004_Item4.IsSeparator = False
        cmbLB001004_Item4.Text = "2020"
        cmbLB001004_Item4.Value = 2020
        Me.cmbLB001004.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cmbLB001004_Item1, cmbLB001004_Item2, cmbLB001004_Item3, cmbLB001004_Item4})
        Me.cmbLB001004.Location = New System.Drawing.Point(577, 10)
        Me.cmbLB001004.Name = "cmbLB001004"
        Me.cmbLB001004.Size = New System.Drawing.Size(65, 20)
        Me.cmbLB001004.TabIndex = 29
        Me.cmbLB001004.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001005.DecimalDigits = 0
        Me.txtLB001005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001005.FormatString = "000"
        Me.txtLB001005.Location = New System.Drawing.Point(819, 10)
        Me.txtLB001005.Name = "txtLB001005"
        Me.txtLB001005.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001005.TabIndex = 28
        Me.txtLB001005.Text = "000"
        Me.txtLB001005.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001005.Value = 0
        Me.txtLB001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtLB001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.chkLB001016.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001016.Name = "chkLB001016"
        Me.chkLB001016.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001016.TabIndex = 27
        Me.chkLB001016.Text = "16 - Locatore non proprietario"
        Me.chkLB001016.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtLB001015.DecimalDigits = 2
        Me.txtLB001015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001015.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001015.Name = "txtLB001015"
        Me.txtLB001015.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001015.TabIndex = 26
        Me.txtLB001015.Text = "0,00"
        Me.txtLB001015.Value = 0.0R
        Me.txtLB001015.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label714.AutoSize = True
        Me.Label714.BackColor = System.Drawing.Color.Transparent
        Me.Label714.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.Location = New System.Drawing.Point(293, 106)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(107, 13)
        Me.Label714.TabIndex = 25
        Me.Label714.Text = "15 - Ritenuta operata"
        Me.txtLB001014.DecimalDigits = 2
        Me.txtLB001014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001014.Location = New System.Drawing.Point(139, 102)
        Me.txtLB001014.Name = "txtLB001014"
        Me.txtLB001014.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001014.TabIndex = 24
        Me.txtLB001014.Text = "0,00"
        Me.txtLB001014.Value = 0.0R
        Me.txtLB001014.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtLB001014.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label713.AutoSize = True
        Me.Label713.BackColor = System.Drawing.Color.Transparent
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(3, 106)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(123, 13)
        Me.Label713.TabIndex = 23
        Me.Label713.Text = "14 - Importo corrispettivo"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label712.AutoSize = True
        Me.Label712.Location = New System.Drawing.Point(728, 60)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(61, 13)
        Me.Label712.TabIndex = 21
        Me.Label712.Text = "13 - Interno"
        Me.txtLB001013.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001013.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001013.MaxLength = 16
    End Sub

End Class

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(316, 29)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(159, 27)
        Me.Label475.TabIndex = 5
        Me.Label475.Text = "533 - Totale redditi conguagliati già compresi nel punto 3"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001531.DecimalDigits = 2
        Me.txtDB001531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001531.Location = New System.Drawing.Point(9, 59)
        Me.txtDB001531.Name = "txtDB001531"
        Me.txtDB001531.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001531.TabIndex = 2
        Me.txtDB001531.Text = "0,00"
        Me.txtDB001531.Value = 0.0R
        Me.txtDB001531.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001531.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.Color.Transparent
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(6, 29)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(159, 27)
        Me.Label476.TabIndex = 1
        Me.Label476.Text = "531 - Totale redditi conguagliati già compresi nel punto 1"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label477
        '
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(6, 16)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(797, 13)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = resources.GetString("Label477.Text")
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox30
        '
        Me.UiGroupBox30.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox30.Controls.Add(Me.txtDB001516)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001515)
        Me.UiGroupBox30.Controls.Add(Me.Label153)
        Me.UiGroupBox30.Controls.Add(Me.Label152)
        Me.UiGroupBox30.Controls.Add(Me.Label141)
        Me.UiGroupBox30.Controls.Add(Me.Label450)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001526)
        Me.UiGroupBox30.Controls.Add(Me.Label449)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001525)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001524)
        Me.UiGroupBox30.Controls.Add(Me.Label448)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001523)
        Me.UiGroupBox30.Controls.Add(Me.Label447)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001522)
        Me.UiGroupBox30.Controls.Add(Me.Label446)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001521)
        Me.UiGroupBox30.Controls.Add(Me.Label445)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001520)
        Me.UiGroupBox30.Controls.Add(Me.Label444)
        Me.UiGroupBox30.Controls.Add(Me.Label443)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001519)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001514)
        Me.UiGroupBox30.Controls.Add(Me.Label167)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001513)
        Me.UiGroupBox30.Controls.Add(Me.Label168)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001512)
        Me.UiGroupBox30.Controls.Add(Me.Label169)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001511)
        Me.UiGroupBox30.Controls.Add(Me.Label170)
        Me.UiGroupBox30.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox30.Name = "UiGroupBox30"
        Me.UiGroupBox30.Size = New System.Drawing.Size(848, 185)
        Me.UiGroupBox30.TabIndex = 0
        Me.UiGroupBox30.Text = "COMPENSI RELATIVI AGLI ANNI PRECEDENTI SOGGETTI A TASSAZIONE SEPARATA (da non ind" & _
    "icare nella dichiarazione dei redditi)"
        Me.UiGroupBox30.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        '
        'txtDB001516
        '
        Me.txtDB001516.DecimalDigits = 2
        Me.txtDB001516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001516.Location = New System.Drawing.Point(145, 105)
        Me.txtDB001516.Name = "txtDB001516"
        Me.txtDB001516.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001516.TabIndex = 12
        Me.txtDB001516.Text = "0,00"
        Me.txtDB001516.Value = 0.0R
        Me.txtDB001516.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001516.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001515
        '
        Me.txtDB001515.DecimalDigits = 2
        Me.txtDB001515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001515.Location = New System.Drawing.Point(9, 105)
        Me.txtDB001515.Name = "txtDB001515"
        Me.txtDB001515.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001515.TabIndex = 10
        Me.txtDB001515.Text = "0,00"
        Me.txtDB001515.Value = 0.0R
        Me.txtDB001515.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001515.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(145, 91)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(120, 13)
        Me.Label153.TabIndex = 11
        Me.Label153.Text = "516 - Detrazione fruita"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(6, 91)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(133, 13)
        Me.Label152.TabIndex = 9
        Me.Label152.Text = "515 - Compenso erogato"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(6, 76)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(259, 13)
        Me.Label141.TabIndex = 8
        Me.Label141.Text = "                    COMPARTO SICUREZZA                    "
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(671, 143)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(159, 13)
        Me.Label450.TabIndex = 32
        Me.Label450.Text = "526 - Codice fiscale del sostituto"
        '
        'txtDB001526
        '
        Me.txtDB001526.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001526.Location = New System.Drawing.Point(674, 159)
        Me.txtDB001526.MaxLength = 16
        Me.txtDB001526.Name = "txtDB001526"
        Me.txtDB001526.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001526.TabIndex = 33
        Me.txtDB001526.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.Transparent
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(570, 129)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(95, 28)
        Me.Label449.TabIndex = 30
        Me.Label449.Text = "525 - Periodo d’imposta"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001525
        '
        Me.txtDB001525.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001525.Location = New System.Drawing.Point(600, 160)
        Me.txtDB001525.MaxLength = 4
        Me.txtDB001525.Name = "txtDB001525"
        Me.txtDB001525.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001525.TabIndex = 31
        Me.txtDB001525.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001524
        '
        Me.txtDB001524.DecimalDigits = 2
        Me.txtDB001524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001524.Location = New System.Drawing.Point(433, 160)
        Me.txtDB001524.Name = "txtDB001524"
        Me.txtDB001524.Size = New System.Drawing.Size(131, 20)
        Me.txtDB001524.TabIndex = 29
        Me.txtDB001524.Text = "0,00"
        Me.txtDB001524.Value = 0.0R
        Me.txtDB001524.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001524.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.Transparent
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(430, 129)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(134, 28)
        Me.Label448.TabIndex = 28
        Me.Label448.Text = "524 - Detrazioni (Art. 21, comma 4, del T.U.I.R.)"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001523
        '
        Me.txtDB001523.DecimalDigits = 2
        Me.txtDB001523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001523.Location = New System.Drawing.Point(338, 161)
        Me.txtDB001523.Name = "txtDB001523"
        Me.txtDB001523.Size = New System.Drawing.Size(89, 20)
        Me.txtDB001523.TabIndex = 27
        Me.txtDB001523.Text = "0,00"
        Me.txtDB001523.Value = 0.0R
        Me.txtDB001523.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001523.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.Transparent
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(335, 130)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(93, 26)
        Me.Label447.TabIndex = 26
        Me.Label447.Text = "523 - Ritenute sospese"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001522
        '
        Me.txtDB001522.DecimalDigits = 2
        Me.txtDB001522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001522.Location = New System.Drawing.Point(243, 161)
        Me.txtDB001522.Name = "txtDB001522"
        Me.txtDB001522.Size = New System.Drawing.Size(89, 20)
        Me.txtDB001522.TabIndex = 25
        Me.txtDB001522.Text = "0,00"
        Me.txtDB001522.Value = 0.0R
        Me.txtDB001522.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001522.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label446
        '
        Me.Label446.BackColor = System.Drawing.Color.Transparent
        Me.Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(243, 131)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(93, 26)
        Me.Label446.TabIndex = 24
        Me.Label446.Text = "522 - Ritenute operate"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001521
        '
        Me.txtDB001521.DecimalDigits = 2
        Me.txtDB001521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001521.Location = New System.Drawing.Point(87, 161)
        Me.txtDB001521.Name = "txtDB001521"
        Me.txtDB001521.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001521.TabIndex = 23
        Me.txtDB001521.Text = "0,00"
        Me.txtDB001521.Value = 0.0R
        Me.txtDB001521.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001521.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.Color.Transparent
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(71, 131)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(179, 26)
        Me.Label445.TabIndex = 22
        Me.Label445.Text = "521 - Compensi arretrati per i quali non è possibile fruire delle detrazioni"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001520
        '
        Me.txtDB001520.DecimalDigits = 2
        Me.txtDB001520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001520.Location = New System.Drawing.Point(437, 104)
        Me.txtDB001520.Name = "txtDB001520"
        Me.txtDB001520.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001520.TabIndex = 21
        Me.txtDB001520.Text = "0,00"
        Me.txtDB001520.Value = 0.0R
        Me.txtDB001520.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001520.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.Transparent
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(410, 75)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(176, 26)
        Me.Label444.TabIndex = 20
        Me.Label444.Text = "520 - Compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.Color.Transparent
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(301, 75)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(103, 26)
        Me.Label443.TabIndex = 18
        Me.Label443.Text = "519 - Anno apertura successione"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001519
        '
        Me.txtDB001519.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001519.Location = New System.Drawing.Point(338, 105)
        Me.txtDB001519.MaxLength = 4
        Me.txtDB001519.Name = "txtDB001519"
        Me.txtDB001519.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001519.TabIndex = 19
        Me.txtDB001519.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001514
        '
        Me.txtDB001514.DecimalDigits = 2
        Me.txtDB001514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001514.Location = New System.Drawing.Point(685, 46)
        Me.txtDB001514.Name = "txtDB001514"
        Me.txtDB001514.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001514.TabIndex = 7
        Me.txtDB001514.Text = "0,00"
        Me.txtDB001514.Value = 0.0R
        Me.txtDB001514.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001514.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(682, 16)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(152, 27)
        Me.Label167.TabIndex = 6
        Me.Label167.Text = "514 - Totale ritenute sospese"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001513
        '
        Me.txtDB001513.DecimalDigits = 2
        Me.txtDB001513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001513.Location = New System.Drawing.Point(513, 46)
        Me.txtDB001513.Name = "txtDB001513"
        Me.txtDB001513.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001513.TabIndex = 5
        Me.txtDB001513.Text = "0,00"
        Me.txtDB001513.Value = 0.0R
        Me.txtDB001513.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001513.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(510, 16)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(152, 27)
        Me.Label168.TabIndex = 4
        Me.Label168.Text = "513 - Totale ritenute operate"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001512
        '
        Me.txtDB001512.DecimalDigits = 2
        Me.txtDB001512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001512.Location = New System.Drawing.Point(299, 46)
        Me.txtDB001512.Name = "txtDB001512"
        Me.txtDB001512.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001512.TabIndex = 3
        Me.txtDB001512.Text = "0,00"
        Me.txtDB001512.Value = 0.0R
        Me.txtDB001512.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001512.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(254, 16)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(220, 27)
        Me.Label169.TabIndex = 2
        Me.Label169.Text = "512 - Totale compensi arretrati per i quali non è possibile fruire delle detrazion" & _
    "i"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001511
        '
        Me.txtDB001511.DecimalDigits = 2
        Me.txtDB001511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001511.Location = New System.Drawing.Point(45, 46)
        Me.txtDB001511.Name = "txtDB001511"
        Me.txtDB001511.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001511.TabIndex = 1
        Me.txtDB001511.Text = "0,00"
        Me.txtDB001511.Value = 0.0R
        Me.txtDB001511.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001511.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(6, 16)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(240, 27)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "511 - Totale compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG8
        '
        Me.UiTabPageG8.Controls.Add(Me.UiGroupBox15)
        Me.UiTabPageG8.Controls.Add(Me.UiGroupBox32)
        Me.UiTabPageG8.Key = "UiTabPageG8"
        Me.UiTabPageG8.Location = New System.Drawing.Point(1, 39)
        Me.UiTabPageG8.Name = "UiTabPageG8"
        Me.UiTabPageG8.Size = New System.Drawing.Size(868, 627)
        Me.UiTabPageG8.TabStop = True
        Me.UiTabPageG8.Text = "FISCALI pag.8"
        '
        'UiGroupBox15
        '
        Me.UiGroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox15.Controls.Add(Me.Label784)
        Me.UiGroupBox15.Controls.Add(Me.txtDB001632)
        Me.UiGroupBox15.Controls.Add(Me.chkDB001643)
        Me.UiGroupBox15.Controls.Add(Me.chkDB001642)
        Me.UiGroupBox15.Controls.Add(Me.Label783)
        Me.UiGroupBox15.Controls.Add(Me.txtDB001631)
        Me.UiGroupBox15.Controls.Add(Me.Label460)
        Me.UiGroupBox15.Controls.Add(Me.txtDB001641)
        Me.UiGroupBox15.Location = New System.Drawing.Point(9, 424)
        Me.UiGroupBox15.Name = "UiGroupBox15"
        Me.UiGroupBox15.Size = New System.Drawing.Size(834, 123)
        Me.UiGroupBox15.TabIndex = 1
        Me.UiGroupBox15.Text = "CASI PARTICOLARI OPERAZIONI STRAORDINARIE"
        Me.UiGroupBox15.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        '
        'Label784
        '
        Me.Label784.BackColor = System.Drawing.Color.Transparent
        Me.Label784.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label784.Location = New System.Drawing.Point(179, 16)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(130, 27)
        Me.Label784.TabIndex = 2
        Me.Label784.Text = "632 - Contributo di assistenza sanitaria"
        Me.Label784.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001632
        '
        Me.txtDB001632.DecimalDigits = 2
        Me.txtDB001632.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001632.Location = New System.Drawing.Point(179, 46)
        Me.txtDB001632.Name = "txtDB001632"
        Me.txtDB001632.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001632.TabIndex = 3
        Me.txtDB001632.Text = "0,00"
        Me.txtDB001632.Value = 0.0R
        Me.txtDB001632.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001632.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'chkDB001643
        '
        Me.chkDB001643.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001643.Location = New System.Drawing.Point(326, 91)
        Me.chkDB001643.Name = "chkDB001643"
        Me.chkDB001643.Size = New System.Drawing.Size(304, 20)
        Me.chkDB001643.TabIndex = 7
        Me.chkDB001643.Text = "643 - Compensi non aventi carattere fisso e continuativo"
        Me.chkDB001643.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDB001642
        '
        Me.chkDB001642.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001642.Location = New System.Drawing.Point(176, 91)
        Me.chkDB001642.Name = "chkDB001642"
        Me.chkDB001642.Size = New System.Drawing.Size(144, 20)
        Me.chkDB001642.TabIndex = 6
        Me.chkDB001642.Text = "642 - Vedere istruzioni"
        Me.chkDB001642.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label783
        '
        Me.Label783.BackColor = System.Drawing.Color.Transparent
        Me.Label783.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label783.Location = New System.Drawing.Point(17, 16)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(156, 27)
        Me.Label783.TabIndex = 0
        Me.Label783.Text = "631 - Contributo alle forme pensionistiche complementari"
        Me.Label783.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001631
        '
        Me.txtDB001631.DecimalDigits = 2
        Me.txtDB001631.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001631.Location = New System.Drawing.Point(30, 46)
        Me.txtDB001631.Name = "txtDB001631"
        Me.txtDB001631.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001631.TabIndex = 1
        Me.txtDB001631.Text = "0,00"
        Me.txtDB001631.Value = 0.0R
        Me.txtDB001631.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001631.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(10, 75)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(100, 13)
        Me.Label460.TabIndex = 4
        Me.Label460.Text = "641 - Codice fiscale"
        '
        'txtDB001641
        '
        Me.txtDB001641.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001641.Location = New System.Drawing.Point(9, 91)
        Me.txtDB001641.MaxLength = 16
        Me.txtDB001641.Name = "txtDB001641"
        Me.txtDB001641.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001641.TabIndex = 5
        Me.txtDB001641.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'UiGroupBox32
        '
        Me.UiGroupBox32.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox32.Controls.Add(Me.Label781)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001601)
        Me.UiGroupBox32.Controls.Add(Me.Label763)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001600)
        Me.UiGroupBox32.Controls.Add(Me.Label431)
        Me.UiGroupBox32.Controls.Add(Me.Label382)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001581)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001580)
        Me.UiGroupBox32.Controls.Add(Me.Label689)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001620)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001619)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001618)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001617)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001616)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001615)
        Me.UiGroupBox32.Controls.Add(Me.Label688)
        Me.UiGroupBox32.Controls.Add(Me.Label146)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001577)
        Me.UiGroupBox32.Controls.Add(Me.Label687)
        Me.UiGroupBox32.Controls.Add(Me.Label145)
        Me.UiGroupBox32.Controls.Add(Me.Label147)
        Me.UiGroupBox32.Controls.Add(Me.Label144)
        Me.UiGroupBox32.Controls.Add(Me.Label643)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001593)
        Me.UiGroupBox32.Controls.Add(Me.Label642)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001594)
        Me.UiGroupBox32.Controls.Add(Me.Label641)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001611)
        Me.UiGroupBox32.Controls.Add(Me.Label652)
        Me.UiGroupBox32.Controls.Add(Me.Label640)
        Me.UiGroupBox32.Controls.Add(Me.cmbDB001614)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001597)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001596)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001575)
        Me.UiGroupBox32.Controls.Add(Me.Label639)
        Me.UiGroupBox32.Controls.Add(Me.Label645)
        Me.UiGroupBox32.Controls.Add(Me.Label660)
        Me.UiGroupBox32.Controls.Add(Me.Label385)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001613)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001598)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001599)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001612)
        Me.UiGroupBox32.Controls.Add(Me.Label653)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001595)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001574)
        Me.UiGroupBox32.Controls.Add(Me.Label659)
        Me.UiGroupBox32.Controls.Add(Me.Label384)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001579)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001573)
        Me.UiGroupBox32.Controls.Add(Me.Label654)
        Me.UiGroupBox32.Controls.Add(Me.Label658)
        Me.UiGroupBox32.Controls.Add(Me.Label383)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001592)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001576)
        Me.UiGroupBox32.Controls.Add(Me.Label657)
        Me.UiGroupBox32.Controls.Add(Me.Label638)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001578)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001572)
        Me.UiGroupBox32.Controls.Add(Me.Label655)
        Me.UiGroupBox32.Controls.Add(Me.Label656)
        Me.UiGroupBox32.Controls.Add(Me.Label336)
        Me.UiGroupBox32.Controls.Add(Me.Label644)
        Me.UiGroupBox32.Controls.Add(Me.Label335)
        Me.UiGroupBox32.Controls.Add(Me.cmbDB001591)
        Me.UiGroupBox32.Controls.Add(Me.cmbDB001571)
        Me.UiGroupBox32.Location = New System.Drawing.Point(9, 12)
        Me.UiGroupBox32.Name = "UiGroupBox32"
        Me.UiGroupBox32.Size = New System.Drawing.Size(834, 411)
        Me.UiGroupBox32.TabIndex = 0
        Me.UiGroupBox32.Text = "SOMME EROGATE PER PREMI DI RISULTATO IN FORZA DI CONTRATTI COLLETTIVI AZIENDALI O " & _
    "TERRITORIALI"
        Me.UiGroupBox32.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        '
        'Label781
        '
        Me.Label781.BackColor = System.Drawing.Color.Transparent
        Me.Label781.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label781.Location = New System.Drawing.Point(656, 203)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(130, 27)
        Me.Label781.TabIndex = 42
        Me.Label781.Text = "601 - di cui sottoforma di riscatto di laurea"
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001601
        '
        Me.txtDB001601.DecimalDigits = 2
        Me.txtDB001601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001601.Location = New System.Drawing.Point(656, 233)
        Me.txtDB001601.Name = "txtDB001601"
        Me.txtDB001601.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001601.TabIndex = 43
        Me.txtDB001601.Text = "0,00"
        Me.txtDB001601.Value = 0.0R
        Me.txtDB001601.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001601.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label763
        '
        Me.Label763.BackColor = System.Drawing.Color.Transparent
        Me.Label763.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.Location = New System.Drawing.Point(520, 203)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(130, 27)
        Me.Label763.TabIndex = 40
        Me.Label763.Text = "600 - di cui sottoforma di erogazioni in natura"
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001600
        '
        Me.txtDB001600.DecimalDigits = 2
        Me.txtDB001600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001600.Location = New System.Drawing.Point(520, 233)
        Me.txtDB001600.Name = "txtDB001600"
        Me.txtDB001600.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001600.TabIndex = 41
        Me.txtDB001600.Text = "0,00"
        Me.txtDB001600.Value = 0.0R
        Me.txtDB001600.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001600.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label431
        '
        Me.Label431.BackColor = System.Drawing.Color.Transparent
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(656, 82)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(130, 27)
        Me.Label431.TabIndex = 20
        Me.Label431.Text = "581 - di cui sottoforma di riscatto di laurea"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(520, 82)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(130, 27)
        Me.Label382.TabIndex = 18
        Me.Label382.Text = "580 - di cui sottoforma di erogazioni in natura"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001581
        '
        Me.txtDB001581.DecimalDigits = 2
        Me.txtDB001581.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001581.Location = New System.Drawing.Point(656, 112)
        Me.txtDB001581.Name = "txtDB001581"
        Me.txtDB001581.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001581.TabIndex = 21
        Me.txtDB001581.Text = "0,00"
        Me.txtDB001581.Value = 0.0R
        Me.txtDB001581.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001581.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001580
        '
        Me.txtDB001580.DecimalDigits = 2
        Me.txtDB001580.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001580.Location = New System.Drawing.Point(520, 112)
        Me.txtDB001580.Name = "txtDB001580"
        Me.txtDB001580.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001580.TabIndex = 19
        Me.txtDB001580.Text = "0,00"
        Me.txtDB001580.Value = 0.0R
        Me.txtDB001580.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001580.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label689
        '
        Me.Label689.BackColor = System.Drawing.Color.Transparent
        Me.Label689.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(688, 350)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(130, 27)
        Me.Label689.TabIndex = 63
        Me.Label689.Text = "620 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001620
        '
        Me.txtDB001620.DecimalDigits = 2
        Me.txtDB001620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001620.Location = New System.Drawing.Point(688, 380)
        Me.txtDB001620.Name = "txtDB001620"
        Me.txtDB001620.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001620.TabIndex = 64
        Me.txtDB001620.Text = "0,00"
        Me.txtDB001620.Value = 0.0R
        Me.txtDB001620.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001620.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001619
        '
        Me.txtDB001619.DecimalDigits = 2
        Me.txtDB001619.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001619.Location = New System.Drawing.Point(555, 380)
        Me.txtDB001619.Name = "txtDB001619"
        Me.txtDB001619.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001619.TabIndex = 62
        Me.txtDB001619.Text = "0,00"
        Me.txtDB001619.Value = 0.0R
        Me.txtDB001619.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001619.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001618
        '
        Me.txtDB001618.DecimalDigits = 2
        Me.txtDB001618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001618.Location = New System.Drawing.Point(422, 380)
        Me.txtDB001618.Name = "txtDB001618"
        Me.txtDB001618.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001618.TabIndex = 60
        Me.txtDB001618.Text = "0,00"
        Me.txtDB001618.Value = 0.0R
        Me.txtDB001618.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001618.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001617
        '
        Me.txtDB001617.DecimalDigits = 2
        Me.txtDB001617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001617.Location = New System.Drawing.Point(289, 380)
        Me.txtDB001617.Name = "txtDB001617"
        Me.txtDB001617.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001617.TabIndex = 58
        Me.txtDB001617.Text = "0,00"
        Me.txtDB001617.Value = 0.0R
        Me.txtDB001617.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001617.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001616
        '
        Me.txtDB001616.DecimalDigits = 2
        Me.txtDB001616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001616.Location = New System.Drawing.Point(156, 380)
        Me.txtDB001616.Name = "txtDB001616"
        Me.txtDB001616.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001616.TabIndex = 56
        Me.txtDB001616.Text = "0,00"
        Me.txtDB001616.Value = 0.0R
        Me.txtDB001616.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001616.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001615
        '
        Me.txtDB001615.DecimalDigits = 2
        Me.txtDB001615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001615.Location = New System.Drawing.Point(23, 380)
        Me.txtDB001615.Name = "txtDB001615"
        Me.txtDB001615.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001615.TabIndex = 54
        Me.txtDB001615.Text = "0,00"
        Me.txtDB001615.Value = 0.0R
        Me.txtDB001615.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001615.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label688
        '
        Me.Label688.BackColor = System.Drawing.Color.Transparent
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(338, 203)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(130, 27)
        Me.Label688.TabIndex = 38
        Me.Label688.Text = "599 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(338, 84)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(130, 27)
        Me.Label146.TabIndex = 16
        Me.Label146.Text = "579 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001577
        '
        Me.txtDB001577.DecimalDigits = 2
        Me.txtDB001577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001577.Location = New System.Drawing.Point(23, 114)
        Me.txtDB001577.Name = "txtDB001577"
        Me.txtDB001577.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001577.TabIndex = 13
        Me.txtDB001577.Text = "0,00"
        Me.txtDB001577.Value = 0.0R
        Me.txtDB001577.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001577.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label687
        '
        Me.Label687.BackColor = System.Drawing.Color.Transparent
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(520, 135)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(130, 42)
        Me.Label687.TabIndex = 30
        Me.Label687.Text = "595 - di cui sottoforma di contributI di assistenza sanitaria"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(520, 16)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(130, 42)
        Me.Label145.TabIndex = 8
        Me.Label145.Text = "575 - di cui sottoforma di contributi di assistenza sanitaria"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(372, 135)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(151, 42)
        Me.Label147.TabIndex = 28
        Me.Label147.Text = "594 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(372, 16)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(151, 42)
        Me.Label144.TabIndex = 6
        Me.Label144.Text = "574 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label643
        '
        Me.Label643.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.Location = New System.Drawing.Point(20, 264)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(797, 13)
        Me.Label643.TabIndex = 44
        Me.Label643.Text = resources.GetString("Label643.Text")
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001593
        '
        Me.txtDB001593.DecimalDigits = 2
        Me.txtDB001593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001593.Location = New System.Drawing.Point(239, 180)
        Me.txtDB001593.Name = "txtDB001593"
        Me.txtDB001593.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001593.TabIndex = 27
        Me.txtDB001593.Text = "0,00"
        Me.txtDB001593.Value = 0.0R
        Me.txtDB001593.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001593.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label642
        '
        Me.Label642.BackColor = System.Drawing.Color.Transparent
        Me.Label642.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.Location = New System.Drawing.Point(10, 277)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(236, 27)
        Me.Label642.TabIndex = 45
        Me.Label642.Text = "611 - Somma già assoggettata ad imposta sostitutiva da assoggettare a tassazione o" & _
    "rd."
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001594
        '
        Me.txtDB001594.DecimalDigits = 2
        Me.txtDB001594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001594.Location = New System.Drawing.Point(375, 180)
        Me.txtDB001594.Name = "txtDB001594"
        Me.txtDB001594.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001594.TabIndex = 29
        Me.txtDB001594.Text = "0,00"
        Me.txtDB001594.Value = 0.0R
        Me.txtDB001594.ValueType = Janus.Windows.GridEX.NumericEditValueType.NumericEditDoubleType
        Me.txtDB001594.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label641
        '
        Me.Label641.BackColor = System.Drawing.Color.Transparent
        Me.Label641.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.Location = New System.Drawing.Point(260, 277)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(222, 27)
        Me.Label641.TabIndex = 47
        Me.Label641.Text = "612 - Somme già assoggettate a tassazione ordinaria da assogg. ad imposta sost."
    End Sub

End Class

Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim SuperTipSettings1 As Janus.Windows.Common.SuperTipSettings = New Janus.Windows.Common.SuperTipSettings()
        Me.UiGroupBox24.Controls.Add(Me.Label637)
        Me.UiGroupBox24.Controls.Add(Me.cmdHelpAnnotazioni)
        Me.UiGroupBox24.Controls.Add(Me.UiGroupBox31)
        Me.UiGroupBox24.Controls.Add(Me.Label634)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001043)
        Me.UiGroupBox24.Controls.Add(Me.Label635)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001042)
        Me.UiGroupBox24.Controls.Add(Me.Label636)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001041)
        Me.UiGroupBox24.Controls.Add(Me.Label191)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001040)
        Me.UiGroupBox24.Controls.Add(Me.Label192)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001039)
        Me.UiGroupBox24.Controls.Add(Me.Label193)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001038)
        Me.UiGroupBox24.Controls.Add(Me.Label194)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001037)
        Me.UiGroupBox24.Controls.Add(Me.Label195)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001036)
        Me.UiGroupBox24.Controls.Add(Me.Label196)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001035)
        Me.UiGroupBox24.Controls.Add(Me.Label197)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001034)
        Me.UiGroupBox24.Controls.Add(Me.Label198)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001033)
        Me.UiGroupBox24.Controls.Add(Me.Label199)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001032)
        Me.UiGroupBox24.Controls.Add(Me.Label200)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001031)
        Me.UiGroupBox24.Controls.Add(Me.Label201)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001030)
        Me.UiGroupBox24.Controls.Add(Me.Label202)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001029)
        Me.UiGroupBox24.Controls.Add(Me.Label203)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001028)
        Me.UiGroupBox24.Controls.Add(Me.Label204)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001027)
        Me.UiGroupBox24.Controls.Add(Me.Label205)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001026)
        Me.UiGroupBox24.Controls.Add(Me.Label206)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001025)
        Me.UiGroupBox24.Controls.Add(Me.Label207)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001024)
        Me.UiGroupBox24.Controls.Add(Me.Label208)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001023)
        Me.UiGroupBox24.Controls.Add(Me.Label451)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001022)
        Me.UiGroupBox24.Controls.Add(Me.Label633)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001021)
        Me.UiGroupBox24.Controls.Add(Me.Label190)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001020)
        Me.UiGroupBox24.Controls.Add(Me.Label189)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001019)
        Me.UiGroupBox24.Controls.Add(Me.Label183)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001018)
        Me.UiGroupBox24.Controls.Add(Me.Label184)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001017)
        Me.UiGroupBox24.Controls.Add(Me.Label185)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001016)
        Me.UiGroupBox24.Controls.Add(Me.Label186)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001015)
        Me.UiGroupBox24.Controls.Add(Me.Label187)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001014)
        Me.UiGroupBox24.Controls.Add(Me.Label188)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001013)
        Me.UiGroupBox24.Controls.Add(Me.Label177)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001012)
        Me.UiGroupBox24.Controls.Add(Me.Label178)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001011)
        Me.UiGroupBox24.Controls.Add(Me.Label179)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001010)
        Me.UiGroupBox24.Controls.Add(Me.Label180)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001009)
        Me.UiGroupBox24.Controls.Add(Me.Label181)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001008)
        Me.UiGroupBox24.Controls.Add(Me.Label182)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001007)
        Me.UiGroupBox24.Controls.Add(Me.Label174)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001006)
        Me.UiGroupBox24.Controls.Add(Me.Label175)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001005)
        Me.UiGroupBox24.Controls.Add(Me.Label176)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001004)
        Me.UiGroupBox24.Controls.Add(Me.Label173)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001003)
        Me.UiGroupBox24.Controls.Add(Me.Label172)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001002)
        Me.UiGroupBox24.Controls.Add(Me.Label171)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001001)
        Me.UiGroupBox24.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox24.Name = "UiGroupBox24"
        Me.UiGroupBox24.Size = New System.Drawing.Size(855, 621)
        Me.UiGroupBox24.TabIndex = 0
        Me.UiGroupBox24.Text = "Annotazioni - Codici"
        Me.UiGroupBox24.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label805
        '
        Me.Label805.BackColor = System.Drawing.Color.Transparent
        Me.Label805.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label805.Location = New System.Drawing.Point(522, 99)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(30, 16)
        Me.Label805.TabIndex = 109
        Me.Label805.Text = "53"
        Me.Label805.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001053
        '
        Me.txtDN001053.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001053.Location = New System.Drawing.Point(522, 118)
        Me.txtDN001053.MaxLength = 2
        Me.txtDN001053.Name = "txtDN001053"
        Me.txtDN001053.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001053.TabIndex = 110
        Me.txtDN001053.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001053.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label804
        '
        Me.Label804.BackColor = System.Drawing.Color.Transparent
        Me.Label804.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label804.Location = New System.Drawing.Point(479, 99)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(30, 16)
        Me.Label804.TabIndex = 107
        Me.Label804.Text = "52"
        Me.Label804.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001052
        '
        Me.txtDN001052.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001052.Location = New System.Drawing.Point(479, 118)
        Me.txtDN001052.MaxLength = 2
        Me.txtDN001052.Name = "txtDN001052"
        Me.txtDN001052.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001052.TabIndex = 108
        Me.txtDN001052.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001052.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label803
        '
        Me.Label803.BackColor = System.Drawing.Color.Transparent
        Me.Label803.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label803.Location = New System.Drawing.Point(436, 99)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(30, 16)
        Me.Label803.TabIndex = 105
        Me.Label803.Text = "51"
        Me.Label803.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001051
        '
        Me.txtDN001051.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001051.Location = New System.Drawing.Point(436, 118)
        Me.txtDN001051.MaxLength = 2
        Me.txtDN001051.Name = "txtDN001051"
        Me.txtDN001051.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001051.TabIndex = 106
        Me.txtDN001051.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001051.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label802
        '
        Me.Label802.BackColor = System.Drawing.Color.Transparent
        Me.Label802.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label802.Location = New System.Drawing.Point(393, 99)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(30, 16)
        Me.Label802.TabIndex = 103
        Me.Label802.Text = "50"
        Me.Label802.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001050
        '
        Me.txtDN001050.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001050.Location = New System.Drawing.Point(393, 118)
        Me.txtDN001050.MaxLength = 2
        Me.txtDN001050.Name = "txtDN001050"
        Me.txtDN001050.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001050.TabIndex = 104
        Me.txtDN001050.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001050.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label801
        '
        Me.Label801.BackColor = System.Drawing.Color.Transparent
        Me.Label801.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label801.Location = New System.Drawing.Point(350, 99)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(30, 16)
        Me.Label801.TabIndex = 101
        Me.Label801.Text = "49"
        Me.Label801.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001049
        '
        Me.txtDN001049.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001049.Location = New System.Drawing.Point(350, 118)
        Me.txtDN001049.MaxLength = 2
        Me.txtDN001049.Name = "txtDN001049"
        Me.txtDN001049.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001049.TabIndex = 102
        Me.txtDN001049.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001049.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label800
        '
        Me.Label800.BackColor = System.Drawing.Color.Transparent
        Me.Label800.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label800.Location = New System.Drawing.Point(307, 99)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(30, 16)
        Me.Label800.TabIndex = 99
        Me.Label800.Text = "48"
        Me.Label800.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001048
        '
        Me.txtDN001048.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001048.Location = New System.Drawing.Point(307, 118)
        Me.txtDN001048.MaxLength = 2
        Me.txtDN001048.Name = "txtDN001048"
        Me.txtDN001048.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001048.TabIndex = 100
        Me.txtDN001048.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001048.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label799
        '
        Me.Label799.BackColor = System.Drawing.Color.Transparent
        Me.Label799.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label799.Location = New System.Drawing.Point(264, 99)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(30, 16)
        Me.Label799.TabIndex = 97
        Me.Label799.Text = "47"
        Me.Label799.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001047
        '
        Me.txtDN001047.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001047.Location = New System.Drawing.Point(264, 118)
        Me.txtDN001047.MaxLength = 2
        Me.txtDN001047.Name = "txtDN001047"
        Me.txtDN001047.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001047.TabIndex = 98
        Me.txtDN001047.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001047.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label677
        '
        Me.Label677.BackColor = System.Drawing.Color.Transparent
        Me.Label677.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.Location = New System.Drawing.Point(221, 99)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(30, 16)
        Me.Label677.TabIndex = 90
        Me.Label677.Text = "46"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001046
        '
        Me.txtDN001046.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001046.Location = New System.Drawing.Point(221, 118)
        Me.txtDN001046.MaxLength = 2
        Me.txtDN001046.Name = "txtDN001046"
        Me.txtDN001046.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001046.TabIndex = 91
        Me.txtDN001046.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001046.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label676
        '
        Me.Label676.BackColor = System.Drawing.Color.Transparent
        Me.Label676.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.Location = New System.Drawing.Point(178, 99)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(30, 16)
        Me.Label676.TabIndex = 88
        Me.Label676.Text = "45"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001045
        '
        Me.txtDN001045.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001045.Location = New System.Drawing.Point(178, 118)
        Me.txtDN001045.MaxLength = 2
        Me.txtDN001045.Name = "txtDN001045"
        Me.txtDN001045.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001045.TabIndex = 89
        Me.txtDN001045.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001045.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label675
        '
        Me.Label675.BackColor = System.Drawing.Color.Transparent
        Me.Label675.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.Location = New System.Drawing.Point(135, 99)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(30, 16)
        Me.Label675.TabIndex = 86
        Me.Label675.Text = "44"
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001044
        '
        Me.txtDN001044.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001044.Location = New System.Drawing.Point(135, 118)
        Me.txtDN001044.MaxLength = 2
        Me.txtDN001044.Name = "txtDN001044"
        Me.txtDN001044.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001044.TabIndex = 87
        Me.txtDN001044.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001044.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label637
        '
        Me.Label637.BackColor = System.Drawing.Color.Transparent
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.Location = New System.Drawing.Point(336, 136)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(259, 31)
        Me.Label637.TabIndex = 94
        Me.Label637.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo " &
    "annotazioni"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdHelpAnnotazioni
        '
        Me.cmdHelpAnnotazioni.Image = CType(resources.GetObject("cmdHelpAnnotazioni.Image"), System.Drawing.Image)
        Me.cmdHelpAnnotazioni.Location = New System.Drawing.Point(605, 144)
        Me.cmdHelpAnnotazioni.Name = "cmdHelpAnnotazioni"
        Me.cmdHelpAnnotazioni.Size = New System.Drawing.Size(244, 21)
        Me.cmdHelpAnnotazioni.TabIndex = 95
        Me.cmdHelpAnnotazioni.Text = "Consulta tabella C - Codifica Annotazioni"
        Me.cmdHelpAnnotazioni.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'UiGroupBox31
        '
        Me.UiGroupBox31.Controls.Add(Me.txtANNOTAZIONI)
        Me.UiGroupBox31.Location = New System.Drawing.Point(6, 171)
        Me.UiGroupBox31.Name = "UiGroupBox31"
        Me.UiGroupBox31.Size = New System.Drawing.Size(843, 444)
        Me.UiGroupBox31.TabIndex = 96
        Me.UiGroupBox31.Text = "Annotazioni"
        Me.UiGroupBox31.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtANNOTAZIONI
        '
        Me.txtANNOTAZIONI.AcceptsReturn = True
        Me.txtANNOTAZIONI.Location = New System.Drawing.Point(6, 19)
        Me.txtANNOTAZIONI.Multiline = True
        Me.txtANNOTAZIONI.Name = "txtANNOTAZIONI"
        Me.txtANNOTAZIONI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtANNOTAZIONI.Size = New System.Drawing.Size(831, 419)
        SuperTipSettings1.HeaderText = "Annotazioni"
        SuperTipSettings1.ImageListProvider = Nothing
        SuperTipSettings1.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo a" &
    "nnotazioni"
        Me.JanusSuperTip1.SetSuperTip(Me.txtANNOTAZIONI, SuperTipSettings1)
        Me.txtANNOTAZIONI.TabIndex = 0
        Me.txtANNOTAZIONI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label634
        '
        Me.Label634.BackColor = System.Drawing.Color.Transparent
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.Location = New System.Drawing.Point(92, 99)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(30, 16)
        Me.Label634.TabIndex = 84
        Me.Label634.Text = "43"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001043
        '
        Me.txtDN001043.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001043.Location = New System.Drawing.Point(92, 118)
        Me.txtDN001043.MaxLength = 2
        Me.txtDN001043.Name = "txtDN001043"
        Me.txtDN001043.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001043.TabIndex = 85
        Me.txtDN001043.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001043.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label635
        '
        Me.Label635.BackColor = System.Drawing.Color.Transparent
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.Location = New System.Drawing.Point(49, 99)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(30, 16)
        Me.Label635.TabIndex = 82
        Me.Label635.Text = "42"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001042
        '
        Me.txtDN001042.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001042.Location = New System.Drawing.Point(49, 118)
        Me.txtDN001042.MaxLength = 2
        Me.txtDN001042.Name = "txtDN001042"
        Me.txtDN001042.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001042.TabIndex = 83
        Me.txtDN001042.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001042.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label636
        '
        Me.Label636.BackColor = System.Drawing.Color.Transparent
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(6, 99)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(30, 16)
        Me.Label636.TabIndex = 80
        Me.Label636.Text = "41"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001041
        '
        Me.txtDN001041.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001041.Location = New System.Drawing.Point(6, 118)
        Me.txtDN001041.MaxLength = 2
        Me.txtDN001041.Name = "txtDN001041"
        Me.txtDN001041.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001041.TabIndex = 81
        Me.txtDN001041.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001041.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(821, 56)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(30, 16)
        Me.Label191.TabIndex = 78
        Me.Label191.Text = "40"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001040
        '
        Me.txtDN001040.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001040.Location = New System.Drawing.Point(821, 75)
        Me.txtDN001040.MaxLength = 2
        Me.txtDN001040.Name = "txtDN001040"
        Me.txtDN001040.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001040.TabIndex = 79
        Me.txtDN001040.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001040.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(780, 56)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(30, 16)
        Me.Label192.TabIndex = 76
        Me.Label192.Text = "39"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001039
        '
        Me.txtDN001039.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001039.Location = New System.Drawing.Point(780, 75)
        Me.txtDN001039.MaxLength = 2
        Me.txtDN001039.Name = "txtDN001039"
        Me.txtDN001039.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001039.TabIndex = 77
        Me.txtDN001039.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001039.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(737, 56)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(30, 16)
        Me.Label193.TabIndex = 74
        Me.Label193.Text = "38"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001038
        '
        Me.txtDN001038.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001038.Location = New System.Drawing.Point(737, 75)
        Me.txtDN001038.MaxLength = 2
        Me.txtDN001038.Name = "txtDN001038"
        Me.txtDN001038.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001038.TabIndex = 75
        Me.txtDN001038.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001038.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(694, 56)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(30, 16)
        Me.Label194.TabIndex = 72
        Me.Label194.Text = "37"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001037
        '
        Me.txtDN001037.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001037.Location = New System.Drawing.Point(694, 75)
        Me.txtDN001037.MaxLength = 2
        Me.txtDN001037.Name = "txtDN001037"
        Me.txtDN001037.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001037.TabIndex = 73
        Me.txtDN001037.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001037.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(651, 56)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(30, 16)
        Me.Label195.TabIndex = 70
        Me.Label195.Text = "36"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001036
        '
        Me.txtDN001036.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001036.Location = New System.Drawing.Point(651, 75)
        Me.txtDN001036.MaxLength = 2
        Me.txtDN001036.Name = "txtDN001036"
        Me.txtDN001036.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001036.TabIndex = 71
        Me.txtDN001036.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001036.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(608, 56)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(30, 16)
        Me.Label196.TabIndex = 68
        Me.Label196.Text = "35"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001035
        '
        Me.txtDN001035.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001035.Location = New System.Drawing.Point(608, 75)
        Me.txtDN001035.MaxLength = 2
        Me.txtDN001035.Name = "txtDN001035"
        Me.txtDN001035.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001035.TabIndex = 69
        Me.txtDN001035.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001035.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(565, 56)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(30, 16)
        Me.Label197.TabIndex = 66
        Me.Label197.Text = "34"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001034
        '
        Me.txtDN001034.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001034.Location = New System.Drawing.Point(565, 75)
        Me.txtDN001034.MaxLength = 2
        Me.txtDN001034.Name = "txtDN001034"
        Me.txtDN001034.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001034.TabIndex = 67
        Me.txtDN001034.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(522, 56)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(30, 16)
        Me.Label198.TabIndex = 64
        Me.Label198.Text = "33"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001033
        '
        Me.txtDN001033.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001033.Location = New System.Drawing.Point(522, 75)
        Me.txtDN001033.MaxLength = 2
        Me.txtDN001033.Name = "txtDN001033"
        Me.txtDN001033.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001033.TabIndex = 65
        Me.txtDN001033.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001033.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(479, 56)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(30, 16)
        Me.Label199.TabIndex = 62
        Me.Label199.Text = "32"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001032
        '
        Me.txtDN001032.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001032.Location = New System.Drawing.Point(479, 75)
        Me.txtDN001032.MaxLength = 2
        Me.txtDN001032.Name = "txtDN001032"
        Me.txtDN001032.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001032.TabIndex = 63
        Me.txtDN001032.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(436, 56)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(30, 16)
        Me.Label200.TabIndex = 60
        Me.Label200.Text = "31"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001031
        '
        Me.txtDN001031.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001031.Location = New System.Drawing.Point(436, 75)
        Me.txtDN001031.MaxLength = 2
        Me.txtDN001031.Name = "txtDN001031"
        Me.txtDN001031.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001031.TabIndex = 61
        Me.txtDN001031.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(393, 56)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(30, 16)
        Me.Label201.TabIndex = 58
        Me.Label201.Text = "30"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001030
        '
        Me.txtDN001030.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001030.Location = New System.Drawing.Point(393, 75)
        Me.txtDN001030.MaxLength = 2
        Me.txtDN001030.Name = "txtDN001030"
        Me.txtDN001030.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001030.TabIndex = 59
        Me.txtDN001030.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(350, 56)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(30, 16)
        Me.Label202.TabIndex = 56
        Me.Label202.Text = "29"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001029
        '
        Me.txtDN001029.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001029.Location = New System.Drawing.Point(350, 75)
        Me.txtDN001029.MaxLength = 2
        Me.txtDN001029.Name = "txtDN001029"
        Me.txtDN001029.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001029.TabIndex = 57
        Me.txtDN001029.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(307, 56)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(30, 16)
        Me.Label203.TabIndex = 54
        Me.Label203.Text = "28"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001028
        '
        Me.txtDN001028.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001028.Location = New System.Drawing.Point(307, 75)
        Me.txtDN001028.MaxLength = 2
        Me.txtDN001028.Name = "txtDN001028"
        Me.txtDN001028.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001028.TabIndex = 55
        Me.txtDN001028.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(264, 56)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(30, 16)
        Me.Label204.TabIndex = 52
        Me.Label204.Text = "27"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001027
        '
        Me.txtDN001027.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001027.Location = New System.Drawing.Point(264, 75)
        Me.txtDN001027.MaxLength = 2
        Me.txtDN001027.Name = "txtDN001027"
        Me.txtDN001027.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001027.TabIndex = 53
        Me.txtDN001027.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(221, 56)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(30, 16)
        Me.Label205.TabIndex = 50
        Me.Label205.Text = "26"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001026
        '
        Me.txtDN001026.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001026.Location = New System.Drawing.Point(221, 75)
        Me.txtDN001026.MaxLength = 2
        Me.txtDN001026.Name = "txtDN001026"
        Me.txtDN001026.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001026.TabIndex = 51
        Me.txtDN001026.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001026.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(178, 56)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(30, 16)
        Me.Label206.TabIndex = 48
        Me.Label206.Text = "25"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001025
        '
        Me.txtDN001025.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001025.Location = New System.Drawing.Point(178, 75)
        Me.txtDN001025.MaxLength = 2
        Me.txtDN001025.Name = "txtDN001025"
        Me.txtDN001025.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001025.TabIndex = 49
        Me.txtDN001025.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001025.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(135, 56)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(30, 16)
        Me.Label207.TabIndex = 46
        Me.Label207.Text = "24"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001024
        '
        Me.txtDN001024.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001024.Location = New System.Drawing.Point(135, 75)
        Me.txtDN001024.MaxLength = 2
        Me.txtDN001024.Name = "txtDN001024"
        Me.txtDN001024.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001024.TabIndex = 47
        Me.txtDN001024.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001024.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(92, 56)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(30, 16)
        Me.Label208.TabIndex = 44
        Me.Label208.Text = "23"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001023
        '
        Me.txtDN001023.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001023.Location = New System.Drawing.Point(92, 75)
        Me.txtDN001023.MaxLength = 2
        Me.txtDN001023.Name = "txtDN001023"
        Me.txtDN001023.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001023.TabIndex = 45
        Me.txtDN001023.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001023.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label451
        '
        Me.Label451.BackColor = System.Drawing.Color.Transparent
        Me.Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(49, 56)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(30, 16)
        Me.Label451.TabIndex = 42
        Me.Label451.Text = "22"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001022
        '
        Me.txtDN001022.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001022.Location = New System.Drawing.Point(49, 75)
        Me.txtDN001022.MaxLength = 2
        Me.txtDN001022.Name = "txtDN001022"
        Me.txtDN001022.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001022.TabIndex = 43
        Me.txtDN001022.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label633
        '
        Me.Label633.BackColor = System.Drawing.Color.Transparent
        Me.Label633.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.Location = New System.Drawing.Point(6, 56)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(30, 16)
        Me.Label633.TabIndex = 40
        Me.Label633.Text = "21"
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001021
        '
        Me.txtDN001021.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001021.Location = New System.Drawing.Point(6, 75)
        Me.txtDN001021.MaxLength = 2
        Me.txtDN001021.Name = "txtDN001021"
        Me.txtDN001021.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001021.TabIndex = 41
        Me.txtDN001021.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(821, 14)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(30, 16)
        Me.Label190.TabIndex = 38
        Me.Label190.Text = "20"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001020
        '
        Me.txtDN001020.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001020.Location = New System.Drawing.Point(821, 33)
        Me.txtDN001020.MaxLength = 2
        Me.txtDN001020.Name = "txtDN001020"
        Me.txtDN001020.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001020.TabIndex = 39
        Me.txtDN001020.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001020.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(780, 14)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(30, 16)
        Me.Label189.TabIndex = 36
        Me.Label189.Text = "19"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001019
        '
        Me.txtDN001019.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001019.Location = New System.Drawing.Point(780, 33)
        Me.txtDN001019.MaxLength = 2
        Me.txtDN001019.Name = "txtDN001019"
        Me.txtDN001019.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001019.TabIndex = 37
        Me.txtDN001019.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDN001019.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(737, 14)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(30, 16)
        Me.Label183.TabIndex = 34
        Me.Label183.Text = "18"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001018
        '
        Me.txtDN001018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001018.Location = New System.Drawing.Point(737, 33)
        Me.txtDN001018.MaxLength = 2
    End Sub

End Class

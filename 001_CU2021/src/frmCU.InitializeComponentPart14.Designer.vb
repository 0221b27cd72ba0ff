Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim UiComboBoxItem28 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem29 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem30 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem31 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem32 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem33 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem34 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem35 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem36 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem37 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem38 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem39 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem40 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem41 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem42 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem43 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem44 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem45 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem46 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem47 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem48 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem49 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem50 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem51 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem52 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem53 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem54 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem55 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem56 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem57 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem58 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        cmbDB001702.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        Label647.BackColor = System.Drawing.Color.Transparent
        Label647.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label647.Location = New System.Drawing.Point(10, 33)
        Label647.Name = "Label647"
        Label647.Size = New System.Drawing.Size(71, 14)
        Label647.TabIndex = 0
        Label647.Text = "701 - Anno rif."
        Label647.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB001701.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001701.Location = New System.Drawing.Point(30, 49)
        txtDB001701.MaxLength = 4
        txtDB001701.Name = "txtDB001701"
        txtDB001701.Size = New System.Drawing.Size(36, 20)
        txtDB001701.TabIndex = 1
        txtDB001701.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        chkDB001706.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB001706.Location = New System.Drawing.Point(360, 88)
        chkDB001706.Name = "chkDB001706"
        chkDB001706.Size = New System.Drawing.Size(242, 20)
        chkDB001706.TabIndex = 10
        chkDB001706.Text = "706 - Spesa rimborsata riferita al dipendente"
        chkDB001706.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        Label648.AutoSize = True
        Label648.Location = New System.Drawing.Point(94, 33)
        Label648.Name = "Label648"
        Label648.Size = New System.Drawing.Size(142, 13)
        Label648.TabIndex = 2
        Label648.Text = "702 - Codice onere detraibile"
        Label650.AutoSize = True
        Label650.Location = New System.Drawing.Point(405, 34)
        Label650.Name = "Label650"
        Label650.Size = New System.Drawing.Size(120, 13)
        Label650.TabIndex = 6
        Label650.Text = "704 - Importo rimborsato"
        Label646.AutoSize = True
        Label646.Location = New System.Drawing.Point(10, 72)
        Label646.Name = "Label646"
        Label646.Size = New System.Drawing.Size(329, 13)
        Label646.TabIndex = 8
        Label646.Text = "705 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        txtDB001705.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001705.Location = New System.Drawing.Point(72, 88)
        txtDB001705.MaxLength = 16
        txtDB001705.Name = "txtDB001705"
        txtDB001705.Size = New System.Drawing.Size(160, 20)
        txtDB001705.TabIndex = 9
        txtDB001705.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        UiGroupBox33.BackColor = System.Drawing.Color.Transparent
        UiGroupBox33.Controls.Add(txtDB610001)
        UiGroupBox33.Controls.Add(chkDB609B07)
        UiGroupBox33.Controls.Add(chkDB608B07)
        UiGroupBox33.Controls.Add(chkDB607B07)
        UiGroupBox33.Controls.Add(chkDB606B07)
        UiGroupBox33.Controls.Add(chkDB605B07)
        UiGroupBox33.Controls.Add(chkDB604B07)
        UiGroupBox33.Controls.Add(chkDB603B07)
        UiGroupBox33.Controls.Add(chkDB602B07)
        UiGroupBox33.Controls.Add(cmbDB609001)
        UiGroupBox33.Controls.Add(cmbDB608001)
        UiGroupBox33.Controls.Add(cmbDB607001)
        UiGroupBox33.Controls.Add(cmbDB606001)
        UiGroupBox33.Controls.Add(cmbDB605001)
        UiGroupBox33.Controls.Add(cmbDB604001)
        UiGroupBox33.Controls.Add(cmbDB603001)
        UiGroupBox33.Controls.Add(cmbDB602001)
        UiGroupBox33.Controls.Add(chkDB609008)
        UiGroupBox33.Controls.Add(chkDB608008)
        UiGroupBox33.Controls.Add(chkDB607008)
        UiGroupBox33.Controls.Add(chkDB606008)
        UiGroupBox33.Controls.Add(chkDB605008)
        UiGroupBox33.Controls.Add(chkDB604008)
        UiGroupBox33.Controls.Add(chkDB603008)
        UiGroupBox33.Controls.Add(Label237)
        UiGroupBox33.Controls.Add(Label236)
        UiGroupBox33.Controls.Add(chkDB602008)
        UiGroupBox33.Controls.Add(txtDB609A07)
        UiGroupBox33.Controls.Add(txtDB608A07)
        UiGroupBox33.Controls.Add(txtDB607A07)
        UiGroupBox33.Controls.Add(txtDB606A07)
        UiGroupBox33.Controls.Add(txtDB605A07)
        UiGroupBox33.Controls.Add(txtDB604A07)
        UiGroupBox33.Controls.Add(txtDB603A07)
        UiGroupBox33.Controls.Add(txtDB602A07)
        UiGroupBox33.Controls.Add(udDB609006)
        UiGroupBox33.Controls.Add(udDB608006)
        UiGroupBox33.Controls.Add(udDB607006)
        UiGroupBox33.Controls.Add(udDB606006)
        UiGroupBox33.Controls.Add(udDB605006)
        UiGroupBox33.Controls.Add(udDB604006)
        UiGroupBox33.Controls.Add(udDB602005)
        UiGroupBox33.Controls.Add(udDB602006)
        UiGroupBox33.Controls.Add(udDB603006)
        UiGroupBox33.Controls.Add(udDB609005)
        UiGroupBox33.Controls.Add(udDB608005)
        UiGroupBox33.Controls.Add(udDB607005)
        UiGroupBox33.Controls.Add(udDB606005)
        UiGroupBox33.Controls.Add(udDB605005)
        UiGroupBox33.Controls.Add(udDB604005)
        UiGroupBox33.Controls.Add(udDB603005)
        UiGroupBox33.Controls.Add(udDB601005)
        UiGroupBox33.Controls.Add(Label235)
        UiGroupBox33.Controls.Add(Label233)
        UiGroupBox33.Controls.Add(txtDB609004)
        UiGroupBox33.Controls.Add(txtDB608004)
        UiGroupBox33.Controls.Add(txtDB607004)
        UiGroupBox33.Controls.Add(txtDB606004)
        UiGroupBox33.Controls.Add(txtDB605004)
        UiGroupBox33.Controls.Add(txtDB604004)
        UiGroupBox33.Controls.Add(txtDB603004)
        UiGroupBox33.Controls.Add(txtDB602004)
        UiGroupBox33.Controls.Add(Label232)
        UiGroupBox33.Controls.Add(txtDB601004)
        UiGroupBox33.Controls.Add(Label231)
        UiGroupBox33.Controls.Add(chkDB601001)
        UiGroupBox33.Controls.Add(Label219)
        UiGroupBox33.Controls.Add(Label218)
        UiGroupBox33.Controls.Add(Label217)
        UiGroupBox33.Controls.Add(Label216)
        UiGroupBox33.Controls.Add(Label215)
        UiGroupBox33.Controls.Add(Label214)
        UiGroupBox33.Controls.Add(Label213)
        UiGroupBox33.Controls.Add(Label212)
        UiGroupBox33.Controls.Add(Label211)
        UiGroupBox33.Controls.Add(Label210)
        UiGroupBox33.Controls.Add(Label209)
        UiGroupBox33.Location = New System.Drawing.Point(3, 3)
        UiGroupBox33.Name = "UiGroupBox33"
        UiGroupBox33.Size = New System.Drawing.Size(848, 298)
        UiGroupBox33.TabIndex = 1
        UiGroupBox33.Text = "DATI RELATIVI AL CONIUGE E AI FAMILIARI A CARICO"
        UiGroupBox33.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        txtDB610001.DecimalDigits = 3
        txtDB610001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB610001.Location = New System.Drawing.Point(463, 276)
        txtDB610001.Name = "txtDB610001"
        txtDB610001.Size = New System.Drawing.Size(48, 20)
        txtDB610001.TabIndex = 76
        txtDB610001.Text = "0,000"
        txtDB610001.Value = 0.0R
        txtDB610001.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB610001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        chkDB609B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB609B07.Location = New System.Drawing.Point(517, 246)
        chkDB609B07.Name = "chkDB609B07"
        chkDB609B07.Size = New System.Drawing.Size(113, 20)
        chkDB609B07.TabIndex = 73
        chkDB609B07.Text = "Coniuge mancante"
        chkDB609B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB608B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB608B07.Location = New System.Drawing.Point(517, 220)
        chkDB608B07.Name = "chkDB608B07"
        chkDB608B07.Size = New System.Drawing.Size(113, 20)
        chkDB608B07.TabIndex = 65
        chkDB608B07.Text = "Coniuge mancante"
        chkDB608B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB607B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB607B07.Location = New System.Drawing.Point(517, 194)
        chkDB607B07.Name = "chkDB607B07"
        chkDB607B07.Size = New System.Drawing.Size(113, 20)
        chkDB607B07.TabIndex = 57
        chkDB607B07.Text = "Coniuge mancante"
        chkDB607B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB606B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB606B07.Location = New System.Drawing.Point(517, 168)
        chkDB606B07.Name = "chkDB606B07"
        chkDB606B07.Size = New System.Drawing.Size(113, 20)
        chkDB606B07.TabIndex = 49
        chkDB606B07.Text = "Coniuge mancante"
        chkDB606B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB605B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB605B07.Location = New System.Drawing.Point(517, 144)
        chkDB605B07.Name = "chkDB605B07"
        chkDB605B07.Size = New System.Drawing.Size(113, 20)
        chkDB605B07.TabIndex = 41
        chkDB605B07.Text = "Coniuge mancante"
        chkDB605B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB604B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB604B07.Location = New System.Drawing.Point(517, 118)
        chkDB604B07.Name = "chkDB604B07"
        chkDB604B07.Size = New System.Drawing.Size(113, 20)
        chkDB604B07.TabIndex = 33
        chkDB604B07.Text = "Coniuge mancante"
        chkDB604B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB603B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB603B07.Location = New System.Drawing.Point(517, 90)
        chkDB603B07.Name = "chkDB603B07"
        chkDB603B07.Size = New System.Drawing.Size(113, 20)
        chkDB603B07.TabIndex = 25
        chkDB603B07.Text = "Coniuge mancante"
        chkDB603B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB602B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB602B07.Location = New System.Drawing.Point(517, 64)
        chkDB602B07.Name = "chkDB602B07"
        chkDB602B07.Size = New System.Drawing.Size(113, 20)
        chkDB602B07.TabIndex = 17
        chkDB602B07.Text = "Coniuge mancante"
        chkDB602B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB609001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem28.FormatStyle.Alpha = 0
        UiComboBoxItem28.IsSeparator = False
        UiComboBoxItem28.Text = ""
        UiComboBoxItem29.FormatStyle.Alpha = 0
        UiComboBoxItem29.IsSeparator = False
        UiComboBoxItem29.Text = "F"
        UiComboBoxItem29.Value = "F"
        UiComboBoxItem30.FormatStyle.Alpha = 0
        UiComboBoxItem30.IsSeparator = False
        UiComboBoxItem30.Text = "D"
        UiComboBoxItem30.Value = "D"
        UiComboBoxItem31.FormatStyle.Alpha = 0
        UiComboBoxItem31.IsSeparator = False
        UiComboBoxItem31.Text = "A"
        UiComboBoxItem31.Value = "A"
        cmbDB609001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem28, UiComboBoxItem29, UiComboBoxItem30, UiComboBoxItem31})
        cmbDB609001.Location = New System.Drawing.Point(48, 246)
        cmbDB609001.Name = "cmbDB609001"
        cmbDB609001.Size = New System.Drawing.Size(45, 20)
        cmbDB609001.TabIndex = 67
        cmbDB609001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB608001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem32.FormatStyle.Alpha = 0
        UiComboBoxItem32.IsSeparator = False
        UiComboBoxItem32.Text = ""
        UiComboBoxItem33.FormatStyle.Alpha = 0
        UiComboBoxItem33.IsSeparator = False
        UiComboBoxItem33.Text = "F"
        UiComboBoxItem33.Value = "F"
        UiComboBoxItem34.FormatStyle.Alpha = 0
        UiComboBoxItem34.IsSeparator = False
        UiComboBoxItem34.Text = "D"
        UiComboBoxItem34.Value = "D"
        UiComboBoxItem35.FormatStyle.Alpha = 0
        UiComboBoxItem35.IsSeparator = False
        UiComboBoxItem35.Text = "A"
        UiComboBoxItem35.Value = "A"
        cmbDB608001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem32, UiComboBoxItem33, UiComboBoxItem34, UiComboBoxItem35})
        cmbDB608001.Location = New System.Drawing.Point(47, 220)
        cmbDB608001.Name = "cmbDB608001"
        cmbDB608001.Size = New System.Drawing.Size(45, 20)
        cmbDB608001.TabIndex = 59
        cmbDB608001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB607001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem36.FormatStyle.Alpha = 0
        UiComboBoxItem36.IsSeparator = False
        UiComboBoxItem36.Text = ""
        UiComboBoxItem37.FormatStyle.Alpha = 0
        UiComboBoxItem37.IsSeparator = False
        UiComboBoxItem37.Text = "F"
        UiComboBoxItem37.Value = "F"
        UiComboBoxItem38.FormatStyle.Alpha = 0
        UiComboBoxItem38.IsSeparator = False
        UiComboBoxItem38.Text = "D"
        UiComboBoxItem38.Value = "D"
        UiComboBoxItem39.FormatStyle.Alpha = 0
        UiComboBoxItem39.IsSeparator = False
        UiComboBoxItem39.Text = "A"
        UiComboBoxItem39.Value = "A"
        cmbDB607001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem36, UiComboBoxItem37, UiComboBoxItem38, UiComboBoxItem39})
        cmbDB607001.Location = New System.Drawing.Point(48, 194)
        cmbDB607001.Name = "cmbDB607001"
        cmbDB607001.Size = New System.Drawing.Size(45, 20)
        cmbDB607001.TabIndex = 51
        cmbDB607001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB606001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem40.FormatStyle.Alpha = 0
        UiComboBoxItem40.IsSeparator = False
        UiComboBoxItem40.Text = ""
        UiComboBoxItem41.FormatStyle.Alpha = 0
        UiComboBoxItem41.IsSeparator = False
        UiComboBoxItem41.Text = "F"
        UiComboBoxItem41.Value = "F"
        UiComboBoxItem42.FormatStyle.Alpha = 0
        UiComboBoxItem42.IsSeparator = False
        UiComboBoxItem42.Text = "D"
        UiComboBoxItem42.Value = "D"
        UiComboBoxItem43.FormatStyle.Alpha = 0
        UiComboBoxItem43.IsSeparator = False
        UiComboBoxItem43.Text = "A"
        UiComboBoxItem43.Value = "A"
        cmbDB606001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem40, UiComboBoxItem41, UiComboBoxItem42, UiComboBoxItem43})
        cmbDB606001.Location = New System.Drawing.Point(48, 168)
        cmbDB606001.Name = "cmbDB606001"
        cmbDB606001.Size = New System.Drawing.Size(45, 20)
        cmbDB606001.TabIndex = 43
        cmbDB606001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB605001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem44.FormatStyle.Alpha = 0
        UiComboBoxItem44.IsSeparator = False
        UiComboBoxItem44.Text = ""
        UiComboBoxItem45.FormatStyle.Alpha = 0
        UiComboBoxItem45.IsSeparator = False
        UiComboBoxItem45.Text = "F"
        UiComboBoxItem45.Value = "F"
        UiComboBoxItem46.FormatStyle.Alpha = 0
        UiComboBoxItem46.IsSeparator = False
        UiComboBoxItem46.Text = "D"
        UiComboBoxItem46.Value = "D"
        UiComboBoxItem47.FormatStyle.Alpha = 0
        UiComboBoxItem47.IsSeparator = False
        UiComboBoxItem47.Text = "A"
        UiComboBoxItem47.Value = "A"
        cmbDB605001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem44, UiComboBoxItem45, UiComboBoxItem46, UiComboBoxItem47})
        cmbDB605001.Location = New System.Drawing.Point(48, 142)
        cmbDB605001.Name = "cmbDB605001"
        cmbDB605001.Size = New System.Drawing.Size(45, 20)
        cmbDB605001.TabIndex = 35
        cmbDB605001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB604001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem48.FormatStyle.Alpha = 0
        UiComboBoxItem48.IsSeparator = False
        UiComboBoxItem48.Text = ""
        UiComboBoxItem49.FormatStyle.Alpha = 0
        UiComboBoxItem49.IsSeparator = False
        UiComboBoxItem49.Text = "F"
        UiComboBoxItem49.Value = "F"
        UiComboBoxItem50.FormatStyle.Alpha = 0
        UiComboBoxItem50.IsSeparator = False
        UiComboBoxItem50.Text = "D"
        UiComboBoxItem50.Value = "D"
        UiComboBoxItem51.FormatStyle.Alpha = 0
        UiComboBoxItem51.IsSeparator = False
        UiComboBoxItem51.Text = "A"
        UiComboBoxItem51.Value = "A"
        cmbDB604001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem48, UiComboBoxItem49, UiComboBoxItem50, UiComboBoxItem51})
        cmbDB604001.Location = New System.Drawing.Point(48, 116)
        cmbDB604001.Name = "cmbDB604001"
        cmbDB604001.Size = New System.Drawing.Size(45, 20)
        cmbDB604001.TabIndex = 27
        cmbDB604001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB603001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem52.FormatStyle.Alpha = 0
        UiComboBoxItem52.IsSeparator = False
        UiComboBoxItem52.Text = ""
        UiComboBoxItem53.FormatStyle.Alpha = 0
        UiComboBoxItem53.IsSeparator = False
        UiComboBoxItem53.Text = "F"
        UiComboBoxItem53.Value = "F"
        UiComboBoxItem54.FormatStyle.Alpha = 0
        UiComboBoxItem54.IsSeparator = False
        UiComboBoxItem54.Text = "D"
        UiComboBoxItem54.Value = "D"
        UiComboBoxItem55.FormatStyle.Alpha = 0
        UiComboBoxItem55.IsSeparator = False
        UiComboBoxItem55.Text = "A"
        UiComboBoxItem55.Value = "A"
        cmbDB603001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem52, UiComboBoxItem53, UiComboBoxItem54, UiComboBoxItem55})
        cmbDB603001.Location = New System.Drawing.Point(48, 90)
        cmbDB603001.Name = "cmbDB603001"
        cmbDB603001.Size = New System.Drawing.Size(45, 20)
        cmbDB603001.TabIndex = 19
        cmbDB603001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        cmbDB602001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem56.FormatStyle.Alpha = 0
        UiComboBoxItem56.IsSeparator = False
        UiComboBoxItem56.Text = ""
        UiComboBoxItem57.FormatStyle.Alpha = 0
        UiComboBoxItem57.IsSeparator = False
        UiComboBoxItem57.Text = "F"
        UiComboBoxItem57.Value = "F"
        UiComboBoxItem58.FormatStyle.Alpha = 0
        UiComboBoxItem58.IsSeparator = False
        UiComboBoxItem58.Text = "D"
        UiComboBoxItem58.Value = "D"
        cmbDB602001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem56, UiComboBoxItem57, UiComboBoxItem58})
        cmbDB602001.Location = New System.Drawing.Point(48, 64)
        cmbDB602001.Name = "cmbDB602001"
        cmbDB602001.Size = New System.Drawing.Size(45, 20)
        cmbDB602001.TabIndex = 10
        cmbDB602001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB609008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB609008.Location = New System.Drawing.Point(676, 246)
        chkDB609008.Name = "chkDB609008"
        chkDB609008.Size = New System.Drawing.Size(15, 20)
        chkDB609008.TabIndex = 74
        chkDB609008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB608008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB608008.Location = New System.Drawing.Point(676, 220)
        chkDB608008.Name = "chkDB608008"
        chkDB608008.Size = New System.Drawing.Size(15, 20)
        chkDB608008.TabIndex = 66
        chkDB608008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB607008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB607008.Location = New System.Drawing.Point(676, 194)
        chkDB607008.Name = "chkDB607008"
        chkDB607008.Size = New System.Drawing.Size(15, 20)
        chkDB607008.TabIndex = 58
        chkDB607008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB606008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB606008.Location = New System.Drawing.Point(676, 168)
        chkDB606008.Name = "chkDB606008"
        chkDB606008.Size = New System.Drawing.Size(15, 20)
        chkDB606008.TabIndex = 50
        chkDB606008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB605008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB605008.Location = New System.Drawing.Point(676, 142)
        chkDB605008.Name = "chkDB605008"
        chkDB605008.Size = New System.Drawing.Size(15, 20)
        chkDB605008.TabIndex = 42
        chkDB605008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB604008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB604008.Location = New System.Drawing.Point(676, 116)
        chkDB604008.Name = "chkDB604008"
        chkDB604008.Size = New System.Drawing.Size(15, 20)
        chkDB604008.TabIndex = 34
        chkDB604008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        chkDB603008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB603008.Location = New System.Drawing.Point(676, 90)
        chkDB603008.Name = "chkDB603008"
        chkDB603008.Size = New System.Drawing.Size(15, 20)
        chkDB603008.TabIndex = 26
        chkDB603008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        Label237.BackColor = System.Drawing.Color.Transparent
        Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.Location = New System.Drawing.Point(633, 9)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(92, 27)
        Label237.TabIndex = 4
        Label237.Text = "Detrazione 100% affidamento figli"
        Label237.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label236.BackColor = System.Drawing.Color.Transparent
        Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.Location = New System.Drawing.Point(434, 8)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(107, 27)
        Label236.TabIndex = 3
        Label236.Text = "Percentuale di detrazione spettante"
        Label236.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        chkDB602008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB602008.Location = New System.Drawing.Point(676, 64)
        chkDB602008.Name = "chkDB602008"
        chkDB602008.Size = New System.Drawing.Size(15, 20)
        chkDB602008.TabIndex = 18
        chkDB602008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        txtDB609A07.DecimalDigits = 3
        txtDB609A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB609A07.Location = New System.Drawing.Point(463, 246)
        txtDB609A07.Name = "txtDB609A07"
        txtDB609A07.Size = New System.Drawing.Size(48, 20)
        txtDB609A07.TabIndex = 72
        txtDB609A07.Text = "0,000"
        txtDB609A07.Value = 0.0R
        txtDB609A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB609A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB608A07.DecimalDigits = 3
        txtDB608A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB608A07.Location = New System.Drawing.Point(463, 220)
        txtDB608A07.Name = "txtDB608A07"
        txtDB608A07.Size = New System.Drawing.Size(48, 20)
        txtDB608A07.TabIndex = 64
        txtDB608A07.Text = "0,000"
        txtDB608A07.Value = 0.0R
        txtDB608A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB608A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB607A07.DecimalDigits = 3
        txtDB607A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB607A07.Location = New System.Drawing.Point(463, 194)
        txtDB607A07.Name = "txtDB607A07"
        txtDB607A07.Size = New System.Drawing.Size(48, 20)
        txtDB607A07.TabIndex = 56
        txtDB607A07.Text = "0,000"
        txtDB607A07.Value = 0.0R
        txtDB607A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB607A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB606A07.DecimalDigits = 3
        txtDB606A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB606A07.Location = New System.Drawing.Point(463, 168)
        txtDB606A07.Name = "txtDB606A07"
        txtDB606A07.Size = New System.Drawing.Size(48, 20)
        txtDB606A07.TabIndex = 48
        txtDB606A07.Text = "0,000"
        txtDB606A07.Value = 0.0R
        txtDB606A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB606A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB605A07.DecimalDigits = 3
        txtDB605A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB605A07.Location = New System.Drawing.Point(463, 142)
        txtDB605A07.Name = "txtDB605A07"
        txtDB605A07.Size = New System.Drawing.Size(48, 20)
        txtDB605A07.TabIndex = 40
        txtDB605A07.Text = "0,000"
        txtDB605A07.Value = 0.0R
        txtDB605A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB605A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB604A07.DecimalDigits = 3
        txtDB604A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB604A07.Location = New System.Drawing.Point(463, 116)
        txtDB604A07.Name = "txtDB604A07"
        txtDB604A07.Size = New System.Drawing.Size(48, 20)
        txtDB604A07.TabIndex = 32
        txtDB604A07.Text = "0,000"
        txtDB604A07.Value = 0.0R
        txtDB604A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB604A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB603A07.DecimalDigits = 3
        txtDB603A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB603A07.Location = New System.Drawing.Point(463, 90)
        txtDB603A07.Name = "txtDB603A07"
        txtDB603A07.Size = New System.Drawing.Size(48, 20)
        txtDB603A07.TabIndex = 24
        txtDB603A07.Text = "0,000"
        txtDB603A07.Value = 0.0R
        txtDB603A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB603A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB602A07.DecimalDigits = 3
        txtDB602A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB602A07.Location = New System.Drawing.Point(463, 64)
        txtDB602A07.Name = "txtDB602A07"
        txtDB602A07.Size = New System.Drawing.Size(48, 20)
        txtDB602A07.TabIndex = 16
        txtDB602A07.Text = "0,000"
        txtDB602A07.Value = 0.0R
        txtDB602A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.System_Double
        txtDB602A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB609006.Location = New System.Drawing.Point(384, 246)
        udDB609006.Maximum = 12
        udDB609006.Name = "udDB609006"
        udDB609006.Size = New System.Drawing.Size(36, 20)
        udDB609006.TabIndex = 71
        udDB609006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB608006.Location = New System.Drawing.Point(384, 220)
        udDB608006.Maximum = 12
        udDB608006.Name = "udDB608006"
        udDB608006.Size = New System.Drawing.Size(36, 20)
        udDB608006.TabIndex = 63
        udDB608006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB607006.Location = New System.Drawing.Point(384, 194)
        udDB607006.Maximum = 12
        udDB607006.Name = "udDB607006"
        udDB607006.Size = New System.Drawing.Size(36, 20)
        udDB607006.TabIndex = 55
        udDB607006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB606006.Location = New System.Drawing.Point(384, 168)
        udDB606006.Maximum = 12
        udDB606006.Name = "udDB606006"
        udDB606006.Size = New System.Drawing.Size(36, 20)
        udDB606006.TabIndex = 47
        udDB606006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB605006.Location = New System.Drawing.Point(384, 142)
        udDB605006.Maximum = 12
        udDB605006.Name = "udDB605006"
        udDB605006.Size = New System.Drawing.Size(36, 20)
        udDB605006.TabIndex = 39
        udDB605006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB604006.Location = New System.Drawing.Point(384, 116)
        udDB604006.Maximum = 12
        udDB604006.Name = "udDB604006"
        udDB604006.Size = New System.Drawing.Size(36, 20)
        udDB604006.TabIndex = 31
        udDB604006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB602005.Location = New System.Drawing.Point(328, 64)
        udDB602005.Maximum = 12
        udDB602005.Name = "udDB602005"
        udDB602005.Size = New System.Drawing.Size(36, 20)
        udDB602005.TabIndex = 14
        udDB602005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB602006.Location = New System.Drawing.Point(384, 64)
        udDB602006.Maximum = 12
        udDB602006.Name = "udDB602006"
        udDB602006.Size = New System.Drawing.Size(36, 20)
        udDB602006.TabIndex = 15
        udDB602006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB603006.Location = New System.Drawing.Point(384, 90)
        udDB603006.Maximum = 12
        udDB603006.Name = "udDB603006"
        udDB603006.Size = New System.Drawing.Size(36, 20)
        udDB603006.TabIndex = 23
        udDB603006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB609005.Location = New System.Drawing.Point(328, 246)
        udDB609005.Maximum = 12
        udDB609005.Name = "udDB609005"
        udDB609005.Size = New System.Drawing.Size(36, 20)
        udDB609005.TabIndex = 70
        udDB609005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB608005.Location = New System.Drawing.Point(328, 220)
        udDB608005.Maximum = 12
        udDB608005.Name = "udDB608005"
        udDB608005.Size = New System.Drawing.Size(36, 20)
        udDB608005.TabIndex = 62
        udDB608005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB607005.Location = New System.Drawing.Point(328, 194)
        udDB607005.Maximum = 12
        udDB607005.Name = "udDB607005"
        udDB607005.Size = New System.Drawing.Size(36, 20)
        udDB607005.TabIndex = 54
        udDB607005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB606005.Location = New System.Drawing.Point(328, 168)
        udDB606005.Maximum = 12
        udDB606005.Name = "udDB606005"
        udDB606005.Size = New System.Drawing.Size(36, 20)
        udDB606005.TabIndex = 46
        udDB606005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB605005.Location = New System.Drawing.Point(328, 142)
        udDB605005.Maximum = 12
        udDB605005.Name = "udDB605005"
        udDB605005.Size = New System.Drawing.Size(36, 20)
        udDB605005.TabIndex = 38
        udDB605005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB604005.Location = New System.Drawing.Point(328, 116)
        udDB604005.Maximum = 12
        udDB604005.Name = "udDB604005"
        udDB604005.Size = New System.Drawing.Size(36, 20)
        udDB604005.TabIndex = 30
        udDB604005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB603005.Location = New System.Drawing.Point(328, 90)
        udDB603005.Maximum = 12
        udDB603005.Name = "udDB603005"
        udDB603005.Size = New System.Drawing.Size(36, 20)
        udDB603005.TabIndex = 22
        udDB603005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        udDB601005.Location = New System.Drawing.Point(328, 38)
        udDB601005.Maximum = 12
        udDB601005.Name = "udDB601005"
        udDB601005.Size = New System.Drawing.Size(36, 20)
        udDB601005.TabIndex = 9
        udDB601005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label235.BackColor = System.Drawing.Color.Transparent
        Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label235.Location = New System.Drawing.Point(381, 10)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(47, 27)
        Label235.TabIndex = 2
        Label235.Text = "Minore di 3 anni"
        Label235.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(99, 68)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(57, 13)
        Label233.TabIndex = 12
        Label233.Text = "Primo figlio"
        txtDB609004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB609004.Location = New System.Drawing.Point(162, 246)
        txtDB609004.MaxLength = 16
        txtDB609004.Name = "txtDB609004"
        txtDB609004.Size = New System.Drawing.Size(160, 20)
        txtDB609004.TabIndex = 69
        txtDB609004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB608004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB608004.Location = New System.Drawing.Point(162, 220)
        txtDB608004.MaxLength = 16
        txtDB608004.Name = "txtDB608004"
        txtDB608004.Size = New System.Drawing.Size(160, 20)
        txtDB608004.TabIndex = 61
        txtDB608004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB607004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB607004.Location = New System.Drawing.Point(162, 194)
        txtDB607004.MaxLength = 16
        txtDB607004.Name = "txtDB607004"
        txtDB607004.Size = New System.Drawing.Size(160, 20)
        txtDB607004.TabIndex = 53
        txtDB607004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB606004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB606004.Location = New System.Drawing.Point(162, 168)
        txtDB606004.MaxLength = 16
        txtDB606004.Name = "txtDB606004"
        txtDB606004.Size = New System.Drawing.Size(160, 20)
        txtDB606004.TabIndex = 45
        txtDB606004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB605004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB605004.Location = New System.Drawing.Point(162, 142)
        txtDB605004.MaxLength = 16
        txtDB605004.Name = "txtDB605004"
        txtDB605004.Size = New System.Drawing.Size(160, 20)
        txtDB605004.TabIndex = 37
        txtDB605004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB604004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB604004.Location = New System.Drawing.Point(162, 116)
        txtDB604004.MaxLength = 16
        txtDB604004.Name = "txtDB604004"
        txtDB604004.Size = New System.Drawing.Size(160, 20)
        txtDB604004.TabIndex = 29
        txtDB604004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB603004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB603004.Location = New System.Drawing.Point(162, 90)
        txtDB603004.MaxLength = 16
        txtDB603004.Name = "txtDB603004"
        txtDB603004.Size = New System.Drawing.Size(160, 20)
        txtDB603004.TabIndex = 21
        txtDB603004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        txtDB602004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB602004.Location = New System.Drawing.Point(162, 64)
        txtDB602004.MaxLength = 16
        txtDB602004.Name = "txtDB602004"
        txtDB602004.Size = New System.Drawing.Size(160, 20)
        txtDB602004.TabIndex = 13
        txtDB602004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Label232.BackColor = System.Drawing.Color.Transparent
        Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label232.Location = New System.Drawing.Point(328, 10)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(47, 27)
        Label232.TabIndex = 1
        Label232.Text = "N. Mesi carico"
        Label232.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDB601004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB601004.Location = New System.Drawing.Point(162, 38)
        txtDB601004.MaxLength = 16
    End Sub

End Class

Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla tramite l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.txtDF001848.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.Transparent
        Me.Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.Location = New System.Drawing.Point(453, 94)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(127, 27)
        Me.Label560.TabIndex = 35
        Me.Label560.Text = "848 - Riduzioni riconosciute dal fondo"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.Transparent
        Me.Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.Location = New System.Drawing.Point(371, 94)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(72, 29)
        Me.Label559.TabIndex = 33
        Me.Label559.Text = "847 - Percentuale"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001847
        '
        Me.txtDF001847.DecimalDigits = 3
        Me.txtDF001847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001847.Location = New System.Drawing.Point(383, 124)
        Me.txtDF001847.Name = "txtDF001847"
        Me.txtDF001847.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001847.TabIndex = 34
        Me.txtDF001847.Text = "0,000"
        Me.txtDF001847.Value = 0.0R
        Me.txtDF001847.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001847.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001846
        '
        Me.txtDF001846.DecimalDigits = 2
        Me.txtDF001846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001846.Location = New System.Drawing.Point(225, 124)
        Me.txtDF001846.Name = "txtDF001846"
        Me.txtDF001846.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001846.TabIndex = 32
        Me.txtDF001846.Text = "0,00"
        Me.txtDF001846.Value = 0.0R
        Me.txtDF001846.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001846.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label558
        '
        Me.Label558.BackColor = System.Drawing.Color.Transparent
        Me.Label558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.Location = New System.Drawing.Point(222, 94)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(127, 27)
        Me.Label558.TabIndex = 31
        Me.Label558.Text = "846 - TFR destinato al fondo"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001840
        '
        Me.txtDF001840.DecimalDigits = 2
        Me.txtDF001840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001840.Location = New System.Drawing.Point(518, 71)
        Me.txtDF001840.Name = "txtDF001840"
        Me.txtDF001840.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001840.TabIndex = 21
        Me.txtDF001840.Text = "0,00"
        Me.txtDF001840.Value = 0.0R
        Me.txtDF001840.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001840.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.Transparent
        Me.Label557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.Location = New System.Drawing.Point(496, 41)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(145, 27)
        Me.Label557.TabIndex = 20
        Me.Label557.Text = "840 - TFR erogato nel 2020"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label535
        '
        Me.Label535.Location = New System.Drawing.Point(405, 161)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(253, 27)
        Me.Label535.TabIndex = 46
        Me.Label535.Text = "853 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001853
        '
        Me.txtDF001853.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001853.Location = New System.Drawing.Point(456, 191)
        Me.txtDF001853.MaxLength = 16
        Me.txtDF001853.Name = "txtDF001853"
        Me.txtDF001853.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001853.TabIndex = 47
        Me.txtDF001853.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label536
        '
        Me.Label536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(9, 147)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(368, 17)
        Me.Label536.TabIndex = 37
        Me.Label536.Text = "                                        Altre indennità                                             "
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001851
        '
        Me.txtDF001851.DecimalDigits = 2
        Me.txtDF001851.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001851.Location = New System.Drawing.Point(206, 191)
        Me.txtDF001851.Name = "txtDF001851"
        Me.txtDF001851.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001851.TabIndex = 43
        Me.txtDF001851.Text = "0,00"
        Me.txtDF001851.Value = 0.0R
        Me.txtDF001851.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001851.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.Transparent
        Me.Label537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.Location = New System.Drawing.Point(203, 161)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(101, 27)
        Me.Label537.TabIndex = 42
        Me.Label537.Text = "851 - Erogato in anni precedenti"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.Transparent
        Me.Label538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.Location = New System.Drawing.Point(301, 161)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(73, 29)
        Me.Label538.TabIndex = 44
        Me.Label538.Text = "852 - Anno di ultima erog."
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001852
        '
        Me.txtDF001852.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001852.Location = New System.Drawing.Point(319, 191)
        Me.txtDF001852.MaxLength = 4
        Me.txtDF001852.Name = "txtDF001852"
        Me.txtDF001852.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001852.TabIndex = 45
        Me.txtDF001852.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001852.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label539
        '
        Me.Label539.BackColor = System.Drawing.Color.Transparent
        Me.Label539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(161, 161)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(37, 27)
        Me.Label539.TabIndex = 40
        Me.Label539.Text = "850 - Titolo"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001850
        '
        Me.txtDF001850.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001850.Location = New System.Drawing.Point(161, 191)
        Me.txtDF001850.MaxLength = 1
        Me.txtDF001850.Name = "txtDF001850"
        Me.txtDF001850.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001850.TabIndex = 41
        Me.txtDF001850.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001850.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001849
        '
        Me.txtDF001849.DecimalDigits = 2
        Me.txtDF001849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001849.Location = New System.Drawing.Point(6, 191)
        Me.txtDF001849.Name = "txtDF001849"
        Me.txtDF001849.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001849.TabIndex = 39
        Me.txtDF001849.Text = "0,00"
        Me.txtDF001849.Value = 0.0R
        Me.txtDF001849.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001849.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.Transparent
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(3, 161)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(152, 27)
        Me.Label540.TabIndex = 38
        Me.Label540.Text = "849 - Ammontare erogato nel 2020"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001844
        '
        Me.txtDF001844.DecimalDigits = 2
        Me.txtDF001844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001844.Location = New System.Drawing.Point(12, 124)
        Me.txtDF001844.Name = "txtDF001844"
        Me.txtDF001844.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001844.TabIndex = 28
        Me.txtDF001844.Text = "0,00"
        Me.txtDF001844.Value = 0.0R
        Me.txtDF001844.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001844.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label541
        '
        Me.Label541.BackColor = System.Drawing.Color.Transparent
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(9, 94)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(127, 27)
        Me.Label541.TabIndex = 27
        Me.Label541.Text = "844 - TFR erogato in anni precedenti"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.Color.Transparent
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(138, 94)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(81, 29)
        Me.Label542.TabIndex = 29
        Me.Label542.Text = "845 - Anno di ultima erog."
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001845
        '
        Me.txtDF001845.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001845.Location = New System.Drawing.Point(156, 124)
        Me.txtDF001845.MaxLength = 4
        Me.txtDF001845.Name = "txtDF001845"
        Me.txtDF001845.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001845.TabIndex = 30
        Me.txtDF001845.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001845.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label543
        '
        Me.Label543.BackColor = System.Drawing.Color.Transparent
        Me.Label543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(709, 41)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(88, 27)
        Me.Label543.TabIndex = 24
        Me.Label543.Text = "842 - Rate - 843"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001843
        '
        Me.txtDF001843.DecimalDigits = 0
        Me.txtDF001843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001843.FormatString = "0"
        Me.txtDF001843.Location = New System.Drawing.Point(750, 71)
        Me.txtDF001843.Name = "txtDF001843"
        Me.txtDF001843.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001843.TabIndex = 26
        Me.txtDF001843.Text = "0"
        Me.txtDF001843.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001843.Value = 0
        Me.txtDF001843.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001843.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001842
        '
        Me.txtDF001842.DecimalDigits = 0
        Me.txtDF001842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001842.FormatString = "0"
        Me.txtDF001842.Location = New System.Drawing.Point(703, 71)
        Me.txtDF001842.Name = "txtDF001842"
        Me.txtDF001842.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001842.TabIndex = 25
        Me.txtDF001842.Text = "0"
        Me.txtDF001842.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001842.Value = 0
        Me.txtDF001842.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001842.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.Color.Transparent
        Me.Label544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(660, 41)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(37, 27)
        Me.Label544.TabIndex = 22
        Me.Label544.Text = "841 - Titolo"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001841
        '
        Me.txtDF001841.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001841.Location = New System.Drawing.Point(660, 71)
        Me.txtDF001841.MaxLength = 1
        Me.txtDF001841.Name = "txtDF001841"
        Me.txtDF001841.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001841.TabIndex = 23
        Me.txtDF001841.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001841.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001839
        '
        Me.txtDF001839.DecimalDigits = 2
        Me.txtDF001839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001839.Location = New System.Drawing.Point(370, 71)
        Me.txtDF001839.Name = "txtDF001839"
        Me.txtDF001839.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001839.TabIndex = 19
        Me.txtDF001839.Text = "0,00"
        Me.txtDF001839.Value = 0.0R
        Me.txtDF001839.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001839.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label545
        '
        Me.Label545.BackColor = System.Drawing.Color.Transparent
        Me.Label545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(367, 41)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(126, 27)
        Me.Label545.TabIndex = 18
        Me.Label545.Text = "839 - TFR maturato"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label546
        '
        Me.Label546.BackColor = System.Drawing.Color.Transparent
        Me.Label546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.Location = New System.Drawing.Point(326, 56)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(41, 14)
        Me.Label546.TabIndex = 16
        Me.Label546.Text = "%"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001838
        '
        Me.txtDF001838.DecimalDigits = 3
        Me.txtDF001838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001838.Location = New System.Drawing.Point(316, 71)
        Me.txtDF001838.Name = "txtDF001838"
        Me.txtDF001838.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001838.TabIndex = 17
        Me.txtDF001838.Text = "0,000"
        Me.txtDF001838.Value = 0.0R
        Me.txtDF001838.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001838.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.Color.Transparent
        Me.Label547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.Location = New System.Drawing.Point(269, 56)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(41, 14)
        Me.Label547.TabIndex = 14
        Me.Label547.Text = "mesi"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B37
        '
        Me.txtDF001B37.DecimalDigits = 0
        Me.txtDF001B37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B37.FormatString = "0"
        Me.txtDF001B37.Location = New System.Drawing.Point(269, 71)
        Me.txtDF001B37.Name = "txtDF001B37"
        Me.txtDF001B37.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B37.TabIndex = 15
        Me.txtDF001B37.Text = "0"
        Me.txtDF001B37.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B37.Value = 0
        Me.txtDF001B37.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B37.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001A37
        '
        Me.txtDF001A37.DecimalDigits = 0
        Me.txtDF001A37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A37.FormatString = "0"
        Me.txtDF001A37.Location = New System.Drawing.Point(222, 71)
        Me.txtDF001A37.Name = "txtDF001A37"
        Me.txtDF001A37.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A37.TabIndex = 13
        Me.txtDF001A37.Text = "0"
        Me.txtDF001A37.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A37.Value = 0
        Me.txtDF001A37.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A37.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.Color.Transparent
        Me.Label548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.Location = New System.Drawing.Point(222, 56)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(41, 14)
        Me.Label548.TabIndex = 12
        Me.Label548.Text = "anni"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.Color.Transparent
        Me.Label549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.Location = New System.Drawing.Point(219, 41)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(148, 15)
        Me.Label549.TabIndex = 11
        Me.Label549.Text = "837 - Tempo parziale - 838"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.Color.Transparent
        Me.Label550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.Location = New System.Drawing.Point(156, 56)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(41, 14)
        Me.Label550.TabIndex = 9
        Me.Label550.Text = "mesi"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B36
        '
        Me.txtDF001B36.DecimalDigits = 0
        Me.txtDF001B36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B36.FormatString = "0"
        Me.txtDF001B36.Location = New System.Drawing.Point(156, 71)
        Me.txtDF001B36.Name = "txtDF001B36"
        Me.txtDF001B36.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B36.TabIndex = 10
        Me.txtDF001B36.Text = "0"
        Me.txtDF001B36.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B36.Value = 0
        Me.txtDF001B36.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B36.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001A36
        '
        Me.txtDF001A36.DecimalDigits = 0
        Me.txtDF001A36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A36.FormatString = "0"
        Me.txtDF001A36.Location = New System.Drawing.Point(109, 71)
        Me.txtDF001A36.Name = "txtDF001A36"
        Me.txtDF001A36.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A36.TabIndex = 8
        Me.txtDF001A36.Text = "0"
        Me.txtDF001A36.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A36.Value = 0
        Me.txtDF001A36.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A36.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.Color.Transparent
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(109, 56)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(41, 14)
        Me.Label551.TabIndex = 7
        Me.Label551.Text = "anni"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.Transparent
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(106, 29)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(91, 27)
        Me.Label552.TabIndex = 6
        Me.Label552.Text = "836 - Periodo convenzionale"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.Transparent
        Me.Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.Location = New System.Drawing.Point(59, 56)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(41, 14)
        Me.Label553.TabIndex = 4
        Me.Label553.Text = "mesi"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B35
        '
        Me.txtDF001B35.DecimalDigits = 0
        Me.txtDF001B35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B35.FormatString = "0"
        Me.txtDF001B35.Location = New System.Drawing.Point(59, 71)
        Me.txtDF001B35.Name = "txtDF001B35"
        Me.txtDF001B35.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B35.TabIndex = 5
        Me.txtDF001B35.Text = "0"
        Me.txtDF001B35.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B35.Value = 0
        Me.txtDF001B35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B35.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001A35
        '
        Me.txtDF001A35.DecimalDigits = 0
        Me.txtDF001A35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A35.FormatString = "0"
        Me.txtDF001A35.Location = New System.Drawing.Point(12, 71)
        Me.txtDF001A35.Name = "txtDF001A35"
        Me.txtDF001A35.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A35.TabIndex = 3
        Me.txtDF001A35.Text = "0"
        Me.txtDF001A35.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A35.Value = 0
        Me.txtDF001A35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A35.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.Transparent
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.Location = New System.Drawing.Point(12, 56)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(41, 14)
        Me.Label554.TabIndex = 2
        Me.Label554.Text = "anni"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.Transparent
        Me.Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.Location = New System.Drawing.Point(9, 29)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(91, 27)
        Me.Label555.TabIndex = 1
        Me.Label555.Text = "835 - Periodo di commisurazione"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label556
        '
        Me.Label556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.Location = New System.Drawing.Point(15, 15)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(797, 13)
        Me.Label556.TabIndex = 0
        Me.Label556.Text = "                                                        TFR                                                        "
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiTabPageG15
        '
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox64)
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox53)
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox51)
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox50)
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox28)
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox27)
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox25)
        Me.UiTabPageG15.Key = "UiTabPageG15"
        Me.UiTabPageG15.Location = New System.Drawing.Point(1, 39)
        Me.UiTabPageG15.Name = "UiTabPageG15"
        Me.UiTabPageG15.Size = New System.Drawing.Size(868, 627)
        Me.UiTabPageG15.TabStop = True
        Me.UiTabPageG15.Text = "T.F.R.  pag.15"
        '
        'UiGroupBox64
        '
        Me.UiGroupBox64.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox64.Controls.Add(Me.Label798)
        Me.UiGroupBox64.Controls.Add(Me.txtDF001912)
        Me.UiGroupBox64.Controls.Add(Me.txtDF001914)
        Me.UiGroupBox64.Controls.Add(Me.Label793)
        Me.UiGroupBox64.Controls.Add(Me.txtDF001913)
        Me.UiGroupBox64.Controls.Add(Me.Label797)
        Me.UiGroupBox64.Location = New System.Drawing.Point(7, 467)
        Me.UiGroupBox64.Name = "UiGroupBox64"
        Me.UiGroupBox64.Size = New System.Drawing.Size(851, 55)
        Me.UiGroupBox64.TabIndex = 6
        Me.UiGroupBox64.Text = "DETASSAZIONE TFS"
        Me.UiGroupBox64.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label798
        '
        Me.Label798.BackColor = System.Drawing.Color.Transparent
        Me.Label798.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label798.Location = New System.Drawing.Point(9, 13)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(143, 13)
        Me.Label798.TabIndex = 9
        Me.Label798.Text = "912 - Cod. Detrazione"
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001912
        '
        Me.txtDF001912.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001912.Location = New System.Drawing.Point(54, 29)
        Me.txtDF001912.MaxLength = 1
        Me.txtDF001912.Name = "txtDF001912"
        Me.txtDF001912.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001912.TabIndex = 10
        Me.txtDF001912.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001912.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001914
        '
        Me.txtDF001914.DecimalDigits = 2
        Me.txtDF001914.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001914.Location = New System.Drawing.Point(305, 29)
        Me.txtDF001914.Name = "txtDF001914"
        Me.txtDF001914.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001914.TabIndex = 3
        Me.txtDF001914.Text = "0,00"
        Me.txtDF001914.Value = 0.0R
        Me.txtDF001914.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001914.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label793
        '
        Me.Label793.BackColor = System.Drawing.Color.Transparent
        Me.Label793.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label793.Location = New System.Drawing.Point(299, 13)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(145, 13)
        Me.Label793.TabIndex = 2
        Me.Label793.Text = "914 - Detrazione Totale"
        Me.Label793.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001913
        '
        Me.txtDF001913.DecimalDigits = 2
        Me.txtDF001913.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001913.Location = New System.Drawing.Point(155, 28)
        Me.txtDF001913.Name = "txtDF001913"
        Me.txtDF001913.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001913.TabIndex = 1
        Me.txtDF001913.Text = "0,00"
        Me.txtDF001913.Value = 0.0R
        Me.txtDF001913.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001913.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label797
        '
        Me.Label797.BackColor = System.Drawing.Color.Transparent
        Me.Label797.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label797.Location = New System.Drawing.Point(144, 13)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(149, 13)
        Me.Label797.TabIndex = 0
        Me.Label797.Text = "913 - Detrazione nell'anno"
        Me.Label797.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox53
        '
        Me.UiGroupBox53.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox53.Controls.Add(Me.Label674)
        Me.UiGroupBox53.Controls.Add(Me.Label632)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001920)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001917)
        Me.UiGroupBox53.Controls.Add(Me.Label631)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001916)
        Me.UiGroupBox53.Controls.Add(Me.Label630)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001915)
        Me.UiGroupBox53.Location = New System.Drawing.Point(7, 528)
        Me.UiGroupBox53.Name = "UiGroupBox53"
        Me.UiGroupBox53.Size = New System.Drawing.Size(851, 83)
        Me.UiGroupBox53.TabIndex = 5
        Me.UiGroupBox53.Text = "ART. 2122 CODICE CIVILE"
        Me.UiGroupBox53.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label674
        '
        Me.Label674.Location = New System.Drawing.Point(488, 20)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(146, 29)
        Me.Label674.TabIndex = 6
        Me.Label674.Text = "920 - Imposta sostitutiva sulle rivalutazioni TFR"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label632
        '
        Me.Label632.Location = New System.Drawing.Point(336, 16)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(146, 31)
        Me.Label632.TabIndex = 4
        Me.Label632.Text = "917 - Quota spettante per le indennità erogate"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001920
        '
        Me.txtDF001920.DecimalDigits = 2
        Me.txtDF001920.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001920.Location = New System.Drawing.Point(507, 54)
        Me.txtDF001920.Name = "txtDF001920"
        Me.txtDF001920.Size = New System.Drawing.Size(106, 20)
        Me.txtDF001920.TabIndex = 7
        Me.txtDF001920.Text = "0,00"
        Me.txtDF001920.Value = 0.0R
        Me.txtDF001920.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001920.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'txtDF001917
        '
        Me.txtDF001917.DecimalDigits = 3
        Me.txtDF001917.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001917.Location = New System.Drawing.Point(377, 52)
        Me.txtDF001917.Name = "txtDF001917"
        Me.txtDF001917.Size = New System.Drawing.Size(58, 20)
        Me.txtDF001917.TabIndex = 5
        Me.txtDF001917.Text = "0,000"
        Me.txtDF001917.Value = 0.0R
        Me.txtDF001917.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001917.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label631
        '
        Me.Label631.Location = New System.Drawing.Point(181, 18)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(149, 31)
        Me.Label631.TabIndex = 2
        Me.Label631.Text = "916 - Codice fiscale dell’avente diritto"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001916
        '
        Me.txtDF001916.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001916.Location = New System.Drawing.Point(170, 52)
        Me.txtDF001916.MaxLength = 16
        Me.txtDF001916.Name = "txtDF001916"
        Me.txtDF001916.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001916.TabIndex = 3
        Me.txtDF001916.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label630
        '
        Me.Label630.Location = New System.Drawing.Point(7, 16)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(160, 31)
        Me.Label630.TabIndex = 0
        Me.Label630.Text = "915 - Codice fiscale del dipendente deceduto"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001915
        '
        Me.txtDF001915.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001915.Location = New System.Drawing.Point(7, 52)
        Me.txtDF001915.MaxLength = 16
        Me.txtDF001915.Name = "txtDF001915"
        Me.txtDF001915.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001915.TabIndex = 1
        Me.txtDF001915.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'UiGroupBox51
        '
        Me.UiGroupBox51.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox51.Controls.Add(Me.txtDF001911)
        Me.UiGroupBox51.Controls.Add(Me.Label629)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001910)
        Me.UiGroupBox51.Controls.Add(Me.Label626)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001909)
        Me.UiGroupBox51.Controls.Add(Me.Label627)
        Me.UiGroupBox51.Controls.Add(Me.Label628)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001908)
        Me.UiGroupBox51.Controls.Add(Me.Label625)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001907)
        Me.UiGroupBox51.Controls.Add(Me.Label624)
        Me.UiGroupBox51.Controls.Add(Me.Label623)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001906)
        Me.UiGroupBox51.Controls.Add(Me.Label622)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001905)
        Me.UiGroupBox51.Controls.Add(Me.Label621)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001904)
        Me.UiGroupBox51.Controls.Add(Me.Label620)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001903)
        Me.UiGroupBox51.Controls.Add(Me.Label619)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001902)
        Me.UiGroupBox51.Controls.Add(Me.Label618)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001901)
        Me.UiGroupBox51.Controls.Add(Me.Label617)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001900)
        Me.UiGroupBox51.Controls.Add(Me.Label616)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001899)
        Me.UiGroupBox51.Controls.Add(Me.Label615)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001898)
        Me.UiGroupBox51.Controls.Add(Me.Label614)
        Me.UiGroupBox51.Controls.Add(Me.Label612)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001B97)
        Me.UiGroupBox51.Controls.Add(Me.Label613)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001A97)
        Me.UiGroupBox51.Controls.Add(Me.Label611)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001B96)
        Me.UiGroupBox51.Controls.Add(Me.Label610)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001A96)
        Me.UiGroupBox51.Controls.Add(Me.chkDF001895)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001894)
        Me.UiGroupBox51.Controls.Add(Me.Label609)
        Me.UiGroupBox51.Location = New System.Drawing.Point(7, 279)
        Me.UiGroupBox51.Name = "UiGroupBox51"
        Me.UiGroupBox51.Size = New System.Drawing.Size(851, 182)
        Me.UiGroupBox51.TabIndex = 4
        Me.UiGroupBox51.Text = "DATI RIEPILOGATIVI"
        Me.UiGroupBox51.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDF001911
        '
        Me.txtDF001911.DecimalDigits = 2
        Me.txtDF001911.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001911.Location = New System.Drawing.Point(330, 156)
        Me.txtDF001911.Name = "txtDF001911"
        Me.txtDF001911.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001911.TabIndex = 41
        Me.txtDF001911.Text = "0,00"
        Me.txtDF001911.Value = 0.0R
        Me.txtDF001911.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001911.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label629
        '
        Me.Label629.BackColor = System.Drawing.Color.Transparent
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(300, 121)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(154, 29)
        Me.Label629.TabIndex = 40
        Me.Label629.Text = "911 - Rivalutazioni sul TFR già assoggettate ad imposta"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001910
        '
        Me.txtDF001910.DecimalDigits = 2
        Me.txtDF001910.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001910.Location = New System.Drawing.Point(150, 156)
        Me.txtDF001910.Name = "txtDF001910"
        Me.txtDF001910.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001910.TabIndex = 39
        Me.txtDF001910.Text = "0,00"
        Me.txtDF001910.Value = 0.0R
        Me.txtDF001910.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001910.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label626
        '
        Me.Label626.BackColor = System.Drawing.Color.Transparent
        Me.Label626.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.Location = New System.Drawing.Point(121, 141)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(173, 13)
        Me.Label626.TabIndex = 38
        Me.Label626.Text = "910 - Ritenute post 01/01/2007"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001909
        '
        Me.txtDF001909.DecimalDigits = 2
        Me.txtDF001909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001909.Location = New System.Drawing.Point(9, 156)
        Me.txtDF001909.Name = "txtDF001909"
        Me.txtDF001909.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001909.TabIndex = 37
        Me.txtDF001909.Text = "0,00"
        Me.txtDF001909.Value = 0.0R
        Me.txtDF001909.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001909.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label627
        '
        Me.Label627.BackColor = System.Drawing.Color.Transparent
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(6, 141)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(94, 13)
        Me.Label627.TabIndex = 36
        Me.Label627.Text = "909 - Ris.33/2003"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label628
        '
        Me.Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.Location = New System.Drawing.Point(9, 123)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(275, 13)
        Me.Label628.TabIndex = 35
        Me.Label628.Text = "                            COMPENSAZIONI                            "
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001908
        '
        Me.txtDF001908.DecimalDigits = 2
        Me.txtDF001908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001908.Location = New System.Drawing.Point(732, 100)
        Me.txtDF001908.Name = "txtDF001908"
        Me.txtDF001908.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001908.TabIndex = 34
        Me.txtDF001908.Text = "0,00"
        Me.txtDF001908.Value = 0.0R
        Me.txtDF001908.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001908.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label625
        '
        Me.Label625.BackColor = System.Drawing.Color.Transparent
        Me.Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.Location = New System.Drawing.Point(723, 85)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(121, 13)
        Me.Label625.TabIndex = 33
        Me.Label625.Text = "908 - Anni precedenti"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001907
        '
        Me.txtDF001907.DecimalDigits = 2
        Me.txtDF001907.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001907.Location = New System.Drawing.Point(611, 100)
        Me.txtDF001907.Name = "txtDF001907"
        Me.txtDF001907.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001907.TabIndex = 32
        Me.txtDF001907.Text = "0,00"
        Me.txtDF001907.Value = 0.0R
        Me.txtDF001907.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001907.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label624
        '
        Me.Label624.BackColor = System.Drawing.Color.Transparent
        Me.Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.Location = New System.Drawing.Point(608, 85)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(94, 13)
        Me.Label624.TabIndex = 31
        Me.Label624.Text = "907 - Anno 2020"
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label623
        '
        Me.Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(611, 67)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(215, 13)
        Me.Label623.TabIndex = 30
        Me.Label623.Text = "IMPORTO A TASSAZIONE ORDINARIA"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001906
        '
        Me.txtDF001906.DecimalDigits = 2
        Me.txtDF001906.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001906.Location = New System.Drawing.Point(493, 98)
        Me.txtDF001906.Name = "txtDF001906"
        Me.txtDF001906.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001906.TabIndex = 29
        Me.txtDF001906.Text = "0,00"
        Me.txtDF001906.Value = 0.0R
        Me.txtDF001906.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001906.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'Label622
        '
        Me.Label622.BackColor = System.Drawing.Color.Transparent
        Me.Label622.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.Location = New System.Drawing.Point(493, 66)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(94, 29)
        Me.Label622.TabIndex = 28
        Me.Label622.Text = "906 - Ritenute del 2020 sospese"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001905
        '
        Me.txtDF001905.DecimalDigits = 2
        Me.txtDF001905.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class

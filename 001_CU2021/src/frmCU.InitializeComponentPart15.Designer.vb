Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'txtDB601004
        '
        Me.txtDB601004.Name = "txtDB601004"
        Me.txtDB601004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB601004.TabIndex = 8
        Me.txtDB601004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(159, 22)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(73, 13)
        Me.Label231.TabIndex = 7
        Me.Label231.Text = "Codice fiscale"
        '
        'chkDB601001
        '
        Me.chkDB601001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB601001.Location = New System.Drawing.Point(48, 38)
        Me.chkDB601001.Name = "chkDB601001"
        Me.chkDB601001.Size = New System.Drawing.Size(90, 20)
        Me.chkDB601001.TabIndex = 5
        Me.chkDB601001.Text = "Coniuge"
        Me.chkDB601001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(27, 280)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(303, 13)
        Me.Label219.TabIndex = 75
        Me.Label219.Text = "10    Percentuale di detrazione spettante per famiglie numerose"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(26, 250)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(13, 13)
        Me.Label218.TabIndex = 68
        Me.Label218.Text = "9"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(28, 224)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(13, 13)
        Me.Label217.TabIndex = 60
        Me.Label217.Text = "8"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(28, 198)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(13, 13)
        Me.Label216.TabIndex = 52
        Me.Label216.Text = "7"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(28, 172)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(13, 13)
        Me.Label215.TabIndex = 44
        Me.Label215.Text = "6"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(26, 146)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(13, 13)
        Me.Label214.TabIndex = 36
        Me.Label214.Text = "5"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(26, 120)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(13, 13)
        Me.Label213.TabIndex = 28
        Me.Label213.Text = "4"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(28, 94)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(13, 13)
        Me.Label212.TabIndex = 20
        Me.Label212.Text = "3"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(26, 68)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(13, 13)
        Me.Label211.TabIndex = 11
        Me.Label211.Text = "2"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(27, 42)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(13, 13)
        Me.Label210.TabIndex = 6
        Me.Label210.Text = "1"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(26, 22)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(112, 13)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "Relazione di parentela"
        '
        'UiTabPageG10
        '
        Me.UiTabPageG10.Controls.Add(Me.UiGroupBox63)
        Me.UiTabPageG10.Controls.Add(Me.UiGroupBox62)
        Me.UiTabPageG10.Key = "UiTabPageG10"
        Me.UiTabPageG10.Location = New System.Drawing.Point(1, 39)
        Me.UiTabPageG10.Name = "UiTabPageG10"
        Me.UiTabPageG10.Size = New System.Drawing.Size(868, 627)
        Me.UiTabPageG10.TabStop = True
        Me.UiTabPageG10.Text = "FISCALI pag.10"
        '
        'UiGroupBox63
        '
        Me.UiGroupBox63.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox63.Controls.Add(Me.Label791)
        Me.UiGroupBox63.Controls.Add(Me.txtDB001775)
        Me.UiGroupBox63.Controls.Add(Me.Label792)
        Me.UiGroupBox63.Controls.Add(Me.txtDB001774)
        Me.UiGroupBox63.Controls.Add(Me.Label794)
        Me.UiGroupBox63.Controls.Add(Me.txtDB001773)
        Me.UiGroupBox63.Controls.Add(Me.Label795)
        Me.UiGroupBox63.Controls.Add(Me.txtDB001772)
        Me.UiGroupBox63.Controls.Add(Me.Label796)
        Me.UiGroupBox63.Controls.Add(Me.txtDB001771)
        Me.UiGroupBox63.Location = New System.Drawing.Point(7, 107)
        Me.UiGroupBox63.Name = "UiGroupBox63"
        Me.UiGroupBox63.Size = New System.Drawing.Size(856, 98)
        Me.UiGroupBox63.TabIndex = 3
        Me.UiGroupBox63.Text = "REDDITI DEI PUNTI DA 1 A 5 AL NETTO DEI COMPENSI DI CAMPIONE D'ITALIA"
        Me.UiGroupBox63.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label791
        '
        Me.Label791.BackColor = System.Drawing.Color.Transparent
        Me.Label791.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label791.Location = New System.Drawing.Point(562, 16)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(100, 43)
        Me.Label791.TabIndex = 77
        Me.Label791.Text = "775 - Assegni periodici corrisposti dal coniuge"
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001775
        '
        Me.txtDB001775.DecimalDigits = 2
        Me.txtDB001775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001775.Location = New System.Drawing.Point(562, 62)
        Me.txtDB001775.Name = "txtDB001775"
        Me.txtDB001775.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001775.TabIndex = 76
        Me.txtDB001775.Text = "0,00"
        Me.txtDB001775.Value = 0R
        Me.txtDB001775.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001775.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label792
        '
        Me.Label792.BackColor = System.Drawing.Color.Transparent
        Me.Label792.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label792.Location = New System.Drawing.Point(456, 16)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(100, 43)
        Me.Label792.TabIndex = 75
        Me.Label792.Text = "774 - Altri redditi assimilati"
        Me.Label792.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001774
        '
        Me.txtDB001774.DecimalDigits = 2
        Me.txtDB001774.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001774.Location = New System.Drawing.Point(456, 62)
        Me.txtDB001774.Name = "txtDB001774"
        Me.txtDB001774.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001774.TabIndex = 74
        Me.txtDB001774.Text = "0,00"
        Me.txtDB001774.Value = 0R
        Me.txtDB001774.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001774.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label794
        '
        Me.Label794.BackColor = System.Drawing.Color.Transparent
        Me.Label794.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label794.Location = New System.Drawing.Point(348, 16)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(100, 43)
        Me.Label794.TabIndex = 71
        Me.Label794.Text = "773 - Redditi di Pensione"
        Me.Label794.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001773
        '
        Me.txtDB001773.DecimalDigits = 2
        Me.txtDB001773.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001773.Location = New System.Drawing.Point(348, 62)
        Me.txtDB001773.Name = "txtDB001773"
        Me.txtDB001773.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001773.TabIndex = 70
        Me.txtDB001773.Text = "0,00"
        Me.txtDB001773.Value = 0R
        Me.txtDB001773.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001773.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label795
        '
        Me.Label795.BackColor = System.Drawing.Color.Transparent
        Me.Label795.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.Location = New System.Drawing.Point(177, 16)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(165, 43)
        Me.Label795.TabIndex = 69
        Me.Label795.Text = "772 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label795.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001772
        '
        Me.txtDB001772.DecimalDigits = 2
        Me.txtDB001772.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001772.Location = New System.Drawing.Point(192, 62)
        Me.txtDB001772.Name = "txtDB001772"
        Me.txtDB001772.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001772.TabIndex = 68
        Me.txtDB001772.Text = "0,00"
        Me.txtDB001772.Value = 0R
        Me.txtDB001772.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001772.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label796
        '
        Me.Label796.BackColor = System.Drawing.Color.Transparent
        Me.Label796.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label796.Location = New System.Drawing.Point(6, 16)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(165, 43)
        Me.Label796.TabIndex = 65
        Me.Label796.Text = "771 - Redditi di lavoro dipendente e assimilati con contratto a tempo indetermina" & _
    "to"
        Me.Label796.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001771
        '
        Me.txtDB001771.DecimalDigits = 2
        Me.txtDB001771.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001771.Location = New System.Drawing.Point(22, 62)
        Me.txtDB001771.Name = "txtDB001771"
        Me.txtDB001771.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001771.TabIndex = 66
        Me.txtDB001771.Text = "0,00"
        Me.txtDB001771.Value = 0R
        Me.txtDB001771.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001771.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'UiGroupBox62
        '
        Me.UiGroupBox62.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox62.Controls.Add(Me.Label790)
        Me.UiGroupBox62.Controls.Add(Me.txtDB001766)
        Me.UiGroupBox62.Controls.Add(Me.Label789)
        Me.UiGroupBox62.Controls.Add(Me.txtDB001765)
        Me.UiGroupBox62.Controls.Add(Me.Label788)
        Me.UiGroupBox62.Controls.Add(Me.txtDB001764)
        Me.UiGroupBox62.Controls.Add(Me.Label787)
        Me.UiGroupBox62.Controls.Add(Me.txtDB001763)
        Me.UiGroupBox62.Controls.Add(Me.Label785)
        Me.UiGroupBox62.Controls.Add(Me.txtDB001762)
        Me.UiGroupBox62.Controls.Add(Me.Label786)
        Me.UiGroupBox62.Controls.Add(Me.txtDB001761)
        Me.UiGroupBox62.Location = New System.Drawing.Point(9, 3)
        Me.UiGroupBox62.Name = "UiGroupBox62"
        Me.UiGroupBox62.Size = New System.Drawing.Size(856, 98)
        Me.UiGroupBox62.TabIndex = 2
        Me.UiGroupBox62.Text = "COMPENSO LORDO CAMPIONE D'ITALIA"
        Me.UiGroupBox62.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label790
        '
        Me.Label790.BackColor = System.Drawing.Color.Transparent
        Me.Label790.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label790.Location = New System.Drawing.Point(666, 16)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(100, 43)
        Me.Label790.TabIndex = 77
        Me.Label790.Text = "766 - Assegni periodici corrisposti dal coniuge"
        Me.Label790.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001766
        '
        Me.txtDB001766.DecimalDigits = 2
        Me.txtDB001766.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001766.Location = New System.Drawing.Point(666, 62)
        Me.txtDB001766.Name = "txtDB001766"
        Me.txtDB001766.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001766.TabIndex = 76
        Me.txtDB001766.Text = "0,00"
        Me.txtDB001766.Value = 0R
        Me.txtDB001766.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001766.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label789
        '
        Me.Label789.BackColor = System.Drawing.Color.Transparent
        Me.Label789.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label789.Location = New System.Drawing.Point(560, 16)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(100, 43)
        Me.Label789.TabIndex = 75
        Me.Label789.Text = "765 - Altri redditi assimilati"
        Me.Label789.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001765
        '
        Me.txtDB001765.DecimalDigits = 2
        Me.txtDB001765.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001765.Location = New System.Drawing.Point(560, 62)
        Me.txtDB001765.Name = "txtDB001765"
        Me.txtDB001765.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001765.TabIndex = 74
        Me.txtDB001765.Text = "0,00"
        Me.txtDB001765.Value = 0R
        Me.txtDB001765.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001765.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label788
        '
        Me.Label788.BackColor = System.Drawing.Color.Transparent
        Me.Label788.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label788.Location = New System.Drawing.Point(454, 16)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(100, 43)
        Me.Label788.TabIndex = 73
        Me.Label788.Text = "764 - Pensione orfani"
        Me.Label788.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001764
        '
        Me.txtDB001764.DecimalDigits = 2
        Me.txtDB001764.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001764.Location = New System.Drawing.Point(454, 62)
        Me.txtDB001764.Name = "txtDB001764"
        Me.txtDB001764.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001764.TabIndex = 72
        Me.txtDB001764.Text = "0,00"
        Me.txtDB001764.Value = 0R
        Me.txtDB001764.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001764.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label787
        '
        Me.Label787.BackColor = System.Drawing.Color.Transparent
        Me.Label787.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label787.Location = New System.Drawing.Point(348, 16)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(100, 43)
        Me.Label787.TabIndex = 71
        Me.Label787.Text = "763 - Redditi di Pensione"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001763
        '
        Me.txtDB001763.DecimalDigits = 2
        Me.txtDB001763.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001763.Location = New System.Drawing.Point(348, 62)
        Me.txtDB001763.Name = "txtDB001763"
        Me.txtDB001763.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001763.TabIndex = 70
        Me.txtDB001763.Text = "0,00"
        Me.txtDB001763.Value = 0R
        Me.txtDB001763.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001763.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label785
        '
        Me.Label785.BackColor = System.Drawing.Color.Transparent
        Me.Label785.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label785.Location = New System.Drawing.Point(177, 16)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(165, 43)
        Me.Label785.TabIndex = 69
        Me.Label785.Text = "762 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label785.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001762
        '
        Me.txtDB001762.DecimalDigits = 2
        Me.txtDB001762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001762.Location = New System.Drawing.Point(192, 62)
        Me.txtDB001762.Name = "txtDB001762"
        Me.txtDB001762.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001762.TabIndex = 68
        Me.txtDB001762.Text = "0,00"
        Me.txtDB001762.Value = 0R
        Me.txtDB001762.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001762.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label786
        '
        Me.Label786.BackColor = System.Drawing.Color.Transparent
        Me.Label786.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label786.Location = New System.Drawing.Point(6, 16)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(165, 43)
        Me.Label786.TabIndex = 65
        Me.Label786.Text = "761 - Redditi di lavoro dipendente e assimilati con contratto a tempo indetermina" & _
    "to"
        Me.Label786.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001761
        '
        Me.txtDB001761.DecimalDigits = 2
        Me.txtDB001761.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001761.Location = New System.Drawing.Point(22, 62)
        Me.txtDB001761.Name = "txtDB001761"
        Me.txtDB001761.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001761.TabIndex = 66
        Me.txtDB001761.Text = "0,00"
        Me.txtDB001761.Value = 0R
        Me.txtDB001761.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001761.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'UiTabPageG11
        '
        Me.UiTabPageG11.Controls.Add(Me.UiGroupBox34)
        Me.UiTabPageG11.Controls.Add(Me.UiGroupBox26)
        Me.UiTabPageG11.Key = "UiTabPageG11"
        Me.UiTabPageG11.Location = New System.Drawing.Point(1, 39)
        Me.UiTabPageG11.Name = "UiTabPageG11"
        Me.UiTabPageG11.Size = New System.Drawing.Size(868, 627)
        Me.UiTabPageG11.TabStop = True
        Me.UiTabPageG11.Text = "PREVIDENZIALI ED ASSISTENZIALI pag.11"
        '
        'UiGroupBox34
        '
        Me.UiGroupBox34.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox37)
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox35)
        Me.UiGroupBox34.Location = New System.Drawing.Point(7, 54)
        Me.UiGroupBox34.Name = "UiGroupBox34"
        Me.UiGroupBox34.Size = New System.Drawing.Size(846, 572)
        Me.UiGroupBox34.TabIndex = 1
        Me.UiGroupBox34.Text = "INPS"
        Me.UiGroupBox34.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'UiGroupBox37
        '
        Me.UiGroupBox37.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox37.Controls.Add(Me.txtDC001036)
        Me.UiGroupBox37.Controls.Add(Me.Label829)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001035)
        Me.UiGroupBox37.Controls.Add(Me.Label828)
        Me.UiGroupBox37.Controls.Add(Me.Label698)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001043)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_2)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001044_1)
        Me.UiGroupBox37.Controls.Add(Me.Label699)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001042)
        Me.UiGroupBox37.Controls.Add(Me.Label673)
        Me.UiGroupBox37.Controls.Add(Me.Label671)
        Me.UiGroupBox37.Controls.Add(Me.Label670)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001041)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001039)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001016)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001034)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001033)
        Me.UiGroupBox37.Controls.Add(Me.Label669)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001032)
        Me.UiGroupBox37.Controls.Add(Me.Label668)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001027)
        Me.UiGroupBox37.Controls.Add(Me.Label667)
        Me.UiGroupBox37.Controls.Add(Me.Label253)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001031)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001026)
        Me.UiGroupBox37.Controls.Add(Me.Label666)
        Me.UiGroupBox37.Controls.Add(Me.Label254)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001030)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001025)
        Me.UiGroupBox37.Controls.Add(Me.Label665)
        Me.UiGroupBox37.Controls.Add(Me.Label255)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001029)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001024)
        Me.UiGroupBox37.Controls.Add(Me.Label664)
        Me.UiGroupBox37.Controls.Add(Me.Label256)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001028)
        Me.UiGroupBox37.Controls.Add(Me.Label663)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001023)
        Me.UiGroupBox37.Controls.Add(Me.Label257)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001022)
        Me.UiGroupBox37.Controls.Add(Me.Label252)
        Me.UiGroupBox37.Controls.Add(Me.Label251)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001017)
        Me.UiGroupBox37.Controls.Add(Me.Label250)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001015)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001014)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001B13)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001A13)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001012)
        Me.UiGroupBox37.Controls.Add(Me.Label249)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001011)
        Me.UiGroupBox37.Controls.Add(Me.Label248)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001010)
        Me.UiGroupBox37.Controls.Add(Me.Label247)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001009)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001021)
        Me.UiGroupBox37.Controls.Add(Me.Label240)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001020)
        Me.UiGroupBox37.Controls.Add(Me.Label241)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001019)
        Me.UiGroupBox37.Controls.Add(Me.Label242)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001018)
        Me.UiGroupBox37.Controls.Add(Me.Label243)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_2)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_2)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001040_1)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_1)
        Me.UiGroupBox37.Controls.Add(Me.Label244)
        Me.UiGroupBox37.Controls.Add(Me.Label672)
        Me.UiGroupBox37.Controls.Add(Me.Label245)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001037)
        Me.UiGroupBox37.Controls.Add(Me.Label246)
        Me.UiGroupBox37.Location = New System.Drawing.Point(9, 83)
        Me.UiGroupBox37.Name = "UiGroupBox37"
        Me.UiGroupBox37.Size = New System.Drawing.Size(831, 460)
        Me.UiGroupBox37.TabIndex = 0
        Me.UiGroupBox37.Text = "SEZIONE 2 INPS LAVORATORI SUBORDINATI GESTIONE DIPENDENTI PUBBLICI"
        Me.UiGroupBox37.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDC001036
        '
        Me.txtDC001036.DecimalDigits = 2
        Me.txtDC001036.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001036.Location = New System.Drawing.Point(500, 230)
        Me.txtDC001036.Name = "txtDC001036"
        Me.txtDC001036.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001036.TabIndex = 52
        Me.txtDC001036.Text = "0,00"
        Me.txtDC001036.Value = 0R
        Me.txtDC001036.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001036.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label829
        '
        Me.Label829.BackColor = System.Drawing.Color.Transparent
        Me.Label829.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label829.Location = New System.Drawing.Point(501, 203)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(158, 26)
        Me.Label829.TabIndex = 51
        Me.Label829.Text = "36 -Contributi ENAM trattenuti a carico del lavoratore"
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001035
        '
        Me.txtDC001035.DecimalDigits = 2
        Me.txtDC001035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001035.Location = New System.Drawing.Point(334, 230)
        Me.txtDC001035.Name = "txtDC001035"
        Me.txtDC001035.Size = New System.Drawing.Size(155, 20)
        Me.txtDC001035.TabIndex = 50
        Me.txtDC001035.Text = "0,00"
        Me.txtDC001035.Value = 0R
        Me.txtDC001035.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001035.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label828
        '
        Me.Label828.BackColor = System.Drawing.Color.Transparent
        Me.Label828.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label828.Location = New System.Drawing.Point(331, 201)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(158, 26)
        Me.Label828.TabIndex = 49
        Me.Label828.Text = "35 -Contributi ENAM dovuti"
        Me.Label828.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(168, 375)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(145, 13)
        Me.Label698.TabIndex = 88
        Me.Label698.Text = "43 - Cod.fiscale per denuncia"
        '
        'txtDC001043
        '
        Me.txtDC001043.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001043.Location = New System.Drawing.Point(168, 391)
        Me.txtDC001043.MaxLength = 16
        Me.txtDC001043.Name = "txtDC001043"
        Me.txtDC001043.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001043.TabIndex = 89
        Me.txtDC001043.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'chkDC001044_12
        '
        Me.chkDC001044_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_12.Location = New System.Drawing.Point(710, 391)
        Me.chkDC001044_12.Name = "chkDC001044_12"
        Me.chkDC001044_12.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_12.TabIndex = 102
        Me.chkDC001044_12.Text = "D"
        Me.chkDC001044_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_11
        '
        Me.chkDC001044_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_11.Location = New System.Drawing.Point(675, 391)
        Me.chkDC001044_11.Name = "chkDC001044_11"
        Me.chkDC001044_11.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_11.TabIndex = 101
        Me.chkDC001044_11.Text = "N"
        Me.chkDC001044_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_10
        '
        Me.chkDC001044_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_10.Location = New System.Drawing.Point(640, 391)
        Me.chkDC001044_10.Name = "chkDC001044_10"
        Me.chkDC001044_10.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_10.TabIndex = 100
        Me.chkDC001044_10.Text = "O"
        Me.chkDC001044_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_9
        '
        Me.chkDC001044_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_9.Location = New System.Drawing.Point(609, 391)
        Me.chkDC001044_9.Name = "chkDC001044_9"
        Me.chkDC001044_9.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_9.TabIndex = 99
        Me.chkDC001044_9.Text = "S"
        Me.chkDC001044_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_8
        '
        Me.chkDC001044_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_8.Location = New System.Drawing.Point(574, 391)
        Me.chkDC001044_8.Name = "chkDC001044_8"
        Me.chkDC001044_8.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_8.TabIndex = 98
        Me.chkDC001044_8.Text = "A"
        Me.chkDC001044_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_7
        '
        Me.chkDC001044_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_7.Location = New System.Drawing.Point(539, 391)
        Me.chkDC001044_7.Name = "chkDC001044_7"
        Me.chkDC001044_7.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_7.TabIndex = 97
        Me.chkDC001044_7.Text = "L"
        Me.chkDC001044_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_6
        '
        Me.chkDC001044_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_6.Location = New System.Drawing.Point(504, 391)
        Me.chkDC001044_6.Name = "chkDC001044_6"
        Me.chkDC001044_6.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_6.TabIndex = 96
        Me.chkDC001044_6.Text = "G"
        Me.chkDC001044_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_5
        '
        Me.chkDC001044_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_5.Location = New System.Drawing.Point(469, 391)
        Me.chkDC001044_5.Name = "chkDC001044_5"
        Me.chkDC001044_5.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_5.TabIndex = 95
        Me.chkDC001044_5.Text = "M"
        Me.chkDC001044_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_4
        '
        Me.chkDC001044_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_4.Location = New System.Drawing.Point(434, 391)
        Me.chkDC001044_4.Name = "chkDC001044_4"
        Me.chkDC001044_4.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_4.TabIndex = 94
        Me.chkDC001044_4.Text = "A"
        Me.chkDC001044_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_3
        '
        Me.chkDC001044_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_3.Location = New System.Drawing.Point(400, 391)
        Me.chkDC001044_3.Name = "chkDC001044_3"
        Me.chkDC001044_3.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_3.TabIndex = 93
        Me.chkDC001044_3.Text = "M"
        Me.chkDC001044_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_2
        '
        Me.chkDC001044_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_2.Location = New System.Drawing.Point(367, 391)
        Me.chkDC001044_2.Name = "chkDC001044_2"
        Me.chkDC001044_2.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_2.TabIndex = 92
        Me.chkDC001044_2.Text = "F"
        Me.chkDC001044_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDC001044_1
        '
        Me.chkDC001044_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001044_1.Location = New System.Drawing.Point(334, 390)
        Me.chkDC001044_1.Name = "chkDC001044_1"
        Me.chkDC001044_1.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001044_1.TabIndex = 91
        Me.chkDC001044_1.Text = "G"
        Me.chkDC001044_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label699
        '
        Me.Label699.BackColor = System.Drawing.Color.Transparent
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.Location = New System.Drawing.Point(334, 372)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(404, 16)
        Me.Label699.TabIndex = 90
        Me.Label699.Text = "44 - Periodi retributivi per denuncia"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001042
        '
        Me.txtDC001042.DecimalDigits = 2
        Me.txtDC001042.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001042.Location = New System.Drawing.Point(7, 391)
        Me.txtDC001042.Name = "txtDC001042"
        Me.txtDC001042.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001042.TabIndex = 87
        Me.txtDC001042.Text = "0,00"
        Me.txtDC001042.Value = 0R
        Me.txtDC001042.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001042.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label673
        '
        Me.Label673.BackColor = System.Drawing.Color.Transparent
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.Location = New System.Drawing.Point(4, 375)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(158, 13)
        Me.Label673.TabIndex = 86
        Me.Label673.Text = "42 - Imponibile conguaglio"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.Location = New System.Drawing.Point(610, 336)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(149, 13)
        Me.Label671.TabIndex = 84
        Me.Label671.Text = "41 - Codice fiscale conguaglio"
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(6, 336)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(171, 13)
        Me.Label670.TabIndex = 69
        Me.Label670.Text = "39 - Cod.fiscale soggetto denuncia"
        '
        'txtDC001041
        '
        Me.txtDC001041.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001041.Location = New System.Drawing.Point(605, 352)
        Me.txtDC001041.MaxLength = 16
        Me.txtDC001041.Name = "txtDC001041"
        Me.txtDC001041.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001041.TabIndex = 85
        Me.txtDC001041.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDC001039
        '
        Me.txtDC001039.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001039.Location = New System.Drawing.Point(6, 352)
        Me.txtDC001039.MaxLength = 16
        Me.txtDC001039.Name = "txtDC001039"
        Me.txtDC001039.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001039.TabIndex = 70
        Me.txtDC001039.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDC001016
        '
        Me.txtDC001016.DecimalDigits = 0
        Me.txtDC001016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001016.FormatString = "0"
        Me.txtDC001016.Location = New System.Drawing.Point(722, 40)
        Me.txtDC001016.Name = "txtDC001016"
        Me.txtDC001016.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001016.TabIndex = 12
        Me.txtDC001016.Text = "0"
        Me.txtDC001016.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001016.Value = 0
        Me.txtDC001016.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtDC001016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDC001034
        '
        Me.txtDC001034.DecimalDigits = 2
        Me.txtDC001034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001034.Location = New System.Drawing.Point(171, 232)
        Me.txtDC001034.Name = "txtDC001034"
        Me.txtDC001034.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001034.TabIndex = 48
        Me.txtDC001034.Text = "0,00"
        Me.txtDC001034.Value = 0R
        Me.txtDC001034.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDC001033
        '
        Me.txtDC001033.DecimalDigits = 2
        Me.txtDC001033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001033.Location = New System.Drawing.Point(7, 230)
        Me.txtDC001033.Name = "txtDC001033"
        Me.txtDC001033.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001033.TabIndex = 46
        Me.txtDC001033.Text = "0,00"
        Me.txtDC001033.Value = 0R
        Me.txtDC001033.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001033.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label669
        '
        Me.Label669.BackColor = System.Drawing.Color.Transparent
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.Location = New System.Drawing.Point(168, 203)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(158, 26)
        Me.Label669.TabIndex = 47
        Me.Label669.Text = "34 -Imponibile ENAM"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001032
        '
        Me.txtDC001032.DecimalDigits = 2
        Me.txtDC001032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001032.Location = New System.Drawing.Point(655, 174)
        Me.txtDC001032.Name = "txtDC001032"
        Me.txtDC001032.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001032.TabIndex = 44
        Me.txtDC001032.Text = "0,00"
        Me.txtDC001032.Value = 0R
        Me.txtDC001032.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label668
        '
        Me.Label668.BackColor = System.Drawing.Color.Transparent
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.Location = New System.Drawing.Point(4, 201)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(158, 26)
        Me.Label668.TabIndex = 45
        Me.Label668.Text = "33  - Contributi ENPDEP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a carico del lavoratore trattenuti"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001027
        '
        Me.txtDC001027.DecimalDigits = 2
        Me.txtDC001027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001027.Location = New System.Drawing.Point(655, 122)
        Me.txtDC001027.Name = "txtDC001027"
        Me.txtDC001027.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001027.TabIndex = 34
        Me.txtDC001027.Text = "0,00"
        Me.txtDC001027.Value = 0R
        Me.txtDC001027.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label667
        '
        Me.Label667.BackColor = System.Drawing.Color.Transparent
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.Location = New System.Drawing.Point(652, 145)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(158, 26)
    End Sub
End Class

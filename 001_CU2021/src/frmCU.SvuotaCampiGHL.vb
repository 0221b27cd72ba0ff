' Resets the input controls of the frmCU form to blank values, in up to three independent groups
' chosen by Boolean flags. One private procedure tests L, then H, then G, and in each chosen group
' writes 0 into numeric boxes, an empty string into text boxes, Nothing into check boxes and the
' ud controls, and either a cleared value or no selection into combos. The only outside state it
' reads is AU001036 and basModulo.DB605B07, and each decides a single check box instead of that
' box being cleared outright. The flags combine freely, and a call with all three False leaves the
' form as it was.
Imports CU2021.basFunzioni
Imports CU2021.basGestTabelle

Imports ZallaFenGestioneErrore.clsGestErr

Imports Janus.Windows.GridEX
Imports Janus.Windows.EditControls

Imports CU2021.basGestioneExcelWord
Imports Janus.Windows.GridEX.EditControls

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

#Region "Private..."

    ''' <summary>
    ''' The three flags are tested in separate If blocks, so any combination works. For example,
    ''' L=True, H=True, G=False resets the LB and AU controls and leaves every control from
    ''' txtDB001001 down to txtANNOTAZIONI untouched. Nothing is returned and no argument is
    ''' checked. The blocks run L, H, G, which is the reverse of the parameter order, but no block
    ''' reads a control another block writes, so the order only affects the sequence in which change
    ''' events fire.
    ''' </summary>
    Private Sub SvuotaCampiGHL(ByVal G As Boolean, ByVal H As Boolean, ByVal L As Boolean)
        ' The L block holds five rows, LB0010xx to LB0014xx, and each row has the same sixteen
        ' slots: a number, two check boxes, a combo, a number, eight text fields, two numbers and
        ' a closing check box. A new row has to repeat that pattern slot by slot to be reset the
        ' same way.
        If L Then
            ' Numeric controls are reset through Value rather than Text, so they show zero instead
            ' of an empty box, and reading Value afterwards yields 0. Assigning a value or text
            ' can raise the control's change event, so any handler attached to these controls runs
            ' during the reset.
            Me.txtLB001001.Value = 0
            ' Assigning Nothing to Checked gives the default of its type, which for a Boolean
            ' Checked is False, so the box ends up unchecked.
            Me.chkLB001002.Checked = Nothing
            Me.chkLB001003.Checked = Nothing
            ' In the first three rows the combo is reset by value: SelectedValue = 0 points it at
            ' the list entry whose value is 0. The last two rows blank the combo's Text instead.
            Me.cmbLB001004.SelectedValue = 0
            Me.txtLB001005.Value = 0
            ' Slots 06 to 13 of each row are free-text fields. Setting Text to an empty string
            ' discards whatever was typed or loaded into them.
            Me.txtLB001006.Text = ""
            Me.txtLB001007.Text = ""
            Me.txtLB001008.Text = ""
            Me.txtLB001009.Text = ""
            Me.txtLB001010.Text = ""
            Me.txtLB001011.Text = ""
            Me.txtLB001012.Text = ""
            Me.txtLB001013.Text = ""
            ' Slots 14 and 15 are numeric again and return to 0, ahead of the row's final check
            ' box in slot 16.
            Me.txtLB001014.Value = 0
            Me.txtLB001015.Value = 0
            Me.chkLB001016.Checked = Nothing
            ' Second row, LB0011xx. It repeats the first row's sixteen-slot layout exactly,
            ' including the value-based combo reset at slot 04.
            Me.txtLB001101.Value = 0
            Me.chkLB001102.Checked = Nothing
            Me.chkLB001103.Checked = Nothing
            Me.cmbLB001104.SelectedValue = 0
            Me.txtLB001105.Value = 0
            Me.txtLB001106.Text = ""
            Me.txtLB001107.Text = ""
            Me.txtLB001108.Text = ""
            Me.txtLB001109.Text = ""
            Me.txtLB001110.Text = ""
            Me.txtLB001111.Text = ""
            Me.txtLB001112.Text = ""
            Me.txtLB001113.Text = ""
            Me.txtLB001114.Value = 0
            Me.txtLB001115.Value = 0
            Me.chkLB001116.Checked = Nothing
            ' Third row, LB0012xx. Same layout, and the last row whose combo is reset with
            ' SelectedValue = 0.
            Me.txtLB001201.Value = 0
            Me.chkLB001202.Checked = Nothing
            Me.chkLB001203.Checked = Nothing
            Me.cmbLB001204.SelectedValue = 0
            Me.txtLB001205.Value = 0
            Me.txtLB001206.Text = ""
            Me.txtLB001207.Text = ""
            Me.txtLB001208.Text = ""
            Me.txtLB001209.Text = ""
            Me.txtLB001210.Text = ""
            Me.txtLB001211.Text = ""
            Me.txtLB001212.Text = ""
            Me.txtLB001213.Text = ""
            Me.txtLB001214.Value = 0
            Me.txtLB001215.Value = 0
            Me.chkLB001216.Checked = Nothing
            ' Fourth row, LB0013xx. Same slots as the earlier rows, except for how the combo in
            ' slot 04 is reset.
            Me.txtLB001301.Value = 0
            Me.chkLB001302.Checked = Nothing
            Me.chkLB001303.Checked = Nothing
            ' Here the combo is blanked through Text rather than SelectedValue = 0, so this reset
            ' does not depend on the list holding an entry with value 0.
            Me.cmbLB001304.Text = ""
            Me.txtLB001305.Value = 0
            Me.txtLB001306.Text = ""
            Me.txtLB001307.Text = ""
            Me.txtLB001308.Text = ""
            Me.txtLB001309.Text = ""
            Me.txtLB001310.Text = ""
            Me.txtLB001311.Text = ""
            Me.txtLB001312.Text = ""
            Me.txtLB001313.Text = ""
            Me.txtLB001314.Value = 0
            Me.txtLB001315.Value = 0
            Me.chkLB001316.Checked = Nothing
            ' Fifth and last row, LB0014xx. It mirrors the fourth row, combo cleared through Text
            ' included.
            Me.txtLB001401.Value = 0
            Me.chkLB001402.Checked = Nothing
            Me.chkLB001403.Checked = Nothing
            Me.cmbLB001404.Text = ""
            Me.txtLB001405.Value = 0
            Me.txtLB001406.Text = ""
            Me.txtLB001407.Text = ""
            Me.txtLB001408.Text = ""
            Me.txtLB001409.Text = ""
            Me.txtLB001410.Text = ""
            Me.txtLB001411.Text = ""
            Me.txtLB001412.Text = ""
            Me.txtLB001413.Text = ""
            Me.txtLB001414.Value = 0
            Me.txtLB001415.Value = 0
            ' Last slot of the L block. Control then reaches the H test whether or not L was set.
            Me.chkLB001416.Checked = Nothing
        End If
        ' The H block covers the AU controls. Its combos use SelectedIndex = -1, which leaves no
        ' entry selected, instead of the value- or text-based reset of the L block.
        If H Then
            ' SelectedIndex = -1 deselects without relying on any particular list entry. Every
            ' combo in the H and G blocks is reset this way.
            Me.cmbAU001001.SelectedIndex = -1
            Me.txtAU001002.Text = ""
            ' Check box cleared with Nothing, so it becomes False as in the L block.
            Me.chkAU001003.Checked = Nothing
            ' From here to AU001022 the block is almost entirely numeric. Only AU001006, a combo,
            ' breaks the run of zeroes.
            Me.txtAU001004.Value = 0
            Me.txtAU001005.Value = 0
            Me.cmbAU001006.SelectedIndex = -1
            Me.txtAU001007.Value = 0
            Me.txtAU001008.Value = 0
            Me.txtAU001009.Value = 0
            Me.txtAU001010.Value = 0
            Me.txtAU001011.Value = 0
            Me.txtAU001012.Value = 0
            Me.txtAU001013.Value = 0
            Me.txtAU001014.Value = 0
            Me.txtAU001015.Value = 0
            Me.txtAU001016.Value = 0
            Me.txtAU001017.Value = 0
            Me.txtAU001018.Value = 0
            Me.txtAU001019.Value = 0
            Me.txtAU001020.Value = 0
            Me.txtAU001021.Value = 0
            Me.txtAU001022.Value = 0
            ' The reset covers exactly the controls written here and nothing is done by
            ' enumeration. A control given an AU number that is not listed keeps its contents
            ' after this call.
            Me.txtAU001029.Text = ""
            Me.txtAU001030.Text = ""
            Me.txtAU001032.Text = ""
            Me.cmbAU001033.SelectedIndex = -1
            Me.txtAU001034.Value = 0
            Me.txtAU001035.Value = 0
            ' This box is not cleared but set from AU001036, so after the reset it shows whatever
            ' that member holds, which may be True. It is also written without Me, unlike its
            ' neighbours.
            chkAU001036.Checked = AU001036
            ' Plain zeroing resumes for the remaining AU numeric fields up to AU001042.
            Me.txtAU001037.Value = 0
            Me.txtAU001038.Value = 0
            Me.txtAU001039.Value = 0
            Me.txtAU001041.Value = 0
            Me.txtAU001042.Value = 0
            ' AU001052 is a text field, reset through Text, among otherwise numeric neighbours.
            ' AU001053 to AU001062 that follow are all zeroed.
            Me.txtAU001052.Text = ""
            Me.txtAU001053.Value = 0
            Me.txtAU001054.Value = 0
            Me.txtAU001055.Value = 0
            Me.txtAU001056.Value = 0
            Me.txtAU001057.Value = 0
            Me.txtAU001058.Value = 0
            Me.txtAU001059.Value = 0
            Me.txtAU001060.Value = 0
            Me.txtAU001061.Value = 0
            Me.txtAU001062.Value = 0
            ' Three text fields, then the AU0011xx range, which mixes text at 101 and 105 with
            ' numeric fields at the other numbers.
            Me.txtAU001071.Text = ""
            Me.txtAU001072.Text = ""
            Me.txtAU001073.Text = ""
            Me.txtAU001101.Text = ""
            Me.txtAU001102.Value = 0
            Me.txtAU001103.Value = 0
            Me.txtAU001104.Value = 0
            Me.txtAU001105.Text = ""
            Me.txtAU001106.Value = 0
            Me.txtAU001107.Value = 0
            Me.txtAU001108.Value = 0
            ' The final run, AU001131 to AU001138, is all numeric. The H block ends after it.
            Me.txtAU001131.Value = 0
            Me.txtAU001132.Value = 0
            Me.txtAU001133.Value = 0
            Me.txtAU001134.Value = 0
            Me.txtAU001135.Value = 0
            Me.txtAU001136.Value = 0
            Me.txtAU001137.Value = 0
            Me.txtAU001138.Value = 0
        End If
        ' The G block is the largest. It resets the DB controls, the DB601 to DB610 rows, then the
        ' DC, DF and DN series, and finally txtANNOTAZIONI. Inside it no line reads another
        ' control, so moving plain assignments around does not change the final state.
        If G Then
            ' DB001001 to DB001007 are numeric, followed by two text fields, a check box and a
            ' combo.
            Me.txtDB001001.Value = 0
            Me.txtDB001002.Value = 0
            Me.txtDB001003.Value = 0
            Me.txtDB001004.Value = 0
            Me.txtDB001005.Value = 0
            Me.txtDB001006.Value = 0
            Me.txtDB001007.Value = 0
            Me.txtDB001008.Text = ""
            Me.txtDB001009.Text = ""
            ' Check box set to Nothing, hence False, like every plain check box in this block. The
            ' only exception is the conditional DB605B07 further down.
            Me.chkDB001010.Checked = Nothing
            Me.cmbDB001011.SelectedIndex = -1
            Me.txtDB001012.Value = 0
            Me.txtDB001013.Value = 0
            Me.txtDB001014.Value = 0
            ' DB001021 to DB001036 form an unbroken numeric run and are all zeroed.
            Me.txtDB001021.Value = 0
            Me.txtDB001022.Value = 0
            Me.txtDB001023.Value = 0
            Me.txtDB001024.Value = 0
            Me.txtDB001025.Value = 0
            Me.txtDB001026.Value = 0
            Me.txtDB001027.Value = 0
            Me.txtDB001028.Value = 0
            Me.txtDB001029.Value = 0
            Me.txtDB001030.Value = 0
            Me.txtDB001031.Value = 0
            Me.txtDB001032.Value = 0
            Me.txtDB001033.Value = 0
            Me.txtDB001034.Value = 0
            Me.txtDB001035.Value = 0
            Me.txtDB001036.Value = 0
            ' A combo deselected and a check box cleared, then numeric groups in the 05x to 13x
            ' ranges. Among them are text fields at 085 and 125 and check boxes at 123 and 128.
            Me.cmbDB001051.SelectedIndex = -1
            Me.chkDB001052.Checked = Nothing
            Me.txtDB001054.Value = 0
            Me.txtDB001055.Value = 0
            Me.txtDB001061.Value = 0
            Me.txtDB001062.Value = 0
            Me.txtDB001063.Value = 0
            Me.txtDB001064.Value = 0
            Me.txtDB001071.Value = 0
            Me.txtDB001072.Value = 0
            Me.txtDB001073.Value = 0
            Me.txtDB001074.Value = 0
            Me.txtDB001075.Value = 0
            Me.txtDB001081.Value = 0
            Me.txtDB001082.Value = 0
            Me.txtDB001083.Value = 0
            Me.txtDB001084.Value = 0
            Me.txtDB001085.Text = ""
            Me.txtDB001091.Value = 0
            Me.txtDB001092.Value = 0
            Me.txtDB001093.Value = 0
            Me.txtDB001094.Value = 0
            Me.txtDB001101.Value = 0
            Me.txtDB001102.Value = 0
            Me.txtDB001111.Value = 0
            Me.txtDB001112.Value = 0
            Me.txtDB001121.Value = 0
            Me.txtDB001122.Value = 0
            Me.chkDB001123.Checked = Nothing
            Me.txtDB001124.Value = 0
            Me.txtDB001125.Text = ""
            Me.txtDB001126.Value = 0
            Me.txtDB001127.Value = 0
            Me.chkDB001128.Checked = Nothing
            Me.txtDB001131.Value = 0
            Me.txtDB001132.Value = 0
            Me.txtDB001133.Value = 0
            Me.txtDB001141.Value = 0
            Me.txtDB001142.Value = 0
            Me.txtDB001143.Value = 0
            Me.txtDB001151.Value = 0
            Me.txtDB001152.Value = 0
            Me.txtDB001153.Value = 0
            Me.txtDB001161.Value = 0
            Me.txtDB001162.Value = 0
            Me.txtDB001163.Value = 0
            Me.txtDB001164.Value = 0
            Me.txtDB001165.Value = 0
            Me.txtDB001166.Value = 0
            ' DB001261 to DB001333 match DB001061 to DB001133 slot by slot, two hundred higher.
            ' The text fields at 285 and 325 correspond to 085 and 125, and the check boxes at 323
            ' and 328 to 123 and 128, so editing one series means editing the other in step.
            Me.txtDB001261.Value = 0
            Me.txtDB001262.Value = 0
            Me.txtDB001263.Value = 0
            Me.txtDB001264.Value = 0
            Me.txtDB001271.Value = 0
            Me.txtDB001272.Value = 0
            Me.txtDB001273.Value = 0
            Me.txtDB001274.Value = 0
            Me.txtDB001275.Value = 0
            Me.txtDB001281.Value = 0
            Me.txtDB001282.Value = 0
            Me.txtDB001283.Value = 0
            Me.txtDB001284.Value = 0
            Me.txtDB001285.Text = ""
            Me.txtDB001291.Value = 0
            Me.txtDB001292.Value = 0
            Me.txtDB001293.Value = 0
            Me.txtDB001294.Value = 0
            Me.txtDB001301.Value = 0
            Me.txtDB001302.Value = 0
            Me.txtDB001311.Value = 0
            Me.txtDB001312.Value = 0
            Me.txtDB001321.Value = 0
            Me.txtDB001322.Value = 0
            Me.chkDB001323.Checked = Nothing
            Me.txtDB001324.Value = 0
            Me.txtDB001325.Text = ""
            Me.txtDB001326.Value = 0
            Me.txtDB001327.Value = 0
            Me.chkDB001328.Checked = Nothing
            Me.txtDB001331.Value = 0
            Me.txtDB001332.Value = 0
            Me.txtDB001333.Value = 0
            ' From 341 to 352 the controls come in six combo/number pairs: each odd number is a
            ' combo set to -1 and the following even number a numeric set to 0. The pairs are
            ' 341/342, 343/344 and so on up to 351/352.
            Me.cmbDB001341.SelectedIndex = -1
            Me.txtDB001342.Value = 0
            Me.cmbDB001343.SelectedIndex = -1
            Me.txtDB001344.Value = 0
            Me.cmbDB001345.SelectedIndex = -1
            Me.txtDB001346.Value = 0
            Me.cmbDB001347.SelectedIndex = -1
            Me.txtDB001348.Value = 0
            Me.cmbDB001349.SelectedIndex = -1
            Me.txtDB001350.Value = 0
            Me.cmbDB001351.SelectedIndex = -1
            Me.txtDB001352.Value = 0
            ' DB001361 to DB001376 is a plain numeric run. It is followed by a combo, a text field
            ' and seven more numbers ending at 385.
            Me.txtDB001361.Value = 0
            Me.txtDB001362.Value = 0
            Me.txtDB001363.Value = 0
            Me.txtDB001364.Value = 0
            Me.txtDB001365.Value = 0
            Me.txtDB001366.Value = 0
            Me.txtDB001367.Value = 0
            Me.txtDB001368.Value = 0
            Me.txtDB001369.Value = 0
            Me.txtDB001370.Value = 0
            Me.txtDB001371.Value = 0
            Me.txtDB001372.Value = 0
            Me.txtDB001373.Value = 0
            Me.txtDB001374.Value = 0
            Me.txtDB001375.Value = 0
            Me.txtDB001376.Value = 0
            Me.cmbDB001377.SelectedIndex = -1
            Me.txtDB001378.Text = ""
            Me.txtDB001379.Value = 0
            Me.txtDB001380.Value = 0
            Me.txtDB001381.Value = 0
            Me.txtDB001382.Value = 0
            Me.txtDB001383.Value = 0
            Me.txtDB001384.Value = 0
            Me.txtDB001385.Value = 0
            ' From 391 each group opens with a combo. 391 has three numbers after it; 395 has
            ' three numbers and a text box; 400 has four numbers; 405 has four numbers and a text
            ' box; 411 has two numbers.
            Me.cmbDB001391.SelectedIndex = -1
            Me.txtDB001392.Value = 0
            Me.txtDB001393.Value = 0
            Me.txtDB001394.Value = 0
            Me.cmbDB001395.SelectedIndex = -1
            Me.txtDB001396.Value = 0
            Me.txtDB001397.Value = 0
            Me.txtDB001398.Value = 0
            Me.txtDB001399.Text = ""
            Me.cmbDB001400.SelectedIndex = -1
            Me.txtDB001401.Value = 0
            Me.txtDB001402.Value = 0
            Me.txtDB001403.Value = 0
            Me.txtDB001404.Value = 0
            Me.cmbDB001405.SelectedIndex = -1
            Me.txtDB001406.Value = 0
            Me.txtDB001407.Value = 0
            Me.txtDB001408.Value = 0
            Me.txtDB001409.Value = 0
            Me.txtDB001410.Text = ""
            Me.cmbDB001411.SelectedIndex = -1
            Me.txtDB001412.Value = 0
            Me.txtDB001413.Value = 0
            ' One text field, eight numbers (416 to 423), then four text fields (424 to 427).
            Me.txtDB001415.Text = ""
            Me.txtDB001416.Value = 0
            Me.txtDB001417.Value = 0
            Me.txtDB001418.Value = 0
            Me.txtDB001419.Value = 0
            Me.txtDB001420.Value = 0
            Me.txtDB001421.Value = 0
            Me.txtDB001422.Value = 0
            Me.txtDB001423.Value = 0
            Me.txtDB001424.Text = ""
            Me.txtDB001425.Text = ""
            Me.txtDB001426.Text = ""
            Me.txtDB001427.Text = ""
            ' 431 to 442 starts with three number/combo pairs (431/432, 433/434, 435/436) and
            ' continues with numbers up to 442, then a text box and a check box.
            Me.txtDB001431.Value = 0
            Me.cmbDB001432.SelectedIndex = -1
            Me.txtDB001433.Value = 0
            Me.cmbDB001434.SelectedIndex = -1
            Me.txtDB001435.Value = 0
            Me.cmbDB001436.SelectedIndex = -1
            Me.txtDB001437.Value = 0
            Me.txtDB001438.Value = 0
            Me.txtDB001439.Value = 0
            Me.txtDB001440.Value = 0
            Me.txtDB001441.Value = 0
            Me.txtDB001442.Value = 0
            Me.txtDB001443.Text = ""
            Me.chkDB001444.Checked = Nothing
            ' The 455 to 488 range mixes numbers, combos at 462, 464, 473, 484 and 486, text at
            ' 466, and check boxes at 472 and 478.
            Me.txtDB001455.Value = 0
            Me.txtDB001456.Value = 0
            Me.txtDB001457.Value = 0
            Me.txtDB001458.Value = 0
            Me.txtDB001459.Value = 0
            Me.txtDB001461.Value = 0
            Me.cmbDB001462.SelectedIndex = -1
            Me.txtDB001463.Value = 0
            Me.cmbDB001464.SelectedIndex = -1
            Me.txtDB001465.Value = 0
            Me.txtDB001466.Text = ""
            Me.txtDB001467.Value = 0
            Me.txtDB001468.Value = 0
            Me.txtDB001469.Value = 0
            Me.txtDB001470.Value = 0
            Me.txtDB001471.Value = 0
            Me.chkDB001472.Checked = Nothing
            Me.cmbDB001473.SelectedIndex = -1
            Me.txtDB001474.Value = 0
            Me.txtDB001475.Value = 0
            Me.txtDB001476.Value = 0
            Me.chkDB001478.Checked = Nothing
            Me.txtDB001479.Value = 0
            Me.txtDB001480.Value = 0
            Me.txtDB001481.Value = 0
            Me.txtDB001482.Value = 0
            Me.txtDB001483.Value = 0
            Me.cmbDB001484.SelectedIndex = -1
            Me.txtDB001485.Value = 0
            Me.cmbDB001486.SelectedIndex = -1
            Me.txtDB001487.Value = 0
            Me.txtDB001488.Value = 0
            ' A89 and B89 share the number 89 and differ only by letter. Both are numeric and both
            ' are zeroed.
            Me.txtDB001A89.Value = 0
            Me.txtDB001B89.Value = 0
            Me.txtDB001490.Value = 0
            Me.txtDB001491.Value = 0
            Me.txtDB001492.Value = 0
            ' Three text fields in a row, then numbers from 496 to 516.
            Me.txtDB001493.Text = ""
            Me.txtDB001494.Text = ""
            Me.txtDB001495.Text = ""
            Me.txtDB001496.Value = 0
            Me.txtDB001497.Value = 0
            Me.txtDB001498.Value = 0
            Me.txtDB001499.Value = 0
            Me.txtDB001500.Value = 0
            Me.txtDB001501.Value = 0
            Me.txtDB001511.Value = 0
            Me.txtDB001512.Value = 0
            Me.txtDB001513.Value = 0
            Me.txtDB001514.Value = 0
            Me.txtDB001515.Value = 0
            Me.txtDB001516.Value = 0
            ' 519, 525 and 526 are text fields; the rest of the 519 to 524 range is numeric.
            Me.txtDB001519.Text = ""
            Me.txtDB001520.Value = 0
            Me.txtDB001521.Value = 0
            Me.txtDB001522.Value = 0
            Me.txtDB001523.Value = 0
            Me.txtDB001524.Value = 0
            Me.txtDB001525.Text = ""
            Me.txtDB001526.Text = ""
            ' 531 to 535 are numeric, 536 is text, 537 is a combo, and 538 to 550 are numeric
            ' again.
            Me.txtDB001531.Value = 0
            Me.txtDB001532.Value = 0
            Me.txtDB001533.Value = 0
            Me.txtDB001534.Value = 0
            Me.txtDB001535.Value = 0
            Me.txtDB001536.Text = ""
            Me.cmbDB001537.SelectedIndex = -1
            Me.txtDB001538.Value = 0
            Me.txtDB001539.Value = 0
            Me.txtDB001540.Value = 0
            Me.txtDB001541.Value = 0
            Me.txtDB001542.Value = 0
            Me.txtDB001543.Value = 0
            Me.txtDB001544.Value = 0
            Me.txtDB001545.Value = 0
            Me.txtDB001546.Value = 0
            Me.txtDB001547.Value = 0
            Me.txtDB001548.Value = 0
            Me.txtDB001549.Value = 0
            Me.txtDB001550.Value = 0
            ' Two combo/number pairs, 551/552 and 553/554, then numbers 561 to 566.
            Me.cmbDB001551.SelectedIndex = -1
            Me.txtDB001552.Value = 0
            Me.cmbDB001553.SelectedIndex = -1
            Me.txtDB001554.Value = 0
            Me.txtDB001561.Value = 0
            Me.txtDB001562.Value = 0
            Me.txtDB001563.Value = 0
            Me.txtDB001564.Value = 0
            Me.txtDB001565.Value = 0
            Me.txtDB001566.Value = 0
            ' The 571 and 591 groups have the same shape: one combo followed by ten numbers, 572
            ' to 581 and 592 to 601 respectively.
            Me.cmbDB001571.SelectedIndex = -1
            Me.txtDB001572.Value = 0
            Me.txtDB001573.Value = 0
            Me.txtDB001574.Value = 0
            Me.txtDB001575.Value = 0
            Me.txtDB001576.Value = 0
            Me.txtDB001577.Value = 0
            Me.txtDB001578.Value = 0
            Me.txtDB001579.Value = 0
            Me.txtDB001580.Value = 0
            Me.txtDB001581.Value = 0
            Me.cmbDB001591.SelectedIndex = -1
            Me.txtDB001592.Value = 0
            Me.txtDB001593.Value = 0
            Me.txtDB001594.Value = 0
            Me.txtDB001595.Value = 0
            Me.txtDB001596.Value = 0
            Me.txtDB001597.Value = 0
            Me.txtDB001598.Value = 0
            Me.txtDB001599.Value = 0
            Me.txtDB001600.Value = 0
            Me.txtDB001601.Value = 0
            ' 611 to 620 contain a text field at 613 and a combo at 614 among numbers. Numbers 631
            ' and 632 follow.
            Me.txtDB001611.Value = 0
            Me.txtDB001612.Value = 0
            Me.txtDB001613.Text = ""
            Me.cmbDB001614.SelectedIndex = -1
            Me.txtDB001615.Value = 0
            Me.txtDB001616.Value = 0
            Me.txtDB001617.Value = 0
            Me.txtDB001618.Value = 0
            Me.txtDB001619.Value = 0
            Me.txtDB001620.Value = 0
            Me.txtDB001631.Value = 0
            Me.txtDB001632.Value = 0
            ' A text field and two check boxes close the DB001 controls. The DB6xx rows follow.
            Me.txtDB001641.Text = ""
            Me.chkDB001642.Checked = Nothing
            Me.chkDB001643.Checked = Nothing
            ' Row 601 is shorter than the rows after it: only a check box, text slot 004 and ud
            ' slot 005 are reset. Nothing is assigned to the ud control, which gives the default
            ' of its Value type.
            Me.chkDB601001.Checked = Nothing : Me.txtDB601004.Text = "" : Me.udDB601005.Value = Nothing
            ' Rows 602 to 609 each reset the same seven controls, joined by colons on one line:
            ' combo 001, text 004, ud 005 and 006, numeric A07, check box B07 and check box 008.
            Me.cmbDB602001.SelectedIndex = -1 : Me.txtDB602004.Text = "" : Me.udDB602005.Value = Nothing : Me.udDB602006.Value = Nothing : Me.txtDB602A07.Value = 0 : Me.chkDB602B07.Checked = Nothing : Me.chkDB602008.Checked = Nothing
            Me.cmbDB603001.SelectedIndex = -1 : Me.txtDB603004.Text = "" : Me.udDB603005.Value = Nothing : Me.udDB603006.Value = Nothing : Me.txtDB603A07.Value = 0 : Me.chkDB603B07.Checked = Nothing : Me.chkDB603008.Checked = Nothing
            Me.cmbDB604001.SelectedIndex = -1 : Me.txtDB604004.Text = "" : Me.udDB604005.Value = Nothing : Me.udDB604006.Value = Nothing : Me.txtDB604A07.Value = 0 : Me.chkDB604B07.Checked = Nothing : Me.chkDB604008.Checked = Nothing
            ' In a single-line If the condition governs everything after Then up to the end of the
            ' line. So only chkDB605B07 depends on basModulo.DB605B07 being "C"; with any other
            ' value that box keeps its state.
            Me.cmbDB605001.SelectedIndex = -1 : Me.txtDB605004.Text = "" : Me.udDB605005.Value = Nothing : Me.udDB605006.Value = Nothing : Me.txtDB605A07.Value = 0 : If basModulo.DB605B07 = "C" Then Me.chkDB605B07.Checked = Nothing
            ' Placing this on its own line keeps chkDB605008 unconditional. Moved onto the line
            ' above, after the If, it would be cleared only when DB605B07 equals "C".
            Me.chkDB605008.Checked = Nothing
            ' Rows 606 to 609 go back to clearing all seven controls unconditionally, like row
            ' 602.
            Me.cmbDB606001.SelectedIndex = -1 : Me.txtDB606004.Text = "" : Me.udDB606005.Value = Nothing : Me.udDB606006.Value = Nothing : Me.txtDB606A07.Value = 0 : Me.chkDB606B07.Checked = Nothing : Me.chkDB606008.Checked = Nothing
            Me.cmbDB607001.SelectedIndex = -1 : Me.txtDB607004.Text = "" : Me.udDB607005.Value = Nothing : Me.udDB607006.Value = Nothing : Me.txtDB607A07.Value = 0 : Me.chkDB607B07.Checked = Nothing : Me.chkDB607008.Checked = Nothing
            Me.cmbDB608001.SelectedIndex = -1 : Me.txtDB608004.Text = "" : Me.udDB608005.Value = Nothing : Me.udDB608006.Value = Nothing : Me.txtDB608A07.Value = 0 : Me.chkDB608B07.Checked = Nothing : Me.chkDB608008.Checked = Nothing
            Me.cmbDB609001.SelectedIndex = -1 : Me.txtDB609004.Text = "" : Me.udDB609005.Value = Nothing : Me.udDB609006.Value = Nothing : Me.txtDB609A07.Value = 0 : Me.chkDB609B07.Checked = Nothing : Me.chkDB609008.Checked = Nothing
            ' Row 610 has a single numeric control, which is zeroed.
            Me.txtDB610001.Value = 0
            ' 701 to 706 and 707 to 713 follow a similar sequence: text, two combos, a number and
            ' a text field on one line, then a check box. The second group has an extra text field
            ' at 708.
            Me.txtDB001701.Text = ""
            Me.cmbDB001702.SelectedIndex = -1
            Me.cmbDB001703.SelectedIndex = -1
            Me.txtDB001704.Value = 0 : Me.txtDB001705.Text = ""
            Me.chkDB001706.Checked = Nothing
            Me.txtDB001707.Text = ""
            Me.txtDB001708.Text = ""
            Me.cmbDB001709.SelectedIndex = -1
            Me.cmbDB001710.SelectedIndex = -1
            Me.txtDB001711.Value = 0 : Me.txtDB001712.Text = ""
            Me.chkDB001713.Checked = Nothing
            ' Three combo/number pairs, 741/742, 743/744 and 745/746, then numeric runs 761 to 766
            ' and 771 to 775.
            Me.cmbDB001741.SelectedIndex = -1
            Me.txtDB001742.Value = 0
            Me.cmbDB001743.SelectedIndex = -1
            Me.txtDB001744.Value = 0
            Me.cmbDB001745.SelectedIndex = -1
            Me.txtDB001746.Value = 0
            Me.txtDB001761.Value = 0
            Me.txtDB001762.Value = 0
            Me.txtDB001763.Value = 0
            Me.txtDB001764.Value = 0
            Me.txtDB001765.Value = 0
            Me.txtDB001766.Value = 0
            Me.txtDB001771.Value = 0
            Me.txtDB001772.Value = 0
            Me.txtDB001773.Value = 0
            Me.txtDB001774.Value = 0
            Me.txtDB001775.Value = 0
            ' The DC series starts here. It mixes numbers, text fields, single check boxes and
            ' sets of twelve numbered check boxes.
            Me.txtDC001001.Value = 0
            Me.chkDC001002.Checked = Nothing
            Me.chkDC001003.Checked = Nothing
            Me.txtDC001004.Value = 0
            Me.txtDC001005.Value = 0
            Me.txtDC001006.Value = 0
            Me.chkDC001007.Checked = Nothing
            ' DC001008_1 to _12 is the first of five sets of twelve suffixed check boxes. The
            ' others are 038, 040, 044 and 050, so sixty boxes in all are cleared in this series.
            Me.chkDC001008_1.Checked = Nothing
            Me.chkDC001008_2.Checked = Nothing
            Me.chkDC001008_3.Checked = Nothing
            Me.chkDC001008_4.Checked = Nothing
            Me.chkDC001008_5.Checked = Nothing
            Me.chkDC001008_6.Checked = Nothing
            Me.chkDC001008_7.Checked = Nothing
            Me.chkDC001008_8.Checked = Nothing
            Me.chkDC001008_9.Checked = Nothing
            Me.chkDC001008_10.Checked = Nothing
            Me.chkDC001008_11.Checked = Nothing
            Me.chkDC001008_12.Checked = Nothing
            Me.txtDC001009.Text = ""
            Me.txtDC001010.Text = ""
            Me.txtDC001011.Text = ""
            Me.txtDC001012.Value = 0
            ' A13 and B13 share one number and are both numeric.
            Me.txtDC001A13.Value = 0
            Me.txtDC001B13.Value = 0
            Me.txtDC001014.Value = 0
            ' From 016 to 036 every control is numeric except the text field 017.
            Me.txtDC001016.Value = 0
            Me.txtDC001017.Text = ""
            Me.txtDC001018.Value = 0
            Me.txtDC001019.Value = 0
            Me.txtDC001020.Value = 0
            Me.txtDC001021.Value = 0
            Me.txtDC001022.Value = 0
            Me.txtDC001023.Value = 0
            Me.txtDC001024.Value = 0
            Me.txtDC001025.Value = 0
            Me.txtDC001026.Value = 0
            Me.txtDC001027.Value = 0
            Me.txtDC001028.Value = 0
            Me.txtDC001029.Value = 0
            Me.txtDC001030.Value = 0
            Me.txtDC001031.Value = 0
            Me.txtDC001032.Value = 0
            Me.txtDC001033.Value = 0
            Me.txtDC001034.Value = 0
            Me.txtDC001035.Value = 0
            Me.txtDC001036.Value = 0
            Me.chkDC001037.Checked = Nothing
            ' Second set of twelve check boxes, suffixed _1 to _12 like the first.
            Me.chkDC001038_1.Checked = Nothing
            Me.chkDC001038_2.Checked = Nothing
            Me.chkDC001038_3.Checked = Nothing
            Me.chkDC001038_4.Checked = Nothing
            Me.chkDC001038_5.Checked = Nothing
            Me.chkDC001038_6.Checked = Nothing
            Me.chkDC001038_7.Checked = Nothing
            Me.chkDC001038_8.Checked = Nothing
            Me.chkDC001038_9.Checked = Nothing
            Me.chkDC001038_10.Checked = Nothing
            Me.chkDC001038_11.Checked = Nothing
            Me.chkDC001038_12.Checked = Nothing
            Me.txtDC001039.Text = ""
            ' Third set of twelve, placed between the text fields 039 and 041.
            Me.chkDC001040_1.Checked = Nothing
            Me.chkDC001040_2.Checked = Nothing
            Me.chkDC001040_3.Checked = Nothing
            Me.chkDC001040_4.Checked = Nothing
            Me.chkDC001040_5.Checked = Nothing
            Me.chkDC001040_6.Checked = Nothing
            Me.chkDC001040_7.Checked = Nothing
            Me.chkDC001040_8.Checked = Nothing
            Me.chkDC001040_9.Checked = Nothing
            Me.chkDC001040_10.Checked = Nothing
            Me.chkDC001040_11.Checked = Nothing
            Me.chkDC001040_12.Checked = Nothing
            Me.txtDC001041.Text = ""
            Me.txtDC001042.Value = 0
            Me.txtDC001043.Text = ""
            ' Fourth set of twelve. Numbers 045 to 048 and check box 049 follow it.
            Me.chkDC001044_1.Checked = Nothing
            Me.chkDC001044_2.Checked = Nothing
            Me.chkDC001044_3.Checked = Nothing
            Me.chkDC001044_4.Checked = Nothing
            Me.chkDC001044_5.Checked = Nothing
            Me.chkDC001044_6.Checked = Nothing
            Me.chkDC001044_7.Checked = Nothing
            Me.chkDC001044_8.Checked = Nothing
            Me.chkDC001044_9.Checked = Nothing
            Me.chkDC001044_10.Checked = Nothing
            Me.chkDC001044_11.Checked = Nothing
            Me.chkDC001044_12.Checked = Nothing
            Me.txtDC001045.Value = 0
            Me.txtDC001046.Value = 0
            Me.txtDC001047.Value = 0
            Me.txtDC001048.Value = 0
            Me.chkDC001049.Checked = Nothing
            ' Fifth and last set of twelve check boxes in the DC series.
            Me.chkDC001050_1.Checked = Nothing
            Me.chkDC001050_2.Checked = Nothing
            Me.chkDC001050_3.Checked = Nothing
            Me.chkDC001050_4.Checked = Nothing
            Me.chkDC001050_5.Checked = Nothing
            Me.chkDC001050_6.Checked = Nothing
            Me.chkDC001050_7.Checked = Nothing
            Me.chkDC001050_8.Checked = Nothing
            Me.chkDC001050_9.Checked = Nothing
            Me.chkDC001050_10.Checked = Nothing
            Me.chkDC001050_11.Checked = Nothing
            Me.chkDC001050_12.Checked = Nothing
            ' 051 to 065 mix a combo at 051, text fields at 052 to 054 and 056 to 058, a second
            ' combo at 059, numbers, and a check box at 064.
            Me.cmbDC001051.SelectedIndex = -1
            Me.txtDC001052.Text = ""
            Me.txtDC001053.Text = ""
            Me.txtDC001054.Text = ""
            Me.txtDC001055.Value = 0
            Me.txtDC001056.Text = ""
            Me.txtDC001057.Text = ""
            Me.txtDC001058.Text = ""
            Me.cmbDC001059.SelectedIndex = -1
            Me.txtDC001060.Value = 0
            Me.txtDC001061.Value = 0
            Me.txtDC001062.Value = 0
            Me.txtDC001063.Value = 0
            Me.chkDC001064.Checked = Nothing
            Me.txtDC001065.Value = 0
            ' 071 to 076 are a combo, a number, three text fields and a check box, and they close
            ' the DC series.
            Me.cmbDC001071.SelectedIndex = -1
            Me.txtDC001072.Value = 0
            Me.txtDC001073.Text = ""
            Me.txtDC001074.Text = ""
            Me.txtDC001075.Text = ""
            Me.chkDC001076.Checked = Nothing
            ' The DF series runs from 801 to 920 and is reset field by field, mostly to 0. Text
            ' fields and check boxes are mixed in at irregular points.
            Me.txtDF001801.Value = 0
            Me.txtDF001802.Value = 0
            Me.txtDF001803.Value = 0
            Me.txtDF001804.Value = 0
            Me.txtDF001805.Value = 0
            Me.txtDF001806.Value = 0
            Me.txtDF001807.Value = 0
            Me.txtDF001808.Value = 0
            Me.txtDF001809.Value = 0
            Me.txtDF001810.Value = 0
            Me.txtDF001811.Value = 0
            Me.txtDF001812.Value = 0
            Me.txtDF001813.Value = 0
            Me.txtDF001814.Text = ""
            Me.txtDF001815.Text = ""
            Me.txtDF001816.Value = 0
            Me.txtDF001817.Value = 0
            Me.chkDF001818.Checked = Nothing
            Me.txtDF001819.Text = ""
            ' Several DF numbers are split into A and B pairs: 20, 21, 22, 35, 36, 37, 57, 58, 59,
            ' 75 and 83 are all numeric in both halves, and both halves are zeroed.
            Me.txtDF001A20.Value = 0
            Me.txtDF001B20.Value = 0
            Me.txtDF001A21.Value = 0
            Me.txtDF001B21.Value = 0
            Me.txtDF001A22.Value = 0
            Me.txtDF001B22.Value = 0
            Me.txtDF001823.Value = 0
            Me.txtDF001824.Value = 0
            Me.txtDF001825.Text = ""
            Me.txtDF001826.Value = 0
            Me.txtDF001827.Value = 0
            Me.txtDF001828.Value = 0
            Me.txtDF001829.Text = ""
            Me.txtDF001830.Value = 0
            Me.txtDF001831.Text = ""
            Me.txtDF001832.Value = 0
            Me.txtDF001833.Text = ""
            Me.txtDF001834.Text = ""
            Me.txtDF001A35.Value = 0
            Me.txtDF001B35.Value = 0
            Me.txtDF001A36.Value = 0
            Me.txtDF001B36.Value = 0
            Me.txtDF001A37.Value = 0
            Me.txtDF001B37.Value = 0
            Me.txtDF001838.Value = 0
            Me.txtDF001839.Value = 0
            Me.txtDF001840.Value = 0
            Me.txtDF001841.Text = ""
            Me.txtDF001842.Value = 0
            Me.txtDF001843.Value = 0
            Me.txtDF001844.Value = 0
            Me.txtDF001845.Text = ""
            Me.txtDF001846.Value = 0
            Me.txtDF001847.Value = 0
            Me.txtDF001848.Value = 0
            Me.txtDF001849.Value = 0
            Me.txtDF001850.Text = ""
            Me.txtDF001851.Value = 0
            Me.txtDF001852.Text = ""
            Me.txtDF001853.Text = ""
            ' Two adjacent check boxes, 854 and 855, are cleared together. Check boxes also appear
            ' at 818, 889 and 895.
            Me.chkDF001854.Checked = Nothing
            Me.chkDF001855.Checked = Nothing
            Me.txtDF001856.Text = ""
            Me.txtDF001A57.Value = 0
            Me.txtDF001B57.Value = 0
            Me.txtDF001A58.Value = 0
            Me.txtDF001B58.Value = 0
            Me.txtDF001A59.Value = 0
            Me.txtDF001B59.Value = 0
            Me.txtDF001860.Value = 0
            Me.txtDF001861.Value = 0
            Me.txtDF001862.Value = 0
            Me.txtDF001863.Text = ""
            Me.txtDF001864.Value = 0
            Me.txtDF001865.Value = 0
            Me.txtDF001866.Value = 0
            Me.txtDF001867.Text = ""
            Me.txtDF001868.Value = 0
            Me.txtDF001869.Value = 0
            Me.txtDF001870.Text = ""
            Me.txtDF001871.Value = 0
            Me.txtDF001872.Text = ""
            Me.txtDF001873.Text = ""
            Me.txtDF001874.Value = 0
            Me.txtDF001A75.Value = 0
            Me.txtDF001B75.Value = 0
            Me.txtDF001876.Value = 0
            Me.txtDF001877.Text = ""
            Me.txtDF001878.Value = 0
            Me.txtDF001879.Text = ""
            Me.txtDF001880.Text = ""
            Me.txtDF001881.Value = 0
            Me.txtDF001882.Value = 0
            Me.txtDF001A83.Value = 0
            Me.txtDF001B83.Value = 0
            Me.txtDF001884.Value = 0
            Me.txtDF001885.Text = ""
            Me.txtDF001886.Value = 0
            Me.txtDF001887.Text = ""
            Me.txtDF001888.Value = 0
            Me.chkDF001889.Checked = Nothing
            Me.txtDF001890.Value = 0
            Me.txtDF001891.Value = 0
            Me.txtDF001892.Value = 0
            Me.txtDF001893.Value = 0
            Me.txtDF001894.Value = 0
            Me.chkDF001895.Checked = Nothing
            ' The 96 and 97 pairs differ from the other A/B pairs: the A half is numeric and reset
            ' to 0, while the B half is a text field and reset to an empty string.
            Me.txtDF001A96.Value = 0
            Me.txtDF001B96.Text = ""
            Me.txtDF001A97.Value = 0
            Me.txtDF001B97.Text = ""
            Me.txtDF001898.Value = 0
            Me.txtDF001899.Value = 0
            Me.txtDF001900.Value = 0
            Me.txtDF001901.Value = 0
            Me.txtDF001902.Value = 0
            Me.txtDF001903.Value = 0
            Me.txtDF001904.Value = 0
            Me.txtDF001905.Value = 0
            Me.txtDF001906.Value = 0
            Me.txtDF001907.Value = 0
            Me.txtDF001908.Value = 0
            Me.txtDF001909.Value = 0
            Me.txtDF001910.Value = 0
            Me.txtDF001911.Value = 0
            Me.txtDF001912.Text = ""
            Me.txtDF001913.Value = 0
            Me.txtDF001914.Value = 0
            Me.txtDF001915.Text = ""
            Me.txtDF001916.Text = ""
            Me.txtDF001917.Value = 0
            ' 920 is the last DF control written. The 918 and 919 numbers do not appear between it
            ' and 917.
            Me.txtDF001920.Value = 0
            ' DN001001 to DN001053 are 53 text fields, all emptied through Text, with no numeric
            ' or check control among them.
            Me.txtDN001001.Text = ""
            Me.txtDN001002.Text = ""
            Me.txtDN001003.Text = ""
            Me.txtDN001004.Text = ""
            Me.txtDN001005.Text = ""
            Me.txtDN001006.Text = ""
            Me.txtDN001007.Text = ""
            Me.txtDN001008.Text = ""
            Me.txtDN001009.Text = ""
            Me.txtDN001010.Text = ""
            Me.txtDN001011.Text = ""
            Me.txtDN001012.Text = ""
            Me.txtDN001013.Text = ""
            Me.txtDN001014.Text = ""
            Me.txtDN001015.Text = ""
            Me.txtDN001016.Text = ""
            Me.txtDN001017.Text = ""
            Me.txtDN001018.Text = ""
            Me.txtDN001019.Text = ""
            Me.txtDN001020.Text = ""
            Me.txtDN001021.Text = ""
            Me.txtDN001022.Text = ""
            Me.txtDN001023.Text = ""
            Me.txtDN001024.Text = ""
            Me.txtDN001025.Text = ""
            Me.txtDN001026.Text = ""
            Me.txtDN001027.Text = ""
            Me.txtDN001028.Text = ""
            Me.txtDN001029.Text = ""
            Me.txtDN001030.Text = ""
            Me.txtDN001031.Text = ""
            Me.txtDN001032.Text = ""
            Me.txtDN001033.Text = ""
            Me.txtDN001034.Text = ""
            Me.txtDN001035.Text = ""
            Me.txtDN001036.Text = ""
            Me.txtDN001037.Text = ""
            Me.txtDN001038.Text = ""
            Me.txtDN001039.Text = ""
            Me.txtDN001040.Text = ""
            Me.txtDN001041.Text = ""
            Me.txtDN001042.Text = ""
            Me.txtDN001043.Text = ""
            Me.txtDN001044.Text = ""
            Me.txtDN001045.Text = ""
            Me.txtDN001046.Text = ""
            Me.txtDN001047.Text = ""
            Me.txtDN001048.Text = ""
            Me.txtDN001049.Text = ""
            Me.txtDN001050.Text = ""
            Me.txtDN001051.Text = ""
            Me.txtDN001052.Text = ""
            Me.txtDN001053.Text = ""
            ' The annotation box is emptied only when G is True; neither L nor H touches it.
            Me.txtANNOTAZIONI.Text = ""
        End If
    End Sub

#End Region

End Class

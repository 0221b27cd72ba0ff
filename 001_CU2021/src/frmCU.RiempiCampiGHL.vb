Imports CU2021.Controlli
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports Chilkat

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; all input comes from frmCU's members and all output
    ''' goes to controls. The three section tests are independent Ifs run one after another, so any
    ''' combination of L, H and G can be filled in a single call. Within a section, the controls are
    ''' written in the order shown, which matters only when the error handler stops the method part
    ''' way through.
    ''' </summary>
    Private Sub RiempiCampiGHL()
        ' The handler is installed before the first assignment, so a failing conversion or control
        ' setter on any later line jumps to Errore instead of leaving the method with an
        ' exception. Because the handler can answer with Resume Next, one bad field can be skipped
        ' while the fields after it are still filled.
        On Error GoTo Errore
        'QUADRO GHL: PERCEPIENTE
        If chkQuadroL.Checked = True Then
            'LB001001
            txtLB001001.Value = LB001001
            'LB001002
            chkLB001002.Checked = LB001002
            'LB001003
            chkLB001003.Checked = LB001003
            'LB001004
            cmbLB001004.SelectedValue = LB001004
            'LB001005
            txtLB001005.Value = LB001005
            'LB001006
            txtLB001006.Text = LB001006
            'LB001007
            txtLB001007.Text = LB001007
            'LB001008
            txtLB001008.Text = LB001008
            'LB001009
            txtLB001009.Text = LB001009
            'LB001010
            txtLB001010.Text = LB001010
            'LB001011
            txtLB001011.Text = LB001011
            'LB001012
            txtLB001012.Text = LB001012
            'LB001013
            txtLB001013.Text = LB001013
            'LB001014
            txtLB001014.Value = LB001014
            'LB001015
            txtLB001015.Value = LB001015
            'LB001016
            chkLB001016.Checked = LB001016

            'LB001101
            txtLB001101.Value = LB001101
            'LB001102
            chkLB001102.Checked = LB001102
            'LB001103
            chkLB001103.Checked = LB001103
            'LB001104
            cmbLB001104.SelectedValue = LB001104
            'LB001105
            txtLB001105.Value = LB001105
            'LB001106
            txtLB001106.Text = LB001106
            'LB001107
            txtLB001107.Text = LB001107
            'LB001108
            txtLB001108.Text = LB001108
            'LB001109
            txtLB001109.Text = LB001109
            'LB001110
            txtLB001110.Text = LB001110
            'LB001111
            txtLB001111.Text = LB001111
            'LB001112
            txtLB001112.Text = LB001112
            'LB001113
            txtLB001113.Text = LB001113
            'LB001114
            txtLB001114.Value = LB001114
            'LB001115
            txtLB001115.Value = LB001115
            'LB001116
            chkLB001116.Checked = LB001116

            'LB001201
            txtLB001201.Value = LB001201
            'LB001202
            chkLB001202.Checked = LB001202
            'LB001203
            chkLB001203.Checked = LB001203
            'LB001204
            cmbLB001204.SelectedValue = LB001204
            'LB001205
            txtLB001205.Value = LB001205
            'LB001206
            txtLB001206.Text = LB001206
            'LB001207
            txtLB001207.Text = LB001207
            'LB001208
            txtLB001208.Text = LB001208
            'LB001209
            txtLB001209.Text = LB001209
            'LB001210
            txtLB001210.Text = LB001210
            'LB001211
            txtLB001211.Text = LB001211
            'LB001212
            txtLB001212.Text = LB001212
            'LB001213
            txtLB001213.Text = LB001213
            'LB001214
            txtLB001214.Value = LB001214
            'LB001215
            txtLB001215.Value = LB001215
            'LB001216
            chkLB001216.Checked = LB001216

            'LB001301
            txtLB001301.Value = LB001301
            'LB001302
            chkLB001302.Checked = LB001302
            'LB001303
            chkLB001303.Checked = LB001303
            'LB001304
            cmbLB001304.SelectedValue = LB001304
            'LB001305
            txtLB001305.Value = LB001305
            'LB001306
            txtLB001306.Text = LB001306
            'LB001307
            txtLB001307.Text = LB001307
            'LB001308
            txtLB001308.Text = LB001308
            'LB001309
            txtLB001309.Text = LB001309
            'LB001310
            txtLB001310.Text = LB001310
            'LB001311
            txtLB001311.Text = LB001311
            'LB001312
            txtLB001312.Text = LB001312
            'LB001313
            txtLB001313.Text = LB001313
            'LB001314
            txtLB001314.Value = LB001314
            'LB001315
            txtLB001315.Value = LB001315
            'LB001316
            chkLB001316.Checked = LB001316

            'LB001401
            txtLB001401.Value = LB001401
            'LB001402
            chkLB001402.Checked = LB001402
            'LB001403
            chkLB001403.Checked = LB001403
            'LB001404
            cmbLB001404.SelectedValue = LB001404
            'LB001405
            txtLB001405.Value = LB001405
            'LB001406
            txtLB001406.Text = LB001406
            'LB001407
            txtLB001407.Text = LB001407
            'LB001408
            txtLB001408.Text = LB001408
            'LB001409
            txtLB001409.Text = LB001409
            'LB001410
            txtLB001410.Text = LB001410
            'LB001411
            txtLB001411.Text = LB001411
            'LB001412
            txtLB001412.Text = LB001412
            'LB001413
            txtLB001413.Text = LB001413
            'LB001414
            txtLB001414.Value = LB001414
            'LB001415
            txtLB001415.Value = LB001415
            'LB001416
            chkLB001416.Checked = LB001416

        End If

        'QUADRO GHL: ORDINANTE O SISITUTO
        If chkQuadroH.Checked = True Then

            'AU001001
            cmbAU001001.SelectedValue = AU001001
            'AU001002
            txtAU001002.Text = AU001002
            'AU001003
            chkAU001003.Checked = AU001003
            'AU001004
            txtAU001004.Value = AU001004
            'AU001005
            txtAU001005.Value = AU001005
            'AU001006
            If AU001006 <> Nothing Then cmbAU001006.SelectedValue = AU001006
            'AU001007
            txtAU001007.Value = AU001007
            'AU001008
            txtAU001008.Value = AU001008
            'AU001009
            txtAU001009.Value = AU001009
            'AU001010
            txtAU001010.Value = AU001010
            'AU001011
            txtAU001011.Value = AU001011
            'AU001012
            txtAU001012.Value = AU001012
            'AU001013
            txtAU001013.Value = AU001013
            'AU001014
            txtAU001014.Value = AU001014
            'AU001015
            txtAU001015.Value = AU001015
            'AU001016
            txtAU001016.Value = AU001016
            'AU001017
            txtAU001017.Value = AU001017
            'AU001018
            txtAU001018.Value = AU001018
            'AU001019
            txtAU001019.Value = AU001019
            'AU001020
            txtAU001020.Value = AU001020
            'AU001021
            txtAU001021.Value = AU001021
            'AU001022
            txtAU001022.Value = AU001022
            'AU001029
            txtAU001029.Text = AU001029
            'AU001030
            txtAU001030.Text = AU001030
            'AU001032
            txtAU001032.Text = AU001032
            'AU001033
            cmbAU001033.SelectedValue = AU001033
            'AU001034
            txtAU001034.Value = AU001034
            'AU001035
            txtAU001035.Value = AU001035
            'AU001036
            chkAU001036.Checked = AU001036
            'AU001037
            txtAU001037.Value = AU001037
            'AU001038
            txtAU001038.Value = AU001038
            'AU001039
            txtAU001039.Value = AU001039
            'AU001041
            txtAU001041.Value = AU001041
            'AU001042
            txtAU001042.Value = AU001042
            'AU001052
            txtAU001052.Text = AU001052
            'AU001053
            txtAU001053.Value = AU001053
            'AU001054
            txtAU001054.Value = AU001054
            'AU001055
            txtAU001055.Value = AU001055
            'AU001056
            txtAU001056.Value = AU001056
            'AU001057
            txtAU001057.Value = AU001057
            'AU001058
            txtAU001058.Value = AU001058
            'AU001059
            txtAU001059.Value = AU001059
            'AU001060
            txtAU001060.Value = AU001060
            'AU001061
            txtAU001061.Value = AU001061
            'AU001062
            txtAU001062.Value = AU001062
            'AU001071
            txtAU001071.Text = AU001071
            'AU001072
            txtAU001072.Text = AU001072
            'AU001073
            txtAU001073.Text = AU001073
            'AU001101
            txtAU001101.Text = AU001101
            'AU001102
            txtAU001102.Value = AU001102
            'AU001103
            txtAU001103.Value = AU001103
            'AU001104
            txtAU001104.Value = AU001104
            'AU001105
            txtAU001105.Text = AU001105
            'AU001106
            txtAU001106.Value = AU001106
            'AU001107
            txtAU001107.Value = AU001107
            'AU001108
            txtAU001108.Value = AU001108
            'AU001131
            txtAU001131.Value = AU001131
            'AU001132
            txtAU001132.Value = AU001132
            'AU001133
            txtAU001133.Value = AU001133
            'AU001134
            txtAU001134.Value = AU001134
            'AU001135
            txtAU001135.Value = AU001135
            'AU001136
            txtAU001136.Value = AU001136
            'AU001137
            txtAU001137.Value = AU001137
            'AU001138
            txtAU001138.Value = AU001138

        End If

        'QUADRO G
        If chkQuadroG.Checked = True Then
            'DB001001
            txtDB001001.Value = DB001001
            'DB001002
            txtDB001002.Value = DB001002
            'DB001003
            txtDB001003.Value = DB001003
            'DB001004
            txtDB001004.Value = DB001004                '5 ris
            'DB001005
            txtDB001005.Value = DB001005
            'DB001006
            txtDB001006.Value = DB001006
            'DB001007
            txtDB001007.Value = DB001007
            'DB001008
            txtDB001008.Text = DB001008             '2 ris
            'DB001009
            txtDB001009.Text = DB001009
            'DB001010
            chkDB001010.Checked = DB001010
            'DB001011
            cmbDB001011.SelectedValue = DB001011
            'DB001012
            txtDB001012.Value = DB001012
            'DB001013
            txtDB001013.Value = DB001013
            'DB001014
            txtDB001014.Value = DB001014
            'DB001021
            txtDB001021.Value = DB001021
            'DB001022
            txtDB001022.Value = DB001022
            'DB001023
            txtDB001023.Value = DB001023
            'DB001024
            txtDB001024.Value = DB001024
            'DB001025
            txtDB001025.Value = DB001025
            'DB001026
            txtDB001026.Value = DB001026
            'DB001027
            txtDB001027.Value = DB001027
            'DB001028
            txtDB001028.Value = DB001028
            'DB001029
            txtDB001029.Value = DB001029
            'DB001030
            txtDB001030.Value = DB001030
            'DB001031
            txtDB001031.Value = DB001031
            'DB001032
            txtDB001032.Value = DB001032
            'DB001033
            txtDB001033.Value = DB001033
            'DB001034
            txtDB001034.Value = DB001034
            'DB001035
            txtDB001035.Value = DB001035
            'DB001036
            txtDB001036.Value = DB001036

            'DB001051
            cmbDB001051.SelectedValue = DB001051
            'DB001052
            chkDB001052.Checked = DB001052
            'DB001054
            txtDB001054.Value = DB001054
            'DB001055
            txtDB001055.Value = DB001055

            'DB001061
            txtDB001061.Value = DB001061
            'DB001062
            txtDB001062.Value = DB001062
            'DB001063
            txtDB001063.Value = DB001063
            'DB001064
            txtDB001064.Value = DB001064

            'DB001071
            txtDB001071.Value = DB001071
            'DB001072
            txtDB001072.Value = DB001072
            'DB001073
            txtDB001073.Value = DB001073
            'DB001074
            txtDB001074.Value = DB001074
            'DB001075
            txtDB001075.Value = DB001075

            'DB001081
            txtDB001081.Value = DB001081
            'DB001082
            txtDB001082.Value = DB001082
            'DB001083
            txtDB001083.Value = DB001083
            'DB001084
            txtDB001084.Value = DB001084
            'DB001085
            txtDB001085.Text = DB001085

            'DB001091
            txtDB001091.Value = DB001091
            'DB001092
            txtDB001092.Value = DB001092
            'DB001093
            txtDB001093.Value = DB001093
            'DB001094
            txtDB001094.Value = DB001094

            'DB001101
            txtDB001101.Value = DB001101
            'DB001102
            txtDB001102.Value = DB001102

            'DB001111
            txtDB001111.Value = DB001111
            'DB001112
            txtDB001112.Value = DB001112

            'DB001121
            txtDB001121.Value = DB001121
            'DB001122
            txtDB001122.Value = DB001122
            'DB001123
            chkDB001123.Checked = DB001123
            'DB001124
            txtDB001124.Value = DB001124
            'DB001125
            txtDB001125.Text = DB001125
            'DB001126
            txtDB001126.Value = DB001126
            'DB001127
            txtDB001127.Value = DB001127
            'DB001128
            chkDB001128.Checked = DB001128

            'DB001131
            txtDB001131.Value = DB001131
            'DB001132
            txtDB001132.Value = DB001132
            'DB001133
            txtDB001133.Value = DB001133

            'DB001141
            txtDB001141.Value = DB001141
            'DB001142
            txtDB001142.Value = DB001142
            'DB001143
            txtDB001143.Value = DB001143

            'DB001151
            txtDB001151.Value = DB001151
            'DB001152
            txtDB001152.Value = DB001152
            'DB001153
            txtDB001153.Value = DB001153

            'DB001161
            txtDB001161.Value = DB001161
            'DB001162
            txtDB001162.Value = DB001162
            'DB001163
            txtDB001163.Value = DB001163
            'DB001164
            txtDB001164.Value = DB001164
            'DB001165
            txtDB001165.Value = DB001165
            'DB001166
            txtDB001166.Value = DB001166

            'DB001261
            txtDB001261.Value = DB001261
            'DB001262
            txtDB001262.Value = DB001262
            'DB001263
            txtDB001263.Value = DB001263
            'DB001264
            txtDB001264.Value = DB001264

            'DB001271
            txtDB001271.Value = DB001271
            'DB001272
            txtDB001272.Value = DB001272
            'DB001273
            txtDB001273.Value = DB001273
            'DB001274
            txtDB001274.Value = DB001274
            'DB001275
            txtDB001275.Value = DB001275

            'DB001281
            txtDB001281.Value = DB001281
            'DB001282
            txtDB001282.Value = DB001282
            'DB001283
            txtDB001283.Value = DB001283
            'DB001284
            txtDB001284.Value = DB001284
            'DB001285
            txtDB001285.Text = DB001285

            'DB001291
            txtDB001291.Value = DB001291
            'DB001292
            txtDB001292.Value = DB001292
            'DB001293
            txtDB001293.Value = DB001293
            'DB001294
            txtDB001294.Value = DB001294

            'DB001301
            txtDB001301.Value = DB001301
            'DB001302
            txtDB001302.Value = DB001302

            'DB001311
            txtDB001311.Value = DB001311
            'DB001312
            txtDB001312.Value = DB001312

            'DB001321
            txtDB001321.Value = DB001321
            'DB001322
            txtDB001322.Value = DB001322
            'DB001323
            chkDB001323.Checked = DB001323
            'DB001324
            txtDB001324.Value = DB001324
            'DB001325
            txtDB001325.Text = DB001325
            'DB001326
            txtDB001326.Value = DB001326
            'DB001327
            txtDB001327.Value = DB001327
            'DB001328
            chkDB001328.Checked = DB001328

            'DB001331
            txtDB001331.Value = DB001331
            'DB001332
            txtDB001332.Value = DB001332
            'DB001333
            txtDB001333.Value = DB001333

            'DB001341
            cmbDB001341.SelectedValue = DB001341
            'DB001342
            txtDB001342.Value = DB001342
            'DB001343
            cmbDB001343.SelectedValue = DB001343
            'DB001344
            txtDB001344.Value = DB001344
            'DB001345
            cmbDB001345.SelectedValue = DB001345
            'DB001346
            txtDB001346.Value = DB001346
            'DB001347
            cmbDB001347.SelectedValue = DB001347
            'DB001348
            txtDB001348.Value = DB001348
            'DB001349
            cmbDB001349.SelectedValue = DB001349
            'DB001350
            txtDB001350.Value = DB001350
            'DB001351
            cmbDB001351.SelectedValue = DB001351
            'DB001352
            txtDB001352.Value = DB001352

            'DB001361
            txtDB001361.Value = DB001361
            'DB001362
            txtDB001362.Value = DB001362
            'DB001363
            txtDB001363.Value = DB001363

            'DB001364
            txtDB001364.Value = DB001364
            'DB001365
            txtDB001365.Value = DB001365
            'DB001366
            txtDB001366.Value = DB001366
            'DB001367
            txtDB001367.Value = DB001367
            'DB001368
            txtDB001368.Value = DB001368
            'DB001369
            txtDB001369.Value = DB001369
            'DB001370
            txtDB001370.Value = DB001370
            'DB001371
            txtDB001371.Value = DB001371
            'DB001372
            txtDB001372.Value = DB001372
            'DB001373
            txtDB001373.Value = DB001373
            'DB001374
            txtDB001374.Value = DB001374
            'DB001375
            txtDB001375.Value = DB001375
            'DB001376
            txtDB001376.Value = DB001376
            'DB001377
            cmbDB001377.SelectedValue = DB001377
            'DB001378
            txtDB001378.Text = DB001378
            'DB001379
            txtDB001379.Value = DB001379
            'DB001380
            txtDB001380.Value = DB001380
            'DB001381
            txtDB001381.Value = DB001381
            'DB001382
            txtDB001382.Value = DB001382
            'DB001383
            txtDB001383.Value = DB001383
            'DB001384
            txtDB001384.Value = DB001384
            'DB001385
            txtDB001385.Value = DB001385

            '2 rigo
            'DB001391
            cmbDB001391.SelectedValue = DB001391
            'DB001392
            txtDB001392.Value = DB001392
            'DB001393
            txtDB001393.Value = DB001393
            'DB001394
            txtDB001394.Value = DB001394
            'DB001395
            cmbDB001395.SelectedValue = DB001395
            'DB001396
            txtDB001396.Value = DB001396
            'DB001397
            txtDB001397.Value = DB001397
            'DB001398
            txtDB001398.Value = DB001398
            'DB001399
            txtDB001399.Text = DB001399
            'DB001400
            cmbDB001400.SelectedValue = DB001400
            'DB001401
            txtDB001401.Value = DB001401
            'DB001402
            txtDB001402.Value = DB001402
            'DB001403
            txtDB001403.Value = DB001403
            'DB001404
            txtDB001404.Value = DB001404
            'DB001405
            cmbDB001405.SelectedValue = DB001405
            'DB001406
            txtDB001406.Value = DB001406
            'DB001407
            txtDB001407.Value = DB001407
            'DB001408
            txtDB001408.Value = DB001408
            '2 rigo fine

            'DB001409
            txtDB001409.Value = DB001409
            'DB001410
            txtDB001410.Text = DB001410
            'DB001411
            cmbDB001411.SelectedValue = DB001411
            'DB001412
            txtDB001412.Value = DB001412
            'DB001413
            txtDB001413.Value = DB001413
            'DB001415
            txtDB001415.Text = DB001415
            'DB001416
            txtDB001416.Value = DB001416
            'DB001417
            txtDB001417.Value = DB001417
            'DB001418
            txtDB001418.Value = DB001418
            'DB001419
            txtDB001419.Value = DB001419

            'DB001420
            txtDB001420.Value = DB001420
            'DB001421
            txtDB001421.Value = DB001421
            ' DB001422 follows the same member-to-control pattern as the surrounding numeric
            ' fields and goes through .Value, like DB001420, DB001421 and DB001423; DB001424 to
            ' DB001427 just below go through .Text instead.
            txtDB001422.Value = DB001422
            'DB001423
            txtDB001423.Value = DB001423
            'DB001424
            txtDB001424.Text = DB001424
            'DB001425
            txtDB001425.Text = DB001425
            'DB001426
            txtDB001426.Text = DB001426
            'DB001427
            txtDB001427.Text = DB001427
            'DB001431
            txtDB001431.Value = DB001431
            '2 rigo
            'DB001432
            cmbDB001432.SelectedValue = DB001432
            'DB001433
            txtDB001433.Value = DB001433
            'DB001434
            cmbDB001434.SelectedValue = DB001434
            'DB001435
            txtDB001435.Value = DB001435
            'DB001436
            cmbDB001436.SelectedValue = DB001436
            'DB001437
            txtDB001437.Value = DB001437
            '2 rigo fine

            'DB001438
            txtDB001438.Value = DB001438
            'DB001439
            txtDB001439.Value = DB001439
            'DB001440
            txtDB001440.Value = DB001440
            'DB001441
            txtDB001441.Value = DB001441
            '2 rigo

            'DB001442
            txtDB001442.Value = DB001442
            'DB001443
            txtDB001443.Text = DB001443
            'DB001444
            chkDB001444.Checked = DB001444

            'DB001455
            txtDB001455.Value = DB001455
            'DB001456
            txtDB001456.Value = DB001456
            'DB001457
            txtDB001457.Value = DB001457
            'DB001458
            txtDB001458.Value = DB001458
            'DB001459
            txtDB001459.Value = DB001459

            'DB001461
            txtDB001461.Value = DB001461
            '2 rigo
            'DB001462
            cmbDB001462.SelectedValue = DB001462
            'DB001463
            txtDB001463.Value = DB001463
            'DB001464
            cmbDB001464.SelectedValue = DB001464
            'DB001465
            txtDB001465.Value = DB001465
            '2 rigo fine

            'DB001466
            txtDB001466.Text = DB001466

            'DB001467
            txtDB001467.Value = DB001467
            'DB001468
            txtDB001468.Value = DB001468
            'DB001469
            txtDB001469.Value = DB001469
            'DB001470
            txtDB001470.Value = DB001470
            'DB001471
            txtDB001471.Value = DB001471
            'DB001472
            chkDB001472.Checked = DB001472

            'DB001473
            '2 rigo
            cmbDB001473.SelectedValue = DB001473
            'DB001474
            txtDB001474.Value = DB001474
            'DB001475
            txtDB001475.Value = DB001475
            'DB001476
            txtDB001476.Value = DB001476
            '2 rigo fine
            'DB001478
            chkDB001478.Checked = DB001478
            'DB001479
            txtDB001479.Value = DB001479
            'DB001480
            txtDB001480.Value = DB001480
            'DB001481
            txtDB001481.Value = DB001481
            'DB001482
            txtDB001482.Value = DB001482
            'DB001483
            txtDB001483.Value = DB001483
            'DB001484
            '2 rigo
            cmbDB001484.SelectedValue = DB001484
            'DB001485
            txtDB001485.Value = DB001485
            'DB001486
            cmbDB001486.SelectedValue = DB001486
            'DB001487
            txtDB001487.Value = DB001487
            '2 rigo fine
            'DB001488
            txtDB001488.Value = DB001488

            'DB001A89
            txtDB001A89.Value = DB001A89
            'DB001B89
            txtDB001B89.Value = DB001B89
            '3 rigo
            'DB001490
            txtDB001490.Value = DB001490
            'DB001491
            txtDB001491.Value = DB001491
            'DB001492
            txtDB001492.Value = DB001492
            '3 rigo fine
            'DB001493
            txtDB001493.Text = DB001493
            'DB001494
            txtDB001494.Text = DB001494
            'DB001495
            txtDB001495.Text = DB001495

            'DB001496
            txtDB001496.Value = DB001496
            'DB001497
            txtDB001497.Value = DB001497
            'DB001498
            txtDB001498.Value = DB001498
            'DB001499
            txtDB001499.Value = DB001499
            'DB001500
            txtDB001500.Value = DB001500
            '2 rigo
            'DB001501
            txtDB001501.Value = DB001501
            'DB001511
            txtDB001511.Value = DB001511
            'DB001512
            txtDB001512.Value = DB001512
            '2 rigo fine
            'DB001513
            txtDB001513.Value = DB001513
            'DB001514
            txtDB001514.Value = DB001514
            'DB001515
            txtDB001515.Value = DB001515
            'DB001516
            txtDB001516.Value = DB001516
            '2 rigo
            'DB001519
            txtDB001519.Text = DB001519
            'DB001520
            txtDB001520.Value = DB001520
            'DB001521
            txtDB001521.Value = DB001521
            '2 rigo fine
            'DB001522
            txtDB001522.Value = DB001522
            'DB001523
            txtDB001523.Value = DB001523
            'DB001524
            txtDB001524.Value = DB001524
            'DB001525
            txtDB001525.Text = DB001525
            '2 rigo
            'DB001526
            txtDB001526.Text = DB001526
            'DB001531
            txtDB001531.Value = DB001531
            'DB001532
            txtDB001532.Value = DB001532
            '2 rigo fine
            'DB001533
            txtDB001533.Value = DB001533
            'DB001534
            txtDB001534.Value = DB001534
            'DB001535
            txtDB001535.Value = DB001535
            'DB001536
            txtDB001536.Text = DB001536
            'DB001537
            cmbDB001537.SelectedValue = DB001537
            'DB001538
            txtDB001538.Value = DB001538
            'DB001539
            txtDB001539.Value = DB001539
            '2 rigo
            'DB001540
            txtDB001540.Value = DB001540
            'DB001541
            txtDB001541.Value = DB001541
            'DB001542
            txtDB001542.Value = DB001542
            '2 rigo fine
            'DB001543
            txtDB001543.Value = DB001543
            'DB001544
            txtDB001544.Value = DB001544
            'DB001545
            txtDB001545.Value = DB001545
            'DB001546
            txtDB001546.Value = DB001546
            'DB001547
            txtDB001547.Value = DB001547
            '4 rigo
            'DB001548
            txtDB001548.Value = DB001548
            'DB001549
            txtDB001549.Value = DB001549
            'DB001550
            txtDB001550.Value = DB001550
            'DB001551
            cmbDB001551.SelectedValue = DB001551
            'DB001552
            txtDB001552.Value = DB001552
            'DB001553
            cmbDB001553.SelectedValue = DB001553
            'DB001554
            txtDB001554.Value = DB001554
            '4 rigo fine

            'DB001561
            txtDB001561.Value = DB001561
            'DB001562
            txtDB001562.Value = DB001562
            '2 rigo
            'DB001563
            txtDB001563.Value = DB001563
            'DB001564
            txtDB001564.Value = DB001564
            'DB001565
            txtDB001565.Value = DB001565
            'DB001566
            txtDB001566.Value = DB001566
            '2 rigo fine

            'DB001571
            cmbDB001571.SelectedValue = DB001571
            'DB001572
            txtDB001572.Value = DB001572
            'DB001573
            txtDB001573.Value = DB001573
            'DB001574
            txtDB001574.Value = DB001574
            'DB001575
            txtDB001575.Value = DB001575
            'DB001576
            txtDB001576.Value = DB001576
            '2 rigo
            'DB001577
            txtDB001577.Value = DB001577
            'DB001578
            txtDB001578.Value = DB001578
            'DB001579
            txtDB001579.Value = DB001579
            'DB001580
            txtDB001580.Value = DB001580
            'DB001581
            txtDB001581.Value = DB001581
            '2 rigo fine

            'DB001591
            cmbDB001591.SelectedValue = DB001591
            'DB001592
            txtDB001592.Value = DB001592
            'DB001593
            txtDB001593.Value = DB001593
            'DB001594
            txtDB001594.Value = DB001594
            'DB001595
            txtDB001595.Value = DB001595
            'DB001596
            txtDB001596.Value = DB001596
            '2 rigo
            'DB001597
            txtDB001597.Value = DB001597
            'DB001598
            txtDB001598.Value = DB001598
            'DB001599
            txtDB001599.Value = DB001599
            'DB001600
            txtDB001600.Value = DB001600
            'DB001601
            txtDB001601.Value = DB001601
            '2 rigo fine

            'DB001611
            txtDB001611.Value = DB001611
            'DB001612
            txtDB001612.Value = DB001612
            'DB001613
            txtDB001613.Text = DB001613
            'DB001614
            cmbDB001614.SelectedValue = DB001614
            'DB001615
            txtDB001615.Value = DB001615
            'DB001616
            txtDB001616.Value = DB001616
            'DB001617
            txtDB001617.Value = DB001617
            'DB001618
            txtDB001618.Value = DB001618
            'DB001619
            txtDB001619.Value = DB001619
            'DB001620
            txtDB001620.Value = DB001620
            '2 rigo
            'DB001631
            txtDB001631.Value = DB001631
            'DB001632
            txtDB001632.Value = DB001632
            '2 rigo fine
            'DB001641
            txtDB001641.Text = DB001641
            'DB001642
            chkDB001642.Checked = DB001642
            'DB001643
            chkDB001643.Checked = DB001643
            'quadro H per GH
            'DB601001
            chkDB601001.Checked = DB601001
            'DB601004
            txtDB601004.Text = DB601004
            'DB601005
            udDB601005.Value = DB601005

            'DB602001
            cmbDB602001.SelectedValue = DB602001
            'DB602004
            txtDB602004.Text = DB602004                 '2 ris
            'DB602005
            udDB602005.Value = DB602005
            'DB602006
            udDB602006.Value = DB602006
            'DB602A07
            txtDB602A07.Value = DB602A07
            'DB602B07
            If DB602B07 = "C" Then
                ' Only a DB602B07 exactly equal to "C" sets this box. Any other content, including
                ' an empty value, falls to the Else branch, so the box is written on every pass
                ' and never keeps an earlier state.
                chkDB602B07.Checked = True
            Else
                ' Clearing the box explicitly means a mark left from before this call is removed
                ' whenever DB602B07 is not "C".
                chkDB602B07.Checked = False
            End If
            'DB602008
            chkDB602008.Checked = DB602008

            'DB603001
            cmbDB603001.SelectedValue = DB603001
            'DB603004
            txtDB603004.Text = DB603004
            'DB603005
            udDB603005.Value = DB603005
            'DB603006
            udDB603006.Value = DB603006
            'DB603A07
            txtDB603A07.Value = DB603A07
            'DB603B07
            If DB603B07 = "C" Then
                ' Same rule for the DB603 row: DB603B07 = "C" checks chkDB603B07, and anything
                ' else unchecks it.
                chkDB603B07.Checked = True
            Else
                ' Without this branch, a row whose code changed away from "C" would still show the
                ' old check mark.
                chkDB603B07.Checked = False
            End If
            'DB603008
            chkDB603008.Checked = DB603008

            'DB604001
            cmbDB604001.SelectedValue = DB604001
            'DB604004
            txtDB604004.Text = DB604004
            'DB604005
            udDB604005.Value = DB604005
            'DB604006
            udDB604006.Value = DB604006
            'DB604A07
            txtDB604A07.Value = DB604A07
            'DB604B07
            If DB604B07 = "C" Then
                ' The DB604 row uses the same test: "C" checks the box, and any other DB604B07
                ' value reaches the Else branch.
                chkDB604B07.Checked = True
            Else
                ' Always writes False here, so after the If the box reflects only the current
                ' DB604B07 value.
                chkDB604B07.Checked = False
            End If
            'DB604008
            chkDB604008.Checked = DB604008

            'DB605001
            cmbDB605001.SelectedValue = DB605001
            'DB605004
            txtDB605004.Text = DB605004
            'DB605005
            udDB605005.Value = DB605005
            'DB605006
            udDB605006.Value = DB605006
            'DB605A07
            txtDB605A07.Value = DB605A07
            'DB605B07
            If DB605B07 = "C" Then
                ' For the DB605 row, the check box is the only place where the "C" code is shown;
                ' the member's text itself is never placed in a text box.
                chkDB605B07.Checked = True
            Else
                ' Unchecks the DB605 box for every value except "C", including blank, so an empty
                ' row displays as unchecked.
                chkDB605B07.Checked = False
            End If
            'DB605008
            chkDB605008.Checked = DB605008

            'DB606001
            cmbDB606001.SelectedValue = DB606001
            'DB606004
            txtDB606004.Text = DB606004
            'DB606005
            udDB606005.Value = DB606005
            'DB606006
            udDB606006.Value = DB606006
            'DB606A07
            txtDB606A07.Value = DB606A07
            'DB606B07
            If DB606B07 = "C" Then
                ' The DB606 row follows the same "C" test, placed between its A07 value and its
                ' 008 check box, like every other DB60x row.
                chkDB606B07.Checked = True
            Else
                ' Resets the DB606 box when DB606B07 holds anything but "C".
                chkDB606B07.Checked = False
            End If
            'DB606008
            chkDB606008.Checked = DB606008

            'DB607001
            cmbDB607001.SelectedValue = DB607001
            'DB607004
            txtDB607004.Text = DB607004
            'DB607005
            udDB607005.Value = DB607005
            'DB607006
            udDB607006.Value = DB607006
            'DB607A07
            txtDB607A07.Value = DB607A07
            'DB607B07
            If DB607B07 = "C" Then
                ' DB607B07 is turned into a Boolean for display by comparison with "C"; for
                ' example, "C" gives True, and "" or "X" give False.
                chkDB607B07.Checked = True
            Else
                ' The False branch keeps the DB607 box in step with a non-"C" code.
                chkDB607B07.Checked = False
            End If
            'DB607008
            chkDB607008.Checked = DB607008

            'DB608001
            cmbDB608001.SelectedValue = DB608001
            'DB608004
            txtDB608004.Text = DB608004
            'DB608005
            udDB608005.Value = DB608005
            'DB608006
            udDB608006.Value = DB608006
            'DB608A07
            txtDB608A07.Value = DB608A07
            'DB608B07
            If DB608B07 = "C" Then
                ' Same "C" test for the DB608 row; the rows are written out one by one rather than
                ' looped, so a change to the rule has to be repeated in each row.
                chkDB608B07.Checked = True
            Else
                ' Clears the DB608 box for any code other than "C".
                chkDB608B07.Checked = False
            End If
            'DB608008
            chkDB608008.Checked = DB608008

            'DB609001
            cmbDB609001.SelectedValue = DB609001
            'DB609004
            txtDB609004.Text = DB609004
            'DB609005
            udDB609005.Value = DB609005
            'DB609006
            udDB609006.Value = DB609006
            'DB609A07
            txtDB609A07.Value = DB609A07
            'DB609B07
            If DB609B07 = "C" Then
                ' The DB609 row is the last row with the "C" test; DB610001 after it is a plain
                ' .Value copy.
                chkDB609B07.Checked = True
            Else
                ' Unchecks the DB609 box for every non-"C" value, ending the row series with each
                ' box written explicitly.
                chkDB609B07.Checked = False
            End If
            'DB609008
            chkDB609008.Checked = DB609008

            'DB610001
            txtDB610001.Value = DB610001


            'DB001701
            txtDB001701.Text = DB001701
            'DB001702
            cmbDB001702.SelectedValue = DB001702
            'DB001703
            cmbDB001703.SelectedValue = DB001703
            'DB001704
            txtDB001704.Value = DB001704
            'DB001705
            txtDB001705.Text = DB001705
            'DB001706
            chkDB001706.Checked = DB001706
            'DB001707
            txtDB001707.Text = DB001707
            'DB001708
            txtDB001708.Text = DB001708

            'DB001709
            cmbDB001709.SelectedValue = DB001709
            'DB001710
            cmbDB001710.SelectedValue = DB001710
            'DB001711
            txtDB001711.Value = DB001711
            'DB001712
            txtDB001712.Text = DB001712
            'DB001713
            chkDB001713.Checked = DB001713

            'DB001741
            cmbDB001741.SelectedValue = DB001741
            'DB001742
            txtDB001742.Value = DB001742
            '---------------------------------
            'DB001743
            cmbDB001743.SelectedValue = DB001743
            'DB001744
            txtDB001744.Value = DB001744
            '----------------------------------
            'DB001745
            cmbDB001745.SelectedValue = DB001745
            'DB001746
            txtDB001746.Value = DB001746

            'DB001761
            txtDB001761.Value = DB001761
            'DB001762
            txtDB001762.Value = DB001762
            'DB001763
            txtDB001763.Value = DB001763
            'DB001764
            txtDB001764.Value = DB001764
            'DB001765
            txtDB001765.Value = DB001765
            'DB001766
            txtDB001766.Value = DB001766

            'DB001771
            txtDB001771.Value = DB001771
            'DB001772
            txtDB001772.Value = DB001772
            'DB001773
            txtDB001773.Value = DB001773
            'DB001774
            txtDB001774.Value = DB001774
            'DB001775
            txtDB001775.Value = DB001775

            ' Start of the DC fields, which are still inside the chkQuadroG block: when quadro G
            ' is unchecked, every DC, DF and DN control and the annotations box are left
            ' untouched.
            txtDC001001.Value = DC001001            '18 ris    
            ' .Checked receives the member directly, so DC001002 must convert to Boolean. A value
            ' that cannot convert raises an error, and GestioneERRORE then decides whether this
            ' box is skipped or the fill stops.
            chkDC001002.Checked = DC001002
            ' Same direct Boolean assignment as DC001002, for the second check box of this pair.
            chkDC001003.Checked = DC001003

            ' DC001004 to DC001006 are numeric .Value copies with no conversion done here; any
            ' conversion is left to the control's Value property.
            txtDC001004.Value = DC001004
            ' Plain copy; it follows the same pattern as DC001004.
            txtDC001005.Value = DC001005
            ' Plain copy; this is the last of the three .Value fields that come before the
            ' DC001007 check box.
            txtDC001006.Value = DC001006
            ' Direct Boolean assignment, written just before DC001008 is split into its twelve
            ' flags.
            chkDC001007.Checked = DC001007
            ' An array declared with upper bound 12 has indices 0 to 12. Index 0 is never used, so
            ' sMM(1) matches the first character and chkDC001008_1.
            Dim sMM(12) As String
            ' Trims the member itself, so DC001008 keeps the trimmed text after this call.
            ' Trimming first stops leading spaces from shifting the flags: " 100000000000"
            ' untrimmed would leave box 1 clear and check box 2, but trimmed it checks box 1.
            DC001008 = Trim(DC001008)
            ' Mid is 1-based and returns an empty string for positions past the end. For example,
            ' "101" gives "1", "0", "1" and then nine empty strings, so a short value simply
            ' leaves the later boxes unchecked.
            For x = 1 To 12
                ' Each slot holds at most one character; the tests below treat only "1" as set,
                ' and "0", a space or an empty slot all mean clear.
                sMM(x) = Mid(DC001008, x, 1)
            Next

            ' Position 1 drives chkDC001008_1. For example, with DC001008 = "110000000001", boxes
            ' 1, 2 and 12 end up checked and the other nine are cleared.
            If sMM(1) = "1" Then
                ' Set only when the first character is exactly "1".
                chkDC001008_1.Checked = True
            Else
                ' Any other first character, or an empty DC001008, clears the box, so no earlier
                ' state survives.
                chkDC001008_1.Checked = False
            End If

            ' The second character decides chkDC001008_2; both branches write the box.
            If sMM(2) = "1" Then
                chkDC001008_2.Checked = True
            Else
                chkDC001008_2.Checked = False
            End If

            ' Third position; with "001000000000", only this box is checked.
            If sMM(3) = "1" Then
                chkDC001008_3.Checked = True
            Else
                chkDC001008_3.Checked = False
            End If

            ' Fourth position, the same "1"-only test.
            If sMM(4) = "1" Then
                chkDC001008_4.Checked = True
            Else
                chkDC001008_4.Checked = False
            End If

            ' Fifth position; a DC001008 of four characters or fewer leaves this slot empty, so
            ' the box is cleared.
            If sMM(5) = "1" Then
                chkDC001008_5.Checked = True
            Else
                chkDC001008_5.Checked = False
            End If

            ' Sixth position, decided by sMM(6).
            If sMM(6) = "1" Then
                chkDC001008_6.Checked = True
            Else
                chkDC001008_6.Checked = False
            End If

            ' Seventh position; a "2" or any character other than "1" counts as not set.
            If sMM(7) = "1" Then
                chkDC001008_7.Checked = True
            Else
                chkDC001008_7.Checked = False
            End If

            ' Eighth position, decided by sMM(8).
            If sMM(8) = "1" Then
                chkDC001008_8.Checked = True
            Else
                chkDC001008_8.Checked = False
            End If

            ' Ninth position; the loop above filled it only if the trimmed string has at least
            ' nine characters.
            If sMM(9) = "1" Then
                chkDC001008_9.Checked = True
            Else
                chkDC001008_9.Checked = False
            End If

            ' Tenth position. The indices here are hard-coded, so the arrays and loops must keep
            ' exactly 12 slots.
            If sMM(10) = "1" Then
                chkDC001008_10.Checked = True
            Else
                chkDC001008_10.Checked = False
            End If

            ' Eleventh position, decided by sMM(11).
            If sMM(11) = "1" Then
                chkDC001008_11.Checked = True
            Else
                chkDC001008_11.Checked = False
            End If

            ' Last position. Characters beyond the twelfth were never read by the loop, so extra
            ' text in DC001008 has no effect.
            If sMM(12) = "1" Then
                chkDC001008_12.Checked = True
            Else
                chkDC001008_12.Checked = False
            End If


            ' DC001009 and DC001010 go through .Text, like the other text-only fields in this part
            ' of the section.
            txtDC001009.Text = DC001009
            ' Copied as text, straight after DC001009.
            txtDC001010.Text = DC001010
            'DC001011
            txtDC001011.Text = DC001011
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '2interno
            'DC001012
            txtDC001012.Value = DC001012
            'DC001A13
            txtDC001A13.Value = DC001A13
            'DC001B13
            txtDC001B13.Value = DC001B13

            ' DC001014 to DC001020 are plain copies. DC001017 is the only one that goes through
            ' .Text; the others use .Value.
            txtDC001014.Value = DC001014
            ' Plain .Value copy.
            txtDC001015.Value = DC001015
            ' Plain .Value copy.
            txtDC001016.Value = DC001016
            ' The one .Text field in this run; a numeric member would be shown through its string
            ' conversion.
            txtDC001017.Text = DC001017
            ' Plain .Value copy.
            txtDC001018.Value = DC001018
            ' Plain .Value copy.
            txtDC001019.Value = DC001019
            ' Plain .Value copy, the last field before the DC001021 to DC001036 series.
            txtDC001020.Value = DC001020

            'DC001021
            txtDC001021.Value = DC001021
            'DC001022
            txtDC001022.Value = DC001022
            'DC001023
            txtDC001023.Value = DC001023
            'DC001024
            txtDC001024.Value = DC001024
            'DC001025
            txtDC001025.Value = DC001025
            'DC001026
            txtDC001026.Value = DC001026
            'DC001027
            txtDC001027.Value = DC001027
            'DC001028
            txtDC001028.Value = DC001028
            'DC001029
            txtDC001029.Value = DC001029
            'DC001030
            txtDC001030.Value = DC001030
            'DC001031
            txtDC001031.Value = DC001031
            'DC001032
            txtDC001032.Value = DC001032
            'DC001033
            txtDC001033.Value = DC001033
            'DC001034
            txtDC001034.Value = DC001034
            'DC001035
            txtDC001035.Value = DC001035
            'DC001036
            txtDC001036.Value = DC001036
            'DC001037
            chkDC001037.Checked = DC001037
            ' Second flag string, DC001038, split by the same steps as DC001008 but into its own
            ' array, cMM, and its own boxes, chkDC001038_1 to chkDC001038_12.
            Dim cMM(12) As String
            ' Trims DC001038 in place, so the member holds the trimmed text from now on.
            DC001038 = Trim(DC001038)
            ' Fills cMM(1) to cMM(12) one character each; an empty DC001038 leaves all twelve
            ' slots empty, and every box below is cleared.
            For x = 1 To 12
                ' Mid with length 1 never returns more than one character, so each comparison
                ' below is against a single character.
                cMM(x) = Mid(DC001038, x, 1)
            Next

            ' Position 1 of DC001038; for "100000000001", boxes 1 and 12 are checked.
            If cMM(1) = "1" Then
                chkDC001038_1.Checked = True
            Else
                chkDC001038_1.Checked = False
            End If

            ' Second character of DC001038.
            If cMM(2) = "1" Then
                chkDC001038_2.Checked = True
            Else
                chkDC001038_2.Checked = False
            End If

            ' Third character; only "1" checks the box.
            If cMM(3) = "1" Then
                chkDC001038_3.Checked = True
            Else
                chkDC001038_3.Checked = False
            End If

            ' Fourth character, decided by cMM(4).
            If cMM(4) = "1" Then
                chkDC001038_4.Checked = True
            Else
                chkDC001038_4.Checked = False
            End If

            ' Fifth character; if it is missing because the string is short, the box is cleared.
            If cMM(5) = "1" Then
                chkDC001038_5.Checked = True
            Else
                chkDC001038_5.Checked = False
            End If

            ' Sixth character, decided by cMM(6).
            If cMM(6) = "1" Then
                chkDC001038_6.Checked = True
            Else
                chkDC001038_6.Checked = False
            End If

            ' Seventh character, decided by cMM(7).
            If cMM(7) = "1" Then
                chkDC001038_7.Checked = True
            Else
                chkDC001038_7.Checked = False
            End If

            ' Eighth character, decided by cMM(8).
            If cMM(8) = "1" Then
                chkDC001038_8.Checked = True
            Else
                chkDC001038_8.Checked = False
            End If

            ' Ninth character, decided by cMM(9).
            If cMM(9) = "1" Then
                chkDC001038_9.Checked = True
            Else
                chkDC001038_9.Checked = False
            End If

            ' Tenth character, decided by cMM(10).
            If cMM(10) = "1" Then
                chkDC001038_10.Checked = True
            Else
                chkDC001038_10.Checked = False
            End If

            ' Eleventh character, decided by cMM(11).
            If cMM(11) = "1" Then
                chkDC001038_11.Checked = True
            Else
                chkDC001038_11.Checked = False
            End If

            ' Twelfth character, the last one read from DC001038.
            If cMM(12) = "1" Then
                chkDC001038_12.Checked = True
            Else
                chkDC001038_12.Checked = False
            End If


            ' DC001039 sits between two flag strings and is copied as plain text.
            txtDC001039.Text = DC001039
            'DC001040

            Dim dMM(12) As String
            ' Third flag string: DC001040 is trimmed in place before slicing, just like the
            ' previous two.
            DC001040 = Trim(DC001040)
            ' Slices DC001040 into dMM(1) to dMM(12); for "000000111111", positions 7 to 12 become
            ' "1".
            For x = 1 To 12
                ' dMM(0) is never used here either.
                dMM(x) = Mid(DC001040, x, 1)
            Next

            ' Position 1 of DC001040 drives chkDC001040_1.
            If dMM(1) = "1" Then
                chkDC001040_1.Checked = True
            Else
                chkDC001040_1.Checked = False
            End If

            ' Second character of DC001040.
            If dMM(2) = "1" Then
                chkDC001040_2.Checked = True
            Else
                chkDC001040_2.Checked = False
            End If

            ' Third character of DC001040.
            If dMM(3) = "1" Then
                chkDC001040_3.Checked = True
            Else
                chkDC001040_3.Checked = False
            End If

            ' Fourth character of DC001040.
            If dMM(4) = "1" Then
                chkDC001040_4.Checked = True
            Else
                chkDC001040_4.Checked = False
            End If

            ' Fifth character of DC001040.
            If dMM(5) = "1" Then
                chkDC001040_5.Checked = True
            Else
                chkDC001040_5.Checked = False
            End If

            ' Sixth character of DC001040.
            If dMM(6) = "1" Then
                chkDC001040_6.Checked = True
            Else
                chkDC001040_6.Checked = False
            End If

            ' Seventh character; in the "000000111111" example, this is the first box that ends up
            ' checked.
            If dMM(7) = "1" Then
                chkDC001040_7.Checked = True
            Else
                chkDC001040_7.Checked = False
            End If

            ' Eighth character of DC001040.
            If dMM(8) = "1" Then
                chkDC001040_8.Checked = True
            Else
                chkDC001040_8.Checked = False
            End If

            ' Ninth character of DC001040.
            If dMM(9) = "1" Then
                chkDC001040_9.Checked = True
            Else
                chkDC001040_9.Checked = False
            End If

            ' Tenth character of DC001040.
            If dMM(10) = "1" Then
                chkDC001040_10.Checked = True
            Else
                chkDC001040_10.Checked = False
            End If

            ' Eleventh character of DC001040.
            If dMM(11) = "1" Then
                chkDC001040_11.Checked = True
            Else
                chkDC001040_11.Checked = False
            End If

            ' Twelfth character of DC001040.
            If dMM(12) = "1" Then
                chkDC001040_12.Checked = True
            Else
                chkDC001040_12.Checked = False
            End If
            ' DC001041 follows the DC001040 boxes directly and is copied as text.
            txtDC001041.Text = DC001041

            ' Plain numeric copy.
            txtDC001042.Value = DC001042

            'DC001043
            txtDC001043.Text = DC001043
            'DC001044
            Dim eMM(12) As String
            ' Fourth flag string: DC001044 is trimmed in place, just like the others.
            DC001044 = Trim(DC001044)
            ' Fills eMM(1) to eMM(12). A string longer than 12 characters is cut off after the
            ' twelfth, and a shorter one leaves empty slots.
            For x = 1 To 12
                ' One character per slot, compared below against "1".
                eMM(x) = Mid(DC001044, x, 1)
            Next

            ' Position 1 of DC001044 drives chkDC001044_1.
            If eMM(1) = "1" Then
                chkDC001044_1.Checked = True
            Else
                chkDC001044_1.Checked = False
            End If

            ' Second character of DC001044.
            If eMM(2) = "1" Then
                chkDC001044_2.Checked = True
            Else
                chkDC001044_2.Checked = False
            End If

            ' Third character of DC001044.
            If eMM(3) = "1" Then
                chkDC001044_3.Checked = True
            Else
                chkDC001044_3.Checked = False
            End If

            ' Fourth character of DC001044.
            If eMM(4) = "1" Then
                chkDC001044_4.Checked = True
            Else
                chkDC001044_4.Checked = False
            End If

            ' Fifth character of DC001044.
            If eMM(5) = "1" Then
                chkDC001044_5.Checked = True
            Else
                chkDC001044_5.Checked = False
            End If

            ' Sixth character of DC001044.
            If eMM(6) = "1" Then
                chkDC001044_6.Checked = True
            Else
                chkDC001044_6.Checked = False
            End If

            ' Seventh character of DC001044.
            If eMM(7) = "1" Then
                chkDC001044_7.Checked = True
            Else
                chkDC001044_7.Checked = False
            End If

            ' Eighth character of DC001044.
            If eMM(8) = "1" Then
                chkDC001044_8.Checked = True
            Else
                chkDC001044_8.Checked = False
            End If

            ' Ninth character of DC001044.
            If eMM(9) = "1" Then
                chkDC001044_9.Checked = True
            Else
                chkDC001044_9.Checked = False
            End If

            ' Tenth character of DC001044.
            If eMM(10) = "1" Then
                chkDC001044_10.Checked = True
            Else
                chkDC001044_10.Checked = False
            End If

            ' Eleventh character of DC001044.
            If eMM(11) = "1" Then
                chkDC001044_11.Checked = True
            Else
                chkDC001044_11.Checked = False
            End If

            ' Twelfth character of DC001044.
            If eMM(12) = "1" Then
                chkDC001044_12.Checked = True
            Else
                chkDC001044_12.Checked = False
            End If

            ' DC001045 to DC001048 are numeric copies; DC001049 after them is a direct Boolean
            ' assignment.
            txtDC001045.Value = DC001045
            ' Plain .Value copy.
            txtDC001046.Value = DC001046
            ' Plain .Value copy.
            txtDC001047.Value = DC001047
            ' Plain .Value copy.
            txtDC001048.Value = DC001048
            ' DC001049 must convert to Boolean; if it does not, the Errore handler is reached.
            chkDC001049.Checked = DC001049

            'DC001050
            Dim fMM(12) As String
            ' Fifth and last flag string: DC001050 is trimmed in place before it is split.
            DC001050 = Trim(DC001050)
            ' Slices DC001050 into fMM(1) to fMM(12). For example, "1" alone checks box 1 and
            ' clears the other eleven.
            For x = 1 To 12
                ' Same loop shape as the four before it. The loop variable x is reused, and each
                ' loop resets it from 1.
                fMM(x) = Mid(DC001050, x, 1)
            Next

            ' Position 1 of DC001050 drives chkDC001050_1.
            If fMM(1) = "1" Then
                chkDC001050_1.Checked = True
            Else
                chkDC001050_1.Checked = False
            End If

            ' Second character of DC001050.
            If fMM(2) = "1" Then
                chkDC001050_2.Checked = True
            Else
                chkDC001050_2.Checked = False
            End If

            ' Third character of DC001050.
            If fMM(3) = "1" Then
                chkDC001050_3.Checked = True
            Else
                chkDC001050_3.Checked = False
            End If

            ' Fourth character of DC001050.
            If fMM(4) = "1" Then
                chkDC001050_4.Checked = True
            Else
                chkDC001050_4.Checked = False
            End If

            ' Fifth character of DC001050.
            If fMM(5) = "1" Then
                chkDC001050_5.Checked = True
            Else
                chkDC001050_5.Checked = False
            End If

            ' Sixth character of DC001050.
            If fMM(6) = "1" Then
                chkDC001050_6.Checked = True
            Else
                chkDC001050_6.Checked = False
            End If

            ' Seventh character of DC001050.
            If fMM(7) = "1" Then
                chkDC001050_7.Checked = True
            Else
                chkDC001050_7.Checked = False
            End If

            ' Eighth character of DC001050.
            If fMM(8) = "1" Then
                chkDC001050_8.Checked = True
            Else
                chkDC001050_8.Checked = False
            End If

            ' Ninth character of DC001050.
            If fMM(9) = "1" Then
                chkDC001050_9.Checked = True
            Else
                chkDC001050_9.Checked = False
            End If

            ' Tenth character of DC001050.
            If fMM(10) = "1" Then
                chkDC001050_10.Checked = True
            Else
                chkDC001050_10.Checked = False
            End If

            ' Eleventh character of DC001050.
            If fMM(11) = "1" Then
                chkDC001050_11.Checked = True
            Else
                chkDC001050_11.Checked = False
            End If

            ' Twelfth character of DC001050; after this, no more flag strings are split in the
            ' method.
            If fMM(12) = "1" Then
                chkDC001050_12.Checked = True
            Else
                chkDC001050_12.Checked = False
            End If

            ' DC001051 selects its combo entry by value; if the value cannot be set, the error
            ' goes to the Errore handler like any other field.
            cmbDC001051.SelectedValue = DC001051
            ' DC001052 to DC001054 are text fields copied as given.
            txtDC001052.Text = DC001052
            ' Plain .Text copy.
            txtDC001053.Text = DC001053
            ' Plain .Text copy.
            txtDC001054.Text = DC001054
            ' Numeric copy through .Value.
            txtDC001055.Value = DC001055                'doppia
            ' DC001056 to DC001058 are text copies again.
            txtDC001056.Text = DC001056
            ' Plain .Text copy.
            txtDC001057.Text = DC001057
            ' Plain .Text copy.
            txtDC001058.Text = DC001058
            ' Second combo of this run, set by SelectedValue in the same way as DC001051.
            cmbDC001059.SelectedValue = DC001059
            ' DC001060 to DC001063 are numeric .Value copies.
            txtDC001060.Value = DC001060                '2 rigo
            ' Plain .Value copy.
            txtDC001061.Value = DC001061
            ' Plain .Value copy.
            txtDC001062.Value = DC001062
            ' Plain .Value copy.
            txtDC001063.Value = DC001063
            ' Direct Boolean assignment into chkDC001064.
            chkDC001064.Checked = DC001064
            ' Plain .Value copy, the last one before the DC001071 group.
            txtDC001065.Value = DC001065

            ' DC001071 is a combo, set by value, followed by three text fields.
            cmbDC001071.SelectedValue = DC001071
            ' Plain .Text copy.
            txtDC001072.Text = DC001072
            ' Plain .Text copy.
            txtDC001073.Text = DC001073
            ' Plain .Text copy.
            txtDC001074.Text = DC001074

            ' DC001075 and DC001076 close the DC fields; the DF fields that follow are still under
            ' chkQuadroG.
            txtDC001075.Text = DC001075
            ' Direct Boolean assignment; it is the last DC control written.
            chkDC001076.Checked = DC001076

            'QUADRO F 
            'DF001801 nr_excol_contr 
            txtDF001801.Value = DF001801
            'DF001802 ann_rate_1  
            txtDF001802.Value = DF001802
            'DF001803 rat_pagata_1  
            txtDF001803.Value = DF001803
            'DF001804 nr_rat_pagate_1  
            txtDF001804.Value = DF001804
            'DF001805 imp_rat_pagate_1  
            txtDF001805.Value = DF001805

            'DF001806 ann_rate_2  	
            txtDF001806.Value = DF001806
            'DF001807 rat_pagata_2 	
            txtDF001807.Value = DF001807
            'DF001808 nr_rat_pagate_2 	
            txtDF001808.Value = DF001808
            'DF001809 imp_rat_pagate_2 	
            txtDF001809.Value = DF001809

            'DF001810 ann_rate_3 	
            txtDF001810.Value = DF001810
            'DF001811 rat_pagata_3 	
            txtDF001811.Value = DF001811
            'DF001812 nr_rat_pagate_3 	
            txtDF001812.Value = DF001812
            'DF001813 imp_rat_pagate_3 	
            txtDF001813.Value = DF001813

            'DF001814 sl_agenz_entrate 	
            txtDF001814.Text = DF001814
            'DF001815 nr_atto 	
            txtDF001815.Text = DF001815
            'DF001816 ann_durata_rateaz 	
            txtDF001816.Value = DF001816
            'DF001817 nr_rat_accord 	
            txtDF001817.Value = DF001817
            'DF001818 interruzione_pag 	
            chkDF001818.Checked = DF001818
            'DF001819  nr_rate_non_pag
            txtDF001819.Text = DF001819

            'DF001A20 ann_versamento 	
            txtDF001A20.Value = DF001A20
            'DF001B20 nr_versamento 		
            txtDF001B20.Value = DF001B20

            'DF001A21 ann_versamento 	
            txtDF001A21.Value = DF001A21
            'DF001B21 nr_versamento 		
            txtDF001B21.Value = DF001B21
            'DF001A22 ann_versamento 	
            txtDF001A22.Value = DF001A22
            'DF001B22 nr_versamento 		
            txtDF001B22.Value = DF001B22

            'DF001823 imp_vers_eccedenti 	
            txtDF001823.Value = DF001823
            'DF001824 imp_da_coniug_par 	
            txtDF001824.Value = DF001824
            'DF001825 imp_sospeso 	
            txtDF001825.Text = DF001825

            'DF001826 sanzione_ulter_par 	
            txtDF001826.Value = DF001826
            'DF001827 int_ulteriore_par 	
            txtDF001827.Value = DF001827
            'DF001828 imp_remissione 	
            txtDF001828.Value = DF001828
            'DF001829 imp_liquidaz_princ 	
            txtDF001829.Text = DF001829
            'DF001830 Sanzione_ulter 	
            txtDF001830.Value = DF001830
            'DF001831 imp_liquidaz_sanz 	
            txtDF001831.Text = DF001831
            'DF001832  imp_da_coniug_non_b 	
            txtDF001832.Value = DF001832
            'DF001833 imp_dovuti 	
            txtDF001833.Text = DF001833
            'DF001834 spese_notif  
            txtDF001834.Text = DF001834

            'DF001A35 ann_versamento 	
            txtDF001A35.Value = DF001A35
            'DF001B35 nr_versamento 		
            txtDF001B35.Value = DF001B35
            'DF001A36 ann_versamento 	
            txtDF001A36.Value = DF001A36
            'DF001B36 nr_versamento	
            txtDF001B36.Value = DF001B36
            ' DF001A37 and DF001B37 form an A/B pair like the ones before them, and both go
            ' through .Value.
            txtDF001A37.Value = DF001A37
            ' The B half of the pair, copied the same way as the A half.
            txtDF001B37.Value = DF001B37

            'DF001838 nr_rat_pagate_7 	
            txtDF001838.Value = DF001838
            'DF001839 imp_rat_pagate_7 	
            txtDF001839.Value = DF001839
            'DF001840	sl_agenz_entrate 	
            txtDF001840.Value = DF001840
            'DF001841 	nr_atto
            txtDF001841.Text = DF001841
            'DF001842	ann_durata_rateaz 	
            txtDF001842.Value = DF001842


            'DF001843	int_rateaz 	
            txtDF001843.Value = DF001843
            'DF001844	nr_rat_accord 	
            txtDF001844.Value = DF001844
            'DF001845	interruzione_pag
            txtDF001845.Text = DF001845

            'DF001846	nr_rate_non_pag
            txtDF001846.Value = DF001846
            'DF001847	imp_non_versati 	
            txtDF001847.Value = DF001847
            'DF001848	minor_versam 	
            txtDF001848.Value = DF001848
            'DF001849	sanzione 	
            txtDF001849.Value = DF001849
            '	interessi
            txtDF001850.Text = DF001850
            ' DF001851 is a numeric copy placed between two text fields.
            txtDF001851.Value = DF001851
            ' Plain .Text copy.
            txtDF001852.Text = DF001852

            ' DF001853 is text, and the two DF check boxes after it take their members directly as
            ' Booleans.
            txtDF001853.Text = DF001853
            ' Direct Boolean assignment; the member must convert to Boolean.
            chkDF001854.Checked = DF001854
            ' Direct Boolean assignment; the member must convert to Boolean.
            chkDF001855.Checked = DF001855
            ' DF001856 is copied through .Text, unlike the numeric A/B pairs that follow it.
            txtDF001856.Text = DF001856            'DF001856	nr_rate_non_pag    ok

            'DF001A57	ann_versamento    ok
            txtDF001A57.Value = DF001A57
            'DF001B57	nr_versamento    ok
            txtDF001B57.Value = DF001B57
            'DF001A58	ann_versamento
            txtDF001A58.Value = DF001A58
            'DF001B58	nr_versamento
            txtDF001B58.Value = DF001B58
            'DF001A59	ann_versamento
            txtDF001A59.Value = DF001A59
            'DF001B59	nr_versamento
            txtDF001B59.Value = DF001B59
            'DF001860	imp_vers_eccedenti
            txtDF001860.Value = DF001860
            'DF001861	imp_da_coniug_par
            txtDF001861.Value = DF001861
            'DF001862	imp_sospeso   
            txtDF001862.Value = DF001862
            'DF001863	sanzione_ulter_par
            txtDF001863.Text = DF001863


            'DF001864	int_ulteriore_par
            txtDF001864.Value = DF001864
            'DF001865	imp_remissione
            txtDF001865.Value = DF001865
            'DF001866	imp_liquidaz_princ
            txtDF001866.Value = DF001866
            'DF001867	Sanzione_ulter
            txtDF001867.Text = DF001867
            'DF001868	imp_liquidaz_sanz
            txtDF001868.Value = DF001868
            'DF001869	imp_da_coniug_non_b 
            txtDF001869.Value = DF001869
            'DF001870	imp_dovuti
            txtDF001870.Text = DF001870
            'DF001871	spese_notif
            txtDF001871.Value = DF001871
            ' DF001872 and DF001873 are text copies without their own code comments.
            txtDF001872.Text = DF001872
            ' Plain .Text copy.
            txtDF001873.Text = DF001873

            ' DF001874 and the DF001A75/DF001B75 pair are numeric .Value copies.
            txtDF001874.Value = DF001874
            ' A half of the 75 pair.
            txtDF001A75.Value = DF001A75
            ' B half of the 75 pair.
            txtDF001B75.Value = DF001B75
            'DF001876	ann_rate_7 
            txtDF001876.Value = DF001876
            'DF001877	rat_pagata_7
            txtDF001877.Text = DF001877
            'DF001878	nr_rat_pagate_7
            txtDF001878.Value = DF001878
            'DF001879	imp_rat_pagate_7 
            txtDF001879.Text = DF001879
            'DF001880	sl_agenz_entrate
            txtDF001880.Text = DF001880

            'DF001881 	nr_atto
            txtDF001881.Value = DF001881
            'DF001882	ann_durata_rateaz
            txtDF001882.Value = DF001882
            'DF001A83 	int_rateaz         
            txtDF001A83.Value = DF001A83
            'DF001B83 	int_rateaz    
            txtDF001B83.Value = DF001B83
            'DF001884	nr_rat_accord
            txtDF001884.Value = DF001884
            'DF001885	interruzione_pag
            txtDF001885.Text = DF001885

            'DF001886	nr_rate_non_pag
            txtDF001886.Value = DF001886
            'DF001887	imp_non_versati
            txtDF001887.Text = DF001887
            'DF001888	minor_versam
            txtDF001888.Value = DF001888
            'DF001889	sanzione
            chkDF001889.Checked = DF001889
            'DF001890	interessi
            txtDF001890.Value = DF001890
            'DF001891	sanzione_ulter_periodo
            txtDF001891.Value = DF001891

            'DF001892	int_ulteriore_periodo
            txtDF001892.Value = DF001892
            '******************************
            'DF001893	interruzione_pag_ulteriore
            txtDF001893.Value = DF001893
            '*****************************

            'DF001894	nr_rate_non_pag_ulteriore
            txtDF001894.Value = DF001894
            'DF001895	Sanzioni
            chkDF001895.Checked = DF001895

            'DF001A96	ann_versamento
            txtDF001A96.Value = DF001A96
            'DF001B96	nr_versamento
            txtDF001B96.Text = DF001B96
            'DF001A97	ann_versamento
            txtDF001A97.Value = DF001A97
            'DF001B97	nr_versamento
            txtDF001B97.Text = DF001B97

            'DF001898	imp_vers_eccedenti
            txtDF001898.Value = DF001898
            'DF001899	imp_da_coniug_par
            txtDF001899.Value = DF001899

            'DF001900	imp_sospeso
            txtDF001900.Value = DF001900
            'DF001901	imp_liquidaz_princ
            txtDF001901.Value = DF001901
            'DF001902	imp_dovuti
            txtDF001902.Value = DF001902
            'DF001903	sanzione_ulter_periodo
            txtDF001903.Value = DF001903
            'DF001904	TOTALE 1
            txtDF001904.Value = DF001904

            'DF001905	ann_versamento
            txtDF001905.Value = DF001905
            'DF001906	nr_versamento
            txtDF001906.Value = DF001906
            '----
            'DF001907	ann_versamento
            txtDF001907.Value = DF001907
            'DF001908	nr_versamento
            txtDF001908.Value = DF001908

            'DF001909	imp_da_coniug_non_b
            txtDF001909.Value = DF001909
            'DF001910	Sanzione_ulter
            txtDF001910.Value = DF001910
            'DF001911	spese_notif
            txtDF001911.Value = DF001911
            'DF001912	sl_agenz_entrate
            txtDF001912.Text = DF001912
            'DF001913	nr_atto
            txtDF001913.Value = DF001913
            'DF001914	ann_versamento
            txtDF001914.Value = DF001914
            'DF001915	int_ulteriore_par
            txtDF001915.Text = DF001915
            'DF001916	imp_remissione
            txtDF001916.Text = DF001916

            'DF001917	imp_liquidaz_sanz
            txtDF001917.Value = DF001917
            'DF001920	TOTALE 2
            txtDF001920.Value = DF001920

            'QUADRO N: ANNOTAZIONI
            txtDN001001.Text = DN001001
            ' The DN fields 001002 to 001053 are copied one by one, all through .Text, into text
            ' boxes with matching names.
            txtDN001002.Text = DN001002
            ' Plain .Text copy.
            txtDN001003.Text = DN001003
            ' Plain .Text copy.
            txtDN001004.Text = DN001004
            ' Plain .Text copy.
            txtDN001005.Text = DN001005
            ' Plain .Text copy.
            txtDN001006.Text = DN001006
            ' Plain .Text copy.
            txtDN001007.Text = DN001007
            ' Plain .Text copy.
            txtDN001008.Text = DN001008
            ' Plain .Text copy.
            txtDN001009.Text = DN001009
            ' Plain .Text copy.
            txtDN001010.Text = DN001010
            ' Plain .Text copy.
            txtDN001011.Text = DN001011
            ' Plain .Text copy.
            txtDN001012.Text = DN001012
            ' Plain .Text copy.
            txtDN001013.Text = DN001013
            ' Plain .Text copy.
            txtDN001014.Text = DN001014
            ' Plain .Text copy.
            txtDN001015.Text = DN001015
            ' Plain .Text copy.
            txtDN001016.Text = DN001016
            ' Plain .Text copy.
            txtDN001017.Text = DN001017
            ' Plain .Text copy.
            txtDN001018.Text = DN001018
            ' Plain .Text copy.
            txtDN001019.Text = DN001019
            ' Plain .Text copy.
            txtDN001020.Text = DN001020
            ' Plain .Text copy.
            txtDN001021.Text = DN001021
            ' Plain .Text copy.
            txtDN001022.Text = DN001022
            ' Plain .Text copy.
            txtDN001023.Text = DN001023
            ' Plain .Text copy.
            txtDN001024.Text = DN001024
            ' Plain .Text copy.
            txtDN001025.Text = DN001025
            ' Plain .Text copy.
            txtDN001026.Text = DN001026
            ' Plain .Text copy.
            txtDN001027.Text = DN001027
            ' Plain .Text copy.
            txtDN001028.Text = DN001028
            ' Plain .Text copy.
            txtDN001029.Text = DN001029
            ' Plain .Text copy.
            txtDN001030.Text = DN001030
            ' Plain .Text copy.
            txtDN001031.Text = DN001031
            ' Plain .Text copy.
            txtDN001032.Text = DN001032
            ' Plain .Text copy.
            txtDN001033.Text = DN001033
            ' Plain .Text copy.
            txtDN001034.Text = DN001034
            ' Plain .Text copy.
            txtDN001035.Text = DN001035
            ' Plain .Text copy.
            txtDN001036.Text = DN001036
            ' Plain .Text copy.
            txtDN001037.Text = DN001037
            ' Plain .Text copy.
            txtDN001038.Text = DN001038
            ' Plain .Text copy.
            txtDN001039.Text = DN001039
            ' Plain .Text copy.
            txtDN001040.Text = DN001040
            ' Plain .Text copy.
            txtDN001041.Text = DN001041
            ' Plain .Text copy.
            txtDN001042.Text = DN001042
            ' Plain .Text copy.
            txtDN001043.Text = DN001043
            ' Plain .Text copy.
            txtDN001044.Text = DN001044
            ' Plain .Text copy.
            txtDN001045.Text = DN001045
            ' Plain .Text copy.
            txtDN001046.Text = DN001046
            ' Plain .Text copy.
            txtDN001047.Text = DN001047
            ' Plain .Text copy.
            txtDN001048.Text = DN001048
            ' Plain .Text copy.
            txtDN001049.Text = DN001049
            ' Plain .Text copy.
            txtDN001050.Text = DN001050
            ' Plain .Text copy.
            txtDN001051.Text = DN001051
            ' Plain .Text copy.
            txtDN001052.Text = DN001052
            ' Plain .Text copy; it is the last numbered DN field.
            txtDN001053.Text = DN001053
            ' ANNOTAZIONI is the final assignment, still inside the chkQuadroG block, so the
            ' annotations box is filled only when quadro G is checked.
            txtANNOTAZIONI.Text = ANNOTAZIONI

        End If
        ' Ends the normal path here, so a run without errors never falls into the Errore block
        ' below.
        Exit Sub
' Reached only through On Error, with Err describing the failing statement.
Errore:
        ' Restores the default cursor before the error is reported. This happens for every error,
        ' including errors the handler later resumes past.
        Cursor.Current = Cursors.Default
        ' Passes the error number, the description, the label "RiempiCampiGH" and False to
        ' GestioneERRORE. Only an answer other than "N" resumes; "N" lets control reach End Sub,
        ' so every control after the failing one keeps its previous content.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCampiGH", False) <> "N" Then
            ' Resume Next continues at the statement after the one that failed. For example, a
            ' failing cmbDB001011 assignment is skipped and txtDB001012 is still filled; each
            ' further error calls GestioneERRORE again.
            Resume Next
        End If
    End Sub

End Class

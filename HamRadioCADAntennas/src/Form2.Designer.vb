Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.inductance4nH = New System.Windows.Forms.Label()
        Me.inductance4 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.cap4 = New System.Windows.Forms.Label()
        Me.Wave3_erp = New System.Windows.Forms.Label()
        Me.Wave2_erp = New System.Windows.Forms.Label()
        Me.Wave1_erp = New System.Windows.Forms.Label()
        Me.Wave4_erp = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.WireInd4 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.XL4 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Sum4 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.fifthdirDynamic = New System.Windows.Forms.Label()
        Me.fifthdirInd = New System.Windows.Forms.Label()
        Me.fifthdirlength = New System.Windows.Forms.Label()
        Me.fourthdirDynamic = New System.Windows.Forms.Label()
        Me.fourthdirInd = New System.Windows.Forms.Label()
        Me.fourthdirlength = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.thirddirdynamic = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.thirddirind = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.thirddirlength = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.inductance3nH = New System.Windows.Forms.Label()
        Me.inductance2nH = New System.Windows.Forms.Label()
        Me.inductance1nH = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.inductance3 = New System.Windows.Forms.Label()
        Me.inductance2 = New System.Windows.Forms.Label()
        Me.inductance1 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.seconddirDynamic = New System.Windows.Forms.Label()
        Me.firstDirDynamic = New System.Windows.Forms.Label()
        Me.reflectorDynamic = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.firstdirectorInd = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.secondDirInd = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.secondDirLength = New System.Windows.Forms.Label()
        Me.firstDirLength = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.reflectorInd = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.reflectorSide = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.sixhundredCrossERP = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.sixhundredCrossInd = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.sixhundredCross = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.sixhundredERP = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.sixhundredDipoleInd = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.sixhundreddipole = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.fourfivedipolecrossInd = New System.Windows.Forms.Label()
        Me.threedipolecrossInd = New System.Windows.Forms.Label()
        Me.onefivedipolecrossInd = New System.Windows.Forms.Label()
        Me.sevenfivedipolecrossInd = New System.Windows.Forms.Label()
        Me.fivedipolecrossInd = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.fourfivedipoleInd = New System.Windows.Forms.Label()
        Me.threedipoleInd = New System.Windows.Forms.Label()
        Me.onefivedipoleInd = New System.Windows.Forms.Label()
        Me.seventyfivedipoleInd = New System.Windows.Forms.Label()
        Me.fiftydipoleInd = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.fourfiveCrossERP = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.fourfiveCross = New System.Windows.Forms.Label()
        Me.threeCrossERP = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.threeCross = New System.Windows.Forms.Label()
        Me.fourfiftyCross = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.onefiftyCrossERP = New System.Windows.Forms.Label()
        Me.onefiftyCross = New System.Windows.Forms.Label()
        Me.seventyfiveCrossERP = New System.Windows.Forms.Label()
        Me.label40 = New System.Windows.Forms.Label()
        Me.seventyfiveCross = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.fiftyCrossERP = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.fiftyCross = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.fourfiveERP = New System.Windows.Forms.Label()
        Me.threeERP = New System.Windows.Forms.Label()
        Me.onefiftyERP = New System.Windows.Forms.Label()
        Me.seventyfiveERP = New System.Windows.Forms.Label()
        Me.fiftyERP = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.fourfifty = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.threehundred = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.onefifty = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.seventyfive = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.fifty = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.WireInd3 = New System.Windows.Forms.Label()
        Me.WireInd2 = New System.Windows.Forms.Label()
        Me.WireInd1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cap3 = New System.Windows.Forms.Label()
        Me.cap2 = New System.Windows.Forms.Label()
        Me.cap1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.XL3 = New System.Windows.Forms.Label()
        Me.XL2 = New System.Windows.Forms.Label()
        Me.XL1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Sum3 = New System.Windows.Forms.Label()
        Me.Sum2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.freq1 = New System.Windows.Forms.TextBox()
        Me.calbtn = New System.Windows.Forms.Button()
        Me.clear_btn = New System.Windows.Forms.Button()
        Me.Sum1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label138.Location = New System.Drawing.Point(897, 89)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(23, 15)
        Me.Label138.TabIndex = 455
        Me.Label138.Text = "nH"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label134.Location = New System.Drawing.Point(792, 89)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(23, 15)
        Me.Label134.TabIndex = 454
        Me.Label134.Text = "uH"
        '
        'inductance4nH
        '
        Me.inductance4nH.AutoSize = True
        Me.inductance4nH.Location = New System.Drawing.Point(840, 91)
        Me.inductance4nH.Name = "inductance4nH"
        Me.inductance4nH.Size = New System.Drawing.Size(31, 13)
        Me.inductance4nH.TabIndex = 453
        Me.inductance4nH.Text = "--------"
        '
        'inductance4
        '
        Me.inductance4.AutoSize = True
        Me.inductance4.Location = New System.Drawing.Point(745, 91)
        Me.inductance4.Name = "inductance4"
        Me.inductance4.Size = New System.Drawing.Size(31, 13)
        Me.inductance4.TabIndex = 452
        Me.inductance4.Text = "--------"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(680, 91)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(19, 13)
        Me.Label136.TabIndex = 451
        Me.Label136.Text = "pF"
        '
        'cap4
        '
        Me.cap4.AutoSize = True
        Me.cap4.Location = New System.Drawing.Point(620, 91)
        Me.cap4.Name = "cap4"
        Me.cap4.Size = New System.Drawing.Size(31, 13)
        Me.cap4.TabIndex = 450
        Me.cap4.Text = "--------"
        '
        'Wave3_erp
        '
        Me.Wave3_erp.AutoSize = True
        Me.Wave3_erp.Location = New System.Drawing.Point(551, 178)
        Me.Wave3_erp.Name = "Wave3_erp"
        Me.Wave3_erp.Size = New System.Drawing.Size(25, 13)
        Me.Wave3_erp.TabIndex = 449
        Me.Wave3_erp.Text = "------"
        '
        'Wave2_erp
        '
        Me.Wave2_erp.AutoSize = True
        Me.Wave2_erp.Location = New System.Drawing.Point(551, 152)
        Me.Wave2_erp.Name = "Wave2_erp"
        Me.Wave2_erp.Size = New System.Drawing.Size(25, 13)
        Me.Wave2_erp.TabIndex = 448
        Me.Wave2_erp.Text = "------"
        '
        'Wave1_erp
        '
        Me.Wave1_erp.AutoSize = True
        Me.Wave1_erp.Location = New System.Drawing.Point(551, 124)
        Me.Wave1_erp.Name = "Wave1_erp"
        Me.Wave1_erp.Size = New System.Drawing.Size(25, 13)
        Me.Wave1_erp.TabIndex = 447
        Me.Wave1_erp.Text = "------"
        '
        'Wave4_erp
        '
        Me.Wave4_erp.AutoSize = True
        Me.Wave4_erp.Location = New System.Drawing.Point(552, 93)
        Me.Wave4_erp.Name = "Wave4_erp"
        Me.Wave4_erp.Size = New System.Drawing.Size(25, 13)
        Me.Wave4_erp.TabIndex = 446
        Me.Wave4_erp.Text = "------"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label133.Location = New System.Drawing.Point(361, 89)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(23, 15)
        Me.Label133.TabIndex = 445
        Me.Label133.Text = "uH"
        '
        'WireInd4
        '
        Me.WireInd4.AutoSize = True
        Me.WireInd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.WireInd4.Location = New System.Drawing.Point(304, 89)
        Me.WireInd4.Name = "WireInd4"
        Me.WireInd4.Size = New System.Drawing.Size(31, 15)
        Me.WireInd4.TabIndex = 444
        Me.WireInd4.Text = "------"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label135.Location = New System.Drawing.Point(476, 91)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(40, 15)
        Me.Label135.TabIndex = 443
        Me.Label135.Text = "Ohms"
        '
        'XL4
        '
        Me.XL4.AutoSize = True
        Me.XL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.XL4.Location = New System.Drawing.Point(423, 91)
        Me.XL4.Name = "XL4"
        Me.XL4.Size = New System.Drawing.Size(31, 15)
        Me.XL4.TabIndex = 442
        Me.XL4.Text = "------"
        Me.XL4.UseWaitCursor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label137.Location = New System.Drawing.Point(223, 86)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(45, 15)
        Me.Label137.TabIndex = 441
        Me.Label137.Text = "metres"
        '
        'Sum4
        '
        Me.Sum4.AutoSize = True
        Me.Sum4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Sum4.Location = New System.Drawing.Point(158, 86)
        Me.Sum4.Name = "Sum4"
        Me.Sum4.Size = New System.Drawing.Size(31, 15)
        Me.Sum4.TabIndex = 440
        Me.Sum4.Text = "------"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label139.Location = New System.Drawing.Point(31, 86)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(77, 15)
        Me.Label139.TabIndex = 439
        Me.Label139.Text = "50 ohm Stub"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label132.Location = New System.Drawing.Point(542, 55)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(38, 15)
        Me.Label132.TabIndex = 438
        Me.Label132.Text = "eff dB"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label131.Location = New System.Drawing.Point(30, 906)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(0, 17)
        Me.Label131.TabIndex = 437
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label130.Location = New System.Drawing.Point(34, 880)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(0, 17)
        Me.Label130.TabIndex = 436
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label129.Location = New System.Drawing.Point(857, 673)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(38, 15)
        Me.Label129.TabIndex = 435
        Me.Label129.Text = "ohms"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label128.Location = New System.Drawing.Point(857, 641)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(38, 15)
        Me.Label128.TabIndex = 434
        Me.Label128.Text = "ohms"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label127.Location = New System.Drawing.Point(857, 607)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(38, 15)
        Me.Label127.TabIndex = 433
        Me.Label127.Text = "ohms"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label126.Location = New System.Drawing.Point(857, 572)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(38, 15)
        Me.Label126.TabIndex = 432
        Me.Label126.Text = "ohms"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label125.Location = New System.Drawing.Point(857, 542)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(38, 15)
        Me.Label125.TabIndex = 431
        Me.Label125.Text = "ohms"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label124.Location = New System.Drawing.Point(857, 510)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(38, 15)
        Me.Label124.TabIndex = 430
        Me.Label124.Text = "ohms"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label123.Location = New System.Drawing.Point(804, 673)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(39, 15)
        Me.Label123.TabIndex = 429
        Me.Label123.Text = "--------"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label122.Location = New System.Drawing.Point(804, 641)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(39, 15)
        Me.Label122.TabIndex = 428
        Me.Label122.Text = "--------"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label121.Location = New System.Drawing.Point(804, 607)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(39, 15)
        Me.Label121.TabIndex = 427
        Me.Label121.Text = "--------"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label120.Location = New System.Drawing.Point(804, 574)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(39, 15)
        Me.Label120.TabIndex = 426
        Me.Label120.Text = "--------"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label119.Location = New System.Drawing.Point(803, 543)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(39, 15)
        Me.Label119.TabIndex = 425
        Me.Label119.Text = "--------"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label118.Location = New System.Drawing.Point(804, 510)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(39, 15)
        Me.Label118.TabIndex = 424
        Me.Label118.Text = "--------"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label117.Location = New System.Drawing.Point(761, 673)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(35, 15)
        Me.Label117.TabIndex = 423
        Me.Label117.Text = "XL = "
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label116.Location = New System.Drawing.Point(761, 641)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(35, 15)
        Me.Label116.TabIndex = 422
        Me.Label116.Text = "XL = "
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label115.Location = New System.Drawing.Point(761, 607)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(35, 15)
        Me.Label115.TabIndex = 421
        Me.Label115.Text = "XL = "
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label114.Location = New System.Drawing.Point(761, 572)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(35, 15)
        Me.Label114.TabIndex = 420
        Me.Label114.Text = "XL = "
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label113.Location = New System.Drawing.Point(761, 543)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(35, 15)
        Me.Label113.TabIndex = 419
        Me.Label113.Text = "XL = "
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label112.Location = New System.Drawing.Point(761, 510)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(35, 15)
        Me.Label112.TabIndex = 418
        Me.Label112.Text = "XL = "
        '
        'fifthdirDynamic
        '
        Me.fifthdirDynamic.AutoSize = True
        Me.fifthdirDynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fifthdirDynamic.Location = New System.Drawing.Point(578, 673)
        Me.fifthdirDynamic.Name = "fifthdirDynamic"
        Me.fifthdirDynamic.Size = New System.Drawing.Size(31, 15)
        Me.fifthdirDynamic.TabIndex = 417
        Me.fifthdirDynamic.Text = "------"
        '
        'fifthdirInd
        '
        Me.fifthdirInd.AutoSize = True
        Me.fifthdirInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fifthdirInd.Location = New System.Drawing.Point(284, 673)
        Me.fifthdirInd.Name = "fifthdirInd"
        Me.fifthdirInd.Size = New System.Drawing.Size(31, 15)
        Me.fifthdirInd.TabIndex = 416
        Me.fifthdirInd.Text = "------"
        '
        'fifthdirlength
        '
        Me.fifthdirlength.AutoSize = True
        Me.fifthdirlength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fifthdirlength.Location = New System.Drawing.Point(156, 673)
        Me.fifthdirlength.Name = "fifthdirlength"
        Me.fifthdirlength.Size = New System.Drawing.Size(31, 15)
        Me.fifthdirlength.TabIndex = 415
        Me.fifthdirlength.Text = "------"
        '
        'fourthdirDynamic
        '
        Me.fourthdirDynamic.AutoSize = True
        Me.fourthdirDynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourthdirDynamic.Location = New System.Drawing.Point(578, 641)
        Me.fourthdirDynamic.Name = "fourthdirDynamic"
        Me.fourthdirDynamic.Size = New System.Drawing.Size(31, 15)
        Me.fourthdirDynamic.TabIndex = 414
        Me.fourthdirDynamic.Text = "------"
        '
        'fourthdirInd
        '
        Me.fourthdirInd.AutoSize = True
        Me.fourthdirInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourthdirInd.Location = New System.Drawing.Point(284, 641)
        Me.fourthdirInd.Name = "fourthdirInd"
        Me.fourthdirInd.Size = New System.Drawing.Size(31, 15)
        Me.fourthdirInd.TabIndex = 413
        Me.fourthdirInd.Text = "------"
        '
        'fourthdirlength
        '
        Me.fourthdirlength.AutoSize = True
        Me.fourthdirlength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourthdirlength.Location = New System.Drawing.Point(156, 641)
        Me.fourthdirlength.Name = "fourthdirlength"
        Me.fourthdirlength.Size = New System.Drawing.Size(31, 15)
        Me.fourthdirlength.TabIndex = 412
        Me.fourthdirlength.Text = "------"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label106.Location = New System.Drawing.Point(625, 673)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(52, 15)
        Me.Label106.TabIndex = 411
        Me.Label106.Text = "degrees"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label107.Location = New System.Drawing.Point(513, 673)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(64, 15)
        Me.Label107.TabIndex = 410
        Me.Label107.Text = "50 ohm @"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label108.Location = New System.Drawing.Point(390, 673)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(93, 15)
        Me.Label108.TabIndex = 409
        Me.Label108.Text = "1.4063 degrees"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label109.Location = New System.Drawing.Point(346, 673)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(23, 15)
        Me.Label109.TabIndex = 408
        Me.Label109.Text = "uH"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label110.Location = New System.Drawing.Point(221, 673)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(45, 15)
        Me.Label110.TabIndex = 407
        Me.Label110.Text = "metres"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label111.Location = New System.Drawing.Point(39, 673)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(83, 15)
        Me.Label111.TabIndex = 406
        Me.Label111.Text = "5th Director = "
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label105.Location = New System.Drawing.Point(625, 641)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(52, 15)
        Me.Label105.TabIndex = 405
        Me.Label105.Text = "degrees"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label104.Location = New System.Drawing.Point(513, 641)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 15)
        Me.Label104.TabIndex = 404
        Me.Label104.Text = "50 ohm @"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label103.Location = New System.Drawing.Point(390, 641)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(93, 15)
        Me.Label103.TabIndex = 403
        Me.Label103.Text = "2.8125 degrees"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label102.Location = New System.Drawing.Point(346, 641)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(23, 15)
        Me.Label102.TabIndex = 402
        Me.Label102.Text = "uH"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label100.Location = New System.Drawing.Point(221, 641)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(45, 15)
        Me.Label100.TabIndex = 401
        Me.Label100.Text = "metres"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label96.Location = New System.Drawing.Point(39, 641)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(83, 15)
        Me.Label96.TabIndex = 400
        Me.Label96.Text = "4th Director = "
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label87.Location = New System.Drawing.Point(620, 26)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(302, 15)
        Me.Label87.TabIndex = 399
        Me.Label87.Text = "Match on the hypotinuse angle of a right angle triangle"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label101.Location = New System.Drawing.Point(625, 607)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(52, 15)
        Me.Label101.TabIndex = 398
        Me.Label101.Text = "degrees"
        '
        'thirddirdynamic
        '
        Me.thirddirdynamic.AutoSize = True
        Me.thirddirdynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.thirddirdynamic.Location = New System.Drawing.Point(578, 607)
        Me.thirddirdynamic.Name = "thirddirdynamic"
        Me.thirddirdynamic.Size = New System.Drawing.Size(31, 15)
        Me.thirddirdynamic.TabIndex = 397
        Me.thirddirdynamic.Text = "------"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label99.Location = New System.Drawing.Point(513, 607)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(64, 15)
        Me.Label99.TabIndex = 396
        Me.Label99.Text = "50 ohm @"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label98.Location = New System.Drawing.Point(391, 607)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(86, 15)
        Me.Label98.TabIndex = 395
        Me.Label98.Text = "5.625 degrees"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label97.Location = New System.Drawing.Point(346, 607)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(23, 15)
        Me.Label97.TabIndex = 394
        Me.Label97.Text = "uH"
        '
        'thirddirind
        '
        Me.thirddirind.AutoSize = True
        Me.thirddirind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.thirddirind.Location = New System.Drawing.Point(284, 607)
        Me.thirddirind.Name = "thirddirind"
        Me.thirddirind.Size = New System.Drawing.Size(31, 15)
        Me.thirddirind.TabIndex = 393
        Me.thirddirind.Text = "------"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label88.Location = New System.Drawing.Point(221, 607)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(45, 15)
        Me.Label88.TabIndex = 392
        Me.Label88.Text = "metres"
        '
        'thirddirlength
        '
        Me.thirddirlength.AutoSize = True
        Me.thirddirlength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.thirddirlength.Location = New System.Drawing.Point(156, 607)
        Me.thirddirlength.Name = "thirddirlength"
        Me.thirddirlength.Size = New System.Drawing.Size(31, 15)
        Me.thirddirlength.TabIndex = 391
        Me.thirddirlength.Text = "------"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label86.Location = New System.Drawing.Point(39, 607)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(81, 15)
        Me.Label86.TabIndex = 390
        Me.Label86.Text = "3rd Director ="
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label95.Location = New System.Drawing.Point(897, 171)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(23, 15)
        Me.Label95.TabIndex = 389
        Me.Label95.Text = "nH"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label94.Location = New System.Drawing.Point(897, 145)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(23, 15)
        Me.Label94.TabIndex = 388
        Me.Label94.Text = "nH"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label93.Location = New System.Drawing.Point(897, 117)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(23, 15)
        Me.Label93.TabIndex = 387
        Me.Label93.Text = "nH"
        '
        'inductance3nH
        '
        Me.inductance3nH.AutoSize = True
        Me.inductance3nH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.inductance3nH.Location = New System.Drawing.Point(840, 171)
        Me.inductance3nH.Name = "inductance3nH"
        Me.inductance3nH.Size = New System.Drawing.Size(31, 15)
        Me.inductance3nH.TabIndex = 386
        Me.inductance3nH.Text = "------"
        '
        'inductance2nH
        '
        Me.inductance2nH.AutoSize = True
        Me.inductance2nH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.inductance2nH.Location = New System.Drawing.Point(840, 145)
        Me.inductance2nH.Name = "inductance2nH"
        Me.inductance2nH.Size = New System.Drawing.Size(31, 15)
        Me.inductance2nH.TabIndex = 385
        Me.inductance2nH.Text = "------"
        '
        'inductance1nH
        '
        Me.inductance1nH.AutoSize = True
        Me.inductance1nH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.inductance1nH.Location = New System.Drawing.Point(840, 117)
        Me.inductance1nH.Name = "inductance1nH"
        Me.inductance1nH.Size = New System.Drawing.Size(31, 15)
        Me.inductance1nH.TabIndex = 384
        Me.inductance1nH.Text = "------"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label92.Location = New System.Drawing.Point(793, 171)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(23, 15)
        Me.Label92.TabIndex = 383
        Me.Label92.Text = "uH"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label91.Location = New System.Drawing.Point(793, 145)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(23, 15)
        Me.Label91.TabIndex = 382
        Me.Label91.Text = "uH"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(793, 117)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(23, 15)
        Me.Label90.TabIndex = 381
        Me.Label90.Text = "uH"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(770, 55)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(106, 15)
        Me.Label89.TabIndex = 380
        Me.Label89.Text = "50 ohm Match Ind"
        '
        'inductance3
        '
        Me.inductance3.AutoSize = True
        Me.inductance3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.inductance3.Location = New System.Drawing.Point(745, 171)
        Me.inductance3.Name = "inductance3"
        Me.inductance3.Size = New System.Drawing.Size(31, 15)
        Me.inductance3.TabIndex = 379
        Me.inductance3.Text = "------"
        '
        'inductance2
        '
        Me.inductance2.AutoSize = True
        Me.inductance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.inductance2.Location = New System.Drawing.Point(746, 145)
        Me.inductance2.Name = "inductance2"
        Me.inductance2.Size = New System.Drawing.Size(31, 15)
        Me.inductance2.TabIndex = 378
        Me.inductance2.Text = "------"
        '
        'inductance1
        '
        Me.inductance1.AutoSize = True
        Me.inductance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.inductance1.Location = New System.Drawing.Point(746, 117)
        Me.inductance1.Name = "inductance1"
        Me.inductance1.Size = New System.Drawing.Size(31, 15)
        Me.inductance1.TabIndex = 377
        Me.inductance1.Text = "------"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label85.Location = New System.Drawing.Point(27, 767)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(0, 17)
        Me.Label85.TabIndex = 376
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label84.Location = New System.Drawing.Point(30, 750)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(0, 17)
        Me.Label84.TabIndex = 375
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label83.Location = New System.Drawing.Point(625, 572)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(52, 15)
        Me.Label83.TabIndex = 374
        Me.Label83.Text = "degrees"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label82.Location = New System.Drawing.Point(625, 542)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(52, 15)
        Me.Label82.TabIndex = 373
        Me.Label82.Text = "degrees"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label81.Location = New System.Drawing.Point(625, 510)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(52, 15)
        Me.Label81.TabIndex = 372
        Me.Label81.Text = "degrees"
        '
        'seconddirDynamic
        '
        Me.seconddirDynamic.AutoSize = True
        Me.seconddirDynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.seconddirDynamic.Location = New System.Drawing.Point(578, 572)
        Me.seconddirDynamic.Name = "seconddirDynamic"
        Me.seconddirDynamic.Size = New System.Drawing.Size(31, 15)
        Me.seconddirDynamic.TabIndex = 371
        Me.seconddirDynamic.Text = "------"
        '
        'firstDirDynamic
        '
        Me.firstDirDynamic.AutoSize = True
        Me.firstDirDynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.firstDirDynamic.Location = New System.Drawing.Point(578, 542)
        Me.firstDirDynamic.Name = "firstDirDynamic"
        Me.firstDirDynamic.Size = New System.Drawing.Size(31, 15)
        Me.firstDirDynamic.TabIndex = 370
        Me.firstDirDynamic.Text = "------"
        '
        'reflectorDynamic
        '
        Me.reflectorDynamic.AutoSize = True
        Me.reflectorDynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.reflectorDynamic.Location = New System.Drawing.Point(578, 510)
        Me.reflectorDynamic.Name = "reflectorDynamic"
        Me.reflectorDynamic.Size = New System.Drawing.Size(31, 15)
        Me.reflectorDynamic.TabIndex = 369
        Me.reflectorDynamic.Text = "------"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label80.Location = New System.Drawing.Point(476, 482)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(448, 15)
        Me.Label80.TabIndex = 368
        Me.Label80.Text = "Antenna Analyser impedance vector and Inductive Reactance ( each side ) Values"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label79.Location = New System.Drawing.Point(390, 510)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(76, 15)
        Me.Label79.TabIndex = 367
        Me.Label79.Text = "180 degrees"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label73.Location = New System.Drawing.Point(513, 510)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 15)
        Me.Label73.TabIndex = 366
        Me.Label73.Text = "50 ohm @ "
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label72.Location = New System.Drawing.Point(513, 572)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(67, 15)
        Me.Label72.TabIndex = 365
        Me.Label72.Text = "50 ohm @ "
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label69.Location = New System.Drawing.Point(513, 542)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(67, 15)
        Me.Label69.TabIndex = 364
        Me.Label69.Text = "50 ohm @ "
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label68.Location = New System.Drawing.Point(222, 449)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(567, 15)
        Me.Label68.TabIndex = 363
        Me.Label68.Text = "Each side additional directional beam antenna reflector and 1st, 2nd, 3rd, 4th and" &
    " 5th director elements"
        '
        'firstdirectorInd
        '
        Me.firstdirectorInd.AutoSize = True
        Me.firstdirectorInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.firstdirectorInd.Location = New System.Drawing.Point(284, 542)
        Me.firstdirectorInd.Name = "firstdirectorInd"
        Me.firstdirectorInd.Size = New System.Drawing.Size(31, 15)
        Me.firstdirectorInd.TabIndex = 362
        Me.firstdirectorInd.Text = "------"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label78.Location = New System.Drawing.Point(391, 572)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(86, 15)
        Me.Label78.TabIndex = 361
        Me.Label78.Text = "11.25 degrees"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(391, 542)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(79, 15)
        Me.Label77.TabIndex = 360
        Me.Label77.Text = "22.5 degrees"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label76.Location = New System.Drawing.Point(391, 482)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(57, 15)
        Me.Label76.TabIndex = 359
        Me.Label76.Text = "Beam +/-"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label75.Location = New System.Drawing.Point(346, 572)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(23, 15)
        Me.Label75.TabIndex = 358
        Me.Label75.Text = "uH"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(346, 542)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 15)
        Me.Label74.TabIndex = 357
        Me.Label74.Text = "uH"
        '
        'secondDirInd
        '
        Me.secondDirInd.AutoSize = True
        Me.secondDirInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.secondDirInd.Location = New System.Drawing.Point(284, 572)
        Me.secondDirInd.Name = "secondDirInd"
        Me.secondDirInd.Size = New System.Drawing.Size(31, 15)
        Me.secondDirInd.TabIndex = 356
        Me.secondDirInd.Text = "------"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label71.Location = New System.Drawing.Point(221, 572)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(45, 15)
        Me.Label71.TabIndex = 355
        Me.Label71.Text = "metres"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label70.Location = New System.Drawing.Point(221, 542)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 15)
        Me.Label70.TabIndex = 354
        Me.Label70.Text = "metres"
        '
        'secondDirLength
        '
        Me.secondDirLength.AutoSize = True
        Me.secondDirLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.secondDirLength.Location = New System.Drawing.Point(156, 574)
        Me.secondDirLength.Name = "secondDirLength"
        Me.secondDirLength.Size = New System.Drawing.Size(31, 15)
        Me.secondDirLength.TabIndex = 353
        Me.secondDirLength.Text = "------"
        '
        'firstDirLength
        '
        Me.firstDirLength.AutoSize = True
        Me.firstDirLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.firstDirLength.Location = New System.Drawing.Point(156, 543)
        Me.firstDirLength.Name = "firstDirLength"
        Me.firstDirLength.Size = New System.Drawing.Size(31, 15)
        Me.firstDirLength.TabIndex = 352
        Me.firstDirLength.Text = "------"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label67.Location = New System.Drawing.Point(39, 574)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(84, 15)
        Me.Label67.TabIndex = 351
        Me.Label67.Text = "2nd Director ="
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(39, 543)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 15)
        Me.Label66.TabIndex = 350
        Me.Label66.Text = "1st Director ="
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label65.Location = New System.Drawing.Point(346, 510)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(23, 15)
        Me.Label65.TabIndex = 349
        Me.Label65.Text = "uH"
        '
        'reflectorInd
        '
        Me.reflectorInd.AutoSize = True
        Me.reflectorInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.reflectorInd.Location = New System.Drawing.Point(284, 510)
        Me.reflectorInd.Name = "reflectorInd"
        Me.reflectorInd.Size = New System.Drawing.Size(31, 15)
        Me.reflectorInd.TabIndex = 348
        Me.reflectorInd.Text = "------"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label64.Location = New System.Drawing.Point(221, 510)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 15)
        Me.Label64.TabIndex = 347
        Me.Label64.Text = "metres"
        '
        'reflectorSide
        '
        Me.reflectorSide.AutoSize = True
        Me.reflectorSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.reflectorSide.Location = New System.Drawing.Point(156, 510)
        Me.reflectorSide.Name = "reflectorSide"
        Me.reflectorSide.Size = New System.Drawing.Size(31, 15)
        Me.reflectorSide.TabIndex = 346
        Me.reflectorSide.Text = "------"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label63.Location = New System.Drawing.Point(34, 854)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 17)
        Me.Label63.TabIndex = 345
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label62.Location = New System.Drawing.Point(39, 510)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(109, 15)
        Me.Label62.TabIndex = 344
        Me.Label62.Text = "Reflector design  ="
        '
        'sixhundredCrossERP
        '
        Me.sixhundredCrossERP.AutoSize = True
        Me.sixhundredCrossERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sixhundredCrossERP.Location = New System.Drawing.Point(846, 412)
        Me.sixhundredCrossERP.Name = "sixhundredCrossERP"
        Me.sixhundredCrossERP.Size = New System.Drawing.Size(31, 15)
        Me.sixhundredCrossERP.TabIndex = 343
        Me.sixhundredCrossERP.Text = "------"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(789, 412)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(23, 15)
        Me.Label61.TabIndex = 342
        Me.Label61.Text = "uH"
        '
        'sixhundredCrossInd
        '
        Me.sixhundredCrossInd.AutoSize = True
        Me.sixhundredCrossInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sixhundredCrossInd.Location = New System.Drawing.Point(727, 412)
        Me.sixhundredCrossInd.Name = "sixhundredCrossInd"
        Me.sixhundredCrossInd.Size = New System.Drawing.Size(31, 15)
        Me.sixhundredCrossInd.TabIndex = 341
        Me.sixhundredCrossInd.Text = "------"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(664, 412)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 15)
        Me.Label60.TabIndex = 340
        Me.Label60.Text = "metres"
        '
        'sixhundredCross
        '
        Me.sixhundredCross.AutoSize = True
        Me.sixhundredCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sixhundredCross.Location = New System.Drawing.Point(599, 412)
        Me.sixhundredCross.Name = "sixhundredCross"
        Me.sixhundredCross.Size = New System.Drawing.Size(31, 15)
        Me.sixhundredCross.TabIndex = 339
        Me.sixhundredCross.Text = "------"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(476, 412)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 15)
        Me.Label59.TabIndex = 338
        Me.Label59.Text = "600 ohm cross"
        '
        'sixhundredERP
        '
        Me.sixhundredERP.AutoSize = True
        Me.sixhundredERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sixhundredERP.Location = New System.Drawing.Point(410, 412)
        Me.sixhundredERP.Name = "sixhundredERP"
        Me.sixhundredERP.Size = New System.Drawing.Size(31, 15)
        Me.sixhundredERP.TabIndex = 337
        Me.sixhundredERP.Text = "------"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(364, 412)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 15)
        Me.Label58.TabIndex = 336
        Me.Label58.Text = "uH"
        '
        'sixhundredDipoleInd
        '
        Me.sixhundredDipoleInd.AutoSize = True
        Me.sixhundredDipoleInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sixhundredDipoleInd.Location = New System.Drawing.Point(310, 412)
        Me.sixhundredDipoleInd.Name = "sixhundredDipoleInd"
        Me.sixhundredDipoleInd.Size = New System.Drawing.Size(31, 15)
        Me.sixhundredDipoleInd.TabIndex = 335
        Me.sixhundredDipoleInd.Text = "------"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(249, 412)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(45, 15)
        Me.Label57.TabIndex = 334
        Me.Label57.Text = "metres"
        '
        'sixhundreddipole
        '
        Me.sixhundreddipole.AutoSize = True
        Me.sixhundreddipole.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sixhundreddipole.Location = New System.Drawing.Point(184, 412)
        Me.sixhundreddipole.Name = "sixhundreddipole"
        Me.sixhundreddipole.Size = New System.Drawing.Size(31, 15)
        Me.sixhundreddipole.TabIndex = 333
        Me.sixhundreddipole.Text = "------"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label56.Location = New System.Drawing.Point(61, 412)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(93, 15)
        Me.Label56.TabIndex = 332
        Me.Label56.Text = "600 ohm dipole"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(789, 380)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(23, 15)
        Me.Label55.TabIndex = 331
        Me.Label55.Text = "uH"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(789, 351)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(23, 15)
        Me.Label54.TabIndex = 330
        Me.Label54.Text = "uH"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(789, 319)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(23, 15)
        Me.Label53.TabIndex = 329
        Me.Label53.Text = "uH"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(789, 289)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(23, 15)
        Me.Label52.TabIndex = 328
        Me.Label52.Text = "uH"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(789, 254)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(23, 15)
        Me.Label51.TabIndex = 327
        Me.Label51.Text = "uH"
        '
        'fourfivedipolecrossInd
        '
        Me.fourfivedipolecrossInd.AutoSize = True
        Me.fourfivedipolecrossInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfivedipolecrossInd.Location = New System.Drawing.Point(727, 380)
        Me.fourfivedipolecrossInd.Name = "fourfivedipolecrossInd"
        Me.fourfivedipolecrossInd.Size = New System.Drawing.Size(31, 15)
        Me.fourfivedipolecrossInd.TabIndex = 326
        Me.fourfivedipolecrossInd.Text = "------"
        '
        'threedipolecrossInd
        '
        Me.threedipolecrossInd.AutoSize = True
        Me.threedipolecrossInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.threedipolecrossInd.Location = New System.Drawing.Point(727, 351)
        Me.threedipolecrossInd.Name = "threedipolecrossInd"
        Me.threedipolecrossInd.Size = New System.Drawing.Size(31, 15)
        Me.threedipolecrossInd.TabIndex = 325
        Me.threedipolecrossInd.Text = "------"
        '
        'onefivedipolecrossInd
        '
        Me.onefivedipolecrossInd.AutoSize = True
        Me.onefivedipolecrossInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.onefivedipolecrossInd.Location = New System.Drawing.Point(727, 319)
        Me.onefivedipolecrossInd.Name = "onefivedipolecrossInd"
        Me.onefivedipolecrossInd.Size = New System.Drawing.Size(31, 15)
        Me.onefivedipolecrossInd.TabIndex = 324
        Me.onefivedipolecrossInd.Text = "------"
        '
        'sevenfivedipolecrossInd
        '
        Me.sevenfivedipolecrossInd.AutoSize = True
        Me.sevenfivedipolecrossInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.sevenfivedipolecrossInd.Location = New System.Drawing.Point(727, 289)
        Me.sevenfivedipolecrossInd.Name = "sevenfivedipolecrossInd"
        Me.sevenfivedipolecrossInd.Size = New System.Drawing.Size(31, 15)
        Me.sevenfivedipolecrossInd.TabIndex = 323
        Me.sevenfivedipolecrossInd.Text = "------"
        '
        'fivedipolecrossInd
        '
        Me.fivedipolecrossInd.AutoSize = True
        Me.fivedipolecrossInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fivedipolecrossInd.Location = New System.Drawing.Point(727, 254)
        Me.fivedipolecrossInd.Name = "fivedipolecrossInd"
        Me.fivedipolecrossInd.Size = New System.Drawing.Size(31, 15)
        Me.fivedipolecrossInd.TabIndex = 322
        Me.fivedipolecrossInd.Text = "------"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(364, 380)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 15)
        Me.Label50.TabIndex = 321
        Me.Label50.Text = "uH"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(364, 351)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(23, 15)
        Me.Label49.TabIndex = 320
        Me.Label49.Text = "uH"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(364, 319)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 15)
        Me.Label48.TabIndex = 319
        Me.Label48.Text = "uH"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(364, 289)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(23, 15)
        Me.Label47.TabIndex = 318
        Me.Label47.Text = "uH"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(364, 254)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 15)
        Me.Label46.TabIndex = 317
        Me.Label46.Text = "uH"
        '
        'fourfivedipoleInd
        '
        Me.fourfivedipoleInd.AutoSize = True
        Me.fourfivedipoleInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfivedipoleInd.Location = New System.Drawing.Point(310, 380)
        Me.fourfivedipoleInd.Name = "fourfivedipoleInd"
        Me.fourfivedipoleInd.Size = New System.Drawing.Size(31, 15)
        Me.fourfivedipoleInd.TabIndex = 316
        Me.fourfivedipoleInd.Text = "------"
        '
        'threedipoleInd
        '
        Me.threedipoleInd.AutoSize = True
        Me.threedipoleInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.threedipoleInd.Location = New System.Drawing.Point(310, 351)
        Me.threedipoleInd.Name = "threedipoleInd"
        Me.threedipoleInd.Size = New System.Drawing.Size(31, 15)
        Me.threedipoleInd.TabIndex = 315
        Me.threedipoleInd.Text = "------"
        '
        'onefivedipoleInd
        '
        Me.onefivedipoleInd.AutoSize = True
        Me.onefivedipoleInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.onefivedipoleInd.Location = New System.Drawing.Point(310, 319)
        Me.onefivedipoleInd.Name = "onefivedipoleInd"
        Me.onefivedipoleInd.Size = New System.Drawing.Size(31, 15)
        Me.onefivedipoleInd.TabIndex = 314
        Me.onefivedipoleInd.Text = "------"
        '
        'seventyfivedipoleInd
        '
        Me.seventyfivedipoleInd.AutoSize = True
        Me.seventyfivedipoleInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.seventyfivedipoleInd.Location = New System.Drawing.Point(310, 289)
        Me.seventyfivedipoleInd.Name = "seventyfivedipoleInd"
        Me.seventyfivedipoleInd.Size = New System.Drawing.Size(31, 15)
        Me.seventyfivedipoleInd.TabIndex = 313
        Me.seventyfivedipoleInd.Text = "------"
        '
        'fiftydipoleInd
        '
        Me.fiftydipoleInd.AutoSize = True
        Me.fiftydipoleInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fiftydipoleInd.Location = New System.Drawing.Point(310, 255)
        Me.fiftydipoleInd.Name = "fiftydipoleInd"
        Me.fiftydipoleInd.Size = New System.Drawing.Size(31, 15)
        Me.fiftydipoleInd.TabIndex = 312
        Me.fiftydipoleInd.Text = "------"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(476, 351)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(88, 15)
        Me.Label45.TabIndex = 311
        Me.Label45.Text = "300 ohm cross"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(476, 319)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 15)
        Me.Label44.TabIndex = 310
        Me.Label44.Text = "150 ohm cross"
        '
        'fourfiveCrossERP
        '
        Me.fourfiveCrossERP.AutoSize = True
        Me.fourfiveCrossERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfiveCrossERP.Location = New System.Drawing.Point(846, 380)
        Me.fourfiveCrossERP.Name = "fourfiveCrossERP"
        Me.fourfiveCrossERP.Size = New System.Drawing.Size(31, 15)
        Me.fourfiveCrossERP.TabIndex = 309
        Me.fourfiveCrossERP.Text = "------"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(664, 380)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 15)
        Me.Label42.TabIndex = 308
        Me.Label42.Text = "metres"
        '
        'fourfiveCross
        '
        Me.fourfiveCross.AutoSize = True
        Me.fourfiveCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfiveCross.Location = New System.Drawing.Point(599, 380)
        Me.fourfiveCross.Name = "fourfiveCross"
        Me.fourfiveCross.Size = New System.Drawing.Size(31, 15)
        Me.fourfiveCross.TabIndex = 307
        Me.fourfiveCross.Text = "------"
        '
        'threeCrossERP
        '
        Me.threeCrossERP.AutoSize = True
        Me.threeCrossERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.threeCrossERP.Location = New System.Drawing.Point(846, 351)
        Me.threeCrossERP.Name = "threeCrossERP"
        Me.threeCrossERP.Size = New System.Drawing.Size(31, 15)
        Me.threeCrossERP.TabIndex = 306
        Me.threeCrossERP.Text = "------"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(664, 351)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 15)
        Me.Label41.TabIndex = 305
        Me.Label41.Text = "metres"
        '
        'threeCross
        '
        Me.threeCross.AutoSize = True
        Me.threeCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.threeCross.Location = New System.Drawing.Point(599, 351)
        Me.threeCross.Name = "threeCross"
        Me.threeCross.Size = New System.Drawing.Size(31, 15)
        Me.threeCross.TabIndex = 304
        Me.threeCross.Text = "------"
        '
        'fourfiftyCross
        '
        Me.fourfiftyCross.AutoSize = True
        Me.fourfiftyCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfiftyCross.Location = New System.Drawing.Point(476, 380)
        Me.fourfiftyCross.Name = "fourfiftyCross"
        Me.fourfiftyCross.Size = New System.Drawing.Size(88, 15)
        Me.fourfiftyCross.TabIndex = 303
        Me.fourfiftyCross.Text = "450 ohm cross"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label43.Location = New System.Drawing.Point(664, 319)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 15)
        Me.Label43.TabIndex = 302
        Me.Label43.Text = "metres"
        '
        'onefiftyCrossERP
        '
        Me.onefiftyCrossERP.AutoSize = True
        Me.onefiftyCrossERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.onefiftyCrossERP.Location = New System.Drawing.Point(846, 319)
        Me.onefiftyCrossERP.Name = "onefiftyCrossERP"
        Me.onefiftyCrossERP.Size = New System.Drawing.Size(31, 15)
        Me.onefiftyCrossERP.TabIndex = 301
        Me.onefiftyCrossERP.Text = "------"
        '
        'onefiftyCross
        '
        Me.onefiftyCross.AutoSize = True
        Me.onefiftyCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.onefiftyCross.Location = New System.Drawing.Point(599, 319)
        Me.onefiftyCross.Name = "onefiftyCross"
        Me.onefiftyCross.Size = New System.Drawing.Size(31, 15)
        Me.onefiftyCross.TabIndex = 300
        Me.onefiftyCross.Text = "------"
        '
        'seventyfiveCrossERP
        '
        Me.seventyfiveCrossERP.AutoSize = True
        Me.seventyfiveCrossERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.seventyfiveCrossERP.Location = New System.Drawing.Point(846, 289)
        Me.seventyfiveCrossERP.Name = "seventyfiveCrossERP"
        Me.seventyfiveCrossERP.Size = New System.Drawing.Size(31, 15)
        Me.seventyfiveCrossERP.TabIndex = 299
        Me.seventyfiveCrossERP.Text = "------"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.label40.Location = New System.Drawing.Point(664, 289)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(45, 15)
        Me.label40.TabIndex = 298
        Me.label40.Text = "metres"
        '
        'seventyfiveCross
        '
        Me.seventyfiveCross.AutoSize = True
        Me.seventyfiveCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.seventyfiveCross.Location = New System.Drawing.Point(599, 289)
        Me.seventyfiveCross.Name = "seventyfiveCross"
        Me.seventyfiveCross.Size = New System.Drawing.Size(31, 15)
        Me.seventyfiveCross.TabIndex = 297
        Me.seventyfiveCross.Text = "------"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(476, 289)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(81, 15)
        Me.Label39.TabIndex = 296
        Me.Label39.Text = "75 ohm cross"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label38.Location = New System.Drawing.Point(476, 225)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(189, 15)
        Me.Label38.TabIndex = 295
        Me.Label38.Text = "each cross dipole side leg length "
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(834, 225)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 15)
        Me.Label36.TabIndex = 294
        Me.Label36.Text = "E.R.P. eff dB"
        '
        'fiftyCrossERP
        '
        Me.fiftyCrossERP.AutoSize = True
        Me.fiftyCrossERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fiftyCrossERP.Location = New System.Drawing.Point(846, 254)
        Me.fiftyCrossERP.Name = "fiftyCrossERP"
        Me.fiftyCrossERP.Size = New System.Drawing.Size(31, 15)
        Me.fiftyCrossERP.TabIndex = 293
        Me.fiftyCrossERP.Text = "------"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(664, 255)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 15)
        Me.Label37.TabIndex = 292
        Me.Label37.Text = "metres"
        '
        'fiftyCross
        '
        Me.fiftyCross.AutoSize = True
        Me.fiftyCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fiftyCross.Location = New System.Drawing.Point(599, 255)
        Me.fiftyCross.Name = "fiftyCross"
        Me.fiftyCross.Size = New System.Drawing.Size(31, 15)
        Me.fiftyCross.TabIndex = 291
        Me.fiftyCross.Text = "------"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(476, 255)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(81, 15)
        Me.Label35.TabIndex = 290
        Me.Label35.Text = "50 ohm cross"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(249, 380)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 15)
        Me.Label34.TabIndex = 289
        Me.Label34.Text = "metres"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(249, 351)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 15)
        Me.Label33.TabIndex = 288
        Me.Label33.Text = "metres"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(249, 319)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 15)
        Me.Label31.TabIndex = 287
        Me.Label31.Text = "metres"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(249, 289)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 15)
        Me.Label29.TabIndex = 286
        Me.Label29.Text = "metres"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(249, 255)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 15)
        Me.Label27.TabIndex = 285
        Me.Label27.Text = "metres"
        '
        'fourfiveERP
        '
        Me.fourfiveERP.AutoSize = True
        Me.fourfiveERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfiveERP.Location = New System.Drawing.Point(409, 380)
        Me.fourfiveERP.Name = "fourfiveERP"
        Me.fourfiveERP.Size = New System.Drawing.Size(31, 15)
        Me.fourfiveERP.TabIndex = 284
        Me.fourfiveERP.Text = "------"
        '
        'threeERP
        '
        Me.threeERP.AutoSize = True
        Me.threeERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.threeERP.Location = New System.Drawing.Point(410, 351)
        Me.threeERP.Name = "threeERP"
        Me.threeERP.Size = New System.Drawing.Size(31, 15)
        Me.threeERP.TabIndex = 283
        Me.threeERP.Text = "------"
        '
        'onefiftyERP
        '
        Me.onefiftyERP.AutoSize = True
        Me.onefiftyERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.onefiftyERP.Location = New System.Drawing.Point(409, 319)
        Me.onefiftyERP.Name = "onefiftyERP"
        Me.onefiftyERP.Size = New System.Drawing.Size(31, 15)
        Me.onefiftyERP.TabIndex = 282
        Me.onefiftyERP.Text = "------"
        '
        'seventyfiveERP
        '
        Me.seventyfiveERP.AutoSize = True
        Me.seventyfiveERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.seventyfiveERP.Location = New System.Drawing.Point(409, 289)
        Me.seventyfiveERP.Name = "seventyfiveERP"
        Me.seventyfiveERP.Size = New System.Drawing.Size(31, 15)
        Me.seventyfiveERP.TabIndex = 281
        Me.seventyfiveERP.Text = "------"
        '
        'fiftyERP
        '
        Me.fiftyERP.AutoSize = True
        Me.fiftyERP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fiftyERP.Location = New System.Drawing.Point(409, 255)
        Me.fiftyERP.Name = "fiftyERP"
        Me.fiftyERP.Size = New System.Drawing.Size(31, 15)
        Me.fiftyERP.TabIndex = 280
        Me.fiftyERP.Text = "------"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(391, 225)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 15)
        Me.Label24.TabIndex = 279
        Me.Label24.Text = "E.R.P. eff dB"
        '
        'fourfifty
        '
        Me.fourfifty.AutoSize = True
        Me.fourfifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fourfifty.Location = New System.Drawing.Point(184, 380)
        Me.fourfifty.Name = "fourfifty"
        Me.fourfifty.Size = New System.Drawing.Size(31, 15)
        Me.fourfifty.TabIndex = 278
        Me.fourfifty.Text = "------"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(61, 380)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(93, 15)
        Me.Label32.TabIndex = 277
        Me.Label32.Text = "450 ohm dipole"
        '
        'threehundred
        '
        Me.threehundred.AutoSize = True
        Me.threehundred.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.threehundred.Location = New System.Drawing.Point(184, 351)
        Me.threehundred.Name = "threehundred"
        Me.threehundred.Size = New System.Drawing.Size(31, 15)
        Me.threehundred.TabIndex = 276
        Me.threehundred.Text = "------"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(61, 351)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 15)
        Me.Label30.TabIndex = 275
        Me.Label30.Text = "300 ohm dipole"
        '
        'onefifty
        '
        Me.onefifty.AutoSize = True
        Me.onefifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.onefifty.Location = New System.Drawing.Point(184, 319)
        Me.onefifty.Name = "onefifty"
        Me.onefifty.Size = New System.Drawing.Size(31, 15)
        Me.onefifty.TabIndex = 274
        Me.onefifty.Text = "------"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(61, 319)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(93, 15)
        Me.Label28.TabIndex = 273
        Me.Label28.Text = "150 ohm dipole"
        '
        'seventyfive
        '
        Me.seventyfive.AutoSize = True
        Me.seventyfive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.seventyfive.Location = New System.Drawing.Point(184, 289)
        Me.seventyfive.Name = "seventyfive"
        Me.seventyfive.Size = New System.Drawing.Size(31, 15)
        Me.seventyfive.TabIndex = 272
        Me.seventyfive.Text = "------"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(61, 289)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 15)
        Me.Label26.TabIndex = 271
        Me.Label26.Text = "75 ohm dipole"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(61, 225)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(137, 15)
        Me.Label25.TabIndex = 270
        Me.Label25.Text = "each dipole side length "
        '
        'fifty
        '
        Me.fifty.AutoSize = True
        Me.fifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.fifty.Location = New System.Drawing.Point(184, 255)
        Me.fifty.Name = "fifty"
        Me.fifty.Size = New System.Drawing.Size(31, 15)
        Me.fifty.TabIndex = 269
        Me.fifty.Text = "------"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(61, 255)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 15)
        Me.Label23.TabIndex = 268
        Me.Label23.Text = "50 ohm dipole"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(34, 824)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 17)
        Me.Label19.TabIndex = 267
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(30, 784)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 17)
        Me.Label15.TabIndex = 266
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(4, 716)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 17)
        Me.Label14.TabIndex = 265
        Me.Label14.Text = "Technical :-"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(360, 174)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 15)
        Me.Label22.TabIndex = 264
        Me.Label22.Text = "uH"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(360, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 15)
        Me.Label21.TabIndex = 263
        Me.Label21.Text = "uH"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(360, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 15)
        Me.Label20.TabIndex = 262
        Me.Label20.Text = "uH"
        '
        'WireInd3
        '
        Me.WireInd3.AutoSize = True
        Me.WireInd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.WireInd3.Location = New System.Drawing.Point(303, 174)
        Me.WireInd3.Name = "WireInd3"
        Me.WireInd3.Size = New System.Drawing.Size(31, 15)
        Me.WireInd3.TabIndex = 261
        Me.WireInd3.Text = "------"
        '
        'WireInd2
        '
        Me.WireInd2.AutoSize = True
        Me.WireInd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.WireInd2.Location = New System.Drawing.Point(303, 148)
        Me.WireInd2.Name = "WireInd2"
        Me.WireInd2.Size = New System.Drawing.Size(31, 15)
        Me.WireInd2.TabIndex = 260
        Me.WireInd2.Text = "------"
        '
        'WireInd1
        '
        Me.WireInd1.AutoSize = True
        Me.WireInd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.WireInd1.Location = New System.Drawing.Point(303, 120)
        Me.WireInd1.Name = "WireInd1"
        Me.WireInd1.Size = New System.Drawing.Size(31, 15)
        Me.WireInd1.TabIndex = 259
        Me.WireInd1.Text = "------"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(298, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 15)
        Me.Label13.TabIndex = 258
        Me.Label13.Text = "Wire inductance"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(680, 171)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 15)
        Me.Label18.TabIndex = 257
        Me.Label18.Text = "pF"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(680, 145)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 15)
        Me.Label17.TabIndex = 256
        Me.Label17.Text = "pF"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(680, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 15)
        Me.Label16.TabIndex = 255
        Me.Label16.Text = "pF"
        '
        'cap3
        '
        Me.cap3.AutoSize = True
        Me.cap3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cap3.Location = New System.Drawing.Point(620, 171)
        Me.cap3.Name = "cap3"
        Me.cap3.Size = New System.Drawing.Size(31, 15)
        Me.cap3.TabIndex = 254
        Me.cap3.Text = "------"
        '
        'cap2
        '
        Me.cap2.AutoSize = True
        Me.cap2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cap2.Location = New System.Drawing.Point(620, 145)
        Me.cap2.Name = "cap2"
        Me.cap2.Size = New System.Drawing.Size(31, 15)
        Me.cap2.TabIndex = 253
        Me.cap2.Text = "------"
        '
        'cap1
        '
        Me.cap1.AutoSize = True
        Me.cap1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cap1.Location = New System.Drawing.Point(620, 117)
        Me.cap1.Name = "cap1"
        Me.cap1.Size = New System.Drawing.Size(31, 15)
        Me.cap1.TabIndex = 252
        Me.cap1.Text = "------"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(609, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 15)
        Me.Label12.TabIndex = 251
        Me.Label12.Text = "50 ohm Match Cap"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(475, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 15)
        Me.Label11.TabIndex = 250
        Me.Label11.Text = "Ohms"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(475, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 15)
        Me.Label10.TabIndex = 249
        Me.Label10.Text = "Ohms"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(475, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 15)
        Me.Label9.TabIndex = 248
        Me.Label9.Text = "Ohms"
        '
        'XL3
        '
        Me.XL3.AutoSize = True
        Me.XL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.XL3.Location = New System.Drawing.Point(422, 176)
        Me.XL3.Name = "XL3"
        Me.XL3.Size = New System.Drawing.Size(31, 15)
        Me.XL3.TabIndex = 247
        Me.XL3.Text = "------"
        '
        'XL2
        '
        Me.XL2.AutoSize = True
        Me.XL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.XL2.Location = New System.Drawing.Point(422, 150)
        Me.XL2.Name = "XL2"
        Me.XL2.Size = New System.Drawing.Size(31, 15)
        Me.XL2.TabIndex = 246
        Me.XL2.Text = "------"
        '
        'XL1
        '
        Me.XL1.AutoSize = True
        Me.XL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.XL1.Location = New System.Drawing.Point(422, 122)
        Me.XL1.Name = "XL1"
        Me.XL1.Size = New System.Drawing.Size(31, 15)
        Me.XL1.TabIndex = 245
        Me.XL1.Text = "------"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(415, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 15)
        Me.Label8.TabIndex = 244
        Me.Label8.Text = "Antenna Reactance"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(222, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 15)
        Me.Label7.TabIndex = 243
        Me.Label7.Text = "metres"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(222, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 15)
        Me.Label6.TabIndex = 242
        Me.Label6.Text = "metres"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(222, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 15)
        Me.Label5.TabIndex = 241
        Me.Label5.Text = "metres"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(30, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 15)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "full wave length"
        '
        'Sum3
        '
        Me.Sum3.AutoSize = True
        Me.Sum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Sum3.Location = New System.Drawing.Point(157, 171)
        Me.Sum3.Name = "Sum3"
        Me.Sum3.Size = New System.Drawing.Size(31, 15)
        Me.Sum3.TabIndex = 239
        Me.Sum3.Text = "------"
        '
        'Sum2
        '
        Me.Sum2.AutoSize = True
        Me.Sum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Sum2.Location = New System.Drawing.Point(157, 145)
        Me.Sum2.Name = "Sum2"
        Me.Sum2.Size = New System.Drawing.Size(31, 15)
        Me.Sum2.TabIndex = 238
        Me.Sum2.Text = "------"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(30, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 237
        Me.Label4.Text = "1/2 wave length"
        '
        'freq1
        '
        Me.freq1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.freq1.Location = New System.Drawing.Point(155, 47)
        Me.freq1.Name = "freq1"
        Me.freq1.Size = New System.Drawing.Size(100, 23)
        Me.freq1.TabIndex = 236
        '
        'calbtn
        '
        Me.calbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.calbtn.Location = New System.Drawing.Point(155, 12)
        Me.calbtn.Name = "calbtn"
        Me.calbtn.Size = New System.Drawing.Size(100, 29)
        Me.calbtn.TabIndex = 235
        Me.calbtn.Text = "Calculate"
        Me.calbtn.UseVisualStyleBackColor = True
        '
        'clear_btn
        '
        Me.clear_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.clear_btn.Location = New System.Drawing.Point(318, 12)
        Me.clear_btn.Name = "clear_btn"
        Me.clear_btn.Size = New System.Drawing.Size(130, 29)
        Me.clear_btn.TabIndex = 234
        Me.clear_btn.Text = "Clear all Values"
        Me.clear_btn.UseVisualStyleBackColor = True
        '
        'Sum1
        '
        Me.Sum1.AutoSize = True
        Me.Sum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Sum1.Location = New System.Drawing.Point(157, 117)
        Me.Sum1.Name = "Sum1"
        Me.Sum1.Size = New System.Drawing.Size(31, 15)
        Me.Sum1.TabIndex = 233
        Me.Sum1.Text = "------"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(30, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 232
        Me.Label3.Text = "1/4 wave length"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(34, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 231
        Me.Label1.Text = "frequency ""MHz"""
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label141.Location = New System.Drawing.Point(34, 959)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(0, 17)
        Me.Label141.TabIndex = 457
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label142.Location = New System.Drawing.Point(34, 932)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(0, 17)
        Me.Label142.TabIndex = 458
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(74, 753)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox4.Size = New System.Drawing.Size(797, 220)
        Me.RichTextBox4.TabIndex = 463
        Me.RichTextBox4.Text = ""
        '
        'Form2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(934, 985)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.inductance4nH)
        Me.Controls.Add(Me.inductance4)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.cap4)
        Me.Controls.Add(Me.Wave3_erp)
        Me.Controls.Add(Me.Wave2_erp)
        Me.Controls.Add(Me.Wave1_erp)
        Me.Controls.Add(Me.Wave4_erp)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.WireInd4)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.XL4)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Sum4)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.fifthdirDynamic)
        Me.Controls.Add(Me.fifthdirInd)
        Me.Controls.Add(Me.fifthdirlength)
        Me.Controls.Add(Me.fourthdirDynamic)
        Me.Controls.Add(Me.fourthdirInd)
        Me.Controls.Add(Me.fourthdirlength)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.thirddirdynamic)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.thirddirind)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.thirddirlength)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.inductance3nH)
        Me.Controls.Add(Me.inductance2nH)
        Me.Controls.Add(Me.inductance1nH)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.inductance3)
        Me.Controls.Add(Me.inductance2)
        Me.Controls.Add(Me.inductance1)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.seconddirDynamic)
        Me.Controls.Add(Me.firstDirDynamic)
        Me.Controls.Add(Me.reflectorDynamic)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.firstdirectorInd)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.secondDirInd)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.secondDirLength)
        Me.Controls.Add(Me.firstDirLength)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.reflectorInd)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.reflectorSide)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.sixhundredCrossERP)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.sixhundredCrossInd)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.sixhundredCross)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.sixhundredERP)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.sixhundredDipoleInd)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.sixhundreddipole)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.fourfivedipolecrossInd)
        Me.Controls.Add(Me.threedipolecrossInd)
        Me.Controls.Add(Me.onefivedipolecrossInd)
        Me.Controls.Add(Me.sevenfivedipolecrossInd)
        Me.Controls.Add(Me.fivedipolecrossInd)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.fourfivedipoleInd)
        Me.Controls.Add(Me.threedipoleInd)
        Me.Controls.Add(Me.onefivedipoleInd)
        Me.Controls.Add(Me.seventyfivedipoleInd)
        Me.Controls.Add(Me.fiftydipoleInd)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.fourfiveCrossERP)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.fourfiveCross)
        Me.Controls.Add(Me.threeCrossERP)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.threeCross)
        Me.Controls.Add(Me.fourfiftyCross)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.onefiftyCrossERP)
        Me.Controls.Add(Me.onefiftyCross)
        Me.Controls.Add(Me.seventyfiveCrossERP)
        Me.Controls.Add(Me.label40)
        Me.Controls.Add(Me.seventyfiveCross)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.fiftyCrossERP)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.fiftyCross)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.fourfiveERP)
        Me.Controls.Add(Me.threeERP)
        Me.Controls.Add(Me.onefiftyERP)
        Me.Controls.Add(Me.seventyfiveERP)
        Me.Controls.Add(Me.fiftyERP)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.fourfifty)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.threehundred)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.onefifty)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.seventyfive)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.fifty)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.WireInd3)
        Me.Controls.Add(Me.WireInd2)
        Me.Controls.Add(Me.WireInd1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cap3)
        Me.Controls.Add(Me.cap2)
        Me.Controls.Add(Me.cap1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.XL3)
        Me.Controls.Add(Me.XL2)
        Me.Controls.Add(Me.XL1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Sum3)
        Me.Controls.Add(Me.Sum2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.freq1)
        Me.Controls.Add(Me.calbtn)
        Me.Controls.Add(Me.clear_btn)
        Me.Controls.Add(Me.Sum1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "Form2"
        Me.Text = "Antenna Design by Sam Taylor N0CALL ( date : 3rd January 2024 )"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

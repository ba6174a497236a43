Partial Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'SwPanel114
        '
        Me.SwPanel114 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton381
        '
        Me.SwRadioButton381 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton382
        '
        Me.SwRadioButton382 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton383
        '
        Me.SwRadioButton383 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel175
        '
        Me.SwLabel175 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel153
        '
        Me.SwLabel153 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'TabPage4
        '
        Me.TabPage4 = New System.Windows.Forms.TabPage
        '
        'SwTextBox3
        '
        Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox
        '
        'SwCheckBox124
        '
        Me.SwCheckBox124 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox125
        '
        Me.SwCheckBox125 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox115
        '
        Me.SwCheckBox115 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox123
        '
        Me.SwCheckBox123 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox113
        '
        Me.SwCheckBox113 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox114
        '
        Me.SwCheckBox114 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCycleButton58
        '
        Me.SwCycleButton58 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton60
        '
        Me.SwCycleButton60 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwPanel93
        '
        Me.SwPanel93 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton318
        '
        Me.SwRadioButton318 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton319
        '
        Me.SwRadioButton319 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton320
        '
        Me.SwRadioButton320 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel94
        '
        Me.SwPanel94 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton321
        '
        Me.SwRadioButton321 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton322
        '
        Me.SwRadioButton322 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton323
        '
        Me.SwRadioButton323 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel149
        '
        Me.SwLabel149 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel150
        '
        Me.SwLabel150 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel151
        '
        Me.SwLabel151 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCycleButton32
        '
        Me.SwCycleButton32 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton34
        '
        Me.SwCycleButton34 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton59
        '
        Me.SwCycleButton59 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton61
        '
        Me.SwCycleButton61 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton63
        '
        Me.SwCycleButton63 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton65
        '
        Me.SwCycleButton65 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwPanel75
        '
        Me.SwPanel75 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton256
        '
        Me.SwRadioButton256 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton257
        '
        Me.SwRadioButton257 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton258
        '
        Me.SwRadioButton258 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel118
        '
        Me.SwLabel118 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel39
        '
        Me.SwPanel39 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton284
        '
        Me.SwRadioButton284 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton148
        '
        Me.SwRadioButton148 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton149
        '
        Me.SwRadioButton149 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton150
        '
        Me.SwRadioButton150 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel56
        '
        Me.SwLabel56 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel65
        '
        Me.SwLabel65 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel13
        '
        Me.SwPanel13 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton41
        '
        Me.SwRadioButton41 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel14
        '
        Me.SwPanel14 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton44
        '
        Me.SwRadioButton44 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton45
        '
        Me.SwRadioButton45 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel15
        '
        Me.SwPanel15 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton46
        '
        Me.SwRadioButton46 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton47
        '
        Me.SwRadioButton47 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton48
        '
        Me.SwRadioButton48 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel16
        '
        Me.SwPanel16 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton49
        '
        Me.SwRadioButton49 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton50
        '
        Me.SwRadioButton50 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton51
        '
        Me.SwRadioButton51 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel17
        '
        Me.SwPanel17 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton52
        '
        Me.SwRadioButton52 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton53
        '
        Me.SwRadioButton53 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton54
        '
        Me.SwRadioButton54 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel18
        '
        Me.SwPanel18 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton55
        '
        Me.SwRadioButton55 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton56
        '
        Me.SwRadioButton56 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton57
        '
        Me.SwRadioButton57 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel17
        '
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel18
        '
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel19
        '
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel20
        '
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel21
        '
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel22
        '
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel23
        '
        Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel24
        '
        Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'TabPage5
        '
        Me.TabPage5 = New System.Windows.Forms.TabPage
        '
        'SwTextBox5
        '
        Me.SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox
        '
        'SwCheckBox117
        '
        Me.SwCheckBox117 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox122
        '
        Me.SwCheckBox122 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCycleButton54
        '
        Me.SwCycleButton54 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton56
        '
        Me.SwCycleButton56 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton46
        '
        Me.SwCycleButton46 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton48
        '
        Me.SwCycleButton48 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton50
        '
        Me.SwCycleButton50 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwLabel147
        '
        Me.SwLabel147 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel148
        '
        Me.SwLabel148 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCycleButton52
        '
        Me.SwCycleButton52 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton44
        '
        Me.SwCycleButton44 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton42
        '
        Me.SwCycleButton42 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton40
        '
        Me.SwCycleButton40 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton38
        '
        Me.SwCycleButton38 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton36
        '
        Me.SwCycleButton36 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCheckBox77
        '
        Me.SwCheckBox77 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox78
        '
        Me.SwCheckBox78 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox79
        '
        Me.SwCheckBox79 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox80
        '
        Me.SwCheckBox80 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox81
        '
        Me.SwCheckBox81 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox82
        '
        Me.SwCheckBox82 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox83
        '
        Me.SwCheckBox83 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox84
        '
        Me.SwCheckBox84 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox85
        '
        Me.SwCheckBox85 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox86
        '
        Me.SwCheckBox86 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox87
        '
        Me.SwCheckBox87 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox88
        '
        Me.SwCheckBox88 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox89
        '
        Me.SwCheckBox89 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox90
        '
        Me.SwCheckBox90 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox91
        '
        Me.SwCheckBox91 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox46
        '
        Me.SwCheckBox46 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox50
        '
        Me.SwCheckBox50 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox64
        '
        Me.SwCheckBox64 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox65
        '
        Me.SwCheckBox65 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox66
        '
        Me.SwCheckBox66 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox67
        '
        Me.SwCheckBox67 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox68
        '
        Me.SwCheckBox68 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox69
        '
        Me.SwCheckBox69 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox70
        '
        Me.SwCheckBox70 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox71
        '
        Me.SwCheckBox71 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox72
        '
        Me.SwCheckBox72 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox73
        '
        Me.SwCheckBox73 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox74
        '
        Me.SwCheckBox74 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox75
        '
        Me.SwCheckBox75 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox76
        '
        Me.SwCheckBox76 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwLabel145
        '
        Me.SwLabel145 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel146
        '
        Me.SwLabel146 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel92
        '
        Me.SwPanel92 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton315
        '
        Me.SwRadioButton315 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton316
        '
        Me.SwRadioButton316 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton317
        '
        Me.SwRadioButton317 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel91
        '
        Me.SwPanel91 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton312
        '
        Me.SwRadioButton312 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton313
        '
        Me.SwRadioButton313 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton314
        '
        Me.SwRadioButton314 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel90
        '
        Me.SwPanel90 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton309
        '
        Me.SwRadioButton309 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton310
        '
        Me.SwRadioButton310 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton311
        '
        Me.SwRadioButton311 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel89
        '
        Me.SwPanel89 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton306
        '
        Me.SwRadioButton306 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton307
        '
        Me.SwRadioButton307 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton308
        '
        Me.SwRadioButton308 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel88
        '
        Me.SwPanel88 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton303
        '
        Me.SwRadioButton303 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton304
        '
        Me.SwRadioButton304 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton305
        '
        Me.SwRadioButton305 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel137
        '
        Me.SwLabel137 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel138
        '
        Me.SwLabel138 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel139
        '
        Me.SwLabel139 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel140
        '
        Me.SwLabel140 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel141
        '
        Me.SwLabel141 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel142
        '
        Me.SwLabel142 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel143
        '
        Me.SwLabel143 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel144
        '
        Me.SwLabel144 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCycleButton71
        '
        Me.SwCycleButton71 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton73
        '
        Me.SwCycleButton73 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCheckBox32
        '
        Me.SwCheckBox32 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwPanel76
        '
        Me.SwPanel76 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton259
        '
        Me.SwRadioButton259 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton260
        '
        Me.SwRadioButton260 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton261
        '
        Me.SwRadioButton261 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel119
        '
        Me.SwLabel119 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel41
        '
        Me.SwPanel41 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton285
        '
        Me.SwRadioButton285 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton154
        '
        Me.SwRadioButton154 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton155
        '
        Me.SwRadioButton155 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton156
        '
        Me.SwRadioButton156 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel71
        '
        Me.SwLabel71 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel72
        '
        Me.SwLabel72 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel29
        '
        Me.SwPanel29 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton130
        '
        Me.SwRadioButton130 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton131
        '
        Me.SwRadioButton131 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton132
        '
        Me.SwRadioButton132 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel36
        '
        Me.SwPanel36 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton139
        '
        Me.SwRadioButton139 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton140
        '
        Me.SwRadioButton140 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton141
        '
        Me.SwRadioButton141 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel66
        '
        Me.SwLabel66 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel67
        '
        Me.SwLabel67 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel68
        '
        Me.SwLabel68 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'TabPage7
        '
        Me.TabPage7 = New System.Windows.Forms.TabPage
        '
        'SwTextBox6
        '
        Me.SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox
        '
        'SwCheckBox121
        '
        Me.SwCheckBox121 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox118
        '
        Me.SwCheckBox118 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCycleButton79
        '
        Me.SwCycleButton79 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton67
        '
        Me.SwCycleButton67 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton69
        '
        Me.SwCycleButton69 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton75
        '
        Me.SwCycleButton75 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton77
        '
        Me.SwCycleButton77 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCheckBox33
        '
        Me.SwCheckBox33 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwPanel77
        '
        Me.SwPanel77 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton262
        '
        Me.SwRadioButton262 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton263
        '
        Me.SwRadioButton263 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton264
        '
        Me.SwRadioButton264 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel120
        '
        Me.SwLabel120 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel42
        '
        Me.SwPanel42 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton286
        '
        Me.SwRadioButton286 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton157
        '
        Me.SwRadioButton157 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton158
        '
        Me.SwRadioButton158 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton159
        '
        Me.SwRadioButton159 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel73
        '
        Me.SwLabel73 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel74
        '
        Me.SwLabel74 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel12
        '
        Me.SwPanel12 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton38
        '
        Me.SwRadioButton38 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton39
        '
        Me.SwRadioButton39 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel26
        '
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel20
        '
        Me.SwPanel20 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton61
        '
        Me.SwRadioButton61 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton62
        '
        Me.SwRadioButton62 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton63
        '
        Me.SwRadioButton63 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel21
        '
        Me.SwPanel21 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton64
        '
        Me.SwRadioButton64 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton65
        '
        Me.SwRadioButton65 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton66
        '
        Me.SwRadioButton66 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel22
        '
        Me.SwPanel22 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton67
        '
        Me.SwRadioButton67 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton68
        '
        Me.SwRadioButton68 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton69
        '
        Me.SwRadioButton69 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwPanel23
        '
        Me.SwPanel23 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton70
        '
        Me.SwRadioButton70 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton71
        '
        Me.SwRadioButton71 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton72
        '
        Me.SwRadioButton72 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel29
        '
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel31
        '
        Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel32
        '
        Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel33
        '
        Me.SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel34
        '
        Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'TabPage10
        '
        Me.TabPage10 = New System.Windows.Forms.TabPage
        '
        'SwTextBox10
        '
        Me.SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox
        '
        'SwCheckBox120
        '
        Me.SwCheckBox120 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox119
        '
        Me.SwCheckBox119 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox92
        '
        Me.SwCheckBox92 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox93
        '
        Me.SwCheckBox93 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCycleButton80
        '
        Me.SwCycleButton80 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton81
        '
        Me.SwCycleButton81 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCycleButton82
        '
        Me.SwCycleButton82 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwLabel155
        '
        Me.SwLabel155 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel156
        '
        Me.SwLabel156 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCycleButton83
        '
        Me.SwCycleButton83 = New Melralin.Solutions.CycleButton.swCycleButton
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwPanel81
        '
        Me.SwPanel81 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton274
        '
        Me.SwRadioButton274 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton275
        '
        Me.SwRadioButton275 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox42
        '
        Me.SwCheckBox42 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox43
        '
        Me.SwCheckBox43 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox44
        '
        Me.SwCheckBox44 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox45
        '
        Me.SwCheckBox45 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwPanel82
        '
        Me.SwPanel82 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton276
        '
        Me.SwRadioButton276 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton277
        '
        Me.SwRadioButton277 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel125
        '
        Me.SwLabel125 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCheckBox47
        '
        Me.SwCheckBox47 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox48
        '
        Me.SwCheckBox48 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox49
        '
        Me.SwCheckBox49 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox51
        '
        Me.SwCheckBox51 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox52
        '
        Me.SwCheckBox52 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox53
        '
        Me.SwCheckBox53 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwLabel126
        '
        Me.SwLabel126 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel127
        '
        Me.SwLabel127 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox55
        '
        Me.SwCheckBox55 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox56
        '
        Me.SwCheckBox56 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox57
        '
        Me.SwCheckBox57 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox58
        '
        Me.SwCheckBox58 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox59
        '
        Me.SwCheckBox59 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox60
        '
        Me.SwCheckBox60 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox61
        '
        Me.SwCheckBox61 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox62
        '
        Me.SwCheckBox62 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwCheckBox63
        '
        Me.SwCheckBox63 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwLabel128
        '
        Me.SwLabel128 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel129
        '
        Me.SwLabel129 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel130
        '
        Me.SwLabel130 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35 = New Melralin.Solutions.swWindowControls.swCheckBox
        '
        'SwPanel79
        '
        Me.SwPanel79 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton268
        '
        Me.SwRadioButton268 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton269
        '
        Me.SwRadioButton269 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton270
        '
        Me.SwRadioButton270 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel122
        '
        Me.SwLabel122 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwPanel80
        '
        Me.SwPanel80 = New Melralin.Solutions.swWindowControls.swPanel
        '
        'SwRadioButton287
        '
        Me.SwRadioButton287 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton271
        '
        Me.SwRadioButton271 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton272
        '
        Me.SwRadioButton272 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwRadioButton273
        '
        Me.SwRadioButton273 = New Melralin.Solutions.swWindowControls.swRadioButton
        '
        'SwLabel123
        '
        Me.SwLabel123 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'SwLabel124
        '
        Me.SwLabel124 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'TabPage11
        '
        Me.TabPage11 = New System.Windows.Forms.TabPage
        '
        'SwTextBox11
        '
        Me.SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox
        '
        'SwLabel136
        '
        Me.SwLabel136 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'fgSubluxation
        '
        Me.fgSubluxation = New C1.Win.C1FlexGrid.C1FlexGrid
        '
        'TabPage16
        '
        Me.TabPage16 = New System.Windows.Forms.TabPage
        '
        'SwLabel195
        '
        Me.SwLabel195 = New Melralin.Solutions.swWindowControls.swLabel
        '
        'txtFixationNotes
        '
        Me.txtFixationNotes = New Melralin.Solutions.swWindowControls.swTextBox
        '
        'fgFixation
        '
        Me.fgFixation = New C1.Win.C1FlexGrid.C1FlexGrid
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SwPanel83.SuspendLayout()
        Me.SwPanel78.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.SwPanel43.SuspendLayout()
        Me.SwPanel11.SuspendLayout()
        Me.SwPanel10.SuspendLayout()
        Me.SwPanel9.SuspendLayout()
        Me.SwPanel6.SuspendLayout()
        Me.SwPanel7.SuspendLayout()
        Me.SwPanel8.SuspendLayout()
        Me.SwPanel3.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        Me.SwPanel5.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SwPanel85.SuspendLayout()
        Me.SwPanel84.SuspendLayout()
        Me.SwPanel66.SuspendLayout()
        Me.SwPanel48.SuspendLayout()
        Me.SwPanel49.SuspendLayout()
        Me.SwPanel50.SuspendLayout()
        Me.SwPanel51.SuspendLayout()
        Me.SwPanel47.SuspendLayout()
        Me.SwPanel38.SuspendLayout()
        Me.SwPanel24.SuspendLayout()
        Me.SwPanel25.SuspendLayout()
        Me.SwPanel26.SuspendLayout()
        Me.SwPanel32.SuspendLayout()
        Me.SwPanel35.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SwPanel87.SuspendLayout()
        Me.SwPanel86.SuspendLayout()
        Me.SwPanel57.SuspendLayout()
        Me.SwPanel46.SuspendLayout()
        Me.SwPanel45.SuspendLayout()
        Me.SwPanel44.SuspendLayout()
        Me.SwPanel40.SuspendLayout()
        Me.SwPanel27.SuspendLayout()
        Me.SwPanel28.SuspendLayout()
        Me.SwPanel30.SuspendLayout()
        Me.SwPanel31.SuspendLayout()
        Me.SwPanel33.SuspendLayout()
        Me.SwPanel34.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SwPanel54.SuspendLayout()
        Me.SwPanel69.SuspendLayout()
        Me.SwPanel55.SuspendLayout()
        Me.SwPanel56.SuspendLayout()
        Me.SwPanel65.SuspendLayout()
        Me.SwPanel52.SuspendLayout()
        Me.SwPanel53.SuspendLayout()
        Me.SwPanel60.SuspendLayout()
        Me.SwPanel61.SuspendLayout()
        Me.SwPanel62.SuspendLayout()
        Me.SwPanel63.SuspendLayout()
        Me.SwPanel64.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SwPanel73.SuspendLayout()
        Me.SwPanel58.SuspendLayout()
        Me.SwPanel59.SuspendLayout()
        Me.SwPanel67.SuspendLayout()
        Me.SwPanel68.SuspendLayout()
        Me.SwPanel70.SuspendLayout()
        Me.SwPanel71.SuspendLayout()
        Me.SwPanel72.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.SwPanel129.SuspendLayout()
        Me.SwPanel128.SuspendLayout()
        Me.SwPanel127.SuspendLayout()
        Me.SwPanel116.SuspendLayout()
        Me.SwPanel115.SuspendLayout()
        Me.SwPanel117.SuspendLayout()
        Me.SwPanel118.SuspendLayout()
        Me.SwPanel119.SuspendLayout()
        Me.SwPanel120.SuspendLayout()
        Me.SwPanel121.SuspendLayout()
        Me.SwPanel122.SuspendLayout()
        Me.SwPanel123.SuspendLayout()
        Me.SwPanel124.SuspendLayout()
        Me.SwPanel125.SuspendLayout()
        Me.SwPanel126.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SwPanel74.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SwPanel19.SuspendLayout()
        Me.SwPanel37.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.SwPanel95.SuspendLayout()
        Me.SwPanel96.SuspendLayout()
        Me.SwPanel98.SuspendLayout()
        Me.SwPanel99.SuspendLayout()
        Me.SwPanel100.SuspendLayout()
        Me.SwPanel101.SuspendLayout()
        Me.SwPanel102.SuspendLayout()
        Me.SwPanel103.SuspendLayout()
        Me.SwPanel104.SuspendLayout()
        Me.SwPanel105.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.SwPanel97.SuspendLayout()
        Me.SwPanel106.SuspendLayout()
        Me.SwPanel107.SuspendLayout()
        Me.SwPanel108.SuspendLayout()
        Me.SwPanel109.SuspendLayout()
        Me.SwPanel110.SuspendLayout()
        Me.SwPanel111.SuspendLayout()
        Me.SwPanel112.SuspendLayout()
        Me.SwPanel113.SuspendLayout()
        Me.SwPanel114.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SwPanel93.SuspendLayout()
        Me.SwPanel94.SuspendLayout()
        Me.SwPanel75.SuspendLayout()
        Me.SwPanel39.SuspendLayout()
        Me.SwPanel13.SuspendLayout()
        Me.SwPanel14.SuspendLayout()
        Me.SwPanel15.SuspendLayout()
        Me.SwPanel16.SuspendLayout()
        Me.SwPanel17.SuspendLayout()
        Me.SwPanel18.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SwPanel92.SuspendLayout()
        Me.SwPanel91.SuspendLayout()
        Me.SwPanel90.SuspendLayout()
        Me.SwPanel89.SuspendLayout()
        Me.SwPanel88.SuspendLayout()
        Me.SwPanel76.SuspendLayout()
        Me.SwPanel41.SuspendLayout()
        Me.SwPanel29.SuspendLayout()
        Me.SwPanel36.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SwPanel77.SuspendLayout()
        Me.SwPanel42.SuspendLayout()
        Me.SwPanel12.SuspendLayout()
        Me.SwPanel20.SuspendLayout()
        Me.SwPanel21.SuspendLayout()
        Me.SwPanel22.SuspendLayout()
        Me.SwPanel23.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SwPanel81.SuspendLayout()
        Me.SwPanel82.SuspendLayout()
        Me.SwPanel79.SuspendLayout()
        Me.SwPanel80.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.fgSubluxation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        CType(Me.fgFixation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(864, 544)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SwTextBox7)
        Me.TabPage1.Controls.Add(Me.SwCheckBox97)
        Me.TabPage1.Controls.Add(Me.SwCheckBox96)
        Me.TabPage1.Controls.Add(Me.SwCheckBox95)
        Me.TabPage1.Controls.Add(Me.SwCycleButton85)
        Me.TabPage1.Controls.Add(Me.SwCycleButton86)
        Me.TabPage1.Controls.Add(Me.SwCycleButton87)
        Me.TabPage1.Controls.Add(Me.SwCycleButton88)
        Me.TabPage1.Controls.Add(Me.SwCycleButton89)
        Me.TabPage1.Controls.Add(Me.SwCycleButton84)
        Me.TabPage1.Controls.Add(Me.SwCycleButton6)
        Me.TabPage1.Controls.Add(Me.SwCycleButton4)
        Me.TabPage1.Controls.Add(Me.SwCycleButton2)
        Me.TabPage1.Controls.Add(Me.SwCycleButton7)
        Me.TabPage1.Controls.Add(Me.SwCycleButton5)
        Me.TabPage1.Controls.Add(Me.SwCycleButton3)
        Me.TabPage1.Controls.Add(Me.SwCycleButton1)
        Me.TabPage1.Controls.Add(Me.cbtnCervReg)
        Me.TabPage1.Controls.Add(Me.SwPanel83)
        Me.TabPage1.Controls.Add(Me.SwLabel131)
        Me.TabPage1.Controls.Add(Me.SwCheckBox34)
        Me.TabPage1.Controls.Add(Me.SwPanel78)
        Me.TabPage1.Controls.Add(Me.SwLabel121)
        Me.TabPage1.Controls.Add(Me.SwPanel2)
        Me.TabPage1.Controls.Add(Me.SwLabel77)
        Me.TabPage1.Controls.Add(Me.SwCheckBox16)
        Me.TabPage1.Controls.Add(Me.SwCheckBox10)
        Me.TabPage1.Controls.Add(Me.SwCheckBox11)
        Me.TabPage1.Controls.Add(Me.SwCheckBox12)
        Me.TabPage1.Controls.Add(Me.SwCheckBox13)
        Me.TabPage1.Controls.Add(Me.SwCheckBox14)
        Me.TabPage1.Controls.Add(Me.SwCheckBox15)
        Me.TabPage1.Controls.Add(Me.SwPanel43)
        Me.TabPage1.Controls.Add(Me.SwLabel75)
        Me.TabPage1.Controls.Add(Me.SwLabel76)
        Me.TabPage1.Controls.Add(Me.SwPanel11)
        Me.TabPage1.Controls.Add(Me.SwPanel10)
        Me.TabPage1.Controls.Add(Me.SwPanel9)
        Me.TabPage1.Controls.Add(Me.SwPanel6)
        Me.TabPage1.Controls.Add(Me.SwPanel7)
        Me.TabPage1.Controls.Add(Me.SwPanel8)
        Me.TabPage1.Controls.Add(Me.SwPanel3)
        Me.TabPage1.Controls.Add(Me.SwPanel4)
        Me.TabPage1.Controls.Add(Me.SwPanel5)
        Me.TabPage1.Controls.Add(Me.SwPanel1)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.SwLabel9)
        Me.TabPage1.Controls.Add(Me.SwLabel10)
        Me.TabPage1.Controls.Add(Me.SwLabel11)
        Me.TabPage1.Controls.Add(Me.SwLabel12)
        Me.TabPage1.Controls.Add(Me.SwLabel13)
        Me.TabPage1.Controls.Add(Me.SwLabel8)
        Me.TabPage1.Controls.Add(Me.SwLabel7)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.SwLabel6)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.SwLabel27)
        Me.TabPage1.Controls.Add(Me.SwLabel25)
        Me.TabPage1.Controls.Add(Me.SwLabel4)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(856, 513)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cervical"
        '
        'SwTextBox7
        '
        Me.SwTextBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox7.EnableSpellChecking = False
        Me.SwTextBox7.Location = New System.Drawing.Point(112, 464)
        Me.SwTextBox7.MaxLength = 2000
        Me.SwTextBox7.Multiline = True
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox7.Size = New System.Drawing.Size(512, 48)
        Me.SwTextBox7.TabIndex = 28
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "swellcerar"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 12
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwCheckBox97
        '
        Me.SwCheckBox97.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox97.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox97.Location = New System.Drawing.Point(200, 273)
        Me.SwCheckBox97.Name = "SwCheckBox97"
        Me.SwCheckBox97.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox97.TabIndex = 331
        Me.SwCheckBox97.Text = "Within Normal Limits"
        Me.SwCheckBox97.UseVisualStyleBackColor = False
        Me.SwCheckBox97.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox97.ZColumnName = "mftcerwnl"
        Me.SwCheckBox97.ZControlId = 0
        Me.SwCheckBox97.ZDatabaseValue = Nothing
        Me.SwCheckBox97.ZIsKey = False
        Me.SwCheckBox97.ZSaveValue = "Y"
        Me.SwCheckBox97.ZTableName = Nothing
        '
        'SwCheckBox96
        '
        Me.SwCheckBox96.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox96.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox96.Location = New System.Drawing.Point(200, 129)
        Me.SwCheckBox96.Name = "SwCheckBox96"
        Me.SwCheckBox96.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox96.TabIndex = 330
        Me.SwCheckBox96.Text = "Within Normal Limits"
        Me.SwCheckBox96.UseVisualStyleBackColor = False
        Me.SwCheckBox96.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox96.ZColumnName = "imtcerwnl"
        Me.SwCheckBox96.ZControlId = 0
        Me.SwCheckBox96.ZDatabaseValue = Nothing
        Me.SwCheckBox96.ZIsKey = False
        Me.SwCheckBox96.ZSaveValue = "Y"
        Me.SwCheckBox96.ZTableName = Nothing
        '
        'SwCheckBox95
        '
        Me.SwCheckBox95.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwCheckBox95.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox95.Location = New System.Drawing.Point(200, 8)
        Me.SwCheckBox95.Name = "SwCheckBox95"
        Me.SwCheckBox95.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox95.TabIndex = 329
        Me.SwCheckBox95.Text = "Within Normal Limits"
        Me.SwCheckBox95.UseVisualStyleBackColor = False
        Me.SwCheckBox95.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox95.ZColumnName = "tencerwnl"
        Me.SwCheckBox95.ZControlId = 0
        Me.SwCheckBox95.ZDatabaseValue = Nothing
        Me.SwCheckBox95.ZIsKey = False
        Me.SwCheckBox95.ZSaveValue = "Y"
        Me.SwCheckBox95.ZTableName = Nothing
        '
        'SwCycleButton85
        '
        Me.SwCycleButton85.ButtonType = 2
        Me.SwCycleButton85.Location = New System.Drawing.Point(536, 392)
        Me.SwCycleButton85.Name = "SwCycleButton85"
        Me.SwCycleButton85.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton85.TabIndex = 328
        Me.SwCycleButton85.Text = "Severity?"
        Me.SwCycleButton85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton85.ZColumnName = "mftcerlev_det"
        Me.SwCycleButton85.ZDatabaseValue = ""
        '
        'SwCycleButton86
        '
        Me.SwCycleButton86.ButtonType = 2
        Me.SwCycleButton86.Location = New System.Drawing.Point(536, 368)
        Me.SwCycleButton86.Name = "SwCycleButton86"
        Me.SwCycleButton86.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton86.TabIndex = 327
        Me.SwCycleButton86.Text = "Severity?"
        Me.SwCycleButton86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton86.ZColumnName = "mftcersub_det"
        Me.SwCycleButton86.ZDatabaseValue = ""
        '
        'SwCycleButton87
        '
        Me.SwCycleButton87.ButtonType = 2
        Me.SwCycleButton87.Location = New System.Drawing.Point(536, 344)
        Me.SwCycleButton87.Name = "SwCycleButton87"
        Me.SwCycleButton87.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton87.TabIndex = 326
        Me.SwCycleButton87.Text = "Severity?"
        Me.SwCycleButton87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton87.ZColumnName = "mftcerscm_det"
        Me.SwCycleButton87.ZDatabaseValue = ""
        '
        'SwCycleButton88
        '
        Me.SwCycleButton88.ButtonType = 2
        Me.SwCycleButton88.Location = New System.Drawing.Point(536, 320)
        Me.SwCycleButton88.Name = "SwCycleButton88"
        Me.SwCycleButton88.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton88.TabIndex = 325
        Me.SwCycleButton88.Text = "Severity?"
        Me.SwCycleButton88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton88.ZColumnName = "mftcerscal_det"
        Me.SwCycleButton88.ZDatabaseValue = ""
        '
        'SwCycleButton89
        '
        Me.SwCycleButton89.ButtonType = 2
        Me.SwCycleButton89.Location = New System.Drawing.Point(536, 296)
        Me.SwCycleButton89.Name = "SwCycleButton89"
        Me.SwCycleButton89.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton89.TabIndex = 324
        Me.SwCycleButton89.Text = "Severity?"
        Me.SwCycleButton89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton89.ZColumnName = "mftcertrp_det"
        Me.SwCycleButton89.ZDatabaseValue = ""
        '
        'SwCycleButton84
        '
        Me.SwCycleButton84.ButtonType = 2
        Me.SwCycleButton84.Location = New System.Drawing.Point(536, 248)
        Me.SwCycleButton84.Name = "SwCycleButton84"
        Me.SwCycleButton84.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton84.TabIndex = 323
        Me.SwCycleButton84.Text = "Severity?"
        Me.SwCycleButton84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton84.ZColumnName = "imtcersub_det"
        Me.SwCycleButton84.ZDatabaseValue = ""
        '
        'SwCycleButton6
        '
        Me.SwCycleButton6.ButtonType = 2
        Me.SwCycleButton6.Location = New System.Drawing.Point(536, 224)
        Me.SwCycleButton6.Name = "SwCycleButton6"
        Me.SwCycleButton6.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton6.TabIndex = 322
        Me.SwCycleButton6.Text = "Severity?"
        Me.SwCycleButton6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton6.ZColumnName = "imtcerscm_det"
        Me.SwCycleButton6.ZDatabaseValue = ""
        '
        'SwCycleButton4
        '
        Me.SwCycleButton4.ButtonType = 2
        Me.SwCycleButton4.Location = New System.Drawing.Point(536, 200)
        Me.SwCycleButton4.Name = "SwCycleButton4"
        Me.SwCycleButton4.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton4.TabIndex = 321
        Me.SwCycleButton4.Text = "Severity?"
        Me.SwCycleButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton4.ZColumnName = "imtcerscal_det"
        Me.SwCycleButton4.ZDatabaseValue = ""
        '
        'SwCycleButton2
        '
        Me.SwCycleButton2.ButtonType = 2
        Me.SwCycleButton2.Location = New System.Drawing.Point(536, 176)
        Me.SwCycleButton2.Name = "SwCycleButton2"
        Me.SwCycleButton2.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton2.TabIndex = 320
        Me.SwCycleButton2.Text = "Severity?"
        Me.SwCycleButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton2.ZColumnName = "imtcertrpz_det"
        Me.SwCycleButton2.ZDatabaseValue = ""
        '
        'SwCycleButton7
        '
        Me.SwCycleButton7.ButtonType = 1
        Me.SwCycleButton7.Location = New System.Drawing.Point(536, 104)
        Me.SwCycleButton7.Name = "SwCycleButton7"
        Me.SwCycleButton7.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton7.TabIndex = 319
        Me.SwCycleButton7.Text = "Grade ?"
        Me.SwCycleButton7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton7.ZColumnName = "Tencerspin_det"
        Me.SwCycleButton7.ZDatabaseValue = ""
        '
        'SwCycleButton5
        '
        Me.SwCycleButton5.ButtonType = 1
        Me.SwCycleButton5.Location = New System.Drawing.Point(536, 80)
        Me.SwCycleButton5.Name = "SwCycleButton5"
        Me.SwCycleButton5.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton5.TabIndex = 317
        Me.SwCycleButton5.Text = "Grade ?"
        Me.SwCycleButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton5.ZColumnName = "tencerc1_det"
        Me.SwCycleButton5.ZDatabaseValue = ""
        '
        'SwCycleButton3
        '
        Me.SwCycleButton3.ButtonType = 1
        Me.SwCycleButton3.Location = New System.Drawing.Point(536, 56)
        Me.SwCycleButton3.Name = "SwCycleButton3"
        Me.SwCycleButton3.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton3.TabIndex = 315
        Me.SwCycleButton3.Text = "Grade ?"
        Me.SwCycleButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton3.ZColumnName = "tencermas_det"
        Me.SwCycleButton3.ZDatabaseValue = ""
        '
        'SwCycleButton1
        '
        Me.SwCycleButton1.ButtonType = 2
        Me.SwCycleButton1.Location = New System.Drawing.Point(536, 152)
        Me.SwCycleButton1.Name = "SwCycleButton1"
        Me.SwCycleButton1.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton1.TabIndex = 314
        Me.SwCycleButton1.Text = "Severity?"
        Me.SwCycleButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton1.ZColumnName = "imtcerreg_det"
        Me.SwCycleButton1.ZDatabaseValue = ""
        '
        'cbtnCervReg
        '
        Me.cbtnCervReg.ButtonType = 1
        Me.cbtnCervReg.Location = New System.Drawing.Point(536, 32)
        Me.cbtnCervReg.Name = "cbtnCervReg"
        Me.cbtnCervReg.Size = New System.Drawing.Size(88, 23)
        Me.cbtnCervReg.TabIndex = 311
        Me.cbtnCervReg.Text = "Grade ?"
        Me.cbtnCervReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnCervReg.ZColumnName = "ten_cerv_reg_detail"
        Me.cbtnCervReg.ZDatabaseValue = ""
        '
        'SwPanel83
        '
        Me.SwPanel83.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel83.Controls.Add(Me.SwRadioButton288)
        Me.SwPanel83.Controls.Add(Me.SwRadioButton289)
        Me.SwPanel83.Controls.Add(Me.SwRadioButton290)
        Me.SwPanel83.Location = New System.Drawing.Point(200, 152)
        Me.SwPanel83.Name = "SwPanel83"
        Me.SwPanel83.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel83.TabIndex = 310
        Me.SwPanel83.ZColumnName = ""
        Me.SwPanel83.ZPanelType = 1
        '
        'SwRadioButton288
        '
        Me.SwRadioButton288.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton288.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton288.Name = "SwRadioButton288"
    End Sub

End Class

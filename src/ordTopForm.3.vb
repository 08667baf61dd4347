' Sets up and drives the top of the order form. On load it maps 400 designer text boxes into five
' 80-row column arrays (partbox, costbox, taxbox, Qtybox, recvbox) and 44 buttons into hotbut,
' sizes and places the form and its panels, and loads the hotkey captions. Each time the form is
' shown it applies the chosen font to the part column, fills the order boxes and may go straight
' into edit mode. The stock button moves the shared Row cursor to the next blank order line, sets
' InvMode to 2 and opens the stock panel with search options taken from the setup flags. The other
' handlers index these arrays, so the Load handler must have run first.
Option Strict Off
Option Explicit On

Imports Order.ordModule
Imports System.IO.Directory
Imports System.IO.Path
Imports EaseInvControl
Imports System.Drawing.Printing


Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and builds every control array the other handlers use. Row N
    ''' of the grid is made of five boxes whose designer numbers step by 80: TextBox N (part), N+80
    ''' (cost), N+160 (tax), N+240 (qty) and N+320 (received). For example, row 5 is TextBox5,
    ''' TextBox85, TextBox165, TextBox245 and TextBox325. The arrays are used from index 1 to 80, so
    ''' rows match order line numbers one for one.
    ''' </summary>
    Private Sub InvTopForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 'INV
        ' Row 1 starts the pattern. Each later group of five lines repeats it with N one higher,
        ' up to row 80 (TextBox80 to TextBox400).
        partbox(1) = TextBox1
        costbox(1) = TextBox81
        taxbox(1) = TextBox161
        Qtybox(1) = TextBox241
        recvbox(1) = TextBox321
        partbox(2) = TextBox2
        costbox(2) = TextBox82
        taxbox(2) = TextBox162
        Qtybox(2) = TextBox242
        recvbox(2) = TextBox322
        partbox(3) = TextBox3
        costbox(3) = TextBox83
        taxbox(3) = TextBox163
        Qtybox(3) = TextBox243
        recvbox(3) = TextBox323
        partbox(4) = TextBox4
        costbox(4) = TextBox84
        taxbox(4) = TextBox164
        Qtybox(4) = TextBox244
        recvbox(4) = TextBox324
        partbox(5) = TextBox5
        costbox(5) = TextBox85
        taxbox(5) = TextBox165
        Qtybox(5) = TextBox245
        recvbox(5) = TextBox325
        partbox(6) = TextBox6
        costbox(6) = TextBox86
        taxbox(6) = TextBox166
        Qtybox(6) = TextBox246
        recvbox(6) = TextBox326
        partbox(7) = TextBox7
        costbox(7) = TextBox87
        taxbox(7) = TextBox167
        Qtybox(7) = TextBox247
        recvbox(7) = TextBox327
        partbox(8) = TextBox8
        costbox(8) = TextBox88
        taxbox(8) = TextBox168
        Qtybox(8) = TextBox248
        recvbox(8) = TextBox328
        partbox(9) = TextBox9
        costbox(9) = TextBox89
        taxbox(9) = TextBox169
        Qtybox(9) = TextBox249
        recvbox(9) = TextBox329
        partbox(10) = TextBox10
        costbox(10) = TextBox90
        taxbox(10) = TextBox170
        Qtybox(10) = TextBox250
        recvbox(10) = TextBox330
        partbox(11) = TextBox11
        costbox(11) = TextBox91
        taxbox(11) = TextBox171
        Qtybox(11) = TextBox251
        recvbox(11) = TextBox331
        partbox(12) = TextBox12
        costbox(12) = TextBox92
        taxbox(12) = TextBox172
        Qtybox(12) = TextBox252
        recvbox(12) = TextBox332
        partbox(13) = TextBox13
        costbox(13) = TextBox93
        taxbox(13) = TextBox173
        Qtybox(13) = TextBox253
        recvbox(13) = TextBox333
        partbox(14) = TextBox14
        costbox(14) = TextBox94
        taxbox(14) = TextBox174
        Qtybox(14) = TextBox254
        recvbox(14) = TextBox334
        partbox(15) = TextBox15
        costbox(15) = TextBox95
        taxbox(15) = TextBox175
        Qtybox(15) = TextBox255
        recvbox(15) = TextBox335
        partbox(16) = TextBox16
        costbox(16) = TextBox96
        taxbox(16) = TextBox176
        Qtybox(16) = TextBox256
        recvbox(16) = TextBox336
        partbox(17) = TextBox17
        costbox(17) = TextBox97
        taxbox(17) = TextBox177
        Qtybox(17) = TextBox257
        recvbox(17) = TextBox337
        partbox(18) = TextBox18
        costbox(18) = TextBox98
        taxbox(18) = TextBox178
        Qtybox(18) = TextBox258
        recvbox(18) = TextBox338
        partbox(19) = TextBox19
        costbox(19) = TextBox99
        taxbox(19) = TextBox179
        Qtybox(19) = TextBox259
        recvbox(19) = TextBox339
        partbox(20) = TextBox20
        costbox(20) = TextBox100
        taxbox(20) = TextBox180
        Qtybox(20) = TextBox260
        recvbox(20) = TextBox340
        partbox(21) = TextBox21
        costbox(21) = TextBox101
        taxbox(21) = TextBox181
        Qtybox(21) = TextBox261
        recvbox(21) = TextBox341
        partbox(22) = TextBox22
        costbox(22) = TextBox102
        taxbox(22) = TextBox182
        Qtybox(22) = TextBox262
        recvbox(22) = TextBox342
        partbox(23) = TextBox23
        costbox(23) = TextBox103
        taxbox(23) = TextBox183
        Qtybox(23) = TextBox263
        recvbox(23) = TextBox343
        partbox(24) = TextBox24
        costbox(24) = TextBox104
        taxbox(24) = TextBox184
        Qtybox(24) = TextBox264
        recvbox(24) = TextBox344
        partbox(25) = TextBox25
        costbox(25) = TextBox105
        taxbox(25) = TextBox185
        Qtybox(25) = TextBox265
        recvbox(25) = TextBox345
        partbox(26) = TextBox26
        costbox(26) = TextBox106
        taxbox(26) = TextBox186
        Qtybox(26) = TextBox266
        recvbox(26) = TextBox346
        partbox(27) = TextBox27
        costbox(27) = TextBox107
        taxbox(27) = TextBox187
        Qtybox(27) = TextBox267
        recvbox(27) = TextBox347
        partbox(28) = TextBox28
        costbox(28) = TextBox108
        taxbox(28) = TextBox188
        Qtybox(28) = TextBox268
        recvbox(28) = TextBox348
        partbox(29) = TextBox29
        costbox(29) = TextBox109
        taxbox(29) = TextBox189
        Qtybox(29) = TextBox269
        recvbox(29) = TextBox349
        partbox(30) = TextBox30
        costbox(30) = TextBox110
        taxbox(30) = TextBox190
        Qtybox(30) = TextBox270
        recvbox(30) = TextBox350
        partbox(31) = TextBox31
        costbox(31) = TextBox111
        taxbox(31) = TextBox191
        Qtybox(31) = TextBox271
        recvbox(31) = TextBox351
        partbox(32) = TextBox32
        costbox(32) = TextBox112
        taxbox(32) = TextBox192
        Qtybox(32) = TextBox272
        recvbox(32) = TextBox352
        partbox(33) = TextBox33
        costbox(33) = TextBox113
        taxbox(33) = TextBox193
        Qtybox(33) = TextBox273
        recvbox(33) = TextBox353
        partbox(34) = TextBox34
        costbox(34) = TextBox114
        taxbox(34) = TextBox194
        Qtybox(34) = TextBox274
        recvbox(34) = TextBox354
        partbox(35) = TextBox35
        costbox(35) = TextBox115
        taxbox(35) = TextBox195
        Qtybox(35) = TextBox275
        recvbox(35) = TextBox355
        partbox(36) = TextBox36
        costbox(36) = TextBox116
        taxbox(36) = TextBox196
        Qtybox(36) = TextBox276
        recvbox(36) = TextBox356
        partbox(37) = TextBox37
        costbox(37) = TextBox117
        taxbox(37) = TextBox197
        Qtybox(37) = TextBox277
        recvbox(37) = TextBox357
        partbox(38) = TextBox38
        costbox(38) = TextBox118
        taxbox(38) = TextBox198
        Qtybox(38) = TextBox278
        recvbox(38) = TextBox358
        partbox(39) = TextBox39
        costbox(39) = TextBox119
        taxbox(39) = TextBox199
        Qtybox(39) = TextBox279
        recvbox(39) = TextBox359
        partbox(40) = TextBox40
        costbox(40) = TextBox120
        taxbox(40) = TextBox200
        Qtybox(40) = TextBox280
        recvbox(40) = TextBox360
        partbox(41) = TextBox41
        costbox(41) = TextBox121
        taxbox(41) = TextBox201
        Qtybox(41) = TextBox281
        recvbox(41) = TextBox361
        partbox(42) = TextBox42
        costbox(42) = TextBox122
        taxbox(42) = TextBox202
        Qtybox(42) = TextBox282
        recvbox(42) = TextBox362
        partbox(43) = TextBox43
        costbox(43) = TextBox123
        taxbox(43) = TextBox203
        Qtybox(43) = TextBox283
        recvbox(43) = TextBox363
        partbox(44) = TextBox44
        costbox(44) = TextBox124
        taxbox(44) = TextBox204
        Qtybox(44) = TextBox284
        recvbox(44) = TextBox364
        partbox(45) = TextBox45
        costbox(45) = TextBox125
        taxbox(45) = TextBox205
        Qtybox(45) = TextBox285
        recvbox(45) = TextBox365
        partbox(46) = TextBox46
        costbox(46) = TextBox126
        taxbox(46) = TextBox206
        Qtybox(46) = TextBox286
        recvbox(46) = TextBox366
        partbox(47) = TextBox47
        costbox(47) = TextBox127
        taxbox(47) = TextBox207
        Qtybox(47) = TextBox287
        recvbox(47) = TextBox367
        partbox(48) = TextBox48
        costbox(48) = TextBox128
        taxbox(48) = TextBox208
        Qtybox(48) = TextBox288
        recvbox(48) = TextBox368
        partbox(49) = TextBox49
        costbox(49) = TextBox129
        taxbox(49) = TextBox209
        Qtybox(49) = TextBox289
        recvbox(49) = TextBox369
        partbox(50) = TextBox50
        costbox(50) = TextBox130
        taxbox(50) = TextBox210
        Qtybox(50) = TextBox290
        recvbox(50) = TextBox370
        partbox(51) = TextBox51
        costbox(51) = TextBox131
        taxbox(51) = TextBox211
        Qtybox(51) = TextBox291
        recvbox(51) = TextBox371
        partbox(52) = TextBox52
        costbox(52) = TextBox132
        taxbox(52) = TextBox212
        Qtybox(52) = TextBox292
        recvbox(52) = TextBox372
        partbox(53) = TextBox53
        costbox(53) = TextBox133
        taxbox(53) = TextBox213
        Qtybox(53) = TextBox293
        recvbox(53) = TextBox373
        partbox(54) = TextBox54
        costbox(54) = TextBox134
        taxbox(54) = TextBox214
        Qtybox(54) = TextBox294
        recvbox(54) = TextBox374
        partbox(55) = TextBox55
        costbox(55) = TextBox135
        taxbox(55) = TextBox215
        Qtybox(55) = TextBox295
        recvbox(55) = TextBox375
        partbox(56) = TextBox56
        costbox(56) = TextBox136
        taxbox(56) = TextBox216
        Qtybox(56) = TextBox296
        recvbox(56) = TextBox376
        partbox(57) = TextBox57
        costbox(57) = TextBox137
        taxbox(57) = TextBox217
        Qtybox(57) = TextBox297
        recvbox(57) = TextBox377
        partbox(58) = TextBox58
        costbox(58) = TextBox138
        taxbox(58) = TextBox218
        Qtybox(58) = TextBox298
        recvbox(58) = TextBox378
        partbox(59) = TextBox59
        costbox(59) = TextBox139
        taxbox(59) = TextBox219
        Qtybox(59) = TextBox299
        recvbox(59) = TextBox379
        partbox(60) = TextBox60
        costbox(60) = TextBox140
        taxbox(60) = TextBox220
        Qtybox(60) = TextBox300
        recvbox(60) = TextBox380
        partbox(61) = TextBox61
        costbox(61) = TextBox141
        taxbox(61) = TextBox221
        Qtybox(61) = TextBox301
        recvbox(61) = TextBox381
        partbox(62) = TextBox62
        costbox(62) = TextBox142
        taxbox(62) = TextBox222
        Qtybox(62) = TextBox302
        recvbox(62) = TextBox382
        partbox(63) = TextBox63
        costbox(63) = TextBox143
        taxbox(63) = TextBox223
        Qtybox(63) = TextBox303
        recvbox(63) = TextBox383
        partbox(64) = TextBox64
        costbox(64) = TextBox144
        taxbox(64) = TextBox224
        Qtybox(64) = TextBox304
        recvbox(64) = TextBox384
        partbox(65) = TextBox65
        costbox(65) = TextBox145
        taxbox(65) = TextBox225
        Qtybox(65) = TextBox305
        recvbox(65) = TextBox385
        partbox(66) = TextBox66
        costbox(66) = TextBox146
        taxbox(66) = TextBox226
        Qtybox(66) = TextBox306
        recvbox(66) = TextBox386
        partbox(67) = TextBox67
        costbox(67) = TextBox147
        taxbox(67) = TextBox227
        Qtybox(67) = TextBox307
        recvbox(67) = TextBox387
        partbox(68) = TextBox68
        costbox(68) = TextBox148
        taxbox(68) = TextBox228
        Qtybox(68) = TextBox308
        recvbox(68) = TextBox388
        partbox(69) = TextBox69
        costbox(69) = TextBox149
        taxbox(69) = TextBox229
        Qtybox(69) = TextBox309
        recvbox(69) = TextBox389
        partbox(70) = TextBox70
        costbox(70) = TextBox150
        taxbox(70) = TextBox230
        Qtybox(70) = TextBox310
        recvbox(70) = TextBox390
        partbox(71) = TextBox71
        costbox(71) = TextBox151
        taxbox(71) = TextBox231
        Qtybox(71) = TextBox311
        recvbox(71) = TextBox391
        partbox(72) = TextBox72
        costbox(72) = TextBox152
        taxbox(72) = TextBox232
        Qtybox(72) = TextBox312
        recvbox(72) = TextBox392
        partbox(73) = TextBox73
        costbox(73) = TextBox153
        taxbox(73) = TextBox233
        Qtybox(73) = TextBox313
        recvbox(73) = TextBox393
        partbox(74) = TextBox74
        costbox(74) = TextBox154
        taxbox(74) = TextBox234
        Qtybox(74) = TextBox314
        recvbox(74) = TextBox394
        partbox(75) = TextBox75
        costbox(75) = TextBox155
        taxbox(75) = TextBox235
        Qtybox(75) = TextBox315
        recvbox(75) = TextBox395
        partbox(76) = TextBox76
        costbox(76) = TextBox156
        taxbox(76) = TextBox236
        Qtybox(76) = TextBox316
        recvbox(76) = TextBox396
        partbox(77) = TextBox77
        costbox(77) = TextBox157
        taxbox(77) = TextBox237
        Qtybox(77) = TextBox317
        recvbox(77) = TextBox397
        partbox(78) = TextBox78
        costbox(78) = TextBox158
        taxbox(78) = TextBox238
        Qtybox(78) = TextBox318
        recvbox(78) = TextBox398
        partbox(79) = TextBox79
        costbox(79) = TextBox159
        taxbox(79) = TextBox239
        Qtybox(79) = TextBox319
        recvbox(79) = TextBox399
        ' Row 80 is the last row. stockBut_Click treats Row < 80 as the limit for moving to a
        ' later blank line.
        partbox(80) = TextBox80
        costbox(80) = TextBox160
        taxbox(80) = TextBox240
        Qtybox(80) = TextBox320
        recvbox(80) = TextBox400
        ' Runs after all 80 rows are mapped, because it reads every array slot from 1 to 80.
        For I = 1 To 80
            ' Each line box's Tag is its row number; the grid handlers read the row from sender.Tag.
            partbox(I).Tag = I : costbox(I).Tag = I : taxbox(I).Tag = I : Qtybox(I).Tag = I : recvbox(I).Tag = I
            ' Windows scrolls invBotPanel to the line box that takes focus; Mono does not, so each
            ' box scrolls itself into view on Enter (for the arrow, Enter and page keys).
            AddHandler partbox(I).Enter, AddressOf lineBox_Enter
            ' The same Enter handler serves every column, so any line box scrolls itself into
            ' view, not just the part box.
            AddHandler costbox(I).Enter, AddressOf lineBox_Enter
            AddHandler taxbox(I).Enter, AddressOf lineBox_Enter
            AddHandler Qtybox(I).Enter, AddressOf lineBox_Enter
            AddHandler recvbox(I).Enter, AddressOf lineBox_Enter
        Next I
        ' hotbut slots 1 to 40 are buttons b1 to b40, and slots 41 to 44 are m1 to m4. The caption
        ' loop at the end of this method fills only slots 41 to 44.
        hotbut(1) = b1
        hotbut(2) = b2
        hotbut(3) = b3
        hotbut(4) = b4
        hotbut(5) = b5
        hotbut(6) = b6
        hotbut(7) = b7
        hotbut(8) = b8
        hotbut(9) = b9
        hotbut(10) = b10
        hotbut(11) = b11
        hotbut(12) = b12
        hotbut(13) = b13
        hotbut(14) = b14
        hotbut(15) = b15
        hotbut(16) = b16
        hotbut(17) = b17
        hotbut(18) = b18
        hotbut(19) = b19
        hotbut(20) = b20
        hotbut(21) = b21
        hotbut(22) = b22
        hotbut(23) = b23
        hotbut(24) = b24
        hotbut(25) = b25
        hotbut(26) = b26
        hotbut(27) = b27
        hotbut(28) = b28
        hotbut(29) = b29
        hotbut(30) = b30
        hotbut(31) = b31
        hotbut(32) = b32
        hotbut(33) = b33
        hotbut(34) = b34
        hotbut(35) = b35
        hotbut(36) = b36
        hotbut(37) = b37
        hotbut(38) = b38
        hotbut(39) = b39
        hotbut(40) = b40
        hotbut(41) = m1
        hotbut(42) = m2
        hotbut(43) = m3
        hotbut(44) = m4

        ' The window title is the current directory followed by the business name.
        Me.Text = CurDir() & "\ Orders - " & bizName
        ' This only warns when the working area is under 1000 pixels wide. Loading continues
        ' whatever the screen size.
        If Screen.PrimaryScreen.WorkingArea.Size.Width < 1000 Then
            MsgBox("Screen Size is set too Small For Bizz Wizz!  Minimum size is 1024 x 768 Pixels", MsgBoxStyle.Information)
        End If
        ' The form is centred vertically in the working area. For example, a working height of 900
        ' and a form height Ht of 760 give a top of (900 - 760) / 2 = 70.
        Hgt = Screen.PrimaryScreen.WorkingArea.Size.Height
        topp = (Hgt - Ht) / 2
        ' On working areas under 780 pixels high, centring is dropped and the form sits 5 pixels
        ' from the top.
        If Hgt < 780 Then topp = 5
        ' If either pinSetup0 flag is "1", the form fills the working height from 5 pixels down.
        ' Otherwise it uses the centred top and the fixed height Ht. Both branches use the width
        ' wt.
        If pinSetup0.Maxheight0 = "1" Or pinSetup0.MaxList0 = "1" Then Me.Top = 5 : Me.Height = Hgt - 5 : Me.Width = wt Else Me.Top = topp : Me.Height = Ht : Me.Width = wt

        ' Shows the part file name from the company setup, or NONE when that name is blank after
        ' trimming.
        Me.fileBox.Text = Trim(CompSetup0.PartFileName0)
        If Trim(fileBox.Text) = "" Then fileBox.Text = "NONE"
        ' StockPanel and EditTopPanel share the spot 52 pixels down. Only one of them is visible
        ' at a time: Load shows the edit panel, and stockBut_Click swaps to the stock panel.
        Me.StockPanel.Left = 0
        Me.StockPanel.Top = 52
        Me.StockPanel.Height = 172
        Me.EditTopPanel.Left = 0
        Me.EditTopPanel.Top = 52
        Me.TotalsPanel.Top = 272
        Me.TotalsPanel.Left = 720
        Me.ViewButPanel.Top = 223
        Me.ViewButPanel.Left = 725
        ' ViewButPanel and EditButPanel are stacked at the same place, so visibility decides which
        ' set of buttons shows.
        Me.EditButPanel.Top = 223
        Me.EditButPanel.Left = 725
        Me.FindOPTPanel.Top = 224
        Me.FindOPTPanel.Left = 720
        Me.Notepanel.Top = 150
        Me.Notepanel.Left = 120
        Me.Notepanel.Width = 741
        Me.Notepanel.Height = 423
        ' Places the large list-size button at the same left as the small one, so the two take the
        ' same spot.
        Me.ListSizeLgBut.Left = ListSizeSmBut.Left
        Me.StockPanel.Visible = False
        ' Load uses these colours and the BrPan background image. stockBut_Click later switches to
        ' another colour and the OrPan image.
        BackColor = RGB(230, 209, 173)
        Me.BackgroundImage = BrPan.BackgroundImage
        topPanelEnabled(False)

        Me.Label87.Left = 134
        Me.Label88.Width = 12
        ' With Option Strict Off, 0 and 1 are converted to False and True for the Checked
        ' properties.
        Me.TSuppCk.Checked = 0
        Me.allPartsOpt.Checked = True
        Me.AllSuppCk.Checked = 1
        ' Fills the file list with *.Pbr files found under NetPath.
        fileFillList(FileListBox1, NetPath, "*.Pbr", 0)
        Me.EditTopPanel.Visible = True
        Row = 1

        ' Docking to the top overrides the Left and Top set above, while keeping the 172-pixel
        ' height.
        Me.StockPanel.Dock = DockStyle.Top
        ' The loop below reads hotkey0, so the hotkey file has to be loaded first.
        Loadhotkeys("hotkeys.fil", 0, hotln)
        ' hotkey0 entries 161 to 164 give the captions for hotbut 41 to 44 (m1 to m4). For
        ' example, x = 161 sets the text of hotbut(41).
        For x As Integer = 161 To 164
            hotbut(x - 120).Text = Trim(hotkey0(x).caption0)
        Next
        ' ReDim with an upper bound of 12 gives indices 0 to 12. Monthly sales can then be indexed
        ' 1 to 12 directly.
        ReDim salefileRec0.salesmonth0(12)
    End Sub
    ''' <summary>
    ''' Shared Enter handler for all 400 line boxes. It scrolls invBotPanel so the box that just got
    ''' focus is in view.
    ''' </summary>
    Private Sub lineBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        invBotPanel.ScrollControlIntoView(CType(sender, Control))
    End Sub
    ''' <summary>
    ''' VisibleChanged fires both when the form is shown and when it is hidden. Only the shown case
    ''' does any work, and it runs again on every re-show.
    ''' </summary>
    Private Sub InvTopForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged 'IV


        If Visible = True Then
            ' The font comes from the font chooser on ordform. Only TextBox1 to TextBox80 (the
            ' part column) receive it. The cost, tax, qty and received boxes keep their designer
            ' font.
            ordfont = Order.ordform.FontCombo.Font
            TextBox1.Font = ordfont
            TextBox2.Font = ordfont
            TextBox3.Font = ordfont
            TextBox4.Font = ordfont
            TextBox5.Font = ordfont
            TextBox6.Font = ordfont
            TextBox7.Font = ordfont
            TextBox8.Font = ordfont
            TextBox9.Font = ordfont
            TextBox10.Font = ordfont
            TextBox11.Font = ordfont
            TextBox12.Font = ordfont
            TextBox13.Font = ordfont
            TextBox14.Font = ordfont
            TextBox15.Font = ordfont
            TextBox16.Font = ordfont
            TextBox17.Font = ordfont
            TextBox18.Font = ordfont
            TextBox19.Font = ordfont
            TextBox20.Font = ordfont
            TextBox21.Font = ordfont
            TextBox22.Font = ordfont
            TextBox23.Font = ordfont
            TextBox24.Font = ordfont
            TextBox25.Font = ordfont
            TextBox26.Font = ordfont
            TextBox27.Font = ordfont
            TextBox28.Font = ordfont
            TextBox29.Font = ordfont
            TextBox30.Font = ordfont
            TextBox31.Font = ordfont
            TextBox32.Font = ordfont
            TextBox33.Font = ordfont
            TextBox34.Font = ordfont
            TextBox35.Font = ordfont
            TextBox36.Font = ordfont
            TextBox37.Font = ordfont
            TextBox38.Font = ordfont
            TextBox39.Font = ordfont
            TextBox40.Font = ordfont
            TextBox41.Font = ordfont
            TextBox42.Font = ordfont
            TextBox43.Font = ordfont
            TextBox44.Font = ordfont
            TextBox45.Font = ordfont
            TextBox46.Font = ordfont
            TextBox47.Font = ordfont
            TextBox48.Font = ordfont
            TextBox49.Font = ordfont
            TextBox50.Font = ordfont
            TextBox51.Font = ordfont
            TextBox52.Font = ordfont
            TextBox53.Font = ordfont
            TextBox54.Font = ordfont
            TextBox55.Font = ordfont
            TextBox56.Font = ordfont
            TextBox57.Font = ordfont
            TextBox58.Font = ordfont
            TextBox59.Font = ordfont
            TextBox60.Font = ordfont
            TextBox61.Font = ordfont
            TextBox62.Font = ordfont
            TextBox63.Font = ordfont
            TextBox64.Font = ordfont
            TextBox65.Font = ordfont
            TextBox66.Font = ordfont
            TextBox67.Font = ordfont
            TextBox68.Font = ordfont
            TextBox69.Font = ordfont
            TextBox70.Font = ordfont
            TextBox71.Font = ordfont
            TextBox72.Font = ordfont
            TextBox73.Font = ordfont
            TextBox74.Font = ordfont
            TextBox75.Font = ordfont
            TextBox76.Font = ordfont
            TextBox77.Font = ordfont
            TextBox78.Font = ordfont
            TextBox79.Font = ordfont
            TextBox80.Font = ordfont
            ' Lets queued window messages, such as repaints from the font change, run before the
            ' labels and boxes are filled.
            Application.DoEvents()
            JobL.Text = "Job No."
            ' The code and spare column labels come from names in the all-setup record.
            CodeL.Text = Trim(AllSetup0.OrdCodeName0)
            SpareL.Text = Trim(AllSetup0.OrdSpareName0)
            ' These are reset on every show, so changes made while the form was last visible do
            ' not carry over.
            ViewButPanel.Height = 306
            ReturnBut.Visible = False
            fillOrderBoxs()
            ' A positive newinvtag sends the form straight into edit mode once the boxes are
            ' filled, through the same handler as the Edit button.
            If newinvtag > 0 Then
                editBut_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both stock buttons. If the form is not yet in edit mode, it tries to enter it first.
    ''' It then moves Row to a blank line and opens the stock panel for adding parts there.
    ''' </summary>
    Private Sub stockBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockBut.Click, stock2But.Click
        ' Any open note panel is closed before the mode changes.
        If Notepanel.Visible = True Then noteexitBut_Click(Nothing, Nothing)
        ' InvMode 0 means not editing. The form first tries to enter edit mode, and gives up if
        ' InvMode is still 0 afterwards.
        If InvMode = 0 Then editBut_Click(sender, e)

        If InvMode = 0 Then Exit Sub
        ' A line counts as used if it has a part number, a part name, a non-zero cost or a
        ' non-zero quantity received. Only a used current line starts the search for a blank one.
        If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" _
        Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
L0:
            If Row < 80 Then
                ' The line being left is greyed in all five columns before the cursor moves.
                partbox(Row).BackColor = RGB(240, 240, 240) : costbox(Row).BackColor = RGB(240, 240, 240) _
                : taxbox(Row).BackColor = RGB(240, 240, 240) : Qtybox(Row).BackColor = RGB(240, 240, 240) _
                : recvbox(Row).BackColor = RGB(240, 240, 240)
                Row += 1
                ' The new line's part box is white only when editing and the order status is
                ' neither P nor D. In every other case it stays grey like the rest of that line.
                If InvMode > 0 And IvTopRec0.Stat0 <> "P" And IvTopRec0.Stat0 <> "D" Then
                    partbox(Row).BackColor = Color.White
                Else
                    partbox(Row).BackColor = RGB(240, 240, 240)
                End If

                costbox(Row).BackColor = RGB(240, 240, 240)
                taxbox(Row).BackColor = RGB(240, 240, 240)
                Qtybox(Row).BackColor = RGB(240, 240, 240)
                recvbox(Row).BackColor = RGB(240, 240, 240)
            Else
                MsgBox("BW did not find a blank line on this Order or Order full")
                editBut_Click(Nothing, Nothing)
                Exit Sub
            End If
            ' Repeats the used-line test on the new Row. A used line sends the loop back to L0.
            If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" _
            Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                GoTo L0
            End If
        End If
        ' Stock mode is InvMode 2. Code above this point treats any InvMode above 0 as editing, so
        ' 2 also counts as editing there.
        InvMode = 2
        Me.StockPanel.Visible = True
        Me.EditTopPanel.Visible = False
        ' With Option Strict Off, 0 is converted to False, which hides the edit buttons.
        Me.EditButPanel.Visible = 0
        AllBut.Enabled = False
        Me.FindOPTPanel.Visible = True
        ' Stock mode gets its own colour and background images, different from the ones set in
        ' Load.
        BackColor = RGB(241, 221, 158)
        Me.BackgroundImage = OrPan.BackgroundImage
        Panel1.BackgroundImage = BarOr.BackgroundImage
        ' Reloads from AllSetup.fil before the option boxes below are set from the setup flags.
        rwmod.loadone("AllSetup.fil", 0, 1, 6, allSUln)
        ' Each stock option box is ticked only when its CompSetup0 flag is exactly "1". Any other
        ' value, including blank, leaves it unticked.
        If CompSetup0.OAskQut0 = "1" Then Me.askQutCk.Checked = True Else Me.askQutCk.Checked = False
        If CompSetup0.OAskPrice0 = "1" Then Me.AskPriceCk.Checked = True Else Me.AskPriceCk.Checked = False
        If CompSetup0.ReselectScan0 = "1" Then Me.scanbackCk.Checked = True Else Me.scanbackCk.Checked = False
        If CompSetup0.DontCollate0 = "1" Then Me.collateCk.Checked = True Else Me.collateCk.Checked = False
        If CompSetup0.findpartnum0 = "1" Then Me.partnumCk.Checked = True Else Me.partnumCk.Checked = False
        If CompSetup0.findpartdes0 = "1" Then Me.descripCk.Checked = True Else Me.descripCk.Checked = False
        If CompSetup0.findpartcatalog0 = "1" Then Me.catalogCk.Checked = True Else Me.catalogCk.Checked = False
        If CompSetup0.findpartgroup0 = "1" Then Me.groupCk.Checked = True Else Me.groupCk.Checked = False
        If CompSetup0.findpartnote0 = "1" Then Me.noteCk.Checked = True Else Me.noteCk.Checked = False
        If CompSetup0.OstockListFull0 = "1" Then Me.listfullCk.Checked = True Else Me.listfullCk.Checked = False
        If CompSetup0.hotkeyshow0 = "1" Then Me.hotkeyCk.Checked = True Else Me.hotkeyCk.Checked = False
        ' If hotkeys are set to show, the hotkey panel opens and the m1 button action runs.
        ' Otherwise the hotkey panel is closed.
        If Me.hotkeyCk.Checked = True Then hotkeyBut_Click(sender, e) : m1_Click(Nothing, Nothing) Else HotkeyExit_Click(sender, e)
        Application.DoEvents()
        ' Selecting the chosen blank line's part box gives it focus, so lineBox_Enter scrolls that
        ' line into view.
        partbox(Row).Select()
        ' Parts are loaded after the target line is selected, so the line is in place before the
        ' list appears.
        loadparts()
        ' When ScanCk is ticked, focus goes to the parts list and the scan box is cleared.
        ' Otherwise focus goes to the scan box.
        If ScanCk.Checked = True Then
            PartsList.Focus()
            ScanBox.Text = ""
        Else
            ScanBox.Focus()
        End If
    End Sub
 
End Class

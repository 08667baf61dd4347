Partial Class ordTopForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents invBotPanel As System.Windows.Forms.Panel
    Friend WithEvents FormExitBut As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.emailPanel = New System.Windows.Forms.Panel
        Me.Label141 = New System.Windows.Forms.Label
        Me.colPanel = New System.Windows.Forms.Panel
        Me.colorLable = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.blkbut = New System.Windows.Forms.RadioButton
        Me.c1Ck = New System.Windows.Forms.RadioButton
        Me.C2Ck = New System.Windows.Forms.RadioButton
        Me.C3Ck = New System.Windows.Forms.RadioButton
        Me.C4Ck = New System.Windows.Forms.RadioButton
        Me.C5Ck = New System.Windows.Forms.RadioButton
        Me.C6Ck = New System.Windows.Forms.RadioButton
        Me.C7Ck = New System.Windows.Forms.RadioButton
        Me.C8Ck = New System.Windows.Forms.RadioButton
        Me.C0Ck = New System.Windows.Forms.RadioButton
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.picturePanel = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PicttopPanel = New System.Windows.Forms.Panel
        Me.Label148 = New System.Windows.Forms.Label
        Me.picBut = New System.Windows.Forms.Button
        Me.upPicBut = New System.Windows.Forms.Button
        Me.dnpicbut = New System.Windows.Forms.Button
        Me.maxpicBut = New System.Windows.Forms.Button
        Me.exPicbut = New System.Windows.Forms.Button
        Me.Notepanel = New System.Windows.Forms.Panel
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.NotesBox = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.spellnoteBut = New System.Windows.Forms.Button
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.noteexitBut = New System.Windows.Forms.Button
        Me.HotKeyPanel = New System.Windows.Forms.Panel
        Me.m1 = New System.Windows.Forms.Button
        Me.m2 = New System.Windows.Forms.Button
        Me.m3 = New System.Windows.Forms.Button
        Me.m4 = New System.Windows.Forms.Button
        Me.HotkeyExit = New System.Windows.Forms.Button
        Me.b1 = New System.Windows.Forms.Button
        Me.b2 = New System.Windows.Forms.Button
        Me.b3 = New System.Windows.Forms.Button
        Me.b4 = New System.Windows.Forms.Button
        Me.b5 = New System.Windows.Forms.Button
        Me.b6 = New System.Windows.Forms.Button
        Me.b7 = New System.Windows.Forms.Button
        Me.b8 = New System.Windows.Forms.Button
        Me.b9 = New System.Windows.Forms.Button
        Me.b10 = New System.Windows.Forms.Button
        Me.b11 = New System.Windows.Forms.Button
        Me.b12 = New System.Windows.Forms.Button
        Me.b13 = New System.Windows.Forms.Button
        Me.b14 = New System.Windows.Forms.Button
        Me.b15 = New System.Windows.Forms.Button
        Me.b16 = New System.Windows.Forms.Button
        Me.b17 = New System.Windows.Forms.Button
        Me.b18 = New System.Windows.Forms.Button
        Me.b19 = New System.Windows.Forms.Button
        Me.b20 = New System.Windows.Forms.Button
        Me.b21 = New System.Windows.Forms.Button
        Me.b22 = New System.Windows.Forms.Button
        Me.b23 = New System.Windows.Forms.Button
        Me.b24 = New System.Windows.Forms.Button
        Me.b25 = New System.Windows.Forms.Button
        Me.b26 = New System.Windows.Forms.Button
        Me.b27 = New System.Windows.Forms.Button
        Me.b28 = New System.Windows.Forms.Button
        Me.b29 = New System.Windows.Forms.Button
        Me.b30 = New System.Windows.Forms.Button
        Me.b31 = New System.Windows.Forms.Button
        Me.b32 = New System.Windows.Forms.Button
        Me.b33 = New System.Windows.Forms.Button
        Me.b34 = New System.Windows.Forms.Button
        Me.b35 = New System.Windows.Forms.Button
        Me.b36 = New System.Windows.Forms.Button
        Me.b37 = New System.Windows.Forms.Button
        Me.b38 = New System.Windows.Forms.Button
        Me.b39 = New System.Windows.Forms.Button
        Me.b40 = New System.Windows.Forms.Button
        Me.FindOPTPanel = New System.Windows.Forms.Panel
        Me.Label136 = New System.Windows.Forms.Label
        Me.partnumCk = New System.Windows.Forms.CheckBox
        Me.descripCk = New System.Windows.Forms.CheckBox
        Me.catalogCk = New System.Windows.Forms.CheckBox
        Me.groupCk = New System.Windows.Forms.CheckBox
        Me.noteCk = New System.Windows.Forms.CheckBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.allPartsOpt = New System.Windows.Forms.RadioButton
        Me.ReOderOpt = New System.Windows.Forms.RadioButton
        Me.BkOrderOpt = New System.Windows.Forms.RadioButton
        Me.Label140 = New System.Windows.Forms.Label
        Me.TSuppCk = New System.Windows.Forms.CheckBox
        Me.AllSuppCk = New System.Windows.Forms.CheckBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.askQutCk = New System.Windows.Forms.CheckBox
        Me.AskPriceCk = New System.Windows.Forms.CheckBox
        Me.scanbackCk = New System.Windows.Forms.CheckBox
        Me.collateCk = New System.Windows.Forms.CheckBox
        Me.listfullCk = New System.Windows.Forms.CheckBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.hotkeyCk = New System.Windows.Forms.CheckBox
        Me.hotkeyBut = New System.Windows.Forms.Button
        Me.SavefindsetBut = New System.Windows.Forms.Button
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.StockPanel = New System.Windows.Forms.Panel
        Me.FileListBox1 = New System.Windows.Forms.ListBox
        Me.botstklistPanel = New System.Windows.Forms.Panel
        Me.Label85 = New System.Windows.Forms.Label
        Me.ScanBox = New System.Windows.Forms.TextBox
        Me.OkScanBut = New System.Windows.Forms.Button
        Me.Label86 = New System.Windows.Forms.Label
        Me.ScanCk = New System.Windows.Forms.RadioButton
        Me.FindCk = New System.Windows.Forms.RadioButton
        Me.RefindCK = New System.Windows.Forms.RadioButton
        Me.ScanFindLabel = New System.Windows.Forms.Label
        Me.ListSizeSmBut = New System.Windows.Forms.Button
        Me.ListSizeLgBut = New System.Windows.Forms.Button
        Me.PEditBut = New System.Windows.Forms.Button
        Me.PAddBut = New System.Windows.Forms.Button
        Me.salesBut = New System.Windows.Forms.Button
        Me.ExitStockBut = New System.Windows.Forms.Button
        Me.PartsList = New System.Windows.Forms.ListView
        Me.scrollPanel = New System.Windows.Forms.Panel
        Me.DnBut = New System.Windows.Forms.Button
        Me.PDnBut = New System.Windows.Forms.Button
        Me.upBut = New System.Windows.Forms.Button
        Me.PUpBut = New System.Windows.Forms.Button
        Me.Label90 = New System.Windows.Forms.Label
        Me.fileBox = New System.Windows.Forms.TextBox
        Me.reloadBut = New System.Windows.Forms.Button
        Me.loadStockbookBut = New System.Windows.Forms.Button
        Me.Label82 = New System.Windows.Forms.Label
        Me.stocklabel = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.BOrderLabel = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.onOrderLabel = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.reorderLabel = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.binLabel = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.packLabel = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.showPictBut = New System.Windows.Forms.Button
        Me.ViewButPanel = New System.Windows.Forms.Panel
        Me.Label134 = New System.Windows.Forms.Label
        Me.InvDnBut = New System.Windows.Forms.Button
        Me.InvUpBut = New System.Windows.Forms.Button
        Me.NewBut = New System.Windows.Forms.Button
        Me.copyBut = New System.Windows.Forms.Button
        Me.loadoldBut = New System.Windows.Forms.Button
        Me.invDocVBut = New System.Windows.Forms.Button
        Me.PrnBut = New System.Windows.Forms.Button
        Me.EmailBut = New System.Windows.Forms.Button
        Me.PayInvBut = New System.Windows.Forms.Button
        Me.PartFillBut = New System.Windows.Forms.Button
        Me.viewTotBut = New System.Windows.Forms.Button
        Me.EditButPanel = New System.Windows.Forms.Panel
        Me.Label135 = New System.Windows.Forms.Label
        Me.SaveBut = New System.Windows.Forms.Button
        Me.prnSavBut = New System.Windows.Forms.Button
        Me.emailsaveBut = New System.Windows.Forms.Button
        Me.CEmailBut = New System.Windows.Forms.Button
        Me.pay2but = New System.Windows.Forms.Button
        Me.partpayBut = New System.Windows.Forms.Button
        Me.stock2But = New System.Windows.Forms.Button
        Me.VTotBut = New System.Windows.Forms.Button
        Me.spellBut = New System.Windows.Forms.Button
        Me.wrapBut = New System.Windows.Forms.Button
        Me.InvDocBut = New System.Windows.Forms.Button
        Me.AccDocBut = New System.Windows.Forms.Button
        Me.noteBut = New System.Windows.Forms.Button
        Me.replaceBut = New System.Windows.Forms.Button
        Me.ServiceBut = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TotalsPanel = New System.Windows.Forms.Panel
        Me.ReturnBut = New System.Windows.Forms.Button
        Me.Label127 = New System.Windows.Forms.Label
        Me.partscostLabel = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.partmarkLabel = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.partsellLabel = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.labCostLabel = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.LabMarkLabel = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.LabSellLabel = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.ExTaxTotLabel = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.TaxTotLabel = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.InvTotLabel = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.PartPaidLabel = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.OStandingLabel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.AllBut = New System.Windows.Forms.Button
        Me.invBotPanel = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.TextBox321 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.TextBox242 = New System.Windows.Forms.TextBox
        Me.TextBox322 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox243 = New System.Windows.Forms.TextBox
        Me.TextBox323 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox244 = New System.Windows.Forms.TextBox
        Me.TextBox324 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox245 = New System.Windows.Forms.TextBox
        Me.TextBox325 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox246 = New System.Windows.Forms.TextBox
        Me.TextBox326 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox247 = New System.Windows.Forms.TextBox
        Me.TextBox327 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox248 = New System.Windows.Forms.TextBox
        Me.TextBox328 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox249 = New System.Windows.Forms.TextBox
        Me.TextBox329 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox250 = New System.Windows.Forms.TextBox
        Me.TextBox330 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox251 = New System.Windows.Forms.TextBox
        Me.TextBox331 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox252 = New System.Windows.Forms.TextBox
        Me.TextBox332 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox253 = New System.Windows.Forms.TextBox
        Me.TextBox333 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox254 = New System.Windows.Forms.TextBox
        Me.TextBox334 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox255 = New System.Windows.Forms.TextBox
        Me.TextBox335 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox256 = New System.Windows.Forms.TextBox
        Me.TextBox336 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox257 = New System.Windows.Forms.TextBox
        Me.TextBox337 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox258 = New System.Windows.Forms.TextBox
        Me.TextBox338 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox259 = New System.Windows.Forms.TextBox
        Me.TextBox339 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox260 = New System.Windows.Forms.TextBox
        Me.TextBox340 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox261 = New System.Windows.Forms.TextBox
        Me.TextBox341 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.TextBox342 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox263 = New System.Windows.Forms.TextBox
        Me.TextBox343 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox264 = New System.Windows.Forms.TextBox
        Me.TextBox344 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox265 = New System.Windows.Forms.TextBox
        Me.TextBox345 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox266 = New System.Windows.Forms.TextBox
        Me.TextBox346 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox267 = New System.Windows.Forms.TextBox
        Me.TextBox347 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox268 = New System.Windows.Forms.TextBox
        Me.TextBox348 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox269 = New System.Windows.Forms.TextBox
        Me.TextBox349 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox270 = New System.Windows.Forms.TextBox
        Me.TextBox350 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox271 = New System.Windows.Forms.TextBox
        Me.TextBox351 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.TextBox272 = New System.Windows.Forms.TextBox
        Me.TextBox352 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox273 = New System.Windows.Forms.TextBox
        Me.TextBox353 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox274 = New System.Windows.Forms.TextBox
        Me.TextBox354 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox275 = New System.Windows.Forms.TextBox
        Me.TextBox355 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox276 = New System.Windows.Forms.TextBox
        Me.TextBox356 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox277 = New System.Windows.Forms.TextBox
        Me.TextBox357 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.TextBox278 = New System.Windows.Forms.TextBox
        Me.TextBox358 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox279 = New System.Windows.Forms.TextBox
        Me.TextBox359 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.TextBox280 = New System.Windows.Forms.TextBox
        Me.TextBox360 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.TextBox281 = New System.Windows.Forms.TextBox
        Me.TextBox361 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox282 = New System.Windows.Forms.TextBox
        Me.TextBox362 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox283 = New System.Windows.Forms.TextBox
        Me.TextBox363 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox284 = New System.Windows.Forms.TextBox
        Me.TextBox364 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox285 = New System.Windows.Forms.TextBox
        Me.TextBox365 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox286 = New System.Windows.Forms.TextBox
        Me.TextBox366 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.TextBox287 = New System.Windows.Forms.TextBox
        Me.TextBox367 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox208 = New System.Windows.Forms.TextBox
        Me.TextBox288 = New System.Windows.Forms.TextBox
        Me.TextBox368 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.TextBox289 = New System.Windows.Forms.TextBox
        Me.TextBox369 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.TextBox290 = New System.Windows.Forms.TextBox
        Me.TextBox370 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox211 = New System.Windows.Forms.TextBox
        Me.TextBox291 = New System.Windows.Forms.TextBox
        Me.TextBox371 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox292 = New System.Windows.Forms.TextBox
        Me.TextBox372 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox293 = New System.Windows.Forms.TextBox
        Me.TextBox373 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox294 = New System.Windows.Forms.TextBox
        Me.TextBox374 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox215 = New System.Windows.Forms.TextBox
        Me.TextBox295 = New System.Windows.Forms.TextBox
        Me.TextBox375 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox216 = New System.Windows.Forms.TextBox
        Me.TextBox296 = New System.Windows.Forms.TextBox
        Me.TextBox376 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.TextBox297 = New System.Windows.Forms.TextBox
        Me.TextBox377 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox298 = New System.Windows.Forms.TextBox
        Me.TextBox378 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.TextBox299 = New System.Windows.Forms.TextBox
        Me.TextBox379 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.TextBox300 = New System.Windows.Forms.TextBox
        Me.TextBox380 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.TextBox381 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.TextBox382 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox303 = New System.Windows.Forms.TextBox
        Me.TextBox383 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.TextBox384 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.TextBox305 = New System.Windows.Forms.TextBox
        Me.TextBox385 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.TextBox226 = New System.Windows.Forms.TextBox
        Me.TextBox306 = New System.Windows.Forms.TextBox
        Me.TextBox386 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox227 = New System.Windows.Forms.TextBox
        Me.TextBox307 = New System.Windows.Forms.TextBox
        Me.TextBox387 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox228 = New System.Windows.Forms.TextBox
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.TextBox388 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox229 = New System.Windows.Forms.TextBox
        Me.TextBox309 = New System.Windows.Forms.TextBox
        Me.TextBox389 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.TextBox230 = New System.Windows.Forms.TextBox
        Me.TextBox310 = New System.Windows.Forms.TextBox
        Me.TextBox390 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox231 = New System.Windows.Forms.TextBox
        Me.TextBox311 = New System.Windows.Forms.TextBox
        Me.TextBox391 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox232 = New System.Windows.Forms.TextBox
        Me.TextBox312 = New System.Windows.Forms.TextBox
        Me.TextBox392 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox233 = New System.Windows.Forms.TextBox
        Me.TextBox313 = New System.Windows.Forms.TextBox
        Me.TextBox393 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox234 = New System.Windows.Forms.TextBox
        Me.TextBox314 = New System.Windows.Forms.TextBox
        Me.TextBox394 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox235 = New System.Windows.Forms.TextBox
        Me.TextBox315 = New System.Windows.Forms.TextBox
        Me.TextBox395 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox236 = New System.Windows.Forms.TextBox
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.TextBox396 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.TextBox317 = New System.Windows.Forms.TextBox
        Me.TextBox397 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.TextBox318 = New System.Windows.Forms.TextBox
        Me.TextBox398 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.TextBox319 = New System.Windows.Forms.TextBox
        Me.TextBox399 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox320 = New System.Windows.Forms.TextBox
        Me.TextBox400 = New System.Windows.Forms.TextBox
        Me.EditTopPanel = New System.Windows.Forms.Panel
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.namebox = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.firstBox = New System.Windows.Forms.TextBox
        Me.AddressCombo = New System.Windows.Forms.ComboBox
        Me.addBox = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.PostBox = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.contactNumbox = New System.Windows.Forms.TextBox
        Me.contactBox = New System.Windows.Forms.TextBox
        Me.contactsBut = New System.Windows.Forms.Button
        Me.Label95 = New System.Windows.Forms.Label
        Me.PhBox = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.MobBox = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.FaxBox = New System.Windows.Forms.TextBox
        Me.emailbox = New System.Windows.Forms.Button
        Me.OrderL = New System.Windows.Forms.Label
        Me.OrdBox = New System.Windows.Forms.TextBox
        Me.JobL = New System.Windows.Forms.Label
        Me.jobBox = New System.Windows.Forms.TextBox
        Me.CodeL = New System.Windows.Forms.Label
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.SpareL = New System.Windows.Forms.Label
        Me.SpareBox = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.STaxBox = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.DayBox = New System.Windows.Forms.TextBox
        Me.MonBox = New System.Windows.Forms.TextBox
        Me.YearBox = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.CrDateBox = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.StaffBox = New System.Windows.Forms.TextBox
        Me.salespL = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.TermBox = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.AgeBox = New System.Windows.Forms.TextBox
        Me.StatPanel = New System.Windows.Forms.Panel
        Me.Label107 = New System.Windows.Forms.Label
        Me.PAck = New System.Windows.Forms.RadioButton
        Me.OrdCk = New System.Windows.Forms.RadioButton
        Me.SuppCk = New System.Windows.Forms.RadioButton
        Me.FilledCk = New System.Windows.Forms.RadioButton
        Me.ReturnCk = New System.Windows.Forms.RadioButton
        Me.RetDoneCk = New System.Windows.Forms.RadioButton
        Me.ActLable = New System.Windows.Forms.Label
        Me.YesPrintedCk = New System.Windows.Forms.CheckBox
        Me.YesEmailedCk = New System.Windows.Forms.CheckBox
        Me.WordRapCk = New System.Windows.Forms.CheckBox
        Me.FindwebBut = New System.Windows.Forms.Button
        Me.MapBut1 = New System.Windows.Forms.Button
        Me.colbut = New System.Windows.Forms.Button
        Me.barcodebut = New System.Windows.Forms.Button
        Me.PDABut = New System.Windows.Forms.Button
        Me.BrPan = New System.Windows.Forms.Panel
        Me.GrPan = New System.Windows.Forms.Panel
        Me.OrPan = New System.Windows.Forms.Panel
        Me.barBr = New System.Windows.Forms.Panel
        Me.barGr = New System.Windows.Forms.Panel
        Me.BarOr = New System.Windows.Forms.Panel
        Me.toppanel = New System.Windows.Forms.Panel
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.FormExitBut = New System.Windows.Forms.Button
        Me.viewBut = New System.Windows.Forms.Button
        Me.editBut = New System.Windows.Forms.Button
        Me.StockBut = New System.Windows.Forms.Button
        Me.toplabel = New System.Windows.Forms.Label
        Me.invnumLabel = New System.Windows.Forms.Label
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.botpanel = New System.Windows.Forms.Panel
        Me.helpbox = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.C1Spell1 = New C1.Win.C1Spell.C1Spell(Me.components)
        Me.recnum = New System.Windows.Forms.ColumnHeader
        Me.Part = New System.Windows.Forms.ColumnHeader
        Me.des = New System.Windows.Forms.ColumnHeader
        Me.catalogue = New System.Windows.Forms.ColumnHeader
        Me.Price = New System.Windows.Forms.ColumnHeader
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.emailPanel.SuspendLayout()
        Me.colPanel.SuspendLayout()
        Me.picturePanel.SuspendLayout()
        Me.PicttopPanel.SuspendLayout()
        Me.Notepanel.SuspendLayout()
        Me.HotKeyPanel.SuspendLayout()
        Me.FindOPTPanel.SuspendLayout()
        Me.StockPanel.SuspendLayout()
        Me.botstklistPanel.SuspendLayout()
        Me.scrollPanel.SuspendLayout()
        Me.ViewButPanel.SuspendLayout()
        Me.EditButPanel.SuspendLayout()
        Me.TotalsPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.invBotPanel.SuspendLayout()
        Me.EditTopPanel.SuspendLayout()
        Me.StatPanel.SuspendLayout()
        Me.toppanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.botpanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'emailPanel
        '
        Me.emailPanel.BackColor = System.Drawing.Color.LawnGreen
        Me.emailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emailPanel.Location = New System.Drawing.Point(365, 300)
        Me.emailPanel.Name = "emailPanel"
        Me.emailPanel.Size = New System.Drawing.Size(250, 56)
        Me.emailPanel.Tag = "Double click to hide"
        Me.emailPanel.Visible = False
        Me.emailPanel.Controls.Add(Me.Label141)
        '
        'Label141
        '
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Name = "Label141"
        Me.Label141.TabIndex = 0
        Me.Label141.Text = " Email Working"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'colPanel
        '
        Me.colPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.colPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colPanel.Location = New System.Drawing.Point(330, 200)
        Me.colPanel.Name = "colPanel"
        Me.colPanel.Size = New System.Drawing.Size(190, 330)
        Me.colPanel.Visible = False
        Me.colPanel.Controls.Add(Me.colorLable)
        Me.colPanel.Controls.Add(Me.Label159)
        Me.colPanel.Controls.Add(Me.blkbut)
        Me.colPanel.Controls.Add(Me.c1Ck)
        Me.colPanel.Controls.Add(Me.C2Ck)
        Me.colPanel.Controls.Add(Me.C3Ck)
        Me.colPanel.Controls.Add(Me.C4Ck)
        Me.colPanel.Controls.Add(Me.C5Ck)
        Me.colPanel.Controls.Add(Me.C6Ck)
        Me.colPanel.Controls.Add(Me.C7Ck)
        Me.colPanel.Controls.Add(Me.C8Ck)
        Me.colPanel.Controls.Add(Me.C0Ck)
        Me.colPanel.Controls.Add(Me.Label160)
        Me.colPanel.Controls.Add(Me.Label161)
        Me.colPanel.Controls.Add(Me.Label162)
        Me.colPanel.Controls.Add(Me.Button3)
        '
        'colorLable
        '
        Me.colorLable.BackColor = System.Drawing.Color.Transparent
        Me.colorLable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colorLable.Location = New System.Drawing.Point(4, 4)
        Me.colorLable.Name = "colorLable"
        Me.colorLable.Size = New System.Drawing.Size(180, 20)
        Me.colorLable.TabIndex = 0
        Me.colorLable.Text = "Line Colour"
        Me.colorLable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(4, 26)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(180, 16)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "Choose the colour of the line text"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'blkbut
        '
        Me.blkbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blkbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.blkbut.Location = New System.Drawing.Point(12, 46)
        Me.blkbut.Name = "blkbut"
        Me.blkbut.Size = New System.Drawing.Size(170, 20)
        Me.blkbut.TabIndex = 2
        Me.blkbut.Tag = "0"
        Me.blkbut.Text = "Black"
        Me.blkbut.UseVisualStyleBackColor = True
        '
        'c1Ck
        '
        Me.c1Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1Ck.ForeColor = System.Drawing.Color.Goldenrod
        Me.c1Ck.Location = New System.Drawing.Point(12, 66)
        Me.c1Ck.Name = "c1Ck"
        Me.c1Ck.Size = New System.Drawing.Size(170, 20)
        Me.c1Ck.TabIndex = 3
        Me.c1Ck.Tag = "1"
        Me.c1Ck.Text = "Goldenrod"
        Me.c1Ck.UseVisualStyleBackColor = True
        '
        'C2Ck
        '
        Me.C2Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Ck.ForeColor = System.Drawing.Color.RoyalBlue
        Me.C2Ck.Location = New System.Drawing.Point(12, 86)
        Me.C2Ck.Name = "C2Ck"
        Me.C2Ck.Size = New System.Drawing.Size(170, 20)
        Me.C2Ck.TabIndex = 4
        Me.C2Ck.Tag = "2"
        Me.C2Ck.Text = "Royal Blue"
        Me.C2Ck.UseVisualStyleBackColor = True
        '
        'C3Ck
        '
        Me.C3Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3Ck.ForeColor = System.Drawing.Color.LimeGreen
        Me.C3Ck.Location = New System.Drawing.Point(12, 106)
        Me.C3Ck.Name = "C3Ck"
        Me.C3Ck.Size = New System.Drawing.Size(170, 20)
        Me.C3Ck.TabIndex = 5
        Me.C3Ck.Tag = "3"
        Me.C3Ck.Text = "Lime Green"
        Me.C3Ck.UseVisualStyleBackColor = True
        '
        'C4Ck
        '
        Me.C4Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4Ck.ForeColor = System.Drawing.Color.DodgerBlue
        Me.C4Ck.Location = New System.Drawing.Point(12, 126)
        Me.C4Ck.Name = "C4Ck"
        Me.C4Ck.Size = New System.Drawing.Size(170, 20)
        Me.C4Ck.TabIndex = 6
        Me.C4Ck.Tag = "4"
        Me.C4Ck.Text = "Dodger Blue"
        Me.C4Ck.UseVisualStyleBackColor = True
        '
        'C5Ck
        '
        Me.C5Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5Ck.ForeColor = System.Drawing.Color.Gray
        Me.C5Ck.Location = New System.Drawing.Point(12, 146)
        Me.C5Ck.Name = "C5Ck"
        Me.C5Ck.Size = New System.Drawing.Size(170, 20)
        Me.C5Ck.TabIndex = 7
        Me.C5Ck.Tag = "5"
        Me.C5Ck.Text = "Gray"
        Me.C5Ck.UseVisualStyleBackColor = True
        '
        'C6Ck
        '
        Me.C6Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6Ck.ForeColor = System.Drawing.Color.Red
        Me.C6Ck.Location = New System.Drawing.Point(12, 166)
        Me.C6Ck.Name = "C6Ck"
        Me.C6Ck.Size = New System.Drawing.Size(170, 20)
        Me.C6Ck.TabIndex = 8
        Me.C6Ck.Tag = "6"
        Me.C6Ck.Text = "Red"
        Me.C6Ck.UseVisualStyleBackColor = True
        '
        'C7Ck
        '
        Me.C7Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7Ck.ForeColor = System.Drawing.Color.SlateBlue
        Me.C7Ck.Location = New System.Drawing.Point(12, 186)
        Me.C7Ck.Name = "C7Ck"
        Me.C7Ck.Size = New System.Drawing.Size(170, 20)
        Me.C7Ck.TabIndex = 9
        Me.C7Ck.Tag = "7"
        Me.C7Ck.Text = "Slate Blue"
        Me.C7Ck.UseVisualStyleBackColor = True
        '
        'C8Ck
        '
        Me.C8Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C8Ck.ForeColor = System.Drawing.Color.DarkOrange
        Me.C8Ck.Location = New System.Drawing.Point(12, 206)
        Me.C8Ck.Name = "C8Ck"
        Me.C8Ck.Size = New System.Drawing.Size(170, 20)
        Me.C8Ck.TabIndex = 10
        Me.C8Ck.Tag = "8"
        Me.C8Ck.Text = "Dark Orange"
        Me.C8Ck.UseVisualStyleBackColor = True
        '
        'C0Ck
        '
        Me.C0Ck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C0Ck.ForeColor = System.Drawing.Color.DeepPink
        Me.C0Ck.Location = New System.Drawing.Point(12, 226)
        Me.C0Ck.Name = "C0Ck"
        Me.C0Ck.Size = New System.Drawing.Size(170, 20)
        Me.C0Ck.TabIndex = 11
        Me.C0Ck.Tag = "9"
        Me.C0Ck.Text = "Deep Pink"
        Me.C0Ck.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Silver
        Me.Label160.Location = New System.Drawing.Point(4, 250)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(180, 2)
        Me.Label160.TabIndex = 12
        Me.Label160.Text = ""
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(4, 254)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(180, 30)
        Me.Label161.TabIndex = 13
        Me.Label161.Text = "The colour is saved with the line when the order is saved."
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Silver
        Me.Label162.Location = New System.Drawing.Point(4, 288)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(180, 2)
        Me.Label162.TabIndex = 14
        Me.Label162.Text = ""
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(50, 295)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 28)
        Me.Button3.TabIndex = 15
        Me.Button3.Tag = "Close the colour panel"
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'picturePanel
        '
        Me.picturePanel.BackColor = System.Drawing.Color.White
        Me.picturePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picturePanel.Location = New System.Drawing.Point(300, 60)
        Me.picturePanel.Name = "picturePanel"
        Me.picturePanel.Size = New System.Drawing.Size(420, 360)
        Me.picturePanel.Visible = False
        Me.picturePanel.Controls.Add(Me.PictureBox1)
        Me.picturePanel.Controls.Add(Me.PicttopPanel)
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PicttopPanel
        '
        Me.PicttopPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PicttopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicttopPanel.Location = New System.Drawing.Point(0, 0)
        Me.PicttopPanel.Name = "PicttopPanel"
        Me.PicttopPanel.Size = New System.Drawing.Size(418, 30)
        Me.PicttopPanel.TabIndex = 1
        Me.PicttopPanel.Controls.Add(Me.Label148)
        Me.PicttopPanel.Controls.Add(Me.upPicBut)
        Me.PicttopPanel.Controls.Add(Me.dnpicbut)
        Me.PicttopPanel.Controls.Add(Me.maxpicBut)
        Me.PicttopPanel.Controls.Add(Me.exPicbut)
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(4, 6)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(110, 18)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Part Picture"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picBut
        '
        Me.picBut.Location = New System.Drawing.Point(938, 142)
        Me.picBut.Name = "picBut"
        Me.picBut.Size = New System.Drawing.Size(66, 24)
        Me.picBut.TabIndex = 1
        Me.picBut.Tag = "Picture of the part on the current line"
        Me.picBut.Text = "Picture"
        Me.picBut.UseVisualStyleBackColor = True
        '
        'upPicBut
        '
        Me.upPicBut.Location = New System.Drawing.Point(182, 3)
        Me.upPicBut.Name = "upPicBut"
        Me.upPicBut.Size = New System.Drawing.Size(52, 24)
        Me.upPicBut.TabIndex = 2
        Me.upPicBut.Tag = "Previous picture"
        Me.upPicBut.Text = "Up"
        Me.upPicBut.UseVisualStyleBackColor = True
        '
        'dnpicbut
        '
        Me.dnpicbut.Location = New System.Drawing.Point(238, 3)
        Me.dnpicbut.Name = "dnpicbut"
        Me.dnpicbut.Size = New System.Drawing.Size(52, 24)
        Me.dnpicbut.TabIndex = 3
        Me.dnpicbut.Tag = "Next picture"
        Me.dnpicbut.Text = "Down"
        Me.dnpicbut.UseVisualStyleBackColor = True
        '
        'maxpicBut
        '
        Me.maxpicBut.Location = New System.Drawing.Point(294, 3)
        Me.maxpicBut.Name = "maxpicBut"
        Me.maxpicBut.Size = New System.Drawing.Size(60, 24)
        Me.maxpicBut.TabIndex = 4
        Me.maxpicBut.Tag = "Enlarge the picture"
        Me.maxpicBut.Text = "Max"
        Me.maxpicBut.UseVisualStyleBackColor = True
        '
        'exPicbut
        '
        Me.exPicbut.Location = New System.Drawing.Point(358, 3)
        Me.exPicbut.Name = "exPicbut"
        Me.exPicbut.Size = New System.Drawing.Size(56, 24)
        Me.exPicbut.TabIndex = 5
        Me.exPicbut.Tag = "Close the picture"
        Me.exPicbut.Text = "Close"
        Me.exPicbut.UseVisualStyleBackColor = True
        '
        'Notepanel
        '
        Me.Notepanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Notepanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notepanel.Location = New System.Drawing.Point(120, 150)
        Me.Notepanel.Name = "Notepanel"
        Me.Notepanel.Size = New System.Drawing.Size(741, 423)
        Me.Notepanel.Visible = False
        Me.Notepanel.Controls.Add(Me.Label142)
        Me.Notepanel.Controls.Add(Me.Label144)
        Me.Notepanel.Controls.Add(Me.NotesBox)
        Me.Notepanel.Controls.Add(Me.Label145)
        Me.Notepanel.Controls.Add(Me.spellnoteBut)
        Me.Notepanel.Controls.Add(Me.Label146)
        Me.Notepanel.Controls.Add(Me.Label147)
        Me.Notepanel.Controls.Add(Me.noteexitBut)
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(4, 4)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(600, 22)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "Notes"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Olive
        Me.Label144.Location = New System.Drawing.Point(4, 28)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(731, 2)
        Me.Label144.TabIndex = 1
        Me.Label144.Text = ""
        '
        'NotesBox
        '
        Me.NotesBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NotesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesBox.Location = New System.Drawing.Point(6, 34)
        Me.NotesBox.MaxLength = 2000
        Me.NotesBox.Multiline = True
        Me.NotesBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Size = New System.Drawing.Size(727, 340)
        Me.NotesBox.TabIndex = 2
        '
        'Label145
        '
        Me.Label145.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label145.BackColor = System.Drawing.Color.Olive
        Me.Label145.Location = New System.Drawing.Point(4, 378)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(731, 2)
        Me.Label145.TabIndex = 3
        Me.Label145.Text = ""
        '
        'spellnoteBut
        '
        Me.spellnoteBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.spellnoteBut.Location = New System.Drawing.Point(6, 386)
        Me.spellnoteBut.Name = "spellnoteBut"
        Me.spellnoteBut.Size = New System.Drawing.Size(110, 28)
        Me.spellnoteBut.TabIndex = 4
        Me.spellnoteBut.Tag = "Spell check the notes"
        Me.spellnoteBut.Text = "Spell Check"
        Me.spellnoteBut.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label146.Location = New System.Drawing.Point(122, 386)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(240, 28)
        Me.Label146.TabIndex = 5
        Me.Label146.Text = "Spelling is checked as you type."
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label147.Location = New System.Drawing.Point(368, 386)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(240, 28)
        Me.Label147.TabIndex = 6
        Me.Label147.Text = ""
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'noteexitBut
        '
        Me.noteexitBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.noteexitBut.Location = New System.Drawing.Point(623, 386)
        Me.noteexitBut.Name = "noteexitBut"
        Me.noteexitBut.Size = New System.Drawing.Size(110, 28)
        Me.noteexitBut.TabIndex = 7
        Me.noteexitBut.Tag = "Close the notes"
        Me.noteexitBut.Text = "Close"
        Me.noteexitBut.UseVisualStyleBackColor = True
        '
        'HotKeyPanel
        '
        Me.HotKeyPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.HotKeyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HotKeyPanel.Location = New System.Drawing.Point(0, 460)
        Me.HotKeyPanel.Name = "HotKeyPanel"
        Me.HotKeyPanel.Size = New System.Drawing.Size(715, 206)
        Me.HotKeyPanel.Visible = False
        Me.HotKeyPanel.Controls.Add(Me.m1)
        Me.HotKeyPanel.Controls.Add(Me.m2)
        Me.HotKeyPanel.Controls.Add(Me.m3)
        Me.HotKeyPanel.Controls.Add(Me.m4)
        Me.HotKeyPanel.Controls.Add(Me.HotkeyExit)
        Me.HotKeyPanel.Controls.Add(Me.b1)
        Me.HotKeyPanel.Controls.Add(Me.b2)
        Me.HotKeyPanel.Controls.Add(Me.b3)
        Me.HotKeyPanel.Controls.Add(Me.b4)
        Me.HotKeyPanel.Controls.Add(Me.b5)
        Me.HotKeyPanel.Controls.Add(Me.b6)
        Me.HotKeyPanel.Controls.Add(Me.b7)
        Me.HotKeyPanel.Controls.Add(Me.b8)
        Me.HotKeyPanel.Controls.Add(Me.b9)
        Me.HotKeyPanel.Controls.Add(Me.b10)
        Me.HotKeyPanel.Controls.Add(Me.b11)
        Me.HotKeyPanel.Controls.Add(Me.b12)
        Me.HotKeyPanel.Controls.Add(Me.b13)
        Me.HotKeyPanel.Controls.Add(Me.b14)
        Me.HotKeyPanel.Controls.Add(Me.b15)
        Me.HotKeyPanel.Controls.Add(Me.b16)
        Me.HotKeyPanel.Controls.Add(Me.b17)
        Me.HotKeyPanel.Controls.Add(Me.b18)
        Me.HotKeyPanel.Controls.Add(Me.b19)
        Me.HotKeyPanel.Controls.Add(Me.b20)
        Me.HotKeyPanel.Controls.Add(Me.b21)
        Me.HotKeyPanel.Controls.Add(Me.b22)
        Me.HotKeyPanel.Controls.Add(Me.b23)
        Me.HotKeyPanel.Controls.Add(Me.b24)
        Me.HotKeyPanel.Controls.Add(Me.b25)
        Me.HotKeyPanel.Controls.Add(Me.b26)
        Me.HotKeyPanel.Controls.Add(Me.b27)
        Me.HotKeyPanel.Controls.Add(Me.b28)
        Me.HotKeyPanel.Controls.Add(Me.b29)
        Me.HotKeyPanel.Controls.Add(Me.b30)
        Me.HotKeyPanel.Controls.Add(Me.b31)
        Me.HotKeyPanel.Controls.Add(Me.b32)
        Me.HotKeyPanel.Controls.Add(Me.b33)
        Me.HotKeyPanel.Controls.Add(Me.b34)
        Me.HotKeyPanel.Controls.Add(Me.b35)
        Me.HotKeyPanel.Controls.Add(Me.b36)
        Me.HotKeyPanel.Controls.Add(Me.b37)
        Me.HotKeyPanel.Controls.Add(Me.b38)
        Me.HotKeyPanel.Controls.Add(Me.b39)
        Me.HotKeyPanel.Controls.Add(Me.b40)
        '
        'm1
        '
        Me.m1.BackColor = System.Drawing.Color.Transparent
        Me.m1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m1.Location = New System.Drawing.Point(2, 2)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(108, 24)
        Me.m1.TabIndex = 0
        Me.m1.Tag = "1"
        Me.m1.Text = "Menu 1"
        Me.m1.UseVisualStyleBackColor = False
        '
        'm2
        '
        Me.m2.BackColor = System.Drawing.Color.Transparent
        Me.m2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m2.Location = New System.Drawing.Point(114, 2)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(108, 24)
        Me.m2.TabIndex = 1
        Me.m2.Tag = "2"
        Me.m2.Text = "Menu 2"
        Me.m2.UseVisualStyleBackColor = False
        '
        'm3
        '
        Me.m3.BackColor = System.Drawing.Color.Transparent
        Me.m3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m3.Location = New System.Drawing.Point(226, 2)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(108, 24)
        Me.m3.TabIndex = 2
        Me.m3.Tag = "3"
        Me.m3.Text = "Menu 3"
        Me.m3.UseVisualStyleBackColor = False
        '
        'm4
        '
        Me.m4.BackColor = System.Drawing.Color.Transparent
        Me.m4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m4.Location = New System.Drawing.Point(338, 2)
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(108, 24)
        Me.m4.TabIndex = 3
        Me.m4.Tag = "4"
        Me.m4.Text = "Menu 4"
        Me.m4.UseVisualStyleBackColor = False
        '
        'HotkeyExit
        '
        Me.HotkeyExit.Location = New System.Drawing.Point(600, 2)
        Me.HotkeyExit.Name = "HotkeyExit"
        Me.HotkeyExit.Size = New System.Drawing.Size(110, 24)
        Me.HotkeyExit.TabIndex = 4
        Me.HotkeyExit.Tag = "Click to hide Hot Keys"
        Me.HotkeyExit.Text = "Hide Hot Keys"
        Me.HotkeyExit.UseVisualStyleBackColor = True
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.White
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b1.FlatAppearance.BorderSize = 2
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.Location = New System.Drawing.Point(2, 30)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(69, 41)
        Me.b1.TabIndex = 5
        Me.b1.Tag = "1"
        Me.b1.Text = "Key 1"
        Me.b1.UseVisualStyleBackColor = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.White
        Me.b2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b2.FlatAppearance.BorderSize = 2
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.Location = New System.Drawing.Point(73, 30)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(69, 41)
        Me.b2.TabIndex = 6
        Me.b2.Tag = "2"
        Me.b2.Text = "Key 2"
        Me.b2.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.White
        Me.b3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b3.FlatAppearance.BorderSize = 2
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.Location = New System.Drawing.Point(144, 30)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(69, 41)
        Me.b3.TabIndex = 7
        Me.b3.Tag = "3"
        Me.b3.Text = "Key 3"
        Me.b3.UseVisualStyleBackColor = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.White
        Me.b4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b4.FlatAppearance.BorderSize = 2
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.Location = New System.Drawing.Point(215, 30)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(69, 41)
        Me.b4.TabIndex = 8
        Me.b4.Tag = "4"
        Me.b4.Text = "Key 4"
        Me.b4.UseVisualStyleBackColor = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.White
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b5.FlatAppearance.BorderSize = 2
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.Location = New System.Drawing.Point(286, 30)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(69, 41)
        Me.b5.TabIndex = 9
        Me.b5.Tag = "5"
        Me.b5.Text = "Key 5"
        Me.b5.UseVisualStyleBackColor = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.White
        Me.b6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b6.FlatAppearance.BorderSize = 2
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.Location = New System.Drawing.Point(357, 30)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(69, 41)
        Me.b6.TabIndex = 10
        Me.b6.Tag = "6"
        Me.b6.Text = "Key 6"
        Me.b6.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.White
        Me.b7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b7.FlatAppearance.BorderSize = 2
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.Location = New System.Drawing.Point(428, 30)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(69, 41)
        Me.b7.TabIndex = 11
        Me.b7.Tag = "7"
        Me.b7.Text = "Key 7"
        Me.b7.UseVisualStyleBackColor = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.White
        Me.b8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b8.FlatAppearance.BorderSize = 2
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.Location = New System.Drawing.Point(499, 30)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(69, 41)
        Me.b8.TabIndex = 12
        Me.b8.Tag = "8"
        Me.b8.Text = "Key 8"
        Me.b8.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.White
        Me.b9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b9.FlatAppearance.BorderSize = 2
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.Location = New System.Drawing.Point(570, 30)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(69, 41)
        Me.b9.TabIndex = 13
        Me.b9.Tag = "9"
        Me.b9.Text = "Key 9"
        Me.b9.UseVisualStyleBackColor = False
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.White
        Me.b10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b10.FlatAppearance.BorderSize = 2
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.Location = New System.Drawing.Point(641, 30)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(69, 41)
        Me.b10.TabIndex = 14
        Me.b10.Tag = "10"
        Me.b10.Text = "Key 10"
        Me.b10.UseVisualStyleBackColor = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.White
        Me.b11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b11.FlatAppearance.BorderSize = 2
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.Location = New System.Drawing.Point(2, 73)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(69, 41)
        Me.b11.TabIndex = 15
        Me.b11.Tag = "11"
        Me.b11.Text = "Key 11"
        Me.b11.UseVisualStyleBackColor = False
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.White
        Me.b12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b12.FlatAppearance.BorderSize = 2
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.Location = New System.Drawing.Point(73, 73)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(69, 41)
        Me.b12.TabIndex = 16
        Me.b12.Tag = "12"
        Me.b12.Text = "Key 12"
        Me.b12.UseVisualStyleBackColor = False
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.White
        Me.b13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b13.FlatAppearance.BorderSize = 2
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b13.Location = New System.Drawing.Point(144, 73)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(69, 41)
        Me.b13.TabIndex = 17
        Me.b13.Tag = "13"
        Me.b13.Text = "Key 13"
        Me.b13.UseVisualStyleBackColor = False
        '
        'b14
        '
        Me.b14.BackColor = System.Drawing.Color.White
        Me.b14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b14.FlatAppearance.BorderSize = 2
        Me.b14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b14.Location = New System.Drawing.Point(215, 73)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(69, 41)
        Me.b14.TabIndex = 18
        Me.b14.Tag = "14"
        Me.b14.Text = "Key 14"
        Me.b14.UseVisualStyleBackColor = False
        '
        'b15
        '
        Me.b15.BackColor = System.Drawing.Color.White
        Me.b15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b15.FlatAppearance.BorderSize = 2
        Me.b15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b15.Location = New System.Drawing.Point(286, 73)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(69, 41)
        Me.b15.TabIndex = 19
        Me.b15.Tag = "15"
        Me.b15.Text = "Key 15"
        Me.b15.UseVisualStyleBackColor = False
        '
        'b16
        '
        Me.b16.BackColor = System.Drawing.Color.White
        Me.b16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b16.FlatAppearance.BorderSize = 2
        Me.b16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b16.Location = New System.Drawing.Point(357, 73)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(69, 41)
        Me.b16.TabIndex = 20
        Me.b16.Tag = "16"
        Me.b16.Text = "Key 16"
        Me.b16.UseVisualStyleBackColor = False
        '
        'b17
        '
        Me.b17.BackColor = System.Drawing.Color.White
        Me.b17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b17.FlatAppearance.BorderSize = 2
        Me.b17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b17.Location = New System.Drawing.Point(428, 73)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(69, 41)
        Me.b17.TabIndex = 21
        Me.b17.Tag = "17"
        Me.b17.Text = "Key 17"
        Me.b17.UseVisualStyleBackColor = False
        '
        'b18
        '
        Me.b18.BackColor = System.Drawing.Color.White
        Me.b18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b18.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b18.FlatAppearance.BorderSize = 2
        Me.b18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b18.Location = New System.Drawing.Point(499, 73)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(69, 41)
        Me.b18.TabIndex = 22
        Me.b18.Tag = "18"
        Me.b18.Text = "Key 18"
        Me.b18.UseVisualStyleBackColor = False
        '
        'b19
        '
        Me.b19.BackColor = System.Drawing.Color.White
        Me.b19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b19.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b19.FlatAppearance.BorderSize = 2
        Me.b19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b19.Location = New System.Drawing.Point(570, 73)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(69, 41)
        Me.b19.TabIndex = 23
        Me.b19.Tag = "19"
        Me.b19.Text = "Key 19"
        Me.b19.UseVisualStyleBackColor = False
        '
        'b20
        '
        Me.b20.BackColor = System.Drawing.Color.White
        Me.b20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b20.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b20.FlatAppearance.BorderSize = 2
        Me.b20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b20.Location = New System.Drawing.Point(641, 73)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(69, 41)
        Me.b20.TabIndex = 24
        Me.b20.Tag = "20"
        Me.b20.Text = "Key 20"
        Me.b20.UseVisualStyleBackColor = False
        '
        'b21
        '
        Me.b21.BackColor = System.Drawing.Color.White
        Me.b21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b21.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b21.FlatAppearance.BorderSize = 2
        Me.b21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b21.Location = New System.Drawing.Point(2, 116)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(69, 41)
        Me.b21.TabIndex = 25
        Me.b21.Tag = "21"
        Me.b21.Text = "Key 21"
        Me.b21.UseVisualStyleBackColor = False
        '
        'b22
        '
        Me.b22.BackColor = System.Drawing.Color.White
        Me.b22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b22.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b22.FlatAppearance.BorderSize = 2
        Me.b22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b22.Location = New System.Drawing.Point(73, 116)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(69, 41)
        Me.b22.TabIndex = 26
        Me.b22.Tag = "22"
        Me.b22.Text = "Key 22"
        Me.b22.UseVisualStyleBackColor = False
        '
        'b23
        '
        Me.b23.BackColor = System.Drawing.Color.White
        Me.b23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b23.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b23.FlatAppearance.BorderSize = 2
        Me.b23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b23.Location = New System.Drawing.Point(144, 116)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(69, 41)
        Me.b23.TabIndex = 27
        Me.b23.Tag = "23"
        Me.b23.Text = "Key 23"
        Me.b23.UseVisualStyleBackColor = False
        '
        'b24
        '
        Me.b24.BackColor = System.Drawing.Color.White
        Me.b24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b24.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b24.FlatAppearance.BorderSize = 2
        Me.b24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b24.Location = New System.Drawing.Point(215, 116)
        Me.b24.Name = "b24"
        Me.b24.Size = New System.Drawing.Size(69, 41)
        Me.b24.TabIndex = 28
        Me.b24.Tag = "24"
        Me.b24.Text = "Key 24"
        Me.b24.UseVisualStyleBackColor = False
        '
        'b25
        '
        Me.b25.BackColor = System.Drawing.Color.White
        Me.b25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b25.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b25.FlatAppearance.BorderSize = 2
        Me.b25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b25.Location = New System.Drawing.Point(286, 116)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(69, 41)
        Me.b25.TabIndex = 29
        Me.b25.Tag = "25"
        Me.b25.Text = "Key 25"
        Me.b25.UseVisualStyleBackColor = False
        '
        'b26
        '
        Me.b26.BackColor = System.Drawing.Color.White
        Me.b26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b26.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b26.FlatAppearance.BorderSize = 2
        Me.b26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b26.Location = New System.Drawing.Point(357, 116)
        Me.b26.Name = "b26"
        Me.b26.Size = New System.Drawing.Size(69, 41)
        Me.b26.TabIndex = 30
        Me.b26.Tag = "26"
        Me.b26.Text = "Key 26"
        Me.b26.UseVisualStyleBackColor = False
        '
        'b27
        '
        Me.b27.BackColor = System.Drawing.Color.White
        Me.b27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b27.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b27.FlatAppearance.BorderSize = 2
        Me.b27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b27.Location = New System.Drawing.Point(428, 116)
        Me.b27.Name = "b27"
        Me.b27.Size = New System.Drawing.Size(69, 41)
        Me.b27.TabIndex = 31
        Me.b27.Tag = "27"
        Me.b27.Text = "Key 27"
        Me.b27.UseVisualStyleBackColor = False
        '
        'b28
        '
        Me.b28.BackColor = System.Drawing.Color.White
        Me.b28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b28.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b28.FlatAppearance.BorderSize = 2
        Me.b28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b28.Location = New System.Drawing.Point(499, 116)
        Me.b28.Name = "b28"
        Me.b28.Size = New System.Drawing.Size(69, 41)
        Me.b28.TabIndex = 32
        Me.b28.Tag = "28"
        Me.b28.Text = "Key 28"
        Me.b28.UseVisualStyleBackColor = False
        '
        'b29
        '
        Me.b29.BackColor = System.Drawing.Color.White
        Me.b29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b29.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b29.FlatAppearance.BorderSize = 2
        Me.b29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b29.Location = New System.Drawing.Point(570, 116)
        Me.b29.Name = "b29"
        Me.b29.Size = New System.Drawing.Size(69, 41)
        Me.b29.TabIndex = 33
        Me.b29.Tag = "29"
        Me.b29.Text = "Key 29"
        Me.b29.UseVisualStyleBackColor = False
        '
        'b30
        '
        Me.b30.BackColor = System.Drawing.Color.White
        Me.b30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b30.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b30.FlatAppearance.BorderSize = 2
        Me.b30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b30.Location = New System.Drawing.Point(641, 116)
        Me.b30.Name = "b30"
        Me.b30.Size = New System.Drawing.Size(69, 41)
        Me.b30.TabIndex = 34
        Me.b30.Tag = "30"
        Me.b30.Text = "Key 30"
        Me.b30.UseVisualStyleBackColor = False
        '
        'b31
        '
        Me.b31.BackColor = System.Drawing.Color.White
        Me.b31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b31.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b31.FlatAppearance.BorderSize = 2
        Me.b31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b31.Location = New System.Drawing.Point(2, 159)
        Me.b31.Name = "b31"
        Me.b31.Size = New System.Drawing.Size(69, 41)
        Me.b31.TabIndex = 35
        Me.b31.Tag = "31"
        Me.b31.Text = "Key 31"
        Me.b31.UseVisualStyleBackColor = False
        '
        'b32
        '
        Me.b32.BackColor = System.Drawing.Color.White
        Me.b32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b32.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b32.FlatAppearance.BorderSize = 2
        Me.b32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b32.Location = New System.Drawing.Point(73, 159)
        Me.b32.Name = "b32"
        Me.b32.Size = New System.Drawing.Size(69, 41)
        Me.b32.TabIndex = 36
        Me.b32.Tag = "32"
        Me.b32.Text = "Key 32"
        Me.b32.UseVisualStyleBackColor = False
        '
        'b33
        '
        Me.b33.BackColor = System.Drawing.Color.White
        Me.b33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b33.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b33.FlatAppearance.BorderSize = 2
        Me.b33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b33.Location = New System.Drawing.Point(144, 159)
        Me.b33.Name = "b33"
        Me.b33.Size = New System.Drawing.Size(69, 41)
        Me.b33.TabIndex = 37
        Me.b33.Tag = "33"
        Me.b33.Text = "Key 33"
        Me.b33.UseVisualStyleBackColor = False
        '
        'b34
        '
        Me.b34.BackColor = System.Drawing.Color.White
        Me.b34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b34.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b34.FlatAppearance.BorderSize = 2
        Me.b34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b34.Location = New System.Drawing.Point(215, 159)
        Me.b34.Name = "b34"
        Me.b34.Size = New System.Drawing.Size(69, 41)
        Me.b34.TabIndex = 38
        Me.b34.Tag = "34"
        Me.b34.Text = "Key 34"
        Me.b34.UseVisualStyleBackColor = False
        '
        'b35
        '
        Me.b35.BackColor = System.Drawing.Color.White
        Me.b35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b35.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b35.FlatAppearance.BorderSize = 2
        Me.b35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b35.Location = New System.Drawing.Point(286, 159)
        Me.b35.Name = "b35"
        Me.b35.Size = New System.Drawing.Size(69, 41)
        Me.b35.TabIndex = 39
        Me.b35.Tag = "35"
        Me.b35.Text = "Key 35"
        Me.b35.UseVisualStyleBackColor = False
        '
        'b36
        '
        Me.b36.BackColor = System.Drawing.Color.White
        Me.b36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b36.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b36.FlatAppearance.BorderSize = 2
        Me.b36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b36.Location = New System.Drawing.Point(357, 159)
        Me.b36.Name = "b36"
        Me.b36.Size = New System.Drawing.Size(69, 41)
        Me.b36.TabIndex = 40
        Me.b36.Tag = "36"
        Me.b36.Text = "Key 36"
        Me.b36.UseVisualStyleBackColor = False
        '
        'b37
        '
        Me.b37.BackColor = System.Drawing.Color.White
        Me.b37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b37.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b37.FlatAppearance.BorderSize = 2
        Me.b37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b37.Location = New System.Drawing.Point(428, 159)
        Me.b37.Name = "b37"
        Me.b37.Size = New System.Drawing.Size(69, 41)
        Me.b37.TabIndex = 41
        Me.b37.Tag = "37"
        Me.b37.Text = "Key 37"
        Me.b37.UseVisualStyleBackColor = False
        '
        'b38
        '
        Me.b38.BackColor = System.Drawing.Color.White
        Me.b38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b38.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b38.FlatAppearance.BorderSize = 2
        Me.b38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b38.Location = New System.Drawing.Point(499, 159)
        Me.b38.Name = "b38"
        Me.b38.Size = New System.Drawing.Size(69, 41)
        Me.b38.TabIndex = 42
        Me.b38.Tag = "38"
        Me.b38.Text = "Key 38"
        Me.b38.UseVisualStyleBackColor = False
        '
        'b39
        '
        Me.b39.BackColor = System.Drawing.Color.White
        Me.b39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b39.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b39.FlatAppearance.BorderSize = 2
        Me.b39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b39.Location = New System.Drawing.Point(570, 159)
        Me.b39.Name = "b39"
        Me.b39.Size = New System.Drawing.Size(69, 41)
        Me.b39.TabIndex = 43
        Me.b39.Tag = "39"
        Me.b39.Text = "Key 39"
        Me.b39.UseVisualStyleBackColor = False
        '
        'b40
        '
        Me.b40.BackColor = System.Drawing.Color.White
        Me.b40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b40.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.b40.FlatAppearance.BorderSize = 2
        Me.b40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b40.Location = New System.Drawing.Point(641, 159)
        Me.b40.Name = "b40"
        Me.b40.Size = New System.Drawing.Size(69, 41)
        Me.b40.TabIndex = 44
        Me.b40.Tag = "40"
        Me.b40.Text = "Key 40"
        Me.b40.UseVisualStyleBackColor = False
        '
        'FindOPTPanel
        '
        Me.FindOPTPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.FindOPTPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FindOPTPanel.Location = New System.Drawing.Point(720, 224)
        Me.FindOPTPanel.Name = "FindOPTPanel"
        Me.FindOPTPanel.Size = New System.Drawing.Size(283, 305)
        Me.FindOPTPanel.Tag = "Find options: what Find searches, which parts are listed and how parts are added to the order."
        Me.FindOPTPanel.Visible = False
        Me.FindOPTPanel.Controls.Add(Me.Label136)
        Me.FindOPTPanel.Controls.Add(Me.partnumCk)
        Me.FindOPTPanel.Controls.Add(Me.descripCk)
        Me.FindOPTPanel.Controls.Add(Me.catalogCk)
        Me.FindOPTPanel.Controls.Add(Me.groupCk)
        Me.FindOPTPanel.Controls.Add(Me.noteCk)
        Me.FindOPTPanel.Controls.Add(Me.Label139)
        Me.FindOPTPanel.Controls.Add(Me.allPartsOpt)
        Me.FindOPTPanel.Controls.Add(Me.ReOderOpt)
        Me.FindOPTPanel.Controls.Add(Me.BkOrderOpt)
        Me.FindOPTPanel.Controls.Add(Me.Label140)
        Me.FindOPTPanel.Controls.Add(Me.TSuppCk)
        Me.FindOPTPanel.Controls.Add(Me.AllSuppCk)
        Me.FindOPTPanel.Controls.Add(Me.Label84)
        Me.FindOPTPanel.Controls.Add(Me.askQutCk)
        Me.FindOPTPanel.Controls.Add(Me.AskPriceCk)
        Me.FindOPTPanel.Controls.Add(Me.scanbackCk)
        Me.FindOPTPanel.Controls.Add(Me.collateCk)
        Me.FindOPTPanel.Controls.Add(Me.listfullCk)
        Me.FindOPTPanel.Controls.Add(Me.Label137)
        Me.FindOPTPanel.Controls.Add(Me.hotkeyCk)
        Me.FindOPTPanel.Controls.Add(Me.hotkeyBut)
        Me.FindOPTPanel.Controls.Add(Me.SavefindsetBut)
        Me.FindOPTPanel.Controls.Add(Me.Label91)
        Me.FindOPTPanel.Controls.Add(Me.Label121)
        Me.FindOPTPanel.Controls.Add(Me.Label152)
        Me.FindOPTPanel.Controls.Add(Me.Label83)
        Me.FindOPTPanel.Controls.Add(Me.Label89)
        Me.FindOPTPanel.Controls.Add(Me.Label149)
        Me.FindOPTPanel.Controls.Add(Me.Label154)
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(4, 2)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(270, 16)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Find searches in:"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'partnumCk
        '
        Me.partnumCk.Location = New System.Drawing.Point(8, 18)
        Me.partnumCk.Name = "partnumCk"
        Me.partnumCk.Size = New System.Drawing.Size(88, 18)
        Me.partnumCk.TabIndex = 1
        Me.partnumCk.Text = "Part No."
        Me.partnumCk.UseVisualStyleBackColor = True
        '
        'descripCk
        '
        Me.descripCk.Location = New System.Drawing.Point(98, 18)
        Me.descripCk.Name = "descripCk"
        Me.descripCk.Size = New System.Drawing.Size(88, 18)
        Me.descripCk.TabIndex = 2
        Me.descripCk.Text = "Description"
        Me.descripCk.UseVisualStyleBackColor = True
        '
        'catalogCk
        '
        Me.catalogCk.Location = New System.Drawing.Point(188, 18)
        Me.catalogCk.Name = "catalogCk"
        Me.catalogCk.Size = New System.Drawing.Size(88, 18)
        Me.catalogCk.TabIndex = 3
        Me.catalogCk.Text = "Catalogue"
        Me.catalogCk.UseVisualStyleBackColor = True
        '
        'groupCk
        '
        Me.groupCk.Location = New System.Drawing.Point(8, 36)
        Me.groupCk.Name = "groupCk"
        Me.groupCk.Size = New System.Drawing.Size(88, 18)
        Me.groupCk.TabIndex = 4
        Me.groupCk.Text = "Group"
        Me.groupCk.UseVisualStyleBackColor = True
        '
        'noteCk
        '
        Me.noteCk.Location = New System.Drawing.Point(98, 36)
        Me.noteCk.Name = "noteCk"
        Me.noteCk.Size = New System.Drawing.Size(88, 18)
        Me.noteCk.TabIndex = 5
        Me.noteCk.Text = "Part Notes"
        Me.noteCk.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(4, 56)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(270, 16)
        Me.Label139.TabIndex = 6
        Me.Label139.Text = "List:"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'allPartsOpt
        '
        Me.allPartsOpt.Location = New System.Drawing.Point(8, 72)
        Me.allPartsOpt.Name = "allPartsOpt"
        Me.allPartsOpt.Size = New System.Drawing.Size(80, 18)
        Me.allPartsOpt.TabIndex = 7
        Me.allPartsOpt.Text = "All Parts"
        Me.allPartsOpt.UseVisualStyleBackColor = True
        '
        'ReOderOpt
        '
        Me.ReOderOpt.Location = New System.Drawing.Point(90, 72)
        Me.ReOderOpt.Name = "ReOderOpt"
        Me.ReOderOpt.Size = New System.Drawing.Size(84, 18)
        Me.ReOderOpt.TabIndex = 8
        Me.ReOderOpt.Text = "Re-Order"
        Me.ReOderOpt.UseVisualStyleBackColor = True
        '
        'BkOrderOpt
        '
        Me.BkOrderOpt.Location = New System.Drawing.Point(176, 72)
        Me.BkOrderOpt.Name = "BkOrderOpt"
        Me.BkOrderOpt.Size = New System.Drawing.Size(100, 18)
        Me.BkOrderOpt.TabIndex = 9
        Me.BkOrderOpt.Text = "Back Orders"
        Me.BkOrderOpt.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(4, 92)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(270, 16)
        Me.Label140.TabIndex = 10
        Me.Label140.Text = "Suppliers:"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TSuppCk
        '
        Me.TSuppCk.Location = New System.Drawing.Point(8, 108)
        Me.TSuppCk.Name = "TSuppCk"
        Me.TSuppCk.Size = New System.Drawing.Size(130, 18)
        Me.TSuppCk.TabIndex = 11
        Me.TSuppCk.Text = "This Supplier only"
        Me.TSuppCk.UseVisualStyleBackColor = True
        '
        'AllSuppCk
        '
        Me.AllSuppCk.Location = New System.Drawing.Point(140, 108)
        Me.AllSuppCk.Name = "AllSuppCk"
        Me.AllSuppCk.Size = New System.Drawing.Size(130, 18)
        Me.AllSuppCk.TabIndex = 12
        Me.AllSuppCk.Text = "All Suppliers"
        Me.AllSuppCk.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(4, 128)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(270, 16)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "When adding a part:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'askQutCk
        '
        Me.askQutCk.Location = New System.Drawing.Point(8, 144)
        Me.askQutCk.Name = "askQutCk"
        Me.askQutCk.Size = New System.Drawing.Size(130, 18)
        Me.askQutCk.TabIndex = 14
        Me.askQutCk.Text = "Ask Quantity"
        Me.askQutCk.UseVisualStyleBackColor = True
        '
        'AskPriceCk
        '
        Me.AskPriceCk.Location = New System.Drawing.Point(140, 144)
        Me.AskPriceCk.Name = "AskPriceCk"
        Me.AskPriceCk.Size = New System.Drawing.Size(130, 18)
        Me.AskPriceCk.TabIndex = 15
        Me.AskPriceCk.Text = "Ask Price"
        Me.AskPriceCk.UseVisualStyleBackColor = True
        '
        'scanbackCk
        '
        Me.scanbackCk.Location = New System.Drawing.Point(8, 162)
        Me.scanbackCk.Name = "scanbackCk"
        Me.scanbackCk.Size = New System.Drawing.Size(130, 18)
        Me.scanbackCk.TabIndex = 16
        Me.scanbackCk.Text = "Back to Scan"
        Me.scanbackCk.UseVisualStyleBackColor = True
        '
        'collateCk
        '
        Me.collateCk.Location = New System.Drawing.Point(140, 162)
        Me.collateCk.Name = "collateCk"
        Me.collateCk.Size = New System.Drawing.Size(130, 18)
        Me.collateCk.TabIndex = 17
        Me.collateCk.Text = "Don't Collate"
        Me.collateCk.UseVisualStyleBackColor = True
        '
        'listfullCk
        '
        Me.listfullCk.Location = New System.Drawing.Point(8, 180)
        Me.listfullCk.Name = "listfullCk"
        Me.listfullCk.Size = New System.Drawing.Size(130, 18)
        Me.listfullCk.TabIndex = 18
        Me.listfullCk.Text = "Full Size List"
        Me.listfullCk.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(4, 200)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(270, 16)
        Me.Label137.TabIndex = 19
        Me.Label137.Text = "Hot Keys:"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hotkeyCk
        '
        Me.hotkeyCk.Location = New System.Drawing.Point(8, 218)
        Me.hotkeyCk.Name = "hotkeyCk"
        Me.hotkeyCk.Size = New System.Drawing.Size(130, 18)
        Me.hotkeyCk.TabIndex = 20
        Me.hotkeyCk.Text = "Show Hot Keys"
        Me.hotkeyCk.UseVisualStyleBackColor = True
        '
        'hotkeyBut
        '
        Me.hotkeyBut.Location = New System.Drawing.Point(140, 215)
        Me.hotkeyBut.Name = "hotkeyBut"
        Me.hotkeyBut.Size = New System.Drawing.Size(134, 24)
        Me.hotkeyBut.TabIndex = 21
        Me.hotkeyBut.Tag = "Show or hide the Hot Keys"
        Me.hotkeyBut.Text = "Hot Keys"
        Me.hotkeyBut.UseVisualStyleBackColor = True
        '
        'SavefindsetBut
        '
        Me.SavefindsetBut.Location = New System.Drawing.Point(8, 243)
        Me.SavefindsetBut.Name = "SavefindsetBut"
        Me.SavefindsetBut.Size = New System.Drawing.Size(266, 24)
        Me.SavefindsetBut.TabIndex = 22
        Me.SavefindsetBut.Tag = "Save these find settings for this computer"
        Me.SavefindsetBut.Text = "Save Find Settings"
        Me.SavefindsetBut.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label91.Location = New System.Drawing.Point(4, 270)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(62, 15)
        Me.Label91.TabIndex = 23
        Me.Label91.Text = "[F2] View"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label121.Location = New System.Drawing.Point(68, 270)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(62, 15)
        Me.Label121.TabIndex = 24
        Me.Label121.Text = "[F4] Edit"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label152.Location = New System.Drawing.Point(132, 270)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(82, 15)
        Me.Label152.TabIndex = 25
        Me.Label152.Text = "[F5] Stock File"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label83.Location = New System.Drawing.Point(216, 270)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(66, 15)
        Me.Label83.TabIndex = 26
        Me.Label83.Text = "[F6] Scan"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label89.Location = New System.Drawing.Point(4, 285)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(62, 15)
        Me.Label89.TabIndex = 27
        Me.Label89.Text = "[=] Find  [+] Refind"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label149.Location = New System.Drawing.Point(68, 285)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(120, 15)
        Me.Label149.TabIndex = 28
        Me.Label149.Text = "[Ctrl Up/Dn] List"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label154.Location = New System.Drawing.Point(190, 285)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(86, 15)
        Me.Label154.TabIndex = 29
        Me.Label154.Text = "[F7] Order Lines"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StockPanel
        '
        Me.StockPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.StockPanel.Location = New System.Drawing.Point(0, 52)
        Me.StockPanel.Name = "StockPanel"
        Me.StockPanel.Size = New System.Drawing.Size(1008, 172)
        Me.StockPanel.Tag = "Stock parts: double click or press Enter on a part to add it to the order."
        Me.StockPanel.Visible = False
        Me.StockPanel.Controls.Add(Me.FileListBox1)
        Me.StockPanel.Controls.Add(Me.botstklistPanel)
        Me.StockPanel.Controls.Add(Me.PartsList)
        Me.StockPanel.Controls.Add(Me.scrollPanel)
        Me.StockPanel.Controls.Add(Me.Label90)
        Me.StockPanel.Controls.Add(Me.fileBox)
        Me.StockPanel.Controls.Add(Me.reloadBut)
        Me.StockPanel.Controls.Add(Me.loadStockbookBut)
        Me.StockPanel.Controls.Add(Me.Label82)
        Me.StockPanel.Controls.Add(Me.stocklabel)
        Me.StockPanel.Controls.Add(Me.Label113)
        Me.StockPanel.Controls.Add(Me.BOrderLabel)
        Me.StockPanel.Controls.Add(Me.Label117)
        Me.StockPanel.Controls.Add(Me.onOrderLabel)
        Me.StockPanel.Controls.Add(Me.Label128)
        Me.StockPanel.Controls.Add(Me.reorderLabel)
        Me.StockPanel.Controls.Add(Me.Label119)
        Me.StockPanel.Controls.Add(Me.binLabel)
        Me.StockPanel.Controls.Add(Me.Label150)
        Me.StockPanel.Controls.Add(Me.packLabel)
        Me.StockPanel.Controls.Add(Me.Label115)
        Me.StockPanel.Controls.Add(Me.DateLabel)
        Me.StockPanel.Controls.Add(Me.Label151)
        Me.StockPanel.Controls.Add(Me.Label109)
        Me.StockPanel.Controls.Add(Me.Label114)
        Me.StockPanel.Controls.Add(Me.Label116)
        Me.StockPanel.Controls.Add(Me.Label118)
        Me.StockPanel.Controls.Add(Me.Label120)
        Me.StockPanel.Controls.Add(Me.Label138)
        Me.StockPanel.Controls.Add(Me.showPictBut)
        '
        'FileListBox1
        '
        Me.FileListBox1.Location = New System.Drawing.Point(782, 2)
        Me.FileListBox1.Name = "FileListBox1"
        Me.FileListBox1.Size = New System.Drawing.Size(152, 164)
        Me.FileListBox1.TabIndex = 0
        Me.FileListBox1.Visible = False
        Me.FileListBox1.FormattingEnabled = True
        '
        'botstklistPanel
        '
        Me.botstklistPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.botstklistPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botstklistPanel.Location = New System.Drawing.Point(0, 136)
        Me.botstklistPanel.Name = "botstklistPanel"
        Me.botstklistPanel.Size = New System.Drawing.Size(1008, 36)
        Me.botstklistPanel.TabIndex = 1
        Me.botstklistPanel.Controls.Add(Me.Label85)
        Me.botstklistPanel.Controls.Add(Me.ScanBox)
        Me.botstklistPanel.Controls.Add(Me.OkScanBut)
        Me.botstklistPanel.Controls.Add(Me.Label86)
        Me.botstklistPanel.Controls.Add(Me.ScanCk)
        Me.botstklistPanel.Controls.Add(Me.FindCk)
        Me.botstklistPanel.Controls.Add(Me.RefindCK)
        Me.botstklistPanel.Controls.Add(Me.ScanFindLabel)
        Me.botstklistPanel.Controls.Add(Me.ListSizeSmBut)
        Me.botstklistPanel.Controls.Add(Me.ListSizeLgBut)
        Me.botstklistPanel.Controls.Add(Me.PEditBut)
        Me.botstklistPanel.Controls.Add(Me.PAddBut)
        Me.botstklistPanel.Controls.Add(Me.salesBut)
        Me.botstklistPanel.Controls.Add(Me.ExitStockBut)
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(2, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(40, 20)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Find"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ScanBox
        '
        Me.ScanBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanBox.Location = New System.Drawing.Point(44, 8)
        Me.ScanBox.Name = "ScanBox"
        Me.ScanBox.Size = New System.Drawing.Size(140, 20)
        Me.ScanBox.TabIndex = 1
        '
        'OkScanBut
        '
        Me.OkScanBut.Location = New System.Drawing.Point(188, 6)
        Me.OkScanBut.Name = "OkScanBut"
        Me.OkScanBut.Size = New System.Drawing.Size(62, 24)
        Me.OkScanBut.TabIndex = 2
        Me.OkScanBut.Tag = "Select the part, or search with Find / Refind"
        Me.OkScanBut.Text = "&Select"
        Me.OkScanBut.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(252, 8)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(36, 20)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "Mode"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ScanCk
        '
        Me.ScanCk.Location = New System.Drawing.Point(290, 9)
        Me.ScanCk.Name = "ScanCk"
        Me.ScanCk.Size = New System.Drawing.Size(84, 18)
        Me.ScanCk.TabIndex = 4
        Me.ScanCk.Text = "Scan [F6]"
        Me.ScanCk.UseVisualStyleBackColor = True
        '
        'FindCk
        '
        Me.FindCk.Location = New System.Drawing.Point(376, 9)
        Me.FindCk.Name = "FindCk"
        Me.FindCk.Size = New System.Drawing.Size(78, 18)
        Me.FindCk.TabIndex = 5
        Me.FindCk.Text = "Find [=]"
        Me.FindCk.UseVisualStyleBackColor = True
        '
        'RefindCK
        '
        Me.RefindCK.Location = New System.Drawing.Point(456, 9)
        Me.RefindCK.Name = "RefindCK"
        Me.RefindCK.Size = New System.Drawing.Size(92, 18)
        Me.RefindCK.TabIndex = 6
        Me.RefindCK.Text = "Refind [+]"
        Me.RefindCK.UseVisualStyleBackColor = True
        '
        'ScanFindLabel
        '
        Me.ScanFindLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ScanFindLabel.Location = New System.Drawing.Point(550, 8)
        Me.ScanFindLabel.Name = "ScanFindLabel"
        Me.ScanFindLabel.Size = New System.Drawing.Size(140, 20)
        Me.ScanFindLabel.TabIndex = 7
        Me.ScanFindLabel.Text = "Type number to find"
        Me.ScanFindLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListSizeSmBut
        '
        Me.ListSizeSmBut.Location = New System.Drawing.Point(694, 6)
        Me.ListSizeSmBut.Name = "ListSizeSmBut"
        Me.ListSizeSmBut.Size = New System.Drawing.Size(24, 24)
        Me.ListSizeSmBut.TabIndex = 8
        Me.ListSizeSmBut.Tag = "Smaller list  [Ctrl Up]"
        Me.ListSizeSmBut.Text = "-"
        Me.ListSizeSmBut.UseVisualStyleBackColor = True
        Me.ListSizeSmBut.Visible = False
        '
        'ListSizeLgBut
        '
        Me.ListSizeLgBut.Location = New System.Drawing.Point(694, 6)
        Me.ListSizeLgBut.Name = "ListSizeLgBut"
        Me.ListSizeLgBut.Size = New System.Drawing.Size(24, 24)
        Me.ListSizeLgBut.TabIndex = 9
        Me.ListSizeLgBut.Tag = "Larger list  [Ctrl Down]"
        Me.ListSizeLgBut.Text = "+"
        Me.ListSizeLgBut.UseVisualStyleBackColor = True
        '
        'PEditBut
        '
        Me.PEditBut.Location = New System.Drawing.Point(722, 6)
        Me.PEditBut.Name = "PEditBut"
        Me.PEditBut.Size = New System.Drawing.Size(58, 24)
        Me.PEditBut.TabIndex = 10
        Me.PEditBut.Tag = "Edit the selected part"
        Me.PEditBut.Text = "Edit Part"
        Me.PEditBut.UseVisualStyleBackColor = True
        '
        'PAddBut
        '
        Me.PAddBut.Location = New System.Drawing.Point(782, 6)
        Me.PAddBut.Name = "PAddBut"
        Me.PAddBut.Size = New System.Drawing.Size(58, 24)
        Me.PAddBut.TabIndex = 11
        Me.PAddBut.Tag = "Add a new part to the stock file"
        Me.PAddBut.Text = "Add Part"
        Me.PAddBut.UseVisualStyleBackColor = True
        '
        'salesBut
        '
        Me.salesBut.Location = New System.Drawing.Point(842, 6)
        Me.salesBut.Name = "salesBut"
        Me.salesBut.Size = New System.Drawing.Size(58, 24)
        Me.salesBut.TabIndex = 12
        Me.salesBut.Tag = "Sales of the selected part"
        Me.salesBut.Text = "Sales"
        Me.salesBut.UseVisualStyleBackColor = True
        '
        'ExitStockBut
        '
        Me.ExitStockBut.Location = New System.Drawing.Point(904, 6)
        Me.ExitStockBut.Name = "ExitStockBut"
        Me.ExitStockBut.Size = New System.Drawing.Size(100, 24)
        Me.ExitStockBut.TabIndex = 13
        Me.ExitStockBut.Tag = "Leave the stock list and go back to editing"
        Me.ExitStockBut.Text = "Exit Stock [Esc]"
        Me.ExitStockBut.UseVisualStyleBackColor = True
        '
        'PartsList
        '
        Me.PartsList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PartsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PartsList.Location = New System.Drawing.Point(0, 0)
        Me.PartsList.Name = "PartsList"
        Me.PartsList.Size = New System.Drawing.Size(676, 136)
        Me.PartsList.TabIndex = 2
        Me.PartsList.Tag = "Double click or press Enter to add the part. Right click to edit the part. Click a heading to sort."
        Me.PartsList.FullRowSelect = True
        Me.PartsList.GridLines = True
        Me.PartsList.HideSelection = False
        Me.PartsList.MultiSelect = False
        Me.PartsList.UseCompatibleStateImageBehavior = False
        Me.PartsList.View = System.Windows.Forms.View.Details
        Me.PartsList.VirtualMode = True
        Me.PartsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.recnum, Me.Part, Me.des, Me.catalogue, Me.Price})
        '
        'recnum
        '
        Me.recnum.Text = " No."
        Me.recnum.Width = 48
        '
        'Part
        '
        Me.Part.Text = "*Part Number"
        Me.Part.Width = 130
        '
        'des
        '
        Me.des.Text = "      Part Description"
        Me.des.Width = 300
        '
        'catalogue
        '
        Me.catalogue.Text = " Catalogue"
        Me.catalogue.Width = 110
        '
        'Price
        '
        Me.Price.Text = "Buy Price"
        Me.Price.Width = 80
        Me.Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'scrollPanel
        '
        Me.scrollPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.scrollPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.scrollPanel.Location = New System.Drawing.Point(678, 0)
        Me.scrollPanel.Name = "scrollPanel"
        Me.scrollPanel.Size = New System.Drawing.Size(38, 136)
        Me.scrollPanel.TabIndex = 3
        Me.scrollPanel.Controls.Add(Me.DnBut)
        Me.scrollPanel.Controls.Add(Me.PDnBut)
        Me.scrollPanel.Controls.Add(Me.upBut)
        Me.scrollPanel.Controls.Add(Me.PUpBut)
        '
        'DnBut
        '
        Me.DnBut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DnBut.Location = New System.Drawing.Point(0, 0)
        Me.DnBut.Margin = New System.Windows.Forms.Padding(0)
        Me.DnBut.Name = "DnBut"
        Me.DnBut.Size = New System.Drawing.Size(38, 34)
        Me.DnBut.TabStop = False
        Me.DnBut.TabIndex = 0
        Me.DnBut.Tag = "Hold down to scroll the parts list"
        Me.DnBut.Text = "Down"
        Me.DnBut.UseVisualStyleBackColor = True
        '
        'PDnBut
        '
        Me.PDnBut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PDnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDnBut.Location = New System.Drawing.Point(0, 0)
        Me.PDnBut.Margin = New System.Windows.Forms.Padding(0)
        Me.PDnBut.Name = "PDnBut"
        Me.PDnBut.Size = New System.Drawing.Size(38, 34)
        Me.PDnBut.TabStop = False
        Me.PDnBut.TabIndex = 1
        Me.PDnBut.Tag = "Hold down to scroll the parts list"
        Me.PDnBut.Text = "PgDn"
        Me.PDnBut.UseVisualStyleBackColor = True
        '
        'upBut
        '
        Me.upBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.upBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upBut.Location = New System.Drawing.Point(0, 0)
        Me.upBut.Margin = New System.Windows.Forms.Padding(0)
        Me.upBut.Name = "upBut"
        Me.upBut.Size = New System.Drawing.Size(38, 34)
        Me.upBut.TabStop = False
        Me.upBut.TabIndex = 2
        Me.upBut.Tag = "Hold down to scroll the parts list"
        Me.upBut.Text = "Up"
        Me.upBut.UseVisualStyleBackColor = True
        '
        'PUpBut
        '
        Me.PUpBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PUpBut.Location = New System.Drawing.Point(0, 0)
        Me.PUpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.PUpBut.Name = "PUpBut"
        Me.PUpBut.Size = New System.Drawing.Size(38, 34)
        Me.PUpBut.TabStop = False
        Me.PUpBut.TabIndex = 3
        Me.PUpBut.Tag = "Hold down to scroll the parts list"
        Me.PUpBut.Text = "PgUp"
        Me.PUpBut.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(720, 4)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 18)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Stock File"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fileBox
        '
        Me.fileBox.Location = New System.Drawing.Point(782, 2)
        Me.fileBox.Name = "fileBox"
        Me.fileBox.Size = New System.Drawing.Size(120, 20)
        Me.fileBox.TabIndex = 5
        Me.fileBox.Tag = "Stock file  [F5] to choose another"
        '
        'reloadBut
        '
        Me.reloadBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reloadBut.Location = New System.Drawing.Point(906, 1)
        Me.reloadBut.Name = "reloadBut"
        Me.reloadBut.Size = New System.Drawing.Size(46, 22)
        Me.reloadBut.TabIndex = 6
        Me.reloadBut.Tag = "Reload the stock file"
        Me.reloadBut.Text = "Reload"
        Me.reloadBut.UseVisualStyleBackColor = True
        '
        'loadStockbookBut
        '
        Me.loadStockbookBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadStockbookBut.Location = New System.Drawing.Point(954, 1)
        Me.loadStockbookBut.Name = "loadStockbookBut"
        Me.loadStockbookBut.Size = New System.Drawing.Size(50, 22)
        Me.loadStockbookBut.TabIndex = 7
        Me.loadStockbookBut.Tag = "Open the stock book program"
        Me.loadStockbookBut.Text = "Stock"
        Me.loadStockbookBut.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(720, 24)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(60, 16)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = "Stock"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'stocklabel
        '
        Me.stocklabel.BackColor = System.Drawing.Color.White
        Me.stocklabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stocklabel.Location = New System.Drawing.Point(782, 24)
        Me.stocklabel.Name = "stocklabel"
        Me.stocklabel.Size = New System.Drawing.Size(62, 16)
        Me.stocklabel.TabIndex = 9
        Me.stocklabel.Text = " "
        Me.stocklabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(846, 24)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(60, 16)
        Me.Label113.TabIndex = 10
        Me.Label113.Text = "B/Order"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BOrderLabel
        '
        Me.BOrderLabel.BackColor = System.Drawing.Color.White
        Me.BOrderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BOrderLabel.Location = New System.Drawing.Point(908, 24)
        Me.BOrderLabel.Name = "BOrderLabel"
        Me.BOrderLabel.Size = New System.Drawing.Size(96, 16)
        Me.BOrderLabel.TabIndex = 11
        Me.BOrderLabel.Text = " "
        Me.BOrderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(720, 40)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(60, 16)
        Me.Label117.TabIndex = 12
        Me.Label117.Text = "On Order"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'onOrderLabel
        '
        Me.onOrderLabel.BackColor = System.Drawing.Color.White
        Me.onOrderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onOrderLabel.Location = New System.Drawing.Point(782, 40)
        Me.onOrderLabel.Name = "onOrderLabel"
        Me.onOrderLabel.Size = New System.Drawing.Size(62, 16)
        Me.onOrderLabel.TabIndex = 13
        Me.onOrderLabel.Text = " "
        Me.onOrderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(846, 40)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(60, 16)
        Me.Label128.TabIndex = 14
        Me.Label128.Text = "Re-Order"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'reorderLabel
        '
        Me.reorderLabel.BackColor = System.Drawing.Color.White
        Me.reorderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.reorderLabel.Location = New System.Drawing.Point(908, 40)
        Me.reorderLabel.Name = "reorderLabel"
        Me.reorderLabel.Size = New System.Drawing.Size(96, 16)
        Me.reorderLabel.TabIndex = 15
        Me.reorderLabel.Text = " "
        Me.reorderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(720, 56)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 16)
        Me.Label119.TabIndex = 16
        Me.Label119.Text = "Bin"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'binLabel
        '
        Me.binLabel.BackColor = System.Drawing.Color.White
        Me.binLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.binLabel.Location = New System.Drawing.Point(782, 56)
        Me.binLabel.Name = "binLabel"
        Me.binLabel.Size = New System.Drawing.Size(62, 16)
        Me.binLabel.TabIndex = 17
        Me.binLabel.Text = " "
        Me.binLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(846, 56)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(60, 16)
        Me.Label150.TabIndex = 18
        Me.Label150.Text = "Per Pack"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'packLabel
        '
        Me.packLabel.BackColor = System.Drawing.Color.White
        Me.packLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.packLabel.Location = New System.Drawing.Point(908, 56)
        Me.packLabel.Name = "packLabel"
        Me.packLabel.Size = New System.Drawing.Size(96, 16)
        Me.packLabel.TabIndex = 19
        Me.packLabel.Text = " "
        Me.packLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(720, 72)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(60, 16)
        Me.Label115.TabIndex = 20
        Me.Label115.Text = "Last Date"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.White
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Location = New System.Drawing.Point(782, 72)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(62, 16)
        Me.DateLabel.TabIndex = 21
        Me.DateLabel.Text = " "
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(846, 72)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(60, 16)
        Me.Label151.TabIndex = 22
        Me.Label151.Text = "Colours"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(788, 92)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(70, 16)
        Me.Label109.TabIndex = 23
        Me.Label109.Text = "Linked Part"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label114.Location = New System.Drawing.Point(860, 92)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(70, 16)
        Me.Label114.TabIndex = 24
        Me.Label114.Text = "In Stock"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Firebrick
        Me.Label116.Location = New System.Drawing.Point(932, 92)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(70, 16)
        Me.Label116.TabIndex = 25
        Me.Label116.Text = "Not Held"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label118.Location = New System.Drawing.Point(788, 110)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(70, 16)
        Me.Label118.TabIndex = 26
        Me.Label118.Text = "Low Stock"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.White
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Red
        Me.Label120.Location = New System.Drawing.Point(860, 110)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(70, 16)
        Me.Label120.TabIndex = 27
        Me.Label120.Text = "Out of Stock"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Location = New System.Drawing.Point(932, 110)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(70, 16)
        Me.Label138.TabIndex = 28
        Me.Label138.Text = "Roll Back"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'showPictBut
        '
        Me.showPictBut.Location = New System.Drawing.Point(720, 92)
        Me.showPictBut.Name = "showPictBut"
        Me.showPictBut.Size = New System.Drawing.Size(64, 34)
        Me.showPictBut.TabIndex = 29
        Me.showPictBut.Tag = "Show the picture of the selected part"
        Me.showPictBut.Text = "Picture"
        Me.showPictBut.UseVisualStyleBackColor = True
        '
        'ViewButPanel
        '
        Me.ViewButPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.ViewButPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ViewButPanel.Location = New System.Drawing.Point(725, 223)
        Me.ViewButPanel.Name = "ViewButPanel"
        Me.ViewButPanel.Size = New System.Drawing.Size(278, 306)
        Me.ViewButPanel.Controls.Add(Me.Label134)
        Me.ViewButPanel.Controls.Add(Me.InvDnBut)
        Me.ViewButPanel.Controls.Add(Me.InvUpBut)
        Me.ViewButPanel.Controls.Add(Me.NewBut)
        Me.ViewButPanel.Controls.Add(Me.copyBut)
        Me.ViewButPanel.Controls.Add(Me.loadoldBut)
        Me.ViewButPanel.Controls.Add(Me.invDocVBut)
        Me.ViewButPanel.Controls.Add(Me.PrnBut)
        Me.ViewButPanel.Controls.Add(Me.EmailBut)
        Me.ViewButPanel.Controls.Add(Me.PayInvBut)
        Me.ViewButPanel.Controls.Add(Me.PartFillBut)
        Me.ViewButPanel.Controls.Add(Me.viewTotBut)
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(0, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(276, 20)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "Order"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InvDnBut
        '
        Me.InvDnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvDnBut.Location = New System.Drawing.Point(4, 24)
        Me.InvDnBut.Name = "InvDnBut"
        Me.InvDnBut.Size = New System.Drawing.Size(133, 40)
        Me.InvDnBut.TabIndex = 1
        Me.InvDnBut.Tag = "Previous order  [Ctrl Left]"
        Me.InvDnBut.Text = "< Previous"
        Me.InvDnBut.UseVisualStyleBackColor = True
        '
        'InvUpBut
        '
        Me.InvUpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvUpBut.Location = New System.Drawing.Point(141, 24)
        Me.InvUpBut.Name = "InvUpBut"
        Me.InvUpBut.Size = New System.Drawing.Size(133, 40)
        Me.InvUpBut.TabIndex = 2
        Me.InvUpBut.Tag = "Next order  [Ctrl Right]"
        Me.InvUpBut.Text = "Next >"
        Me.InvUpBut.UseVisualStyleBackColor = True
        '
        'NewBut
        '
        Me.NewBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBut.Location = New System.Drawing.Point(4, 68)
        Me.NewBut.Name = "NewBut"
        Me.NewBut.Size = New System.Drawing.Size(133, 40)
        Me.NewBut.TabIndex = 3
        Me.NewBut.Tag = "Start a new order"
        Me.NewBut.Text = "New Order"
        Me.NewBut.UseVisualStyleBackColor = True
        '
        'copyBut
        '
        Me.copyBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyBut.Location = New System.Drawing.Point(141, 68)
        Me.copyBut.Name = "copyBut"
        Me.copyBut.Size = New System.Drawing.Size(133, 40)
        Me.copyBut.TabIndex = 4
        Me.copyBut.Tag = "Copy this order"
        Me.copyBut.Text = "Copy Order"
        Me.copyBut.UseVisualStyleBackColor = True
        '
        'loadoldBut
        '
        Me.loadoldBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadoldBut.Location = New System.Drawing.Point(4, 112)
        Me.loadoldBut.Name = "loadoldBut"
        Me.loadoldBut.Size = New System.Drawing.Size(133, 40)
        Me.loadoldBut.TabIndex = 5
        Me.loadoldBut.Tag = "Load an order by its number"
        Me.loadoldBut.Text = "Load Order"
        Me.loadoldBut.UseVisualStyleBackColor = True
        '
        'invDocVBut
        '
        Me.invDocVBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invDocVBut.Location = New System.Drawing.Point(141, 112)
        Me.invDocVBut.Name = "invDocVBut"
        Me.invDocVBut.Size = New System.Drawing.Size(133, 40)
        Me.invDocVBut.TabIndex = 6
        Me.invDocVBut.Tag = "Documents kept with this order"
        Me.invDocVBut.Text = "Order Docs"
        Me.invDocVBut.UseVisualStyleBackColor = True
        '
        'PrnBut
        '
        Me.PrnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrnBut.Location = New System.Drawing.Point(4, 156)
        Me.PrnBut.Name = "PrnBut"
        Me.PrnBut.Size = New System.Drawing.Size(133, 40)
        Me.PrnBut.TabIndex = 7
        Me.PrnBut.Tag = "Print the order"
        Me.PrnBut.Text = "Print"
        Me.PrnBut.UseVisualStyleBackColor = True
        '
        'EmailBut
        '
        Me.EmailBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBut.Location = New System.Drawing.Point(141, 156)
        Me.EmailBut.Name = "EmailBut"
        Me.EmailBut.Size = New System.Drawing.Size(133, 40)
        Me.EmailBut.TabIndex = 8
        Me.EmailBut.Tag = "Email the order to the supplier"
        Me.EmailBut.Text = "Email Order"
        Me.EmailBut.UseVisualStyleBackColor = True
        '
        'PayInvBut
        '
        Me.PayInvBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayInvBut.Location = New System.Drawing.Point(4, 200)
        Me.PayInvBut.Name = "PayInvBut"
        Me.PayInvBut.Size = New System.Drawing.Size(133, 40)
        Me.PayInvBut.TabIndex = 9
        Me.PayInvBut.Tag = "Fill the whole order and send it to Creditors"
        Me.PayInvBut.Text = "Finalise Order"
        Me.PayInvBut.UseVisualStyleBackColor = True
        '
        'PartFillBut
        '
        Me.PartFillBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartFillBut.Location = New System.Drawing.Point(141, 200)
        Me.PartFillBut.Name = "PartFillBut"
        Me.PartFillBut.Size = New System.Drawing.Size(133, 40)
        Me.PartFillBut.TabIndex = 10
        Me.PartFillBut.Tag = "Fill the received quantities only"
        Me.PartFillBut.Text = "Part Fill"
        Me.PartFillBut.UseVisualStyleBackColor = True
        '
        'viewTotBut
        '
        Me.viewTotBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.viewTotBut.Location = New System.Drawing.Point(4, 244)
        Me.viewTotBut.Name = "viewTotBut"
        Me.viewTotBut.Size = New System.Drawing.Size(133, 40)
        Me.viewTotBut.TabIndex = 11
        Me.viewTotBut.Tag = "Show the order totals"
        Me.viewTotBut.Text = "View Totals"
        Me.viewTotBut.UseVisualStyleBackColor = True
        '
        'EditButPanel
        '
        Me.EditButPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.EditButPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditButPanel.Location = New System.Drawing.Point(725, 223)
        Me.EditButPanel.Name = "EditButPanel"
        Me.EditButPanel.Size = New System.Drawing.Size(278, 306)
        Me.EditButPanel.Visible = False
        Me.EditButPanel.Controls.Add(Me.Label135)
        Me.EditButPanel.Controls.Add(Me.SaveBut)
        Me.EditButPanel.Controls.Add(Me.prnSavBut)
        Me.EditButPanel.Controls.Add(Me.emailsaveBut)
        Me.EditButPanel.Controls.Add(Me.CEmailBut)
        Me.EditButPanel.Controls.Add(Me.pay2but)
        Me.EditButPanel.Controls.Add(Me.partpayBut)
        Me.EditButPanel.Controls.Add(Me.stock2But)
        Me.EditButPanel.Controls.Add(Me.VTotBut)
        Me.EditButPanel.Controls.Add(Me.spellBut)
        Me.EditButPanel.Controls.Add(Me.wrapBut)
        Me.EditButPanel.Controls.Add(Me.InvDocBut)
        Me.EditButPanel.Controls.Add(Me.AccDocBut)
        Me.EditButPanel.Controls.Add(Me.noteBut)
        Me.EditButPanel.Controls.Add(Me.replaceBut)
        Me.EditButPanel.Controls.Add(Me.ServiceBut)
        Me.EditButPanel.Controls.Add(Me.Button1)
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(0, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(276, 20)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "Edit"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveBut
        '
        Me.SaveBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBut.Location = New System.Drawing.Point(4, 24)
        Me.SaveBut.Name = "SaveBut"
        Me.SaveBut.Size = New System.Drawing.Size(133, 31)
        Me.SaveBut.TabIndex = 1
        Me.SaveBut.Tag = "Save the order and go to View"
        Me.SaveBut.Text = "Save  [Esc]"
        Me.SaveBut.UseVisualStyleBackColor = True
        '
        'prnSavBut
        '
        Me.prnSavBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prnSavBut.Location = New System.Drawing.Point(141, 24)
        Me.prnSavBut.Name = "prnSavBut"
        Me.prnSavBut.Size = New System.Drawing.Size(133, 31)
        Me.prnSavBut.TabIndex = 2
        Me.prnSavBut.Tag = "Save then print the order"
        Me.prnSavBut.Text = "Save && Print"
        Me.prnSavBut.UseVisualStyleBackColor = True
        '
        'emailsaveBut
        '
        Me.emailsaveBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailsaveBut.Location = New System.Drawing.Point(4, 58)
        Me.emailsaveBut.Name = "emailsaveBut"
        Me.emailsaveBut.Size = New System.Drawing.Size(133, 31)
        Me.emailsaveBut.TabIndex = 3
        Me.emailsaveBut.Tag = "Save then email the order"
        Me.emailsaveBut.Text = "Save && Email"
        Me.emailsaveBut.UseVisualStyleBackColor = True
        '
        'CEmailBut
        '
        Me.CEmailBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CEmailBut.Location = New System.Drawing.Point(141, 58)
        Me.CEmailBut.Name = "CEmailBut"
        Me.CEmailBut.Size = New System.Drawing.Size(133, 31)
        Me.CEmailBut.TabIndex = 4
        Me.CEmailBut.Tag = "Send an email to the supplier"
        Me.CEmailBut.Text = "Email Supplier"
        Me.CEmailBut.UseVisualStyleBackColor = True
        '
        'pay2but
        '
        Me.pay2but.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pay2but.Location = New System.Drawing.Point(4, 92)
        Me.pay2but.Name = "pay2but"
        Me.pay2but.Size = New System.Drawing.Size(133, 31)
        Me.pay2but.TabIndex = 5
        Me.pay2but.Tag = "Save, then fill the whole order and send it to Creditors"
        Me.pay2but.Text = "Finalise Order"
        Me.pay2but.UseVisualStyleBackColor = True
        '
        'partpayBut
        '
        Me.partpayBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partpayBut.Location = New System.Drawing.Point(141, 92)
        Me.partpayBut.Name = "partpayBut"
        Me.partpayBut.Size = New System.Drawing.Size(133, 31)
        Me.partpayBut.TabIndex = 6
        Me.partpayBut.Tag = "Save, then fill the received quantities only"
        Me.partpayBut.Text = "Part Fill"
        Me.partpayBut.UseVisualStyleBackColor = True
        '
        'stock2But
        '
        Me.stock2But.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stock2But.Location = New System.Drawing.Point(4, 126)
        Me.stock2But.Name = "stock2But"
        Me.stock2But.Size = New System.Drawing.Size(133, 31)
        Me.stock2But.TabIndex = 7
        Me.stock2But.Tag = "Add parts from the stock file"
        Me.stock2But.Text = "Stock  [F3]"
        Me.stock2But.UseVisualStyleBackColor = True
        '
        'VTotBut
        '
        Me.VTotBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VTotBut.Location = New System.Drawing.Point(141, 126)
        Me.VTotBut.Name = "VTotBut"
        Me.VTotBut.Size = New System.Drawing.Size(133, 31)
        Me.VTotBut.TabIndex = 8
        Me.VTotBut.Tag = "Show the order totals"
        Me.VTotBut.Text = "View Totals"
        Me.VTotBut.UseVisualStyleBackColor = True
        '
        'spellBut
        '
        Me.spellBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spellBut.Location = New System.Drawing.Point(4, 160)
        Me.spellBut.Name = "spellBut"
        Me.spellBut.Size = New System.Drawing.Size(133, 31)
        Me.spellBut.TabIndex = 9
        Me.spellBut.Tag = "Spell check the order"
        Me.spellBut.Text = "Spell Check"
        Me.spellBut.UseVisualStyleBackColor = True
        '
        'wrapBut
        '
        Me.wrapBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wrapBut.Location = New System.Drawing.Point(141, 160)
        Me.wrapBut.Name = "wrapBut"
        Me.wrapBut.Size = New System.Drawing.Size(133, 31)
        Me.wrapBut.TabIndex = 10
        Me.wrapBut.Tag = "Turn word wrap on or off"
        Me.wrapBut.Text = "Word Wrap"
        Me.wrapBut.UseVisualStyleBackColor = True
        '
        'InvDocBut
        '
        Me.InvDocBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvDocBut.Location = New System.Drawing.Point(4, 194)
        Me.InvDocBut.Name = "InvDocBut"
        Me.InvDocBut.Size = New System.Drawing.Size(133, 31)
        Me.InvDocBut.TabIndex = 11
        Me.InvDocBut.Tag = "Documents kept with this order"
        Me.InvDocBut.Text = "Order Docs"
        Me.InvDocBut.UseVisualStyleBackColor = True
        '
        'AccDocBut
        '
        Me.AccDocBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccDocBut.Location = New System.Drawing.Point(141, 194)
        Me.AccDocBut.Name = "AccDocBut"
        Me.AccDocBut.Size = New System.Drawing.Size(133, 31)
        Me.AccDocBut.TabIndex = 12
        Me.AccDocBut.Tag = "Documents kept with the supplier"
        Me.AccDocBut.Text = "Supplier Docs"
        Me.AccDocBut.UseVisualStyleBackColor = True
        '
        'noteBut
        '
        Me.noteBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteBut.Location = New System.Drawing.Point(4, 228)
        Me.noteBut.Name = "noteBut"
        Me.noteBut.Size = New System.Drawing.Size(133, 31)
        Me.noteBut.TabIndex = 13
        Me.noteBut.Tag = "Supplier notes"
        Me.noteBut.Text = "Notes"
        Me.noteBut.UseVisualStyleBackColor = True
        '
        'replaceBut
        '
        Me.replaceBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.replaceBut.Location = New System.Drawing.Point(141, 228)
        Me.replaceBut.Name = "replaceBut"
        Me.replaceBut.Size = New System.Drawing.Size(133, 31)
        Me.replaceBut.TabIndex = 14
        Me.replaceBut.Tag = "Replace"
        Me.replaceBut.Text = "Replace"
        Me.replaceBut.UseVisualStyleBackColor = True
        '
        'ServiceBut
        '
        Me.ServiceBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceBut.Location = New System.Drawing.Point(4, 262)
        Me.ServiceBut.Name = "ServiceBut"
        Me.ServiceBut.Size = New System.Drawing.Size(133, 31)
        Me.ServiceBut.TabIndex = 15
        Me.ServiceBut.Tag = "Service"
        Me.ServiceBut.Text = "Service"
        Me.ServiceBut.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(141, 262)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 31)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TotalsPanel
        '
        Me.TotalsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TotalsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPanel.Location = New System.Drawing.Point(720, 272)
        Me.TotalsPanel.Name = "TotalsPanel"
        Me.TotalsPanel.Size = New System.Drawing.Size(283, 394)
        Me.TotalsPanel.Controls.Add(Me.ReturnBut)
        Me.TotalsPanel.Controls.Add(Me.Label127)
        Me.TotalsPanel.Controls.Add(Me.partscostLabel)
        Me.TotalsPanel.Controls.Add(Me.Label126)
        Me.TotalsPanel.Controls.Add(Me.partmarkLabel)
        Me.TotalsPanel.Controls.Add(Me.Label125)
        Me.TotalsPanel.Controls.Add(Me.partsellLabel)
        Me.TotalsPanel.Controls.Add(Me.Label124)
        Me.TotalsPanel.Controls.Add(Me.labCostLabel)
        Me.TotalsPanel.Controls.Add(Me.Label123)
        Me.TotalsPanel.Controls.Add(Me.LabMarkLabel)
        Me.TotalsPanel.Controls.Add(Me.Label122)
        Me.TotalsPanel.Controls.Add(Me.LabSellLabel)
        Me.TotalsPanel.Controls.Add(Me.Label131)
        Me.TotalsPanel.Controls.Add(Me.ExTaxTotLabel)
        Me.TotalsPanel.Controls.Add(Me.Label130)
        Me.TotalsPanel.Controls.Add(Me.TaxTotLabel)
        Me.TotalsPanel.Controls.Add(Me.Label129)
        Me.TotalsPanel.Controls.Add(Me.InvTotLabel)
        Me.TotalsPanel.Controls.Add(Me.Label133)
        Me.TotalsPanel.Controls.Add(Me.PartPaidLabel)
        Me.TotalsPanel.Controls.Add(Me.Label132)
        Me.TotalsPanel.Controls.Add(Me.OStandingLabel)
        '
        'ReturnBut
        '
        Me.ReturnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReturnBut.Location = New System.Drawing.Point(4, 32)
        Me.ReturnBut.Name = "ReturnBut"
        Me.ReturnBut.Size = New System.Drawing.Size(273, 26)
        Me.ReturnBut.TabIndex = 0
        Me.ReturnBut.Tag = "Show the buttons again"
        Me.ReturnBut.Text = "Back to Buttons"
        Me.ReturnBut.UseVisualStyleBackColor = True
        Me.ReturnBut.Visible = False
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(4, 62)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(122, 20)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "Parts Cost"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'partscostLabel
        '
        Me.partscostLabel.BackColor = System.Drawing.Color.White
        Me.partscostLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.partscostLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partscostLabel.Location = New System.Drawing.Point(130, 62)
        Me.partscostLabel.Name = "partscostLabel"
        Me.partscostLabel.Size = New System.Drawing.Size(145, 20)
        Me.partscostLabel.TabIndex = 2
        Me.partscostLabel.Text = "$0.00"
        Me.partscostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(4, 84)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(122, 20)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "Parts Markup"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'partmarkLabel
        '
        Me.partmarkLabel.BackColor = System.Drawing.Color.White
        Me.partmarkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.partmarkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partmarkLabel.Location = New System.Drawing.Point(130, 84)
        Me.partmarkLabel.Name = "partmarkLabel"
        Me.partmarkLabel.Size = New System.Drawing.Size(145, 20)
        Me.partmarkLabel.TabIndex = 4
        Me.partmarkLabel.Text = "$0.00"
        Me.partmarkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(4, 106)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(122, 20)
        Me.Label125.TabIndex = 5
        Me.Label125.Text = "Parts Total"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'partsellLabel
        '
        Me.partsellLabel.BackColor = System.Drawing.Color.White
        Me.partsellLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.partsellLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partsellLabel.Location = New System.Drawing.Point(130, 106)
        Me.partsellLabel.Name = "partsellLabel"
        Me.partsellLabel.Size = New System.Drawing.Size(145, 20)
        Me.partsellLabel.TabIndex = 6
        Me.partsellLabel.Text = "$0.00"
        Me.partsellLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(4, 128)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(122, 20)
        Me.Label124.TabIndex = 7
        Me.Label124.Text = "Freight Cost"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labCostLabel
        '
        Me.labCostLabel.BackColor = System.Drawing.Color.White
        Me.labCostLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCostLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCostLabel.Location = New System.Drawing.Point(130, 128)
        Me.labCostLabel.Name = "labCostLabel"
        Me.labCostLabel.Size = New System.Drawing.Size(145, 20)
        Me.labCostLabel.TabIndex = 8
        Me.labCostLabel.Text = "$0.00"
        Me.labCostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(4, 150)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(122, 20)
        Me.Label123.TabIndex = 9
        Me.Label123.Text = "Freight Markup"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabMarkLabel
        '
        Me.LabMarkLabel.BackColor = System.Drawing.Color.White
        Me.LabMarkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabMarkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMarkLabel.Location = New System.Drawing.Point(130, 150)
        Me.LabMarkLabel.Name = "LabMarkLabel"
        Me.LabMarkLabel.Size = New System.Drawing.Size(145, 20)
        Me.LabMarkLabel.TabIndex = 10
        Me.LabMarkLabel.Text = "$0.00"
        Me.LabMarkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(4, 172)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(122, 20)
        Me.Label122.TabIndex = 11
        Me.Label122.Text = "Freight Total"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabSellLabel
        '
        Me.LabSellLabel.BackColor = System.Drawing.Color.White
        Me.LabSellLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabSellLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabSellLabel.Location = New System.Drawing.Point(130, 172)
        Me.LabSellLabel.Name = "LabSellLabel"
        Me.LabSellLabel.Size = New System.Drawing.Size(145, 20)
        Me.LabSellLabel.TabIndex = 12
        Me.LabSellLabel.Text = "$0.00"
        Me.LabSellLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(4, 262)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(122, 20)
        Me.Label131.TabIndex = 13
        Me.Label131.Text = "Total ex Tax"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ExTaxTotLabel
        '
        Me.ExTaxTotLabel.BackColor = System.Drawing.Color.White
        Me.ExTaxTotLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExTaxTotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExTaxTotLabel.Location = New System.Drawing.Point(130, 262)
        Me.ExTaxTotLabel.Name = "ExTaxTotLabel"
        Me.ExTaxTotLabel.Size = New System.Drawing.Size(145, 20)
        Me.ExTaxTotLabel.TabIndex = 14
        Me.ExTaxTotLabel.Text = "$0.00"
        Me.ExTaxTotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(4, 284)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(122, 20)
        Me.Label130.TabIndex = 15
        Me.Label130.Text = "Tax"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TaxTotLabel
        '
        Me.TaxTotLabel.BackColor = System.Drawing.Color.White
        Me.TaxTotLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxTotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxTotLabel.Location = New System.Drawing.Point(130, 284)
        Me.TaxTotLabel.Name = "TaxTotLabel"
        Me.TaxTotLabel.Size = New System.Drawing.Size(145, 20)
        Me.TaxTotLabel.TabIndex = 16
        Me.TaxTotLabel.Text = "$0.00"
        Me.TaxTotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(4, 306)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(122, 20)
        Me.Label129.TabIndex = 17
        Me.Label129.Text = "Order Total"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InvTotLabel
        '
        Me.InvTotLabel.BackColor = System.Drawing.Color.White
        Me.InvTotLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvTotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvTotLabel.Location = New System.Drawing.Point(130, 306)
        Me.InvTotLabel.Name = "InvTotLabel"
        Me.InvTotLabel.Size = New System.Drawing.Size(145, 20)
        Me.InvTotLabel.TabIndex = 18
        Me.InvTotLabel.Text = "$0.00"
        Me.InvTotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(4, 328)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(122, 20)
        Me.Label133.TabIndex = 19
        Me.Label133.Text = "Part Paid"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PartPaidLabel
        '
        Me.PartPaidLabel.BackColor = System.Drawing.Color.White
        Me.PartPaidLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PartPaidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartPaidLabel.Location = New System.Drawing.Point(130, 328)
        Me.PartPaidLabel.Name = "PartPaidLabel"
        Me.PartPaidLabel.Size = New System.Drawing.Size(145, 20)
        Me.PartPaidLabel.TabIndex = 20
        Me.PartPaidLabel.Text = "$0.00"
        Me.PartPaidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(4, 350)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(122, 20)
        Me.Label132.TabIndex = 21
        Me.Label132.Text = "Outstanding"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OStandingLabel
        '
        Me.OStandingLabel.BackColor = System.Drawing.Color.White
        Me.OStandingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OStandingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OStandingLabel.Location = New System.Drawing.Point(130, 350)
        Me.OStandingLabel.Name = "OStandingLabel"
        Me.OStandingLabel.Size = New System.Drawing.Size(145, 20)
        Me.OStandingLabel.TabIndex = 22
        Me.OStandingLabel.Text = "$0.00"
        Me.OStandingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(0, 224)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(715, 22)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label112)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.AllBut)
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(0, 2)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(28, 18)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "No."
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(30, 2)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(110, 18)
        Me.Label99.TabIndex = 1
        Me.Label99.Text = "Part Number"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(140, 2)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(290, 18)
        Me.Label112.TabIndex = 2
        Me.Label112.Text = "Description"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(432, 2)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(90, 18)
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "Total Price"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(524, 2)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(50, 18)
        Me.Label102.TabIndex = 4
        Me.Label102.Text = "Tax %"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(562, 2)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(68, 18)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "     Quantity"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(630, 2)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(50, 18)
        Me.Label111.TabIndex = 6
        Me.Label111.Text = " Received"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AllBut
        '
        Me.AllBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBut.Location = New System.Drawing.Point(681, 1)
        Me.AllBut.Margin = New System.Windows.Forms.Padding(0)
        Me.AllBut.Name = "AllBut"
        Me.AllBut.Size = New System.Drawing.Size(32, 20)
        Me.AllBut.TabIndex = 7
        Me.AllBut.Tag = "1st line is edited when clicked in View mode. In Edit mode fills every empty Received box with 'ALL' (all supplied) or '0'."
        Me.AllBut.Text = "ALL"
        Me.AllBut.UseVisualStyleBackColor = True
        '
        'invBotPanel
        '
        Me.invBotPanel.AutoScroll = True
        Me.invBotPanel.AutoScrollMargin = New System.Drawing.Size(0, 1)
        Me.invBotPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.invBotPanel.Location = New System.Drawing.Point(0, 246)
        Me.invBotPanel.Name = "invBotPanel"
        Me.invBotPanel.Size = New System.Drawing.Size(715, 420)
        Me.invBotPanel.Controls.Add(Me.Label1)
        Me.invBotPanel.Controls.Add(Me.TextBox1)
        Me.invBotPanel.Controls.Add(Me.TextBox81)
        Me.invBotPanel.Controls.Add(Me.TextBox161)
        Me.invBotPanel.Controls.Add(Me.TextBox241)
        Me.invBotPanel.Controls.Add(Me.TextBox321)
        Me.invBotPanel.Controls.Add(Me.Label2)
        Me.invBotPanel.Controls.Add(Me.TextBox2)
        Me.invBotPanel.Controls.Add(Me.TextBox82)
        Me.invBotPanel.Controls.Add(Me.TextBox162)
        Me.invBotPanel.Controls.Add(Me.TextBox242)
        Me.invBotPanel.Controls.Add(Me.TextBox322)
        Me.invBotPanel.Controls.Add(Me.Label3)
        Me.invBotPanel.Controls.Add(Me.TextBox3)
        Me.invBotPanel.Controls.Add(Me.TextBox83)
        Me.invBotPanel.Controls.Add(Me.TextBox163)
        Me.invBotPanel.Controls.Add(Me.TextBox243)
        Me.invBotPanel.Controls.Add(Me.TextBox323)
        Me.invBotPanel.Controls.Add(Me.Label4)
        Me.invBotPanel.Controls.Add(Me.TextBox4)
        Me.invBotPanel.Controls.Add(Me.TextBox84)
        Me.invBotPanel.Controls.Add(Me.TextBox164)
        Me.invBotPanel.Controls.Add(Me.TextBox244)
        Me.invBotPanel.Controls.Add(Me.TextBox324)
        Me.invBotPanel.Controls.Add(Me.Label5)
        Me.invBotPanel.Controls.Add(Me.TextBox5)
        Me.invBotPanel.Controls.Add(Me.TextBox85)
        Me.invBotPanel.Controls.Add(Me.TextBox165)
        Me.invBotPanel.Controls.Add(Me.TextBox245)
        Me.invBotPanel.Controls.Add(Me.TextBox325)
        Me.invBotPanel.Controls.Add(Me.Label6)
        Me.invBotPanel.Controls.Add(Me.TextBox6)
        Me.invBotPanel.Controls.Add(Me.TextBox86)
        Me.invBotPanel.Controls.Add(Me.TextBox166)
        Me.invBotPanel.Controls.Add(Me.TextBox246)
        Me.invBotPanel.Controls.Add(Me.TextBox326)
        Me.invBotPanel.Controls.Add(Me.Label7)
        Me.invBotPanel.Controls.Add(Me.TextBox7)
        Me.invBotPanel.Controls.Add(Me.TextBox87)
        Me.invBotPanel.Controls.Add(Me.TextBox167)
        Me.invBotPanel.Controls.Add(Me.TextBox247)
        Me.invBotPanel.Controls.Add(Me.TextBox327)
        Me.invBotPanel.Controls.Add(Me.Label8)
        Me.invBotPanel.Controls.Add(Me.TextBox8)
        Me.invBotPanel.Controls.Add(Me.TextBox88)
        Me.invBotPanel.Controls.Add(Me.TextBox168)
        Me.invBotPanel.Controls.Add(Me.TextBox248)
        Me.invBotPanel.Controls.Add(Me.TextBox328)
        Me.invBotPanel.Controls.Add(Me.Label9)
        Me.invBotPanel.Controls.Add(Me.TextBox9)
        Me.invBotPanel.Controls.Add(Me.TextBox89)
        Me.invBotPanel.Controls.Add(Me.TextBox169)
        Me.invBotPanel.Controls.Add(Me.TextBox249)
        Me.invBotPanel.Controls.Add(Me.TextBox329)
        Me.invBotPanel.Controls.Add(Me.Label10)
        Me.invBotPanel.Controls.Add(Me.TextBox10)
        Me.invBotPanel.Controls.Add(Me.TextBox90)
        Me.invBotPanel.Controls.Add(Me.TextBox170)
        Me.invBotPanel.Controls.Add(Me.TextBox250)
        Me.invBotPanel.Controls.Add(Me.TextBox330)
        Me.invBotPanel.Controls.Add(Me.Label11)
        Me.invBotPanel.Controls.Add(Me.TextBox11)
        Me.invBotPanel.Controls.Add(Me.TextBox91)
        Me.invBotPanel.Controls.Add(Me.TextBox171)
        Me.invBotPanel.Controls.Add(Me.TextBox251)
        Me.invBotPanel.Controls.Add(Me.TextBox331)
        Me.invBotPanel.Controls.Add(Me.Label12)
        Me.invBotPanel.Controls.Add(Me.TextBox12)
        Me.invBotPanel.Controls.Add(Me.TextBox92)
        Me.invBotPanel.Controls.Add(Me.TextBox172)
        Me.invBotPanel.Controls.Add(Me.TextBox252)
        Me.invBotPanel.Controls.Add(Me.TextBox332)
        Me.invBotPanel.Controls.Add(Me.Label13)
        Me.invBotPanel.Controls.Add(Me.TextBox13)
        Me.invBotPanel.Controls.Add(Me.TextBox93)
        Me.invBotPanel.Controls.Add(Me.TextBox173)
        Me.invBotPanel.Controls.Add(Me.TextBox253)
        Me.invBotPanel.Controls.Add(Me.TextBox333)
        Me.invBotPanel.Controls.Add(Me.Label14)
        Me.invBotPanel.Controls.Add(Me.TextBox14)
        Me.invBotPanel.Controls.Add(Me.TextBox94)
        Me.invBotPanel.Controls.Add(Me.TextBox174)
        Me.invBotPanel.Controls.Add(Me.TextBox254)
        Me.invBotPanel.Controls.Add(Me.TextBox334)
        Me.invBotPanel.Controls.Add(Me.Label15)
        Me.invBotPanel.Controls.Add(Me.TextBox15)
        Me.invBotPanel.Controls.Add(Me.TextBox95)
        Me.invBotPanel.Controls.Add(Me.TextBox175)
        Me.invBotPanel.Controls.Add(Me.TextBox255)
        Me.invBotPanel.Controls.Add(Me.TextBox335)
        Me.invBotPanel.Controls.Add(Me.Label16)
        Me.invBotPanel.Controls.Add(Me.TextBox16)
        Me.invBotPanel.Controls.Add(Me.TextBox96)
        Me.invBotPanel.Controls.Add(Me.TextBox176)
        Me.invBotPanel.Controls.Add(Me.TextBox256)
        Me.invBotPanel.Controls.Add(Me.TextBox336)
        Me.invBotPanel.Controls.Add(Me.Label17)
        Me.invBotPanel.Controls.Add(Me.TextBox17)
        Me.invBotPanel.Controls.Add(Me.TextBox97)
        Me.invBotPanel.Controls.Add(Me.TextBox177)
        Me.invBotPanel.Controls.Add(Me.TextBox257)
        Me.invBotPanel.Controls.Add(Me.TextBox337)
        Me.invBotPanel.Controls.Add(Me.Label18)
        Me.invBotPanel.Controls.Add(Me.TextBox18)
        Me.invBotPanel.Controls.Add(Me.TextBox98)
        Me.invBotPanel.Controls.Add(Me.TextBox178)
        Me.invBotPanel.Controls.Add(Me.TextBox258)
        Me.invBotPanel.Controls.Add(Me.TextBox338)
        Me.invBotPanel.Controls.Add(Me.Label19)
        Me.invBotPanel.Controls.Add(Me.TextBox19)
        Me.invBotPanel.Controls.Add(Me.TextBox99)
        Me.invBotPanel.Controls.Add(Me.TextBox179)
        Me.invBotPanel.Controls.Add(Me.TextBox259)
        Me.invBotPanel.Controls.Add(Me.TextBox339)
        Me.invBotPanel.Controls.Add(Me.Label20)
        Me.invBotPanel.Controls.Add(Me.TextBox20)
        Me.invBotPanel.Controls.Add(Me.TextBox100)
        Me.invBotPanel.Controls.Add(Me.TextBox180)
        Me.invBotPanel.Controls.Add(Me.TextBox260)
        Me.invBotPanel.Controls.Add(Me.TextBox340)
        Me.invBotPanel.Controls.Add(Me.Label21)
        Me.invBotPanel.Controls.Add(Me.TextBox21)
        Me.invBotPanel.Controls.Add(Me.TextBox101)
        Me.invBotPanel.Controls.Add(Me.TextBox181)
        Me.invBotPanel.Controls.Add(Me.TextBox261)
        Me.invBotPanel.Controls.Add(Me.TextBox341)
        Me.invBotPanel.Controls.Add(Me.Label22)
        Me.invBotPanel.Controls.Add(Me.TextBox22)
        Me.invBotPanel.Controls.Add(Me.TextBox102)
        Me.invBotPanel.Controls.Add(Me.TextBox182)
        Me.invBotPanel.Controls.Add(Me.TextBox262)
        Me.invBotPanel.Controls.Add(Me.TextBox342)
        Me.invBotPanel.Controls.Add(Me.Label23)
        Me.invBotPanel.Controls.Add(Me.TextBox23)
        Me.invBotPanel.Controls.Add(Me.TextBox103)
        Me.invBotPanel.Controls.Add(Me.TextBox183)
        Me.invBotPanel.Controls.Add(Me.TextBox263)
        Me.invBotPanel.Controls.Add(Me.TextBox343)
        Me.invBotPanel.Controls.Add(Me.Label24)
        Me.invBotPanel.Controls.Add(Me.TextBox24)
        Me.invBotPanel.Controls.Add(Me.TextBox104)
        Me.invBotPanel.Controls.Add(Me.TextBox184)
        Me.invBotPanel.Controls.Add(Me.TextBox264)
        Me.invBotPanel.Controls.Add(Me.TextBox344)
        Me.invBotPanel.Controls.Add(Me.Label25)
        Me.invBotPanel.Controls.Add(Me.TextBox25)
        Me.invBotPanel.Controls.Add(Me.TextBox105)
        Me.invBotPanel.Controls.Add(Me.TextBox185)
        Me.invBotPanel.Controls.Add(Me.TextBox265)
        Me.invBotPanel.Controls.Add(Me.TextBox345)
        Me.invBotPanel.Controls.Add(Me.Label26)
        Me.invBotPanel.Controls.Add(Me.TextBox26)
        Me.invBotPanel.Controls.Add(Me.TextBox106)
        Me.invBotPanel.Controls.Add(Me.TextBox186)
        Me.invBotPanel.Controls.Add(Me.TextBox266)
        Me.invBotPanel.Controls.Add(Me.TextBox346)
        Me.invBotPanel.Controls.Add(Me.Label27)
        Me.invBotPanel.Controls.Add(Me.TextBox27)
        Me.invBotPanel.Controls.Add(Me.TextBox107)
        Me.invBotPanel.Controls.Add(Me.TextBox187)
        Me.invBotPanel.Controls.Add(Me.TextBox267)
        Me.invBotPanel.Controls.Add(Me.TextBox347)
        Me.invBotPanel.Controls.Add(Me.Label28)
        Me.invBotPanel.Controls.Add(Me.TextBox28)
        Me.invBotPanel.Controls.Add(Me.TextBox108)
        Me.invBotPanel.Controls.Add(Me.TextBox188)
        Me.invBotPanel.Controls.Add(Me.TextBox268)
        Me.invBotPanel.Controls.Add(Me.TextBox348)
        Me.invBotPanel.Controls.Add(Me.Label29)
        Me.invBotPanel.Controls.Add(Me.TextBox29)
        Me.invBotPanel.Controls.Add(Me.TextBox109)
        Me.invBotPanel.Controls.Add(Me.TextBox189)
        Me.invBotPanel.Controls.Add(Me.TextBox269)
        Me.invBotPanel.Controls.Add(Me.TextBox349)
        Me.invBotPanel.Controls.Add(Me.Label30)
        Me.invBotPanel.Controls.Add(Me.TextBox30)
        Me.invBotPanel.Controls.Add(Me.TextBox110)
        Me.invBotPanel.Controls.Add(Me.TextBox190)
        Me.invBotPanel.Controls.Add(Me.TextBox270)
        Me.invBotPanel.Controls.Add(Me.TextBox350)
        Me.invBotPanel.Controls.Add(Me.Label31)
        Me.invBotPanel.Controls.Add(Me.TextBox31)
        Me.invBotPanel.Controls.Add(Me.TextBox111)
        Me.invBotPanel.Controls.Add(Me.TextBox191)
        Me.invBotPanel.Controls.Add(Me.TextBox271)
        Me.invBotPanel.Controls.Add(Me.TextBox351)
        Me.invBotPanel.Controls.Add(Me.Label32)
        Me.invBotPanel.Controls.Add(Me.TextBox32)
        Me.invBotPanel.Controls.Add(Me.TextBox112)
        Me.invBotPanel.Controls.Add(Me.TextBox192)
        Me.invBotPanel.Controls.Add(Me.TextBox272)
        Me.invBotPanel.Controls.Add(Me.TextBox352)
        Me.invBotPanel.Controls.Add(Me.Label33)
        Me.invBotPanel.Controls.Add(Me.TextBox33)
        Me.invBotPanel.Controls.Add(Me.TextBox113)
        Me.invBotPanel.Controls.Add(Me.TextBox193)
        Me.invBotPanel.Controls.Add(Me.TextBox273)
        Me.invBotPanel.Controls.Add(Me.TextBox353)
        Me.invBotPanel.Controls.Add(Me.Label34)
        Me.invBotPanel.Controls.Add(Me.TextBox34)
        Me.invBotPanel.Controls.Add(Me.TextBox114)
        Me.invBotPanel.Controls.Add(Me.TextBox194)
        Me.invBotPanel.Controls.Add(Me.TextBox274)
        Me.invBotPanel.Controls.Add(Me.TextBox354)
        Me.invBotPanel.Controls.Add(Me.Label35)
        Me.invBotPanel.Controls.Add(Me.TextBox35)
        Me.invBotPanel.Controls.Add(Me.TextBox115)
        Me.invBotPanel.Controls.Add(Me.TextBox195)
        Me.invBotPanel.Controls.Add(Me.TextBox275)
        Me.invBotPanel.Controls.Add(Me.TextBox355)
        Me.invBotPanel.Controls.Add(Me.Label36)
        Me.invBotPanel.Controls.Add(Me.TextBox36)
        Me.invBotPanel.Controls.Add(Me.TextBox116)
        Me.invBotPanel.Controls.Add(Me.TextBox196)
        Me.invBotPanel.Controls.Add(Me.TextBox276)
        Me.invBotPanel.Controls.Add(Me.TextBox356)
        Me.invBotPanel.Controls.Add(Me.Label37)
        Me.invBotPanel.Controls.Add(Me.TextBox37)
        Me.invBotPanel.Controls.Add(Me.TextBox117)
        Me.invBotPanel.Controls.Add(Me.TextBox197)
        Me.invBotPanel.Controls.Add(Me.TextBox277)
        Me.invBotPanel.Controls.Add(Me.TextBox357)
        Me.invBotPanel.Controls.Add(Me.Label38)
        Me.invBotPanel.Controls.Add(Me.TextBox38)
        Me.invBotPanel.Controls.Add(Me.TextBox118)
        Me.invBotPanel.Controls.Add(Me.TextBox198)
        Me.invBotPanel.Controls.Add(Me.TextBox278)
        Me.invBotPanel.Controls.Add(Me.TextBox358)
        Me.invBotPanel.Controls.Add(Me.Label39)
        Me.invBotPanel.Controls.Add(Me.TextBox39)
        Me.invBotPanel.Controls.Add(Me.TextBox119)
        Me.invBotPanel.Controls.Add(Me.TextBox199)
        Me.invBotPanel.Controls.Add(Me.TextBox279)
        Me.invBotPanel.Controls.Add(Me.TextBox359)
        Me.invBotPanel.Controls.Add(Me.Label40)
        Me.invBotPanel.Controls.Add(Me.TextBox40)
        Me.invBotPanel.Controls.Add(Me.TextBox120)
        Me.invBotPanel.Controls.Add(Me.TextBox200)
        Me.invBotPanel.Controls.Add(Me.TextBox280)
        Me.invBotPanel.Controls.Add(Me.TextBox360)
        Me.invBotPanel.Controls.Add(Me.Label41)
        Me.invBotPanel.Controls.Add(Me.TextBox41)
        Me.invBotPanel.Controls.Add(Me.TextBox121)
        Me.invBotPanel.Controls.Add(Me.TextBox201)
        Me.invBotPanel.Controls.Add(Me.TextBox281)
        Me.invBotPanel.Controls.Add(Me.TextBox361)
        Me.invBotPanel.Controls.Add(Me.Label42)
        Me.invBotPanel.Controls.Add(Me.TextBox42)
        Me.invBotPanel.Controls.Add(Me.TextBox122)
        Me.invBotPanel.Controls.Add(Me.TextBox202)
        Me.invBotPanel.Controls.Add(Me.TextBox282)
        Me.invBotPanel.Controls.Add(Me.TextBox362)
        Me.invBotPanel.Controls.Add(Me.Label43)
        Me.invBotPanel.Controls.Add(Me.TextBox43)
        Me.invBotPanel.Controls.Add(Me.TextBox123)
        Me.invBotPanel.Controls.Add(Me.TextBox203)
        Me.invBotPanel.Controls.Add(Me.TextBox283)
        Me.invBotPanel.Controls.Add(Me.TextBox363)
        Me.invBotPanel.Controls.Add(Me.Label44)
        Me.invBotPanel.Controls.Add(Me.TextBox44)
        Me.invBotPanel.Controls.Add(Me.TextBox124)
        Me.invBotPanel.Controls.Add(Me.TextBox204)
        Me.invBotPanel.Controls.Add(Me.TextBox284)
        Me.invBotPanel.Controls.Add(Me.TextBox364)
        Me.invBotPanel.Controls.Add(Me.Label45)
        Me.invBotPanel.Controls.Add(Me.TextBox45)
        Me.invBotPanel.Controls.Add(Me.TextBox125)
        Me.invBotPanel.Controls.Add(Me.TextBox205)
        Me.invBotPanel.Controls.Add(Me.TextBox285)
        Me.invBotPanel.Controls.Add(Me.TextBox365)
        Me.invBotPanel.Controls.Add(Me.Label46)
        Me.invBotPanel.Controls.Add(Me.TextBox46)
        Me.invBotPanel.Controls.Add(Me.TextBox126)
        Me.invBotPanel.Controls.Add(Me.TextBox206)
        Me.invBotPanel.Controls.Add(Me.TextBox286)
        Me.invBotPanel.Controls.Add(Me.TextBox366)
        Me.invBotPanel.Controls.Add(Me.Label47)
        Me.invBotPanel.Controls.Add(Me.TextBox47)
        Me.invBotPanel.Controls.Add(Me.TextBox127)
        Me.invBotPanel.Controls.Add(Me.TextBox207)
        Me.invBotPanel.Controls.Add(Me.TextBox287)
        Me.invBotPanel.Controls.Add(Me.TextBox367)
        Me.invBotPanel.Controls.Add(Me.Label48)
        Me.invBotPanel.Controls.Add(Me.TextBox48)
        Me.invBotPanel.Controls.Add(Me.TextBox128)
        Me.invBotPanel.Controls.Add(Me.TextBox208)
        Me.invBotPanel.Controls.Add(Me.TextBox288)
        Me.invBotPanel.Controls.Add(Me.TextBox368)
        Me.invBotPanel.Controls.Add(Me.Label49)
        Me.invBotPanel.Controls.Add(Me.TextBox49)
        Me.invBotPanel.Controls.Add(Me.TextBox129)
        Me.invBotPanel.Controls.Add(Me.TextBox209)
        Me.invBotPanel.Controls.Add(Me.TextBox289)
        Me.invBotPanel.Controls.Add(Me.TextBox369)
        Me.invBotPanel.Controls.Add(Me.Label50)
        Me.invBotPanel.Controls.Add(Me.TextBox50)
        Me.invBotPanel.Controls.Add(Me.TextBox130)
        Me.invBotPanel.Controls.Add(Me.TextBox210)
        Me.invBotPanel.Controls.Add(Me.TextBox290)
        Me.invBotPanel.Controls.Add(Me.TextBox370)
        Me.invBotPanel.Controls.Add(Me.Label51)
        Me.invBotPanel.Controls.Add(Me.TextBox51)
        Me.invBotPanel.Controls.Add(Me.TextBox131)
        Me.invBotPanel.Controls.Add(Me.TextBox211)
        Me.invBotPanel.Controls.Add(Me.TextBox291)
        Me.invBotPanel.Controls.Add(Me.TextBox371)
        Me.invBotPanel.Controls.Add(Me.Label52)
        Me.invBotPanel.Controls.Add(Me.TextBox52)
        Me.invBotPanel.Controls.Add(Me.TextBox132)
        Me.invBotPanel.Controls.Add(Me.TextBox212)
        Me.invBotPanel.Controls.Add(Me.TextBox292)
        Me.invBotPanel.Controls.Add(Me.TextBox372)
        Me.invBotPanel.Controls.Add(Me.Label53)
        Me.invBotPanel.Controls.Add(Me.TextBox53)
        Me.invBotPanel.Controls.Add(Me.TextBox133)
        Me.invBotPanel.Controls.Add(Me.TextBox213)
        Me.invBotPanel.Controls.Add(Me.TextBox293)
        Me.invBotPanel.Controls.Add(Me.TextBox373)
        Me.invBotPanel.Controls.Add(Me.Label54)
        Me.invBotPanel.Controls.Add(Me.TextBox54)
        Me.invBotPanel.Controls.Add(Me.TextBox134)
        Me.invBotPanel.Controls.Add(Me.TextBox214)
        Me.invBotPanel.Controls.Add(Me.TextBox294)
        Me.invBotPanel.Controls.Add(Me.TextBox374)
        Me.invBotPanel.Controls.Add(Me.Label55)
        Me.invBotPanel.Controls.Add(Me.TextBox55)
        Me.invBotPanel.Controls.Add(Me.TextBox135)
        Me.invBotPanel.Controls.Add(Me.TextBox215)
        Me.invBotPanel.Controls.Add(Me.TextBox295)
        Me.invBotPanel.Controls.Add(Me.TextBox375)
        Me.invBotPanel.Controls.Add(Me.Label56)
        Me.invBotPanel.Controls.Add(Me.TextBox56)
        Me.invBotPanel.Controls.Add(Me.TextBox136)
        Me.invBotPanel.Controls.Add(Me.TextBox216)
        Me.invBotPanel.Controls.Add(Me.TextBox296)
        Me.invBotPanel.Controls.Add(Me.TextBox376)
        Me.invBotPanel.Controls.Add(Me.Label57)
        Me.invBotPanel.Controls.Add(Me.TextBox57)
        Me.invBotPanel.Controls.Add(Me.TextBox137)
        Me.invBotPanel.Controls.Add(Me.TextBox217)
        Me.invBotPanel.Controls.Add(Me.TextBox297)
        Me.invBotPanel.Controls.Add(Me.TextBox377)
        Me.invBotPanel.Controls.Add(Me.Label58)
        Me.invBotPanel.Controls.Add(Me.TextBox58)
        Me.invBotPanel.Controls.Add(Me.TextBox138)
        Me.invBotPanel.Controls.Add(Me.TextBox218)
        Me.invBotPanel.Controls.Add(Me.TextBox298)
        Me.invBotPanel.Controls.Add(Me.TextBox378)
        Me.invBotPanel.Controls.Add(Me.Label59)
        Me.invBotPanel.Controls.Add(Me.TextBox59)
        Me.invBotPanel.Controls.Add(Me.TextBox139)
        Me.invBotPanel.Controls.Add(Me.TextBox219)
        Me.invBotPanel.Controls.Add(Me.TextBox299)
        Me.invBotPanel.Controls.Add(Me.TextBox379)
        Me.invBotPanel.Controls.Add(Me.Label60)
        Me.invBotPanel.Controls.Add(Me.TextBox60)
        Me.invBotPanel.Controls.Add(Me.TextBox140)
        Me.invBotPanel.Controls.Add(Me.TextBox220)
        Me.invBotPanel.Controls.Add(Me.TextBox300)
        Me.invBotPanel.Controls.Add(Me.TextBox380)
        Me.invBotPanel.Controls.Add(Me.Label61)
        Me.invBotPanel.Controls.Add(Me.TextBox61)
        Me.invBotPanel.Controls.Add(Me.TextBox141)
        Me.invBotPanel.Controls.Add(Me.TextBox221)
        Me.invBotPanel.Controls.Add(Me.TextBox301)
        Me.invBotPanel.Controls.Add(Me.TextBox381)
        Me.invBotPanel.Controls.Add(Me.Label62)
        Me.invBotPanel.Controls.Add(Me.TextBox62)
        Me.invBotPanel.Controls.Add(Me.TextBox142)
        Me.invBotPanel.Controls.Add(Me.TextBox222)
        Me.invBotPanel.Controls.Add(Me.TextBox302)
        Me.invBotPanel.Controls.Add(Me.TextBox382)
        Me.invBotPanel.Controls.Add(Me.Label63)
        Me.invBotPanel.Controls.Add(Me.TextBox63)
        Me.invBotPanel.Controls.Add(Me.TextBox143)
        Me.invBotPanel.Controls.Add(Me.TextBox223)
        Me.invBotPanel.Controls.Add(Me.TextBox303)
        Me.invBotPanel.Controls.Add(Me.TextBox383)
        Me.invBotPanel.Controls.Add(Me.Label64)
        Me.invBotPanel.Controls.Add(Me.TextBox64)
        Me.invBotPanel.Controls.Add(Me.TextBox144)
        Me.invBotPanel.Controls.Add(Me.TextBox224)
        Me.invBotPanel.Controls.Add(Me.TextBox304)
        Me.invBotPanel.Controls.Add(Me.TextBox384)
        Me.invBotPanel.Controls.Add(Me.Label65)
        Me.invBotPanel.Controls.Add(Me.TextBox65)
        Me.invBotPanel.Controls.Add(Me.TextBox145)
        Me.invBotPanel.Controls.Add(Me.TextBox225)
        Me.invBotPanel.Controls.Add(Me.TextBox305)
        Me.invBotPanel.Controls.Add(Me.TextBox385)
        Me.invBotPanel.Controls.Add(Me.Label66)
        Me.invBotPanel.Controls.Add(Me.TextBox66)
        Me.invBotPanel.Controls.Add(Me.TextBox146)
        Me.invBotPanel.Controls.Add(Me.TextBox226)
        Me.invBotPanel.Controls.Add(Me.TextBox306)
        Me.invBotPanel.Controls.Add(Me.TextBox386)
        Me.invBotPanel.Controls.Add(Me.Label67)
        Me.invBotPanel.Controls.Add(Me.TextBox67)
        Me.invBotPanel.Controls.Add(Me.TextBox147)
        Me.invBotPanel.Controls.Add(Me.TextBox227)
        Me.invBotPanel.Controls.Add(Me.TextBox307)
        Me.invBotPanel.Controls.Add(Me.TextBox387)
        Me.invBotPanel.Controls.Add(Me.Label68)
        Me.invBotPanel.Controls.Add(Me.TextBox68)
        Me.invBotPanel.Controls.Add(Me.TextBox148)
        Me.invBotPanel.Controls.Add(Me.TextBox228)
        Me.invBotPanel.Controls.Add(Me.TextBox308)
        Me.invBotPanel.Controls.Add(Me.TextBox388)
        Me.invBotPanel.Controls.Add(Me.Label69)
        Me.invBotPanel.Controls.Add(Me.TextBox69)
        Me.invBotPanel.Controls.Add(Me.TextBox149)
        Me.invBotPanel.Controls.Add(Me.TextBox229)
        Me.invBotPanel.Controls.Add(Me.TextBox309)
        Me.invBotPanel.Controls.Add(Me.TextBox389)
        Me.invBotPanel.Controls.Add(Me.Label70)
        Me.invBotPanel.Controls.Add(Me.TextBox70)
        Me.invBotPanel.Controls.Add(Me.TextBox150)
        Me.invBotPanel.Controls.Add(Me.TextBox230)
        Me.invBotPanel.Controls.Add(Me.TextBox310)
        Me.invBotPanel.Controls.Add(Me.TextBox390)
        Me.invBotPanel.Controls.Add(Me.Label71)
        Me.invBotPanel.Controls.Add(Me.TextBox71)
        Me.invBotPanel.Controls.Add(Me.TextBox151)
        Me.invBotPanel.Controls.Add(Me.TextBox231)
        Me.invBotPanel.Controls.Add(Me.TextBox311)
        Me.invBotPanel.Controls.Add(Me.TextBox391)
        Me.invBotPanel.Controls.Add(Me.Label72)
        Me.invBotPanel.Controls.Add(Me.TextBox72)
        Me.invBotPanel.Controls.Add(Me.TextBox152)
        Me.invBotPanel.Controls.Add(Me.TextBox232)
        Me.invBotPanel.Controls.Add(Me.TextBox312)
        Me.invBotPanel.Controls.Add(Me.TextBox392)
        Me.invBotPanel.Controls.Add(Me.Label73)
        Me.invBotPanel.Controls.Add(Me.TextBox73)
        Me.invBotPanel.Controls.Add(Me.TextBox153)
        Me.invBotPanel.Controls.Add(Me.TextBox233)
        Me.invBotPanel.Controls.Add(Me.TextBox313)
        Me.invBotPanel.Controls.Add(Me.TextBox393)
        Me.invBotPanel.Controls.Add(Me.Label74)
        Me.invBotPanel.Controls.Add(Me.TextBox74)
        Me.invBotPanel.Controls.Add(Me.TextBox154)
        Me.invBotPanel.Controls.Add(Me.TextBox234)
        Me.invBotPanel.Controls.Add(Me.TextBox314)
        Me.invBotPanel.Controls.Add(Me.TextBox394)
        Me.invBotPanel.Controls.Add(Me.Label75)
        Me.invBotPanel.Controls.Add(Me.TextBox75)
        Me.invBotPanel.Controls.Add(Me.TextBox155)
        Me.invBotPanel.Controls.Add(Me.TextBox235)
        Me.invBotPanel.Controls.Add(Me.TextBox315)
        Me.invBotPanel.Controls.Add(Me.TextBox395)
        Me.invBotPanel.Controls.Add(Me.Label76)
        Me.invBotPanel.Controls.Add(Me.TextBox76)
        Me.invBotPanel.Controls.Add(Me.TextBox156)
        Me.invBotPanel.Controls.Add(Me.TextBox236)
        Me.invBotPanel.Controls.Add(Me.TextBox316)
        Me.invBotPanel.Controls.Add(Me.TextBox396)
        Me.invBotPanel.Controls.Add(Me.Label77)
        Me.invBotPanel.Controls.Add(Me.TextBox77)
        Me.invBotPanel.Controls.Add(Me.TextBox157)
        Me.invBotPanel.Controls.Add(Me.TextBox237)
        Me.invBotPanel.Controls.Add(Me.TextBox317)
        Me.invBotPanel.Controls.Add(Me.TextBox397)
        Me.invBotPanel.Controls.Add(Me.Label78)
        Me.invBotPanel.Controls.Add(Me.TextBox78)
        Me.invBotPanel.Controls.Add(Me.TextBox158)
        Me.invBotPanel.Controls.Add(Me.TextBox238)
        Me.invBotPanel.Controls.Add(Me.TextBox318)
        Me.invBotPanel.Controls.Add(Me.TextBox398)
        Me.invBotPanel.Controls.Add(Me.Label79)
        Me.invBotPanel.Controls.Add(Me.TextBox79)
        Me.invBotPanel.Controls.Add(Me.TextBox159)
        Me.invBotPanel.Controls.Add(Me.TextBox239)
        Me.invBotPanel.Controls.Add(Me.TextBox319)
        Me.invBotPanel.Controls.Add(Me.TextBox399)
        Me.invBotPanel.Controls.Add(Me.Label80)
        Me.invBotPanel.Controls.Add(Me.TextBox80)
        Me.invBotPanel.Controls.Add(Me.TextBox160)
        Me.invBotPanel.Controls.Add(Me.TextBox240)
        Me.invBotPanel.Controls.Add(Me.TextBox320)
        Me.invBotPanel.Controls.Add(Me.TextBox400)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.AutoSize = False
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(30, 0)
        Me.TextBox1.MaxLength = 60
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(400, 20)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox81.Location = New System.Drawing.Point(432, 0)
        Me.TextBox81.MaxLength = 12
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(90, 20)
        Me.TextBox81.TabIndex = 2
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox161.Location = New System.Drawing.Point(524, 0)
        Me.TextBox161.MaxLength = 5
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(50, 20)
        Me.TextBox161.TabIndex = 3
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox241.Location = New System.Drawing.Point(576, 0)
        Me.TextBox241.MaxLength = 6
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(56, 20)
        Me.TextBox241.TabIndex = 4
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Location = New System.Drawing.Point(634, 0)
        Me.TextBox321.MaxLength = 6
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(56, 20)
        Me.TextBox321.TabIndex = 5
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(0, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.AutoSize = False
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(30, 21)
        Me.TextBox2.MaxLength = 60
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2.TabIndex = 7
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox82.Location = New System.Drawing.Point(432, 21)
        Me.TextBox82.MaxLength = 12
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(90, 20)
        Me.TextBox82.TabIndex = 8
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox162.Location = New System.Drawing.Point(524, 21)
        Me.TextBox162.MaxLength = 5
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(50, 20)
        Me.TextBox162.TabIndex = 9
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox242.Location = New System.Drawing.Point(576, 21)
        Me.TextBox242.MaxLength = 6
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(56, 20)
        Me.TextBox242.TabIndex = 10
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Location = New System.Drawing.Point(634, 21)
        Me.TextBox322.MaxLength = 6
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(56, 20)
        Me.TextBox322.TabIndex = 11
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(0, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.AutoSize = False
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(30, 42)
        Me.TextBox3.MaxLength = 60
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(400, 20)
        Me.TextBox3.TabIndex = 13
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox83.Location = New System.Drawing.Point(432, 42)
        Me.TextBox83.MaxLength = 12
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(90, 20)
        Me.TextBox83.TabIndex = 14
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox163.Location = New System.Drawing.Point(524, 42)
        Me.TextBox163.MaxLength = 5
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(50, 20)
        Me.TextBox163.TabIndex = 15
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox243.Location = New System.Drawing.Point(576, 42)
        Me.TextBox243.MaxLength = 6
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(56, 20)
        Me.TextBox243.TabIndex = 16
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Location = New System.Drawing.Point(634, 42)
        Me.TextBox323.MaxLength = 6
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(56, 20)
        Me.TextBox323.TabIndex = 17
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(0, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 20)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.AutoSize = False
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(30, 63)
        Me.TextBox4.MaxLength = 60
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(400, 20)
        Me.TextBox4.TabIndex = 19
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox84.Location = New System.Drawing.Point(432, 63)
        Me.TextBox84.MaxLength = 12
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(90, 20)
        Me.TextBox84.TabIndex = 20
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox164.Location = New System.Drawing.Point(524, 63)
        Me.TextBox164.MaxLength = 5
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(50, 20)
        Me.TextBox164.TabIndex = 21
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox244.Location = New System.Drawing.Point(576, 63)
        Me.TextBox244.MaxLength = 6
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(56, 20)
        Me.TextBox244.TabIndex = 22
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Location = New System.Drawing.Point(634, 63)
        Me.TextBox324.MaxLength = 6
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(56, 20)
        Me.TextBox324.TabIndex = 23
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(0, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 20)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox5
        '
        Me.TextBox5.AutoSize = False
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(30, 84)
        Me.TextBox5.MaxLength = 60
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(400, 20)
        Me.TextBox5.TabIndex = 25
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox85.Location = New System.Drawing.Point(432, 84)
        Me.TextBox85.MaxLength = 12
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(90, 20)
        Me.TextBox85.TabIndex = 26
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox165.Location = New System.Drawing.Point(524, 84)
        Me.TextBox165.MaxLength = 5
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(50, 20)
        Me.TextBox165.TabIndex = 27
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Location = New System.Drawing.Point(576, 84)
        Me.TextBox245.MaxLength = 6
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(56, 20)
        Me.TextBox245.TabIndex = 28
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox325
        '
        Me.TextBox325.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox325.Location = New System.Drawing.Point(634, 84)
        Me.TextBox325.MaxLength = 6
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(56, 20)
        Me.TextBox325.TabIndex = 29
        Me.TextBox325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(0, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 20)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox6
        '
        Me.TextBox6.AutoSize = False
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(30, 105)
        Me.TextBox6.MaxLength = 60
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(400, 20)
        Me.TextBox6.TabIndex = 31
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.Location = New System.Drawing.Point(432, 105)
        Me.TextBox86.MaxLength = 12
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(90, 20)
        Me.TextBox86.TabIndex = 32
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox166.Location = New System.Drawing.Point(524, 105)
        Me.TextBox166.MaxLength = 5
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(50, 20)
        Me.TextBox166.TabIndex = 33
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox246.Location = New System.Drawing.Point(576, 105)
        Me.TextBox246.MaxLength = 6
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(56, 20)
        Me.TextBox246.TabIndex = 34
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox326.Location = New System.Drawing.Point(634, 105)
        Me.TextBox326.MaxLength = 6
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(56, 20)
        Me.TextBox326.TabIndex = 35
        Me.TextBox326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(0, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 20)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.AutoSize = False
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Location = New System.Drawing.Point(30, 126)
        Me.TextBox7.MaxLength = 60
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(400, 20)
        Me.TextBox7.TabIndex = 37
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox87.Location = New System.Drawing.Point(432, 126)
        Me.TextBox87.MaxLength = 12
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(90, 20)
        Me.TextBox87.TabIndex = 38
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox167.Location = New System.Drawing.Point(524, 126)
        Me.TextBox167.MaxLength = 5
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(50, 20)
        Me.TextBox167.TabIndex = 39
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox247.Location = New System.Drawing.Point(576, 126)
        Me.TextBox247.MaxLength = 6
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(56, 20)
        Me.TextBox247.TabIndex = 40
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox327.Location = New System.Drawing.Point(634, 126)
        Me.TextBox327.MaxLength = 6
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(56, 20)
        Me.TextBox327.TabIndex = 41
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(0, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 20)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox8
        '
        Me.TextBox8.AutoSize = False
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Location = New System.Drawing.Point(30, 147)
        Me.TextBox8.MaxLength = 60
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(400, 20)
        Me.TextBox8.TabIndex = 43
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.Location = New System.Drawing.Point(432, 147)
        Me.TextBox88.MaxLength = 12
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(90, 20)
        Me.TextBox88.TabIndex = 44
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox168.Location = New System.Drawing.Point(524, 147)
        Me.TextBox168.MaxLength = 5
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(50, 20)
        Me.TextBox168.TabIndex = 45
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox248.Location = New System.Drawing.Point(576, 147)
        Me.TextBox248.MaxLength = 6
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(56, 20)
        Me.TextBox248.TabIndex = 46
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox328
        '
        Me.TextBox328.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox328.Location = New System.Drawing.Point(634, 147)
        Me.TextBox328.MaxLength = 6
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New System.Drawing.Size(56, 20)
        Me.TextBox328.TabIndex = 47
        Me.TextBox328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(0, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 20)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox9
        '
        Me.TextBox9.AutoSize = False
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Location = New System.Drawing.Point(30, 168)
        Me.TextBox9.MaxLength = 60
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(400, 20)
        Me.TextBox9.TabIndex = 49
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox89.Location = New System.Drawing.Point(432, 168)
        Me.TextBox89.MaxLength = 12
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(90, 20)
        Me.TextBox89.TabIndex = 50
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox169.Location = New System.Drawing.Point(524, 168)
        Me.TextBox169.MaxLength = 5
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(50, 20)
        Me.TextBox169.TabIndex = 51
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox249.Location = New System.Drawing.Point(576, 168)
        Me.TextBox249.MaxLength = 6
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(56, 20)
        Me.TextBox249.TabIndex = 52
        Me.TextBox249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox329.Location = New System.Drawing.Point(634, 168)
        Me.TextBox329.MaxLength = 6
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New System.Drawing.Size(56, 20)
        Me.TextBox329.TabIndex = 53
        Me.TextBox329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(0, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 20)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox10
        '
        Me.TextBox10.AutoSize = False
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Location = New System.Drawing.Point(30, 189)
        Me.TextBox10.MaxLength = 60
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(400, 20)
        Me.TextBox10.TabIndex = 55
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox90.Location = New System.Drawing.Point(432, 189)
        Me.TextBox90.MaxLength = 12
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(90, 20)
        Me.TextBox90.TabIndex = 56
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox170.Location = New System.Drawing.Point(524, 189)
        Me.TextBox170.MaxLength = 5
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(50, 20)
        Me.TextBox170.TabIndex = 57
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox250.Location = New System.Drawing.Point(576, 189)
        Me.TextBox250.MaxLength = 6
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(56, 20)
        Me.TextBox250.TabIndex = 58
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox330
        '
        Me.TextBox330.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox330.Location = New System.Drawing.Point(634, 189)
        Me.TextBox330.MaxLength = 6
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New System.Drawing.Size(56, 20)
        Me.TextBox330.TabIndex = 59
        Me.TextBox330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(0, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 20)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox11
        '
        Me.TextBox11.AutoSize = False
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(30, 210)
        Me.TextBox11.MaxLength = 60
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(400, 20)
        Me.TextBox11.TabIndex = 61
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox91.Location = New System.Drawing.Point(432, 210)
        Me.TextBox91.MaxLength = 12
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(90, 20)
        Me.TextBox91.TabIndex = 62
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox171.Location = New System.Drawing.Point(524, 210)
        Me.TextBox171.MaxLength = 5
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(50, 20)
        Me.TextBox171.TabIndex = 63
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox251.Location = New System.Drawing.Point(576, 210)
        Me.TextBox251.MaxLength = 6
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(56, 20)
        Me.TextBox251.TabIndex = 64
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox331.Location = New System.Drawing.Point(634, 210)
        Me.TextBox331.MaxLength = 6
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New System.Drawing.Size(56, 20)
        Me.TextBox331.TabIndex = 65
        Me.TextBox331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(0, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 20)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox12
        '
        Me.TextBox12.AutoSize = False
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Location = New System.Drawing.Point(30, 231)
        Me.TextBox12.MaxLength = 60
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(400, 20)
        Me.TextBox12.TabIndex = 67
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox92.Location = New System.Drawing.Point(432, 231)
        Me.TextBox92.MaxLength = 12
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(90, 20)
        Me.TextBox92.TabIndex = 68
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox172.Location = New System.Drawing.Point(524, 231)
        Me.TextBox172.MaxLength = 5
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(50, 20)
        Me.TextBox172.TabIndex = 69
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox252.Location = New System.Drawing.Point(576, 231)
        Me.TextBox252.MaxLength = 6
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(56, 20)
        Me.TextBox252.TabIndex = 70
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox332.Location = New System.Drawing.Point(634, 231)
        Me.TextBox332.MaxLength = 6
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New System.Drawing.Size(56, 20)
        Me.TextBox332.TabIndex = 71
        Me.TextBox332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(0, 252)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 20)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "13"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox13
        '
        Me.TextBox13.AutoSize = False
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Location = New System.Drawing.Point(30, 252)
        Me.TextBox13.MaxLength = 60
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(400, 20)
        Me.TextBox13.TabIndex = 73
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.Location = New System.Drawing.Point(432, 252)
        Me.TextBox93.MaxLength = 12
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(90, 20)
        Me.TextBox93.TabIndex = 74
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox173.Location = New System.Drawing.Point(524, 252)
        Me.TextBox173.MaxLength = 5
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(50, 20)
        Me.TextBox173.TabIndex = 75
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox253.Location = New System.Drawing.Point(576, 252)
        Me.TextBox253.MaxLength = 6
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(56, 20)
        Me.TextBox253.TabIndex = 76
        Me.TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox333
        '
        Me.TextBox333.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox333.Location = New System.Drawing.Point(634, 252)
        Me.TextBox333.MaxLength = 6
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New System.Drawing.Size(56, 20)
        Me.TextBox333.TabIndex = 77
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(0, 273)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 20)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox14
        '
        Me.TextBox14.AutoSize = False
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Location = New System.Drawing.Point(30, 273)
        Me.TextBox14.MaxLength = 60
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(400, 20)
        Me.TextBox14.TabIndex = 79
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox94.Location = New System.Drawing.Point(432, 273)
        Me.TextBox94.MaxLength = 12
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(90, 20)
        Me.TextBox94.TabIndex = 80
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox174.Location = New System.Drawing.Point(524, 273)
        Me.TextBox174.MaxLength = 5
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(50, 20)
        Me.TextBox174.TabIndex = 81
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox254.Location = New System.Drawing.Point(576, 273)
        Me.TextBox254.MaxLength = 6
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(56, 20)
        Me.TextBox254.TabIndex = 82
        Me.TextBox254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox334
        '
        Me.TextBox334.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox334.Location = New System.Drawing.Point(634, 273)
        Me.TextBox334.MaxLength = 6
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(56, 20)
        Me.TextBox334.TabIndex = 83
        Me.TextBox334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(0, 294)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 20)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "15"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox15
        '
        Me.TextBox15.AutoSize = False
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Location = New System.Drawing.Point(30, 294)
        Me.TextBox15.MaxLength = 60
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(400, 20)
        Me.TextBox15.TabIndex = 85
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.Location = New System.Drawing.Point(432, 294)
        Me.TextBox95.MaxLength = 12
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(90, 20)
        Me.TextBox95.TabIndex = 86
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox175.Location = New System.Drawing.Point(524, 294)
        Me.TextBox175.MaxLength = 5
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(50, 20)
        Me.TextBox175.TabIndex = 87
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox255.Location = New System.Drawing.Point(576, 294)
        Me.TextBox255.MaxLength = 6
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(56, 20)
        Me.TextBox255.TabIndex = 88
        Me.TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox335
        '
        Me.TextBox335.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox335.Location = New System.Drawing.Point(634, 294)
        Me.TextBox335.MaxLength = 6
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(56, 20)
        Me.TextBox335.TabIndex = 89
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(0, 315)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 20)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "16"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.AutoSize = False
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Location = New System.Drawing.Point(30, 315)
        Me.TextBox16.MaxLength = 60
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(400, 20)
        Me.TextBox16.TabIndex = 91
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox96.Location = New System.Drawing.Point(432, 315)
        Me.TextBox96.MaxLength = 12
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(90, 20)
        Me.TextBox96.TabIndex = 92
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox176.Location = New System.Drawing.Point(524, 315)
        Me.TextBox176.MaxLength = 5
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(50, 20)
        Me.TextBox176.TabIndex = 93
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox256.Location = New System.Drawing.Point(576, 315)
        Me.TextBox256.MaxLength = 6
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(56, 20)
        Me.TextBox256.TabIndex = 94
        Me.TextBox256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox336.Location = New System.Drawing.Point(634, 315)
        Me.TextBox336.MaxLength = 6
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(56, 20)
        Me.TextBox336.TabIndex = 95
        Me.TextBox336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(0, 336)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 20)
        Me.Label17.TabIndex = 96
        Me.Label17.Text = "17"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox17
        '
        Me.TextBox17.AutoSize = False
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Location = New System.Drawing.Point(30, 336)
        Me.TextBox17.MaxLength = 60
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(400, 20)
        Me.TextBox17.TabIndex = 97
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.Location = New System.Drawing.Point(432, 336)
        Me.TextBox97.MaxLength = 12
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(90, 20)
        Me.TextBox97.TabIndex = 98
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox177.Location = New System.Drawing.Point(524, 336)
        Me.TextBox177.MaxLength = 5
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(50, 20)
        Me.TextBox177.TabIndex = 99
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox257.Location = New System.Drawing.Point(576, 336)
        Me.TextBox257.MaxLength = 6
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(56, 20)
        Me.TextBox257.TabIndex = 100
        Me.TextBox257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox337.Location = New System.Drawing.Point(634, 336)
        Me.TextBox337.MaxLength = 6
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(56, 20)
        Me.TextBox337.TabIndex = 101
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(0, 357)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 20)
        Me.Label18.TabIndex = 102
        Me.Label18.Text = "18"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox18
        '
        Me.TextBox18.AutoSize = False
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Location = New System.Drawing.Point(30, 357)
        Me.TextBox18.MaxLength = 60
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(400, 20)
        Me.TextBox18.TabIndex = 103
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox98.Location = New System.Drawing.Point(432, 357)
        Me.TextBox98.MaxLength = 12
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(90, 20)
        Me.TextBox98.TabIndex = 104
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox178.Location = New System.Drawing.Point(524, 357)
        Me.TextBox178.MaxLength = 5
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(50, 20)
        Me.TextBox178.TabIndex = 105
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox258.Location = New System.Drawing.Point(576, 357)
        Me.TextBox258.MaxLength = 6
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(56, 20)
        Me.TextBox258.TabIndex = 106
        Me.TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox338
        '
        Me.TextBox338.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox338.Location = New System.Drawing.Point(634, 357)
        Me.TextBox338.MaxLength = 6
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New System.Drawing.Size(56, 20)
        Me.TextBox338.TabIndex = 107
        Me.TextBox338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(0, 378)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 20)
        Me.Label19.TabIndex = 108
        Me.Label19.Text = "19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox19
        '
        Me.TextBox19.AutoSize = False
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Location = New System.Drawing.Point(30, 378)
        Me.TextBox19.MaxLength = 60
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(400, 20)
        Me.TextBox19.TabIndex = 109
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox99.Location = New System.Drawing.Point(432, 378)
        Me.TextBox99.MaxLength = 12
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(90, 20)
        Me.TextBox99.TabIndex = 110
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox179.Location = New System.Drawing.Point(524, 378)
        Me.TextBox179.MaxLength = 5
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(50, 20)
        Me.TextBox179.TabIndex = 111
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox259.Location = New System.Drawing.Point(576, 378)
        Me.TextBox259.MaxLength = 6
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(56, 20)
        Me.TextBox259.TabIndex = 112
        Me.TextBox259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox339.Location = New System.Drawing.Point(634, 378)
        Me.TextBox339.MaxLength = 6
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New System.Drawing.Size(56, 20)
        Me.TextBox339.TabIndex = 113
        Me.TextBox339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(0, 399)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 20)
        Me.Label20.TabIndex = 114
        Me.Label20.Text = "20"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox20
        '
        Me.TextBox20.AutoSize = False
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Location = New System.Drawing.Point(30, 399)
        Me.TextBox20.MaxLength = 60
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(400, 20)
        Me.TextBox20.TabIndex = 115
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.Location = New System.Drawing.Point(432, 399)
        Me.TextBox100.MaxLength = 12
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(90, 20)
        Me.TextBox100.TabIndex = 116
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox180.Location = New System.Drawing.Point(524, 399)
        Me.TextBox180.MaxLength = 5
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(50, 20)
        Me.TextBox180.TabIndex = 117
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox260.Location = New System.Drawing.Point(576, 399)
        Me.TextBox260.MaxLength = 6
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(56, 20)
        Me.TextBox260.TabIndex = 118
        Me.TextBox260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox340.Location = New System.Drawing.Point(634, 399)
        Me.TextBox340.MaxLength = 6
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(56, 20)
        Me.TextBox340.TabIndex = 119
        Me.TextBox340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(0, 420)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 20)
        Me.Label21.TabIndex = 120
        Me.Label21.Text = "21"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.AutoSize = False
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Location = New System.Drawing.Point(30, 420)
        Me.TextBox21.MaxLength = 60
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(400, 20)
        Me.TextBox21.TabIndex = 121
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Location = New System.Drawing.Point(432, 420)
        Me.TextBox101.MaxLength = 12
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(90, 20)
        Me.TextBox101.TabIndex = 122
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox181.Location = New System.Drawing.Point(524, 420)
        Me.TextBox181.MaxLength = 5
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(50, 20)
        Me.TextBox181.TabIndex = 123
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox261.Location = New System.Drawing.Point(576, 420)
        Me.TextBox261.MaxLength = 6
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(56, 20)
        Me.TextBox261.TabIndex = 124
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox341.Location = New System.Drawing.Point(634, 420)
        Me.TextBox341.MaxLength = 6
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(56, 20)
        Me.TextBox341.TabIndex = 125
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(0, 441)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 20)
        Me.Label22.TabIndex = 126
        Me.Label22.Text = "22"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox22
        '
        Me.TextBox22.AutoSize = False
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Location = New System.Drawing.Point(30, 441)
        Me.TextBox22.MaxLength = 60
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(400, 20)
        Me.TextBox22.TabIndex = 127
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Location = New System.Drawing.Point(432, 441)
        Me.TextBox102.MaxLength = 12
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(90, 20)
        Me.TextBox102.TabIndex = 128
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox182.Location = New System.Drawing.Point(524, 441)
        Me.TextBox182.MaxLength = 5
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(50, 20)
        Me.TextBox182.TabIndex = 129
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox262.Location = New System.Drawing.Point(576, 441)
        Me.TextBox262.MaxLength = 6
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(56, 20)
        Me.TextBox262.TabIndex = 130
        Me.TextBox262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox342.Location = New System.Drawing.Point(634, 441)
        Me.TextBox342.MaxLength = 6
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(56, 20)
        Me.TextBox342.TabIndex = 131
        Me.TextBox342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(0, 462)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 20)
        Me.Label23.TabIndex = 132
        Me.Label23.Text = "23"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox23
        '
        Me.TextBox23.AutoSize = False
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Location = New System.Drawing.Point(30, 462)
        Me.TextBox23.MaxLength = 60
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(400, 20)
        Me.TextBox23.TabIndex = 133
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Location = New System.Drawing.Point(432, 462)
        Me.TextBox103.MaxLength = 12
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(90, 20)
        Me.TextBox103.TabIndex = 134
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox183.Location = New System.Drawing.Point(524, 462)
        Me.TextBox183.MaxLength = 5
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(50, 20)
        Me.TextBox183.TabIndex = 135
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox263.Location = New System.Drawing.Point(576, 462)
        Me.TextBox263.MaxLength = 6
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(56, 20)
        Me.TextBox263.TabIndex = 136
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox343
        '
        Me.TextBox343.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox343.Location = New System.Drawing.Point(634, 462)
        Me.TextBox343.MaxLength = 6
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New System.Drawing.Size(56, 20)
        Me.TextBox343.TabIndex = 137
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(0, 483)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 20)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "24"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox24
        '
        Me.TextBox24.AutoSize = False
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Location = New System.Drawing.Point(30, 483)
        Me.TextBox24.MaxLength = 60
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(400, 20)
        Me.TextBox24.TabIndex = 139
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Location = New System.Drawing.Point(432, 483)
        Me.TextBox104.MaxLength = 12
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(90, 20)
        Me.TextBox104.TabIndex = 140
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox184.Location = New System.Drawing.Point(524, 483)
        Me.TextBox184.MaxLength = 5
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(50, 20)
        Me.TextBox184.TabIndex = 141
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox264.Location = New System.Drawing.Point(576, 483)
        Me.TextBox264.MaxLength = 6
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(56, 20)
        Me.TextBox264.TabIndex = 142
        Me.TextBox264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox344
        '
        Me.TextBox344.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox344.Location = New System.Drawing.Point(634, 483)
        Me.TextBox344.MaxLength = 6
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New System.Drawing.Size(56, 20)
        Me.TextBox344.TabIndex = 143
        Me.TextBox344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(0, 504)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 20)
        Me.Label25.TabIndex = 144
        Me.Label25.Text = "25"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox25
        '
        Me.TextBox25.AutoSize = False
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Location = New System.Drawing.Point(30, 504)
        Me.TextBox25.MaxLength = 60
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(400, 20)
        Me.TextBox25.TabIndex = 145
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Location = New System.Drawing.Point(432, 504)
        Me.TextBox105.MaxLength = 12
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(90, 20)
        Me.TextBox105.TabIndex = 146
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox185.Location = New System.Drawing.Point(524, 504)
        Me.TextBox185.MaxLength = 5
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(50, 20)
        Me.TextBox185.TabIndex = 147
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox265.Location = New System.Drawing.Point(576, 504)
        Me.TextBox265.MaxLength = 6
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(56, 20)
        Me.TextBox265.TabIndex = 148
        Me.TextBox265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox345.Location = New System.Drawing.Point(634, 504)
        Me.TextBox345.MaxLength = 6
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(56, 20)
        Me.TextBox345.TabIndex = 149
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(0, 525)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 20)
        Me.Label26.TabIndex = 150
        Me.Label26.Text = "26"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox26
        '
        Me.TextBox26.AutoSize = False
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Location = New System.Drawing.Point(30, 525)
        Me.TextBox26.MaxLength = 60
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(400, 20)
        Me.TextBox26.TabIndex = 151
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Location = New System.Drawing.Point(432, 525)
        Me.TextBox106.MaxLength = 12
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(90, 20)
        Me.TextBox106.TabIndex = 152
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox186.Location = New System.Drawing.Point(524, 525)
        Me.TextBox186.MaxLength = 5
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(50, 20)
        Me.TextBox186.TabIndex = 153
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox266.Location = New System.Drawing.Point(576, 525)
        Me.TextBox266.MaxLength = 6
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(56, 20)
        Me.TextBox266.TabIndex = 154
        Me.TextBox266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox346
        '
        Me.TextBox346.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox346.Location = New System.Drawing.Point(634, 525)
        Me.TextBox346.MaxLength = 6
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New System.Drawing.Size(56, 20)
        Me.TextBox346.TabIndex = 155
        Me.TextBox346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(0, 546)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 20)
        Me.Label27.TabIndex = 156
        Me.Label27.Text = "27"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox27
        '
        Me.TextBox27.AutoSize = False
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Location = New System.Drawing.Point(30, 546)
        Me.TextBox27.MaxLength = 60
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(400, 20)
        Me.TextBox27.TabIndex = 157
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Location = New System.Drawing.Point(432, 546)
        Me.TextBox107.MaxLength = 12
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(90, 20)
        Me.TextBox107.TabIndex = 158
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox187.Location = New System.Drawing.Point(524, 546)
        Me.TextBox187.MaxLength = 5
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(50, 20)
        Me.TextBox187.TabIndex = 159
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox267.Location = New System.Drawing.Point(576, 546)
        Me.TextBox267.MaxLength = 6
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(56, 20)
        Me.TextBox267.TabIndex = 160
        Me.TextBox267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox347
        '
        Me.TextBox347.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox347.Location = New System.Drawing.Point(634, 546)
        Me.TextBox347.MaxLength = 6
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New System.Drawing.Size(56, 20)
        Me.TextBox347.TabIndex = 161
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(0, 567)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 20)
        Me.Label28.TabIndex = 162
        Me.Label28.Text = "28"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox28
        '
        Me.TextBox28.AutoSize = False
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.Location = New System.Drawing.Point(30, 567)
        Me.TextBox28.MaxLength = 60
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(400, 20)
        Me.TextBox28.TabIndex = 163
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox108.Location = New System.Drawing.Point(432, 567)
        Me.TextBox108.MaxLength = 12
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(90, 20)
        Me.TextBox108.TabIndex = 164
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox188.Location = New System.Drawing.Point(524, 567)
        Me.TextBox188.MaxLength = 5
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(50, 20)
        Me.TextBox188.TabIndex = 165
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox268.Location = New System.Drawing.Point(576, 567)
        Me.TextBox268.MaxLength = 6
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(56, 20)
        Me.TextBox268.TabIndex = 166
        Me.TextBox268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox348
        '
        Me.TextBox348.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox348.Location = New System.Drawing.Point(634, 567)
        Me.TextBox348.MaxLength = 6
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New System.Drawing.Size(56, 20)
        Me.TextBox348.TabIndex = 167
        Me.TextBox348.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(0, 588)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 20)
        Me.Label29.TabIndex = 168
        Me.Label29.Text = "29"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox29
        '
        Me.TextBox29.AutoSize = False
        Me.TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Location = New System.Drawing.Point(30, 588)
        Me.TextBox29.MaxLength = 60
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(400, 20)
        Me.TextBox29.TabIndex = 169
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.Location = New System.Drawing.Point(432, 588)
        Me.TextBox109.MaxLength = 12
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(90, 20)
        Me.TextBox109.TabIndex = 170
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox189.Location = New System.Drawing.Point(524, 588)
        Me.TextBox189.MaxLength = 5
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(50, 20)
        Me.TextBox189.TabIndex = 171
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox269.Location = New System.Drawing.Point(576, 588)
        Me.TextBox269.MaxLength = 6
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(56, 20)
        Me.TextBox269.TabIndex = 172
        Me.TextBox269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox349
        '
        Me.TextBox349.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox349.Location = New System.Drawing.Point(634, 588)
        Me.TextBox349.MaxLength = 6
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(56, 20)
        Me.TextBox349.TabIndex = 173
        Me.TextBox349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(0, 609)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 20)
        Me.Label30.TabIndex = 174
        Me.Label30.Text = "30"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox30
        '
        Me.TextBox30.AutoSize = False
        Me.TextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Location = New System.Drawing.Point(30, 609)
        Me.TextBox30.MaxLength = 60
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(400, 20)
        Me.TextBox30.TabIndex = 175
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.Location = New System.Drawing.Point(432, 609)
        Me.TextBox110.MaxLength = 12
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(90, 20)
        Me.TextBox110.TabIndex = 176
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox190.Location = New System.Drawing.Point(524, 609)
        Me.TextBox190.MaxLength = 5
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(50, 20)
        Me.TextBox190.TabIndex = 177
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox270.Location = New System.Drawing.Point(576, 609)
        Me.TextBox270.MaxLength = 6
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(56, 20)
        Me.TextBox270.TabIndex = 178
        Me.TextBox270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox350
        '
        Me.TextBox350.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox350.Location = New System.Drawing.Point(634, 609)
        Me.TextBox350.MaxLength = 6
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New System.Drawing.Size(56, 20)
        Me.TextBox350.TabIndex = 179
        Me.TextBox350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(0, 630)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 20)
        Me.Label31.TabIndex = 180
        Me.Label31.Text = "31"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox31
        '
        Me.TextBox31.AutoSize = False
        Me.TextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.Location = New System.Drawing.Point(30, 630)
        Me.TextBox31.MaxLength = 60
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(400, 20)
        Me.TextBox31.TabIndex = 181
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox111.Location = New System.Drawing.Point(432, 630)
        Me.TextBox111.MaxLength = 12
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(90, 20)
        Me.TextBox111.TabIndex = 182
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox191.Location = New System.Drawing.Point(524, 630)
        Me.TextBox191.MaxLength = 5
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(50, 20)
        Me.TextBox191.TabIndex = 183
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox271.Location = New System.Drawing.Point(576, 630)
        Me.TextBox271.MaxLength = 6
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(56, 20)
        Me.TextBox271.TabIndex = 184
        Me.TextBox271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox351
        '
        Me.TextBox351.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox351.Location = New System.Drawing.Point(634, 630)
        Me.TextBox351.MaxLength = 6
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New System.Drawing.Size(56, 20)
        Me.TextBox351.TabIndex = 185
        Me.TextBox351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(0, 651)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 20)
        Me.Label32.TabIndex = 186
        Me.Label32.Text = "32"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox32
        '
        Me.TextBox32.AutoSize = False
        Me.TextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Location = New System.Drawing.Point(30, 651)
        Me.TextBox32.MaxLength = 60
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(400, 20)
        Me.TextBox32.TabIndex = 187
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox112.Location = New System.Drawing.Point(432, 651)
        Me.TextBox112.MaxLength = 12
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(90, 20)
        Me.TextBox112.TabIndex = 188
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox192.Location = New System.Drawing.Point(524, 651)
        Me.TextBox192.MaxLength = 5
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(50, 20)
        Me.TextBox192.TabIndex = 189
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox272
        '
        Me.TextBox272.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox272.Location = New System.Drawing.Point(576, 651)
        Me.TextBox272.MaxLength = 6
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(56, 20)
        Me.TextBox272.TabIndex = 190
        Me.TextBox272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox352
        '
        Me.TextBox352.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox352.Location = New System.Drawing.Point(634, 651)
        Me.TextBox352.MaxLength = 6
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New System.Drawing.Size(56, 20)
        Me.TextBox352.TabIndex = 191
        Me.TextBox352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(0, 672)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 20)
        Me.Label33.TabIndex = 192
        Me.Label33.Text = "33"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox33
        '
        Me.TextBox33.AutoSize = False
        Me.TextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Location = New System.Drawing.Point(30, 672)
        Me.TextBox33.MaxLength = 60
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(400, 20)
        Me.TextBox33.TabIndex = 193
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Location = New System.Drawing.Point(432, 672)
        Me.TextBox113.MaxLength = 12
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(90, 20)
        Me.TextBox113.TabIndex = 194
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox193.Location = New System.Drawing.Point(524, 672)
        Me.TextBox193.MaxLength = 5
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(50, 20)
        Me.TextBox193.TabIndex = 195
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox273.Location = New System.Drawing.Point(576, 672)
        Me.TextBox273.MaxLength = 6
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(56, 20)
        Me.TextBox273.TabIndex = 196
        Me.TextBox273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox353.Location = New System.Drawing.Point(634, 672)
        Me.TextBox353.MaxLength = 6
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(56, 20)
        Me.TextBox353.TabIndex = 197
        Me.TextBox353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(0, 693)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 20)
        Me.Label34.TabIndex = 198
        Me.Label34.Text = "34"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox34
        '
        Me.TextBox34.AutoSize = False
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Location = New System.Drawing.Point(30, 693)
        Me.TextBox34.MaxLength = 60
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(400, 20)
        Me.TextBox34.TabIndex = 199
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox114.Location = New System.Drawing.Point(432, 693)
        Me.TextBox114.MaxLength = 12
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(90, 20)
        Me.TextBox114.TabIndex = 200
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox194.Location = New System.Drawing.Point(524, 693)
        Me.TextBox194.MaxLength = 5
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(50, 20)
        Me.TextBox194.TabIndex = 201
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox274.Location = New System.Drawing.Point(576, 693)
        Me.TextBox274.MaxLength = 6
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(56, 20)
        Me.TextBox274.TabIndex = 202
        Me.TextBox274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox354
        '
        Me.TextBox354.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox354.Location = New System.Drawing.Point(634, 693)
        Me.TextBox354.MaxLength = 6
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New System.Drawing.Size(56, 20)
        Me.TextBox354.TabIndex = 203
        Me.TextBox354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(0, 714)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 20)
        Me.Label35.TabIndex = 204
        Me.Label35.Text = "35"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox35
        '
        Me.TextBox35.AutoSize = False
        Me.TextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Location = New System.Drawing.Point(30, 714)
        Me.TextBox35.MaxLength = 60
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(400, 20)
        Me.TextBox35.TabIndex = 205
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox115.Location = New System.Drawing.Point(432, 714)
        Me.TextBox115.MaxLength = 12
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(90, 20)
        Me.TextBox115.TabIndex = 206
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox195.Location = New System.Drawing.Point(524, 714)
        Me.TextBox195.MaxLength = 5
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(50, 20)
        Me.TextBox195.TabIndex = 207
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox275.Location = New System.Drawing.Point(576, 714)
        Me.TextBox275.MaxLength = 6
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(56, 20)
        Me.TextBox275.TabIndex = 208
        Me.TextBox275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox355
        '
        Me.TextBox355.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox355.Location = New System.Drawing.Point(634, 714)
        Me.TextBox355.MaxLength = 6
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New System.Drawing.Size(56, 20)
        Me.TextBox355.TabIndex = 209
        Me.TextBox355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Gray
        Me.Label36.Location = New System.Drawing.Point(0, 735)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 20)
        Me.Label36.TabIndex = 210
        Me.Label36.Text = "36"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox36
        '
        Me.TextBox36.AutoSize = False
        Me.TextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Location = New System.Drawing.Point(30, 735)
        Me.TextBox36.MaxLength = 60
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(400, 20)
        Me.TextBox36.TabIndex = 211
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.Location = New System.Drawing.Point(432, 735)
        Me.TextBox116.MaxLength = 12
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(90, 20)
        Me.TextBox116.TabIndex = 212
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox196.Location = New System.Drawing.Point(524, 735)
        Me.TextBox196.MaxLength = 5
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(50, 20)
        Me.TextBox196.TabIndex = 213
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox276.Location = New System.Drawing.Point(576, 735)
        Me.TextBox276.MaxLength = 6
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(56, 20)
        Me.TextBox276.TabIndex = 214
        Me.TextBox276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox356
        '
        Me.TextBox356.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox356.Location = New System.Drawing.Point(634, 735)
        Me.TextBox356.MaxLength = 6
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New System.Drawing.Size(56, 20)
        Me.TextBox356.TabIndex = 215
        Me.TextBox356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(0, 756)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 20)
        Me.Label37.TabIndex = 216
        Me.Label37.Text = "37"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox37
        '
        Me.TextBox37.AutoSize = False
        Me.TextBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Location = New System.Drawing.Point(30, 756)
        Me.TextBox37.MaxLength = 60
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(400, 20)
        Me.TextBox37.TabIndex = 217
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.Location = New System.Drawing.Point(432, 756)
        Me.TextBox117.MaxLength = 12
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(90, 20)
        Me.TextBox117.TabIndex = 218
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox197.Location = New System.Drawing.Point(524, 756)
        Me.TextBox197.MaxLength = 5
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(50, 20)
        Me.TextBox197.TabIndex = 219
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox277
        '
        Me.TextBox277.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox277.Location = New System.Drawing.Point(576, 756)
        Me.TextBox277.MaxLength = 6
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(56, 20)
        Me.TextBox277.TabIndex = 220
        Me.TextBox277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox357
        '
        Me.TextBox357.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox357.Location = New System.Drawing.Point(634, 756)
        Me.TextBox357.MaxLength = 6
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New System.Drawing.Size(56, 20)
        Me.TextBox357.TabIndex = 221
        Me.TextBox357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(0, 777)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 20)
        Me.Label38.TabIndex = 222
        Me.Label38.Text = "38"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox38
        '
        Me.TextBox38.AutoSize = False
        Me.TextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Location = New System.Drawing.Point(30, 777)
        Me.TextBox38.MaxLength = 60
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(400, 20)
        Me.TextBox38.TabIndex = 223
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox118.Location = New System.Drawing.Point(432, 777)
        Me.TextBox118.MaxLength = 12
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(90, 20)
        Me.TextBox118.TabIndex = 224
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox198.Location = New System.Drawing.Point(524, 777)
        Me.TextBox198.MaxLength = 5
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(50, 20)
        Me.TextBox198.TabIndex = 225
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox278.Location = New System.Drawing.Point(576, 777)
        Me.TextBox278.MaxLength = 6
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(56, 20)
        Me.TextBox278.TabIndex = 226
        Me.TextBox278.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox358
        '
        Me.TextBox358.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox358.Location = New System.Drawing.Point(634, 777)
        Me.TextBox358.MaxLength = 6
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New System.Drawing.Size(56, 20)
        Me.TextBox358.TabIndex = 227
        Me.TextBox358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(0, 798)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 20)
        Me.Label39.TabIndex = 228
        Me.Label39.Text = "39"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox39
        '
        Me.TextBox39.AutoSize = False
        Me.TextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Location = New System.Drawing.Point(30, 798)
        Me.TextBox39.MaxLength = 60
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(400, 20)
        Me.TextBox39.TabIndex = 229
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox119.Location = New System.Drawing.Point(432, 798)
        Me.TextBox119.MaxLength = 12
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(90, 20)
        Me.TextBox119.TabIndex = 230
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox199.Location = New System.Drawing.Point(524, 798)
        Me.TextBox199.MaxLength = 5
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(50, 20)
        Me.TextBox199.TabIndex = 231
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox279.Location = New System.Drawing.Point(576, 798)
        Me.TextBox279.MaxLength = 6
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(56, 20)
        Me.TextBox279.TabIndex = 232
        Me.TextBox279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox359
        '
        Me.TextBox359.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox359.Location = New System.Drawing.Point(634, 798)
        Me.TextBox359.MaxLength = 6
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New System.Drawing.Size(56, 20)
        Me.TextBox359.TabIndex = 233
        Me.TextBox359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Location = New System.Drawing.Point(0, 819)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 20)
        Me.Label40.TabIndex = 234
        Me.Label40.Text = "40"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox40
        '
        Me.TextBox40.AutoSize = False
        Me.TextBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Location = New System.Drawing.Point(30, 819)
        Me.TextBox40.MaxLength = 60
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(400, 20)
        Me.TextBox40.TabIndex = 235
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox120.Location = New System.Drawing.Point(432, 819)
        Me.TextBox120.MaxLength = 12
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(90, 20)
        Me.TextBox120.TabIndex = 236
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox200.Location = New System.Drawing.Point(524, 819)
        Me.TextBox200.MaxLength = 5
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(50, 20)
        Me.TextBox200.TabIndex = 237
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox280.Location = New System.Drawing.Point(576, 819)
        Me.TextBox280.MaxLength = 6
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(56, 20)
        Me.TextBox280.TabIndex = 238
        Me.TextBox280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox360
        '
        Me.TextBox360.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox360.Location = New System.Drawing.Point(634, 819)
        Me.TextBox360.MaxLength = 6
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New System.Drawing.Size(56, 20)
        Me.TextBox360.TabIndex = 239
        Me.TextBox360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(0, 840)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 20)
        Me.Label41.TabIndex = 240
        Me.Label41.Text = "41"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox41
        '
        Me.TextBox41.AutoSize = False
        Me.TextBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.Location = New System.Drawing.Point(30, 840)
        Me.TextBox41.MaxLength = 60
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(400, 20)
        Me.TextBox41.TabIndex = 241
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox121.Location = New System.Drawing.Point(432, 840)
        Me.TextBox121.MaxLength = 12
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(90, 20)
        Me.TextBox121.TabIndex = 242
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox201.Location = New System.Drawing.Point(524, 840)
        Me.TextBox201.MaxLength = 5
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(50, 20)
        Me.TextBox201.TabIndex = 243
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox281.Location = New System.Drawing.Point(576, 840)
        Me.TextBox281.MaxLength = 6
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(56, 20)
        Me.TextBox281.TabIndex = 244
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox361
        '
        Me.TextBox361.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox361.Location = New System.Drawing.Point(634, 840)
        Me.TextBox361.MaxLength = 6
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New System.Drawing.Size(56, 20)
        Me.TextBox361.TabIndex = 245
        Me.TextBox361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(0, 861)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(28, 20)
        Me.Label42.TabIndex = 246
        Me.Label42.Text = "42"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox42
        '
        Me.TextBox42.AutoSize = False
        Me.TextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Location = New System.Drawing.Point(30, 861)
        Me.TextBox42.MaxLength = 60
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(400, 20)
        Me.TextBox42.TabIndex = 247
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox122.Location = New System.Drawing.Point(432, 861)
        Me.TextBox122.MaxLength = 12
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(90, 20)
        Me.TextBox122.TabIndex = 248
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox202.Location = New System.Drawing.Point(524, 861)
        Me.TextBox202.MaxLength = 5
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(50, 20)
        Me.TextBox202.TabIndex = 249
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox282
        '
        Me.TextBox282.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox282.Location = New System.Drawing.Point(576, 861)
        Me.TextBox282.MaxLength = 6
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(56, 20)
        Me.TextBox282.TabIndex = 250
        Me.TextBox282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox362
        '
        Me.TextBox362.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox362.Location = New System.Drawing.Point(634, 861)
        Me.TextBox362.MaxLength = 6
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New System.Drawing.Size(56, 20)
        Me.TextBox362.TabIndex = 251
        Me.TextBox362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(0, 882)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(28, 20)
        Me.Label43.TabIndex = 252
        Me.Label43.Text = "43"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox43
        '
        Me.TextBox43.AutoSize = False
        Me.TextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.Location = New System.Drawing.Point(30, 882)
        Me.TextBox43.MaxLength = 60
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(400, 20)
        Me.TextBox43.TabIndex = 253
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox123.Location = New System.Drawing.Point(432, 882)
        Me.TextBox123.MaxLength = 12
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(90, 20)
        Me.TextBox123.TabIndex = 254
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox203.Location = New System.Drawing.Point(524, 882)
        Me.TextBox203.MaxLength = 5
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(50, 20)
        Me.TextBox203.TabIndex = 255
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox283
        '
        Me.TextBox283.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox283.Location = New System.Drawing.Point(576, 882)
        Me.TextBox283.MaxLength = 6
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(56, 20)
        Me.TextBox283.TabIndex = 256
        Me.TextBox283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox363
        '
        Me.TextBox363.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox363.Location = New System.Drawing.Point(634, 882)
        Me.TextBox363.MaxLength = 6
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New System.Drawing.Size(56, 20)
        Me.TextBox363.TabIndex = 257
        Me.TextBox363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(0, 903)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 20)
        Me.Label44.TabIndex = 258
        Me.Label44.Text = "44"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox44
        '
        Me.TextBox44.AutoSize = False
        Me.TextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.Location = New System.Drawing.Point(30, 903)
        Me.TextBox44.MaxLength = 60
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(400, 20)
        Me.TextBox44.TabIndex = 259
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox124.Location = New System.Drawing.Point(432, 903)
        Me.TextBox124.MaxLength = 12
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(90, 20)
        Me.TextBox124.TabIndex = 260
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox204.Location = New System.Drawing.Point(524, 903)
        Me.TextBox204.MaxLength = 5
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(50, 20)
        Me.TextBox204.TabIndex = 261
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox284
        '
        Me.TextBox284.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox284.Location = New System.Drawing.Point(576, 903)
        Me.TextBox284.MaxLength = 6
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(56, 20)
        Me.TextBox284.TabIndex = 262
        Me.TextBox284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox364
        '
        Me.TextBox364.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox364.Location = New System.Drawing.Point(634, 903)
        Me.TextBox364.MaxLength = 6
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New System.Drawing.Size(56, 20)
        Me.TextBox364.TabIndex = 263
        Me.TextBox364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(0, 924)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 20)
        Me.Label45.TabIndex = 264
        Me.Label45.Text = "45"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox45
        '
        Me.TextBox45.AutoSize = False
        Me.TextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.Location = New System.Drawing.Point(30, 924)
        Me.TextBox45.MaxLength = 60
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(400, 20)
        Me.TextBox45.TabIndex = 265
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox125.Location = New System.Drawing.Point(432, 924)
        Me.TextBox125.MaxLength = 12
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(90, 20)
        Me.TextBox125.TabIndex = 266
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox205.Location = New System.Drawing.Point(524, 924)
        Me.TextBox205.MaxLength = 5
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(50, 20)
        Me.TextBox205.TabIndex = 267
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox285.Location = New System.Drawing.Point(576, 924)
        Me.TextBox285.MaxLength = 6
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(56, 20)
        Me.TextBox285.TabIndex = 268
        Me.TextBox285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox365
        '
        Me.TextBox365.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox365.Location = New System.Drawing.Point(634, 924)
        Me.TextBox365.MaxLength = 6
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New System.Drawing.Size(56, 20)
        Me.TextBox365.TabIndex = 269
        Me.TextBox365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(0, 945)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 20)
        Me.Label46.TabIndex = 270
        Me.Label46.Text = "46"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox46
        '
        Me.TextBox46.AutoSize = False
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Location = New System.Drawing.Point(30, 945)
        Me.TextBox46.MaxLength = 60
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(400, 20)
        Me.TextBox46.TabIndex = 271
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox126.Location = New System.Drawing.Point(432, 945)
        Me.TextBox126.MaxLength = 12
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(90, 20)
        Me.TextBox126.TabIndex = 272
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox206.Location = New System.Drawing.Point(524, 945)
        Me.TextBox206.MaxLength = 5
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(50, 20)
        Me.TextBox206.TabIndex = 273
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox286.Location = New System.Drawing.Point(576, 945)
        Me.TextBox286.MaxLength = 6
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(56, 20)
        Me.TextBox286.TabIndex = 274
        Me.TextBox286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox366
        '
        Me.TextBox366.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox366.Location = New System.Drawing.Point(634, 945)
        Me.TextBox366.MaxLength = 6
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New System.Drawing.Size(56, 20)
        Me.TextBox366.TabIndex = 275
        Me.TextBox366.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(0, 966)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 20)
        Me.Label47.TabIndex = 276
        Me.Label47.Text = "47"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox47
        '
        Me.TextBox47.AutoSize = False
        Me.TextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Location = New System.Drawing.Point(30, 966)
        Me.TextBox47.MaxLength = 60
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(400, 20)
        Me.TextBox47.TabIndex = 277
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox127.Location = New System.Drawing.Point(432, 966)
        Me.TextBox127.MaxLength = 12
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(90, 20)
        Me.TextBox127.TabIndex = 278
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox207.Location = New System.Drawing.Point(524, 966)
        Me.TextBox207.MaxLength = 5
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(50, 20)
        Me.TextBox207.TabIndex = 279
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox287.Location = New System.Drawing.Point(576, 966)
        Me.TextBox287.MaxLength = 6
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(56, 20)
        Me.TextBox287.TabIndex = 280
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox367
        '
        Me.TextBox367.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox367.Location = New System.Drawing.Point(634, 966)
        Me.TextBox367.MaxLength = 6
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New System.Drawing.Size(56, 20)
        Me.TextBox367.TabIndex = 281
        Me.TextBox367.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(0, 987)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 20)
        Me.Label48.TabIndex = 282
        Me.Label48.Text = "48"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox48
        '
        Me.TextBox48.AutoSize = False
        Me.TextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Location = New System.Drawing.Point(30, 987)
        Me.TextBox48.MaxLength = 60
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(400, 20)
        Me.TextBox48.TabIndex = 283
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox128.Location = New System.Drawing.Point(432, 987)
        Me.TextBox128.MaxLength = 12
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(90, 20)
        Me.TextBox128.TabIndex = 284
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox208.Location = New System.Drawing.Point(524, 987)
        Me.TextBox208.MaxLength = 5
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(50, 20)
        Me.TextBox208.TabIndex = 285
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox288.Location = New System.Drawing.Point(576, 987)
        Me.TextBox288.MaxLength = 6
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(56, 20)
        Me.TextBox288.TabIndex = 286
        Me.TextBox288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox368
        '
        Me.TextBox368.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox368.Location = New System.Drawing.Point(634, 987)
        Me.TextBox368.MaxLength = 6
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New System.Drawing.Size(56, 20)
        Me.TextBox368.TabIndex = 287
        Me.TextBox368.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Gray
        Me.Label49.Location = New System.Drawing.Point(0, 1008)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 20)
        Me.Label49.TabIndex = 288
        Me.Label49.Text = "49"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox49
        '
        Me.TextBox49.AutoSize = False
        Me.TextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Location = New System.Drawing.Point(30, 1008)
        Me.TextBox49.MaxLength = 60
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(400, 20)
        Me.TextBox49.TabIndex = 289
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox129.Location = New System.Drawing.Point(432, 1008)
        Me.TextBox129.MaxLength = 12
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(90, 20)
        Me.TextBox129.TabIndex = 290
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox209.Location = New System.Drawing.Point(524, 1008)
        Me.TextBox209.MaxLength = 5
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(50, 20)
        Me.TextBox209.TabIndex = 291
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox289
        '
        Me.TextBox289.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox289.Location = New System.Drawing.Point(576, 1008)
        Me.TextBox289.MaxLength = 6
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New System.Drawing.Size(56, 20)
        Me.TextBox289.TabIndex = 292
        Me.TextBox289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox369
        '
        Me.TextBox369.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox369.Location = New System.Drawing.Point(634, 1008)
        Me.TextBox369.MaxLength = 6
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New System.Drawing.Size(56, 20)
        Me.TextBox369.TabIndex = 293
        Me.TextBox369.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Gray
        Me.Label50.Location = New System.Drawing.Point(0, 1029)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 20)
        Me.Label50.TabIndex = 294
        Me.Label50.Text = "50"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox50
        '
        Me.TextBox50.AutoSize = False
        Me.TextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Location = New System.Drawing.Point(30, 1029)
        Me.TextBox50.MaxLength = 60
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(400, 20)
        Me.TextBox50.TabIndex = 295
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox130.Location = New System.Drawing.Point(432, 1029)
        Me.TextBox130.MaxLength = 12
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(90, 20)
        Me.TextBox130.TabIndex = 296
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox210.Location = New System.Drawing.Point(524, 1029)
        Me.TextBox210.MaxLength = 5
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(50, 20)
        Me.TextBox210.TabIndex = 297
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox290
        '
        Me.TextBox290.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox290.Location = New System.Drawing.Point(576, 1029)
        Me.TextBox290.MaxLength = 6
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New System.Drawing.Size(56, 20)
        Me.TextBox290.TabIndex = 298
        Me.TextBox290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox370
        '
        Me.TextBox370.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox370.Location = New System.Drawing.Point(634, 1029)
        Me.TextBox370.MaxLength = 6
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New System.Drawing.Size(56, 20)
        Me.TextBox370.TabIndex = 299
        Me.TextBox370.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(0, 1050)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 20)
        Me.Label51.TabIndex = 300
        Me.Label51.Text = "51"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox51
        '
        Me.TextBox51.AutoSize = False
        Me.TextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Location = New System.Drawing.Point(30, 1050)
        Me.TextBox51.MaxLength = 60
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(400, 20)
        Me.TextBox51.TabIndex = 301
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox131.Location = New System.Drawing.Point(432, 1050)
        Me.TextBox131.MaxLength = 12
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(90, 20)
        Me.TextBox131.TabIndex = 302
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox211.Location = New System.Drawing.Point(524, 1050)
        Me.TextBox211.MaxLength = 5
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(50, 20)
        Me.TextBox211.TabIndex = 303
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox291.Location = New System.Drawing.Point(576, 1050)
        Me.TextBox291.MaxLength = 6
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New System.Drawing.Size(56, 20)
        Me.TextBox291.TabIndex = 304
        Me.TextBox291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox371
        '
        Me.TextBox371.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox371.Location = New System.Drawing.Point(634, 1050)
        Me.TextBox371.MaxLength = 6
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New System.Drawing.Size(56, 20)
        Me.TextBox371.TabIndex = 305
        Me.TextBox371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Gray
        Me.Label52.Location = New System.Drawing.Point(0, 1071)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 20)
        Me.Label52.TabIndex = 306
        Me.Label52.Text = "52"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox52
        '
        Me.TextBox52.AutoSize = False
        Me.TextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.Location = New System.Drawing.Point(30, 1071)
        Me.TextBox52.MaxLength = 60
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(400, 20)
        Me.TextBox52.TabIndex = 307
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox132.Location = New System.Drawing.Point(432, 1071)
        Me.TextBox132.MaxLength = 12
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(90, 20)
        Me.TextBox132.TabIndex = 308
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox212.Location = New System.Drawing.Point(524, 1071)
        Me.TextBox212.MaxLength = 5
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(50, 20)
        Me.TextBox212.TabIndex = 309
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox292
        '
        Me.TextBox292.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox292.Location = New System.Drawing.Point(576, 1071)
        Me.TextBox292.MaxLength = 6
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New System.Drawing.Size(56, 20)
        Me.TextBox292.TabIndex = 310
        Me.TextBox292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox372
        '
        Me.TextBox372.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox372.Location = New System.Drawing.Point(634, 1071)
        Me.TextBox372.MaxLength = 6
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New System.Drawing.Size(56, 20)
        Me.TextBox372.TabIndex = 311
        Me.TextBox372.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Gray
        Me.Label53.Location = New System.Drawing.Point(0, 1092)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 20)
        Me.Label53.TabIndex = 312
        Me.Label53.Text = "53"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox53
        '
        Me.TextBox53.AutoSize = False
        Me.TextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Location = New System.Drawing.Point(30, 1092)
        Me.TextBox53.MaxLength = 60
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(400, 20)
        Me.TextBox53.TabIndex = 313
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox133.Location = New System.Drawing.Point(432, 1092)
        Me.TextBox133.MaxLength = 12
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(90, 20)
        Me.TextBox133.TabIndex = 314
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox213.Location = New System.Drawing.Point(524, 1092)
        Me.TextBox213.MaxLength = 5
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(50, 20)
        Me.TextBox213.TabIndex = 315
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox293
        '
        Me.TextBox293.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox293.Location = New System.Drawing.Point(576, 1092)
        Me.TextBox293.MaxLength = 6
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New System.Drawing.Size(56, 20)
        Me.TextBox293.TabIndex = 316
        Me.TextBox293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox373
        '
        Me.TextBox373.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox373.Location = New System.Drawing.Point(634, 1092)
        Me.TextBox373.MaxLength = 6
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New System.Drawing.Size(56, 20)
        Me.TextBox373.TabIndex = 317
        Me.TextBox373.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Gray
        Me.Label54.Location = New System.Drawing.Point(0, 1113)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 20)
        Me.Label54.TabIndex = 318
        Me.Label54.Text = "54"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox54
        '
        Me.TextBox54.AutoSize = False
        Me.TextBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Location = New System.Drawing.Point(30, 1113)
        Me.TextBox54.MaxLength = 60
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(400, 20)
        Me.TextBox54.TabIndex = 319
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox134.Location = New System.Drawing.Point(432, 1113)
        Me.TextBox134.MaxLength = 12
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(90, 20)
        Me.TextBox134.TabIndex = 320
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox214.Location = New System.Drawing.Point(524, 1113)
        Me.TextBox214.MaxLength = 5
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(50, 20)
        Me.TextBox214.TabIndex = 321
        Me.TextBox214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox294
        '
        Me.TextBox294.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox294.Location = New System.Drawing.Point(576, 1113)
        Me.TextBox294.MaxLength = 6
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New System.Drawing.Size(56, 20)
        Me.TextBox294.TabIndex = 322
        Me.TextBox294.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox374
        '
        Me.TextBox374.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox374.Location = New System.Drawing.Point(634, 1113)
        Me.TextBox374.MaxLength = 6
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New System.Drawing.Size(56, 20)
        Me.TextBox374.TabIndex = 323
        Me.TextBox374.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Gray
        Me.Label55.Location = New System.Drawing.Point(0, 1134)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 20)
        Me.Label55.TabIndex = 324
        Me.Label55.Text = "55"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox55
        '
        Me.TextBox55.AutoSize = False
        Me.TextBox55.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Location = New System.Drawing.Point(30, 1134)
        Me.TextBox55.MaxLength = 60
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(400, 20)
        Me.TextBox55.TabIndex = 325
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox135.Location = New System.Drawing.Point(432, 1134)
        Me.TextBox135.MaxLength = 12
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(90, 20)
        Me.TextBox135.TabIndex = 326
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox215.Location = New System.Drawing.Point(524, 1134)
        Me.TextBox215.MaxLength = 5
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(50, 20)
        Me.TextBox215.TabIndex = 327
        Me.TextBox215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox295
        '
        Me.TextBox295.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox295.Location = New System.Drawing.Point(576, 1134)
        Me.TextBox295.MaxLength = 6
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New System.Drawing.Size(56, 20)
        Me.TextBox295.TabIndex = 328
        Me.TextBox295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox375
        '
        Me.TextBox375.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox375.Location = New System.Drawing.Point(634, 1134)
        Me.TextBox375.MaxLength = 6
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New System.Drawing.Size(56, 20)
        Me.TextBox375.TabIndex = 329
        Me.TextBox375.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Gray
        Me.Label56.Location = New System.Drawing.Point(0, 1155)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 20)
        Me.Label56.TabIndex = 330
        Me.Label56.Text = "56"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox56
        '
        Me.TextBox56.AutoSize = False
        Me.TextBox56.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox56.Location = New System.Drawing.Point(30, 1155)
        Me.TextBox56.MaxLength = 60
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(400, 20)
        Me.TextBox56.TabIndex = 331
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox136.Location = New System.Drawing.Point(432, 1155)
        Me.TextBox136.MaxLength = 12
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(90, 20)
        Me.TextBox136.TabIndex = 332
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox216.Location = New System.Drawing.Point(524, 1155)
        Me.TextBox216.MaxLength = 5
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(50, 20)
        Me.TextBox216.TabIndex = 333
        Me.TextBox216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox296
        '
        Me.TextBox296.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox296.Location = New System.Drawing.Point(576, 1155)
        Me.TextBox296.MaxLength = 6
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(56, 20)
        Me.TextBox296.TabIndex = 334
        Me.TextBox296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox376
        '
        Me.TextBox376.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox376.Location = New System.Drawing.Point(634, 1155)
        Me.TextBox376.MaxLength = 6
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New System.Drawing.Size(56, 20)
        Me.TextBox376.TabIndex = 335
        Me.TextBox376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Gray
        Me.Label57.Location = New System.Drawing.Point(0, 1176)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 20)
        Me.Label57.TabIndex = 336
        Me.Label57.Text = "57"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox57
        '
        Me.TextBox57.AutoSize = False
        Me.TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.Location = New System.Drawing.Point(30, 1176)
        Me.TextBox57.MaxLength = 60
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(400, 20)
        Me.TextBox57.TabIndex = 337
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox137.Location = New System.Drawing.Point(432, 1176)
        Me.TextBox137.MaxLength = 12
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(90, 20)
        Me.TextBox137.TabIndex = 338
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox217.Location = New System.Drawing.Point(524, 1176)
        Me.TextBox217.MaxLength = 5
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(50, 20)
        Me.TextBox217.TabIndex = 339
        Me.TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox297
        '
        Me.TextBox297.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox297.Location = New System.Drawing.Point(576, 1176)
        Me.TextBox297.MaxLength = 6
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(56, 20)
        Me.TextBox297.TabIndex = 340
        Me.TextBox297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox377
        '
        Me.TextBox377.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox377.Location = New System.Drawing.Point(634, 1176)
        Me.TextBox377.MaxLength = 6
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New System.Drawing.Size(56, 20)
        Me.TextBox377.TabIndex = 341
        Me.TextBox377.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Gray
        Me.Label58.Location = New System.Drawing.Point(0, 1197)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(28, 20)
        Me.Label58.TabIndex = 342
        Me.Label58.Text = "58"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox58
        '
        Me.TextBox58.AutoSize = False
        Me.TextBox58.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox58.Location = New System.Drawing.Point(30, 1197)
        Me.TextBox58.MaxLength = 60
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(400, 20)
        Me.TextBox58.TabIndex = 343
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox138.Location = New System.Drawing.Point(432, 1197)
        Me.TextBox138.MaxLength = 12
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(90, 20)
        Me.TextBox138.TabIndex = 344
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox218.Location = New System.Drawing.Point(524, 1197)
        Me.TextBox218.MaxLength = 5
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(50, 20)
        Me.TextBox218.TabIndex = 345
        Me.TextBox218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox298
        '
        Me.TextBox298.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox298.Location = New System.Drawing.Point(576, 1197)
        Me.TextBox298.MaxLength = 6
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(56, 20)
        Me.TextBox298.TabIndex = 346
        Me.TextBox298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox378
        '
        Me.TextBox378.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox378.Location = New System.Drawing.Point(634, 1197)
        Me.TextBox378.MaxLength = 6
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New System.Drawing.Size(56, 20)
        Me.TextBox378.TabIndex = 347
        Me.TextBox378.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Gray
        Me.Label59.Location = New System.Drawing.Point(0, 1218)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(28, 20)
        Me.Label59.TabIndex = 348
        Me.Label59.Text = "59"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox59
        '
        Me.TextBox59.AutoSize = False
        Me.TextBox59.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox59.Location = New System.Drawing.Point(30, 1218)
        Me.TextBox59.MaxLength = 60
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(400, 20)
        Me.TextBox59.TabIndex = 349
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox139.Location = New System.Drawing.Point(432, 1218)
        Me.TextBox139.MaxLength = 12
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(90, 20)
        Me.TextBox139.TabIndex = 350
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox219.Location = New System.Drawing.Point(524, 1218)
        Me.TextBox219.MaxLength = 5
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(50, 20)
        Me.TextBox219.TabIndex = 351
        Me.TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox299.Location = New System.Drawing.Point(576, 1218)
        Me.TextBox299.MaxLength = 6
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(56, 20)
        Me.TextBox299.TabIndex = 352
        Me.TextBox299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox379
        '
        Me.TextBox379.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox379.Location = New System.Drawing.Point(634, 1218)
        Me.TextBox379.MaxLength = 6
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New System.Drawing.Size(56, 20)
        Me.TextBox379.TabIndex = 353
        Me.TextBox379.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Gray
        Me.Label60.Location = New System.Drawing.Point(0, 1239)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 20)
        Me.Label60.TabIndex = 354
        Me.Label60.Text = "60"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox60
        '
        Me.TextBox60.AutoSize = False
        Me.TextBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Location = New System.Drawing.Point(30, 1239)
        Me.TextBox60.MaxLength = 60
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(400, 20)
        Me.TextBox60.TabIndex = 355
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox140.Location = New System.Drawing.Point(432, 1239)
        Me.TextBox140.MaxLength = 12
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(90, 20)
        Me.TextBox140.TabIndex = 356
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox220.Location = New System.Drawing.Point(524, 1239)
        Me.TextBox220.MaxLength = 5
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(50, 20)
        Me.TextBox220.TabIndex = 357
        Me.TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox300.Location = New System.Drawing.Point(576, 1239)
        Me.TextBox300.MaxLength = 6
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(56, 20)
        Me.TextBox300.TabIndex = 358
        Me.TextBox300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox380
        '
        Me.TextBox380.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox380.Location = New System.Drawing.Point(634, 1239)
        Me.TextBox380.MaxLength = 6
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New System.Drawing.Size(56, 20)
        Me.TextBox380.TabIndex = 359
        Me.TextBox380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Gray
        Me.Label61.Location = New System.Drawing.Point(0, 1260)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(28, 20)
        Me.Label61.TabIndex = 360
        Me.Label61.Text = "61"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox61
        '
        Me.TextBox61.AutoSize = False
        Me.TextBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Location = New System.Drawing.Point(30, 1260)
        Me.TextBox61.MaxLength = 60
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(400, 20)
        Me.TextBox61.TabIndex = 361
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox141.Location = New System.Drawing.Point(432, 1260)
        Me.TextBox141.MaxLength = 12
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(90, 20)
        Me.TextBox141.TabIndex = 362
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox221.Location = New System.Drawing.Point(524, 1260)
        Me.TextBox221.MaxLength = 5
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(50, 20)
        Me.TextBox221.TabIndex = 363
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox301.Location = New System.Drawing.Point(576, 1260)
        Me.TextBox301.MaxLength = 6
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(56, 20)
        Me.TextBox301.TabIndex = 364
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox381
        '
        Me.TextBox381.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox381.Location = New System.Drawing.Point(634, 1260)
        Me.TextBox381.MaxLength = 6
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New System.Drawing.Size(56, 20)
        Me.TextBox381.TabIndex = 365
        Me.TextBox381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Gray
        Me.Label62.Location = New System.Drawing.Point(0, 1281)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(28, 20)
        Me.Label62.TabIndex = 366
        Me.Label62.Text = "62"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox62
        '
        Me.TextBox62.AutoSize = False
        Me.TextBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.Location = New System.Drawing.Point(30, 1281)
        Me.TextBox62.MaxLength = 60
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(400, 20)
        Me.TextBox62.TabIndex = 367
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox142.Location = New System.Drawing.Point(432, 1281)
        Me.TextBox142.MaxLength = 12
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(90, 20)
        Me.TextBox142.TabIndex = 368
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox222.Location = New System.Drawing.Point(524, 1281)
        Me.TextBox222.MaxLength = 5
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(50, 20)
        Me.TextBox222.TabIndex = 369
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox302.Location = New System.Drawing.Point(576, 1281)
        Me.TextBox302.MaxLength = 6
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(56, 20)
        Me.TextBox302.TabIndex = 370
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox382
        '
        Me.TextBox382.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox382.Location = New System.Drawing.Point(634, 1281)
        Me.TextBox382.MaxLength = 6
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New System.Drawing.Size(56, 20)
        Me.TextBox382.TabIndex = 371
        Me.TextBox382.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Gray
        Me.Label63.Location = New System.Drawing.Point(0, 1302)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(28, 20)
        Me.Label63.TabIndex = 372
        Me.Label63.Text = "63"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox63
        '
        Me.TextBox63.AutoSize = False
        Me.TextBox63.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Location = New System.Drawing.Point(30, 1302)
        Me.TextBox63.MaxLength = 60
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(400, 20)
        Me.TextBox63.TabIndex = 373
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox143.Location = New System.Drawing.Point(432, 1302)
        Me.TextBox143.MaxLength = 12
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(90, 20)
        Me.TextBox143.TabIndex = 374
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox223.Location = New System.Drawing.Point(524, 1302)
        Me.TextBox223.MaxLength = 5
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(50, 20)
        Me.TextBox223.TabIndex = 375
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox303.Location = New System.Drawing.Point(576, 1302)
        Me.TextBox303.MaxLength = 6
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(56, 20)
        Me.TextBox303.TabIndex = 376
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox383
        '
        Me.TextBox383.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox383.Location = New System.Drawing.Point(634, 1302)
        Me.TextBox383.MaxLength = 6
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New System.Drawing.Size(56, 20)
        Me.TextBox383.TabIndex = 377
        Me.TextBox383.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Gray
        Me.Label64.Location = New System.Drawing.Point(0, 1323)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(28, 20)
        Me.Label64.TabIndex = 378
        Me.Label64.Text = "64"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox64
        '
        Me.TextBox64.AutoSize = False
        Me.TextBox64.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.Location = New System.Drawing.Point(30, 1323)
        Me.TextBox64.MaxLength = 60
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(400, 20)
        Me.TextBox64.TabIndex = 379
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox144.Location = New System.Drawing.Point(432, 1323)
        Me.TextBox144.MaxLength = 12
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(90, 20)
        Me.TextBox144.TabIndex = 380
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox224.Location = New System.Drawing.Point(524, 1323)
        Me.TextBox224.MaxLength = 5
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(50, 20)
        Me.TextBox224.TabIndex = 381
        Me.TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox304.Location = New System.Drawing.Point(576, 1323)
        Me.TextBox304.MaxLength = 6
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(56, 20)
        Me.TextBox304.TabIndex = 382
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox384
        '
        Me.TextBox384.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox384.Location = New System.Drawing.Point(634, 1323)
        Me.TextBox384.MaxLength = 6
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New System.Drawing.Size(56, 20)
        Me.TextBox384.TabIndex = 383
        Me.TextBox384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Gray
        Me.Label65.Location = New System.Drawing.Point(0, 1344)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(28, 20)
        Me.Label65.TabIndex = 384
        Me.Label65.Text = "65"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox65
        '
        Me.TextBox65.AutoSize = False
        Me.TextBox65.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Location = New System.Drawing.Point(30, 1344)
        Me.TextBox65.MaxLength = 60
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(400, 20)
        Me.TextBox65.TabIndex = 385
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox145.Location = New System.Drawing.Point(432, 1344)
        Me.TextBox145.MaxLength = 12
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(90, 20)
        Me.TextBox145.TabIndex = 386
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox225.Location = New System.Drawing.Point(524, 1344)
        Me.TextBox225.MaxLength = 5
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(50, 20)
        Me.TextBox225.TabIndex = 387
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox305.Location = New System.Drawing.Point(576, 1344)
        Me.TextBox305.MaxLength = 6
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(56, 20)
        Me.TextBox305.TabIndex = 388
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox385
        '
        Me.TextBox385.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox385.Location = New System.Drawing.Point(634, 1344)
        Me.TextBox385.MaxLength = 6
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New System.Drawing.Size(56, 20)
        Me.TextBox385.TabIndex = 389
        Me.TextBox385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Gray
        Me.Label66.Location = New System.Drawing.Point(0, 1365)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(28, 20)
        Me.Label66.TabIndex = 390
        Me.Label66.Text = "66"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox66
        '
        Me.TextBox66.AutoSize = False
        Me.TextBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox66.Location = New System.Drawing.Point(30, 1365)
        Me.TextBox66.MaxLength = 60
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(400, 20)
        Me.TextBox66.TabIndex = 391
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox146.Location = New System.Drawing.Point(432, 1365)
        Me.TextBox146.MaxLength = 12
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(90, 20)
        Me.TextBox146.TabIndex = 392
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox226.Location = New System.Drawing.Point(524, 1365)
        Me.TextBox226.MaxLength = 5
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(50, 20)
        Me.TextBox226.TabIndex = 393
        Me.TextBox226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox306.Location = New System.Drawing.Point(576, 1365)
        Me.TextBox306.MaxLength = 6
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(56, 20)
        Me.TextBox306.TabIndex = 394
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox386
        '
        Me.TextBox386.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox386.Location = New System.Drawing.Point(634, 1365)
        Me.TextBox386.MaxLength = 6
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New System.Drawing.Size(56, 20)
        Me.TextBox386.TabIndex = 395
        Me.TextBox386.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Gray
        Me.Label67.Location = New System.Drawing.Point(0, 1386)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 20)
        Me.Label67.TabIndex = 396
        Me.Label67.Text = "67"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox67
        '
        Me.TextBox67.AutoSize = False
        Me.TextBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.Location = New System.Drawing.Point(30, 1386)
        Me.TextBox67.MaxLength = 60
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(400, 20)
        Me.TextBox67.TabIndex = 397
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox147.Location = New System.Drawing.Point(432, 1386)
        Me.TextBox147.MaxLength = 12
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(90, 20)
        Me.TextBox147.TabIndex = 398
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox227.Location = New System.Drawing.Point(524, 1386)
        Me.TextBox227.MaxLength = 5
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(50, 20)
        Me.TextBox227.TabIndex = 399
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox307.Location = New System.Drawing.Point(576, 1386)
        Me.TextBox307.MaxLength = 6
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(56, 20)
        Me.TextBox307.TabIndex = 400
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox387
        '
        Me.TextBox387.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox387.Location = New System.Drawing.Point(634, 1386)
        Me.TextBox387.MaxLength = 6
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New System.Drawing.Size(56, 20)
        Me.TextBox387.TabIndex = 401
        Me.TextBox387.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Gray
        Me.Label68.Location = New System.Drawing.Point(0, 1407)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(28, 20)
        Me.Label68.TabIndex = 402
        Me.Label68.Text = "68"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox68
        '
        Me.TextBox68.AutoSize = False
        Me.TextBox68.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox68.Location = New System.Drawing.Point(30, 1407)
        Me.TextBox68.MaxLength = 60
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(400, 20)
        Me.TextBox68.TabIndex = 403
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox148.Location = New System.Drawing.Point(432, 1407)
        Me.TextBox148.MaxLength = 12
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(90, 20)
        Me.TextBox148.TabIndex = 404
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox228.Location = New System.Drawing.Point(524, 1407)
        Me.TextBox228.MaxLength = 5
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(50, 20)
        Me.TextBox228.TabIndex = 405
        Me.TextBox228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox308.Location = New System.Drawing.Point(576, 1407)
        Me.TextBox308.MaxLength = 6
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(56, 20)
        Me.TextBox308.TabIndex = 406
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox388
        '
        Me.TextBox388.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox388.Location = New System.Drawing.Point(634, 1407)
        Me.TextBox388.MaxLength = 6
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New System.Drawing.Size(56, 20)
        Me.TextBox388.TabIndex = 407
        Me.TextBox388.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Gray
        Me.Label69.Location = New System.Drawing.Point(0, 1428)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(28, 20)
        Me.Label69.TabIndex = 408
        Me.Label69.Text = "69"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox69
        '
        Me.TextBox69.AutoSize = False
        Me.TextBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Location = New System.Drawing.Point(30, 1428)
        Me.TextBox69.MaxLength = 60
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(400, 20)
        Me.TextBox69.TabIndex = 409
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox149.Location = New System.Drawing.Point(432, 1428)
        Me.TextBox149.MaxLength = 12
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(90, 20)
        Me.TextBox149.TabIndex = 410
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox229.Location = New System.Drawing.Point(524, 1428)
        Me.TextBox229.MaxLength = 5
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(50, 20)
        Me.TextBox229.TabIndex = 411
        Me.TextBox229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox309.Location = New System.Drawing.Point(576, 1428)
        Me.TextBox309.MaxLength = 6
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(56, 20)
        Me.TextBox309.TabIndex = 412
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox389
        '
        Me.TextBox389.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox389.Location = New System.Drawing.Point(634, 1428)
        Me.TextBox389.MaxLength = 6
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New System.Drawing.Size(56, 20)
        Me.TextBox389.TabIndex = 413
        Me.TextBox389.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Gray
        Me.Label70.Location = New System.Drawing.Point(0, 1449)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(28, 20)
        Me.Label70.TabIndex = 414
        Me.Label70.Text = "70"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox70
        '
        Me.TextBox70.AutoSize = False
        Me.TextBox70.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox70.Location = New System.Drawing.Point(30, 1449)
        Me.TextBox70.MaxLength = 60
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(400, 20)
        Me.TextBox70.TabIndex = 415
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox150.Location = New System.Drawing.Point(432, 1449)
        Me.TextBox150.MaxLength = 12
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(90, 20)
        Me.TextBox150.TabIndex = 416
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox230.Location = New System.Drawing.Point(524, 1449)
        Me.TextBox230.MaxLength = 5
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(50, 20)
        Me.TextBox230.TabIndex = 417
        Me.TextBox230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox310.Location = New System.Drawing.Point(576, 1449)
        Me.TextBox310.MaxLength = 6
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(56, 20)
        Me.TextBox310.TabIndex = 418
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox390
        '
        Me.TextBox390.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox390.Location = New System.Drawing.Point(634, 1449)
        Me.TextBox390.MaxLength = 6
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New System.Drawing.Size(56, 20)
        Me.TextBox390.TabIndex = 419
        Me.TextBox390.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Gray
        Me.Label71.Location = New System.Drawing.Point(0, 1470)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(28, 20)
        Me.Label71.TabIndex = 420
        Me.Label71.Text = "71"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox71
        '
        Me.TextBox71.AutoSize = False
        Me.TextBox71.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Location = New System.Drawing.Point(30, 1470)
        Me.TextBox71.MaxLength = 60
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(400, 20)
        Me.TextBox71.TabIndex = 421
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox151.Location = New System.Drawing.Point(432, 1470)
        Me.TextBox151.MaxLength = 12
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(90, 20)
        Me.TextBox151.TabIndex = 422
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox231.Location = New System.Drawing.Point(524, 1470)
        Me.TextBox231.MaxLength = 5
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(50, 20)
        Me.TextBox231.TabIndex = 423
        Me.TextBox231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox311.Location = New System.Drawing.Point(576, 1470)
        Me.TextBox311.MaxLength = 6
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(56, 20)
        Me.TextBox311.TabIndex = 424
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox391
        '
        Me.TextBox391.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox391.Location = New System.Drawing.Point(634, 1470)
        Me.TextBox391.MaxLength = 6
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New System.Drawing.Size(56, 20)
        Me.TextBox391.TabIndex = 425
        Me.TextBox391.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Gray
        Me.Label72.Location = New System.Drawing.Point(0, 1491)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 20)
        Me.Label72.TabIndex = 426
        Me.Label72.Text = "72"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox72
        '
        Me.TextBox72.AutoSize = False
        Me.TextBox72.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.Location = New System.Drawing.Point(30, 1491)
        Me.TextBox72.MaxLength = 60
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(400, 20)
        Me.TextBox72.TabIndex = 427
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox152.Location = New System.Drawing.Point(432, 1491)
        Me.TextBox152.MaxLength = 12
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(90, 20)
        Me.TextBox152.TabIndex = 428
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox232.Location = New System.Drawing.Point(524, 1491)
        Me.TextBox232.MaxLength = 5
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(50, 20)
        Me.TextBox232.TabIndex = 429
        Me.TextBox232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox312.Location = New System.Drawing.Point(576, 1491)
        Me.TextBox312.MaxLength = 6
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(56, 20)
        Me.TextBox312.TabIndex = 430
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox392
        '
        Me.TextBox392.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox392.Location = New System.Drawing.Point(634, 1491)
        Me.TextBox392.MaxLength = 6
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New System.Drawing.Size(56, 20)
        Me.TextBox392.TabIndex = 431
        Me.TextBox392.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Gray
        Me.Label73.Location = New System.Drawing.Point(0, 1512)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(28, 20)
        Me.Label73.TabIndex = 432
        Me.Label73.Text = "73"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox73
        '
        Me.TextBox73.AutoSize = False
        Me.TextBox73.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox73.Location = New System.Drawing.Point(30, 1512)
        Me.TextBox73.MaxLength = 60
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(400, 20)
        Me.TextBox73.TabIndex = 433
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox153.Location = New System.Drawing.Point(432, 1512)
        Me.TextBox153.MaxLength = 12
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(90, 20)
        Me.TextBox153.TabIndex = 434
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox233.Location = New System.Drawing.Point(524, 1512)
        Me.TextBox233.MaxLength = 5
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(50, 20)
        Me.TextBox233.TabIndex = 435
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox313.Location = New System.Drawing.Point(576, 1512)
        Me.TextBox313.MaxLength = 6
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(56, 20)
        Me.TextBox313.TabIndex = 436
        Me.TextBox313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox393
        '
        Me.TextBox393.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox393.Location = New System.Drawing.Point(634, 1512)
        Me.TextBox393.MaxLength = 6
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New System.Drawing.Size(56, 20)
        Me.TextBox393.TabIndex = 437
        Me.TextBox393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Gray
        Me.Label74.Location = New System.Drawing.Point(0, 1533)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(28, 20)
        Me.Label74.TabIndex = 438
        Me.Label74.Text = "74"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox74
        '
        Me.TextBox74.AutoSize = False
        Me.TextBox74.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.Location = New System.Drawing.Point(30, 1533)
        Me.TextBox74.MaxLength = 60
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(400, 20)
        Me.TextBox74.TabIndex = 439
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox154.Location = New System.Drawing.Point(432, 1533)
        Me.TextBox154.MaxLength = 12
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(90, 20)
        Me.TextBox154.TabIndex = 440
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox234.Location = New System.Drawing.Point(524, 1533)
        Me.TextBox234.MaxLength = 5
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(50, 20)
        Me.TextBox234.TabIndex = 441
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox314.Location = New System.Drawing.Point(576, 1533)
        Me.TextBox314.MaxLength = 6
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(56, 20)
        Me.TextBox314.TabIndex = 442
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox394
        '
        Me.TextBox394.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox394.Location = New System.Drawing.Point(634, 1533)
        Me.TextBox394.MaxLength = 6
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New System.Drawing.Size(56, 20)
        Me.TextBox394.TabIndex = 443
        Me.TextBox394.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Gray
        Me.Label75.Location = New System.Drawing.Point(0, 1554)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(28, 20)
        Me.Label75.TabIndex = 444
        Me.Label75.Text = "75"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox75
        '
        Me.TextBox75.AutoSize = False
        Me.TextBox75.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.Location = New System.Drawing.Point(30, 1554)
        Me.TextBox75.MaxLength = 60
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(400, 20)
        Me.TextBox75.TabIndex = 445
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox155.Location = New System.Drawing.Point(432, 1554)
        Me.TextBox155.MaxLength = 12
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(90, 20)
        Me.TextBox155.TabIndex = 446
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox235.Location = New System.Drawing.Point(524, 1554)
        Me.TextBox235.MaxLength = 5
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(50, 20)
        Me.TextBox235.TabIndex = 447
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox315.Location = New System.Drawing.Point(576, 1554)
        Me.TextBox315.MaxLength = 6
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(56, 20)
        Me.TextBox315.TabIndex = 448
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox395
        '
        Me.TextBox395.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox395.Location = New System.Drawing.Point(634, 1554)
        Me.TextBox395.MaxLength = 6
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New System.Drawing.Size(56, 20)
        Me.TextBox395.TabIndex = 449
        Me.TextBox395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Gray
        Me.Label76.Location = New System.Drawing.Point(0, 1575)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(28, 20)
        Me.Label76.TabIndex = 450
        Me.Label76.Text = "76"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox76
        '
        Me.TextBox76.AutoSize = False
        Me.TextBox76.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.Location = New System.Drawing.Point(30, 1575)
        Me.TextBox76.MaxLength = 60
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(400, 20)
        Me.TextBox76.TabIndex = 451
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox156.Location = New System.Drawing.Point(432, 1575)
        Me.TextBox156.MaxLength = 12
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(90, 20)
        Me.TextBox156.TabIndex = 452
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox236.Location = New System.Drawing.Point(524, 1575)
        Me.TextBox236.MaxLength = 5
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(50, 20)
        Me.TextBox236.TabIndex = 453
        Me.TextBox236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox316.Location = New System.Drawing.Point(576, 1575)
        Me.TextBox316.MaxLength = 6
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(56, 20)
        Me.TextBox316.TabIndex = 454
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox396
        '
        Me.TextBox396.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox396.Location = New System.Drawing.Point(634, 1575)
        Me.TextBox396.MaxLength = 6
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New System.Drawing.Size(56, 20)
        Me.TextBox396.TabIndex = 455
        Me.TextBox396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Gray
        Me.Label77.Location = New System.Drawing.Point(0, 1596)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(28, 20)
        Me.Label77.TabIndex = 456
        Me.Label77.Text = "77"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox77
        '
        Me.TextBox77.AutoSize = False
        Me.TextBox77.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox77.Location = New System.Drawing.Point(30, 1596)
        Me.TextBox77.MaxLength = 60
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(400, 20)
        Me.TextBox77.TabIndex = 457
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox157.Location = New System.Drawing.Point(432, 1596)
        Me.TextBox157.MaxLength = 12
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(90, 20)
        Me.TextBox157.TabIndex = 458
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox237.Location = New System.Drawing.Point(524, 1596)
        Me.TextBox237.MaxLength = 5
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(50, 20)
        Me.TextBox237.TabIndex = 459
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Location = New System.Drawing.Point(576, 1596)
        Me.TextBox317.MaxLength = 6
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(56, 20)
        Me.TextBox317.TabIndex = 460
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox397
        '
        Me.TextBox397.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox397.Location = New System.Drawing.Point(634, 1596)
        Me.TextBox397.MaxLength = 6
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New System.Drawing.Size(56, 20)
        Me.TextBox397.TabIndex = 461
        Me.TextBox397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Gray
        Me.Label78.Location = New System.Drawing.Point(0, 1617)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(28, 20)
        Me.Label78.TabIndex = 462
        Me.Label78.Text = "78"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox78
        '
        Me.TextBox78.AutoSize = False
        Me.TextBox78.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox78.Location = New System.Drawing.Point(30, 1617)
        Me.TextBox78.MaxLength = 60
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(400, 20)
        Me.TextBox78.TabIndex = 463
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox158.Location = New System.Drawing.Point(432, 1617)
        Me.TextBox158.MaxLength = 12
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(90, 20)
        Me.TextBox158.TabIndex = 464
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox238.Location = New System.Drawing.Point(524, 1617)
        Me.TextBox238.MaxLength = 5
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(50, 20)
        Me.TextBox238.TabIndex = 465
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox318.Location = New System.Drawing.Point(576, 1617)
        Me.TextBox318.MaxLength = 6
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(56, 20)
        Me.TextBox318.TabIndex = 466
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox398
        '
        Me.TextBox398.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox398.Location = New System.Drawing.Point(634, 1617)
        Me.TextBox398.MaxLength = 6
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New System.Drawing.Size(56, 20)
        Me.TextBox398.TabIndex = 467
        Me.TextBox398.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Gray
        Me.Label79.Location = New System.Drawing.Point(0, 1638)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 20)
        Me.Label79.TabIndex = 468
        Me.Label79.Text = "79"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox79
        '
        Me.TextBox79.AutoSize = False
        Me.TextBox79.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox79.Location = New System.Drawing.Point(30, 1638)
        Me.TextBox79.MaxLength = 60
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(400, 20)
        Me.TextBox79.TabIndex = 469
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox159.Location = New System.Drawing.Point(432, 1638)
        Me.TextBox159.MaxLength = 12
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(90, 20)
        Me.TextBox159.TabIndex = 470
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox239.Location = New System.Drawing.Point(524, 1638)
        Me.TextBox239.MaxLength = 5
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(50, 20)
        Me.TextBox239.TabIndex = 471
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Location = New System.Drawing.Point(576, 1638)
        Me.TextBox319.MaxLength = 6
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(56, 20)
        Me.TextBox319.TabIndex = 472
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox399
        '
        Me.TextBox399.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox399.Location = New System.Drawing.Point(634, 1638)
        Me.TextBox399.MaxLength = 6
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New System.Drawing.Size(56, 20)
        Me.TextBox399.TabIndex = 473
        Me.TextBox399.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Gray
        Me.Label80.Location = New System.Drawing.Point(0, 1659)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(28, 20)
        Me.Label80.TabIndex = 474
        Me.Label80.Text = "80"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox80
        '
        Me.TextBox80.AutoSize = False
        Me.TextBox80.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox80.Location = New System.Drawing.Point(30, 1659)
        Me.TextBox80.MaxLength = 60
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(400, 20)
        Me.TextBox80.TabIndex = 475
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox160.Location = New System.Drawing.Point(432, 1659)
        Me.TextBox160.MaxLength = 12
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(90, 20)
        Me.TextBox160.TabIndex = 476
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox240.Location = New System.Drawing.Point(524, 1659)
        Me.TextBox240.MaxLength = 5
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(50, 20)
        Me.TextBox240.TabIndex = 477
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Location = New System.Drawing.Point(576, 1659)
        Me.TextBox320.MaxLength = 6
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(56, 20)
        Me.TextBox320.TabIndex = 478
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox400
        '
        Me.TextBox400.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox400.Location = New System.Drawing.Point(634, 1659)
        Me.TextBox400.MaxLength = 6
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New System.Drawing.Size(56, 20)
        Me.TextBox400.TabIndex = 479
        Me.TextBox400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EditTopPanel
        '
        Me.EditTopPanel.BackColor = System.Drawing.Color.Transparent
        Me.EditTopPanel.Location = New System.Drawing.Point(0, 52)
        Me.EditTopPanel.Name = "EditTopPanel"
        Me.EditTopPanel.Size = New System.Drawing.Size(1008, 170)
        Me.EditTopPanel.Controls.Add(Me.Label87)
        Me.EditTopPanel.Controls.Add(Me.Label88)
        Me.EditTopPanel.Controls.Add(Me.Label81)
        Me.EditTopPanel.Controls.Add(Me.namebox)
        Me.EditTopPanel.Controls.Add(Me.Label92)
        Me.EditTopPanel.Controls.Add(Me.firstBox)
        Me.EditTopPanel.Controls.Add(Me.AddressCombo)
        Me.EditTopPanel.Controls.Add(Me.addBox)
        Me.EditTopPanel.Controls.Add(Me.Label94)
        Me.EditTopPanel.Controls.Add(Me.CityBox)
        Me.EditTopPanel.Controls.Add(Me.Label96)
        Me.EditTopPanel.Controls.Add(Me.PostBox)
        Me.EditTopPanel.Controls.Add(Me.Label153)
        Me.EditTopPanel.Controls.Add(Me.contactNumbox)
        Me.EditTopPanel.Controls.Add(Me.contactBox)
        Me.EditTopPanel.Controls.Add(Me.contactsBut)
        Me.EditTopPanel.Controls.Add(Me.Label95)
        Me.EditTopPanel.Controls.Add(Me.PhBox)
        Me.EditTopPanel.Controls.Add(Me.Label97)
        Me.EditTopPanel.Controls.Add(Me.MobBox)
        Me.EditTopPanel.Controls.Add(Me.Label93)
        Me.EditTopPanel.Controls.Add(Me.FaxBox)
        Me.EditTopPanel.Controls.Add(Me.emailbox)
        Me.EditTopPanel.Controls.Add(Me.OrderL)
        Me.EditTopPanel.Controls.Add(Me.OrdBox)
        Me.EditTopPanel.Controls.Add(Me.JobL)
        Me.EditTopPanel.Controls.Add(Me.jobBox)
        Me.EditTopPanel.Controls.Add(Me.CodeL)
        Me.EditTopPanel.Controls.Add(Me.CodeBox)
        Me.EditTopPanel.Controls.Add(Me.SpareL)
        Me.EditTopPanel.Controls.Add(Me.SpareBox)
        Me.EditTopPanel.Controls.Add(Me.Label103)
        Me.EditTopPanel.Controls.Add(Me.STaxBox)
        Me.EditTopPanel.Controls.Add(Me.Label108)
        Me.EditTopPanel.Controls.Add(Me.DayBox)
        Me.EditTopPanel.Controls.Add(Me.MonBox)
        Me.EditTopPanel.Controls.Add(Me.YearBox)
        Me.EditTopPanel.Controls.Add(Me.Label104)
        Me.EditTopPanel.Controls.Add(Me.CrDateBox)
        Me.EditTopPanel.Controls.Add(Me.Label110)
        Me.EditTopPanel.Controls.Add(Me.StaffBox)
        Me.EditTopPanel.Controls.Add(Me.salespL)
        Me.EditTopPanel.Controls.Add(Me.Label106)
        Me.EditTopPanel.Controls.Add(Me.TermBox)
        Me.EditTopPanel.Controls.Add(Me.Label105)
        Me.EditTopPanel.Controls.Add(Me.AgeBox)
        Me.EditTopPanel.Controls.Add(Me.StatPanel)
        Me.EditTopPanel.Controls.Add(Me.ActLable)
        Me.EditTopPanel.Controls.Add(Me.YesPrintedCk)
        Me.EditTopPanel.Controls.Add(Me.YesEmailedCk)
        Me.EditTopPanel.Controls.Add(Me.WordRapCk)
        Me.EditTopPanel.Controls.Add(Me.FindwebBut)
        Me.EditTopPanel.Controls.Add(Me.MapBut1)
        Me.EditTopPanel.Controls.Add(Me.colbut)
        Me.EditTopPanel.Controls.Add(Me.barcodebut)
        Me.EditTopPanel.Controls.Add(Me.PDABut)
        Me.EditTopPanel.Controls.Add(Me.picBut)
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(134, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(120, 4)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = ""
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(120, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(12, 4)
        Me.Label88.TabIndex = 1
        Me.Label88.Text = ""
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(4, 6)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(74, 20)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Supplier"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'namebox
        '
        Me.namebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namebox.Location = New System.Drawing.Point(80, 6)
        Me.namebox.MaxLength = 40
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(300, 20)
        Me.namebox.TabIndex = 3
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(4, 29)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(74, 20)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "Name 2"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'firstBox
        '
        Me.firstBox.Location = New System.Drawing.Point(80, 29)
        Me.firstBox.MaxLength = 40
        Me.firstBox.Name = "firstBox"
        Me.firstBox.Size = New System.Drawing.Size(300, 20)
        Me.firstBox.TabIndex = 5
        '
        'AddressCombo
        '
        Me.AddressCombo.Location = New System.Drawing.Point(4, 52)
        Me.AddressCombo.Name = "AddressCombo"
        Me.AddressCombo.Size = New System.Drawing.Size(74, 21)
        Me.AddressCombo.TabIndex = 6
        Me.AddressCombo.Tag = "Postal or delivery address"
        Me.AddressCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddressCombo.FormattingEnabled = True
        Me.AddressCombo.Items.AddRange(New Object() {"Postal", "Delivery"})
        '
        'addBox
        '
        Me.addBox.Location = New System.Drawing.Point(80, 52)
        Me.addBox.MaxLength = 40
        Me.addBox.Name = "addBox"
        Me.addBox.Size = New System.Drawing.Size(300, 20)
        Me.addBox.TabIndex = 7
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(4, 75)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(74, 20)
        Me.Label94.TabIndex = 8
        Me.Label94.Text = "City"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(80, 75)
        Me.CityBox.MaxLength = 30
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(186, 20)
        Me.CityBox.TabIndex = 9
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(268, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(52, 20)
        Me.Label96.TabIndex = 10
        Me.Label96.Text = "P/Code"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PostBox
        '
        Me.PostBox.Location = New System.Drawing.Point(322, 75)
        Me.PostBox.MaxLength = 10
        Me.PostBox.Name = "PostBox"
        Me.PostBox.Size = New System.Drawing.Size(58, 20)
        Me.PostBox.TabIndex = 11
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(4, 98)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(74, 20)
        Me.Label153.TabIndex = 12
        Me.Label153.Text = "Contact"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'contactNumbox
        '
        Me.contactNumbox.Location = New System.Drawing.Point(80, 98)
        Me.contactNumbox.MaxLength = 2
        Me.contactNumbox.Name = "contactNumbox"
        Me.contactNumbox.Size = New System.Drawing.Size(24, 20)
        Me.contactNumbox.TabIndex = 13
        Me.contactNumbox.Tag = "Contact number"
        Me.contactNumbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'contactBox
        '
        Me.contactBox.Location = New System.Drawing.Point(106, 98)
        Me.contactBox.MaxLength = 30
        Me.contactBox.Name = "contactBox"
        Me.contactBox.Size = New System.Drawing.Size(200, 20)
        Me.contactBox.TabIndex = 14
        '
        'contactsBut
        '
        Me.contactsBut.Location = New System.Drawing.Point(308, 97)
        Me.contactsBut.Name = "contactsBut"
        Me.contactsBut.Size = New System.Drawing.Size(72, 22)
        Me.contactsBut.TabIndex = 15
        Me.contactsBut.Tag = "Choose or edit the supplier contacts"
        Me.contactsBut.Text = "Contacts"
        Me.contactsBut.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(4, 121)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(74, 20)
        Me.Label95.TabIndex = 16
        Me.Label95.Text = "Phone"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PhBox
        '
        Me.PhBox.Location = New System.Drawing.Point(80, 121)
        Me.PhBox.MaxLength = 20
        Me.PhBox.Name = "PhBox"
        Me.PhBox.Size = New System.Drawing.Size(120, 20)
        Me.PhBox.TabIndex = 17
        Me.PhBox.Tag = "Double click to dial"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(202, 121)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(52, 20)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "Mobile"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MobBox
        '
        Me.MobBox.Location = New System.Drawing.Point(256, 121)
        Me.MobBox.MaxLength = 20
        Me.MobBox.Name = "MobBox"
        Me.MobBox.Size = New System.Drawing.Size(124, 20)
        Me.MobBox.TabIndex = 19
        Me.MobBox.Tag = "Double click to dial"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(4, 144)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(74, 20)
        Me.Label93.TabIndex = 20
        Me.Label93.Text = "Fax"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FaxBox
        '
        Me.FaxBox.Location = New System.Drawing.Point(80, 144)
        Me.FaxBox.MaxLength = 20
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Size = New System.Drawing.Size(120, 20)
        Me.FaxBox.TabIndex = 21
        '
        'emailbox
        '
        Me.emailbox.Location = New System.Drawing.Point(202, 143)
        Me.emailbox.Name = "emailbox"
        Me.emailbox.Size = New System.Drawing.Size(88, 22)
        Me.emailbox.TabIndex = 22
        Me.emailbox.Tag = "Add or edit the email address"
        Me.emailbox.Text = "Email Address"
        Me.emailbox.UseVisualStyleBackColor = True
        '
        'OrderL
        '
        Me.OrderL.Location = New System.Drawing.Point(390, 6)
        Me.OrderL.Name = "OrderL"
        Me.OrderL.Size = New System.Drawing.Size(76, 20)
        Me.OrderL.TabIndex = 23
        Me.OrderL.Text = "Order No."
        Me.OrderL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OrdBox
        '
        Me.OrdBox.Location = New System.Drawing.Point(468, 6)
        Me.OrdBox.MaxLength = 20
        Me.OrdBox.Name = "OrdBox"
        Me.OrdBox.Size = New System.Drawing.Size(170, 20)
        Me.OrdBox.TabIndex = 24
        '
        'JobL
        '
        Me.JobL.Location = New System.Drawing.Point(390, 29)
        Me.JobL.Name = "JobL"
        Me.JobL.Size = New System.Drawing.Size(76, 20)
        Me.JobL.TabIndex = 25
        Me.JobL.Text = "Job No."
        Me.JobL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'jobBox
        '
        Me.jobBox.Location = New System.Drawing.Point(468, 29)
        Me.jobBox.MaxLength = 20
        Me.jobBox.Name = "jobBox"
        Me.jobBox.Size = New System.Drawing.Size(170, 20)
        Me.jobBox.TabIndex = 26
        '
        'CodeL
        '
        Me.CodeL.Location = New System.Drawing.Point(390, 52)
        Me.CodeL.Name = "CodeL"
        Me.CodeL.Size = New System.Drawing.Size(76, 20)
        Me.CodeL.TabIndex = 27
        Me.CodeL.Text = "Code"
        Me.CodeL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeBox
        '
        Me.CodeBox.Location = New System.Drawing.Point(468, 52)
        Me.CodeBox.MaxLength = 20
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Size = New System.Drawing.Size(170, 20)
        Me.CodeBox.TabIndex = 28
        '
        'SpareL
        '
        Me.SpareL.Location = New System.Drawing.Point(390, 75)
        Me.SpareL.Name = "SpareL"
        Me.SpareL.Size = New System.Drawing.Size(76, 20)
        Me.SpareL.TabIndex = 29
        Me.SpareL.Text = "Spare"
        Me.SpareL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpareBox
        '
        Me.SpareBox.Location = New System.Drawing.Point(468, 75)
        Me.SpareBox.MaxLength = 20
        Me.SpareBox.Name = "SpareBox"
        Me.SpareBox.Size = New System.Drawing.Size(170, 20)
        Me.SpareBox.TabIndex = 30
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(390, 98)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(76, 20)
        Me.Label103.TabIndex = 31
        Me.Label103.Text = "Tax No."
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'STaxBox
        '
        Me.STaxBox.Location = New System.Drawing.Point(468, 98)
        Me.STaxBox.MaxLength = 20
        Me.STaxBox.Name = "STaxBox"
        Me.STaxBox.Size = New System.Drawing.Size(170, 20)
        Me.STaxBox.TabIndex = 32
        Me.STaxBox.Tag = "A tax number here stops tax being added to the lines"
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(390, 121)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(76, 20)
        Me.Label108.TabIndex = 33
        Me.Label108.Text = "Date"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DayBox
        '
        Me.DayBox.Location = New System.Drawing.Point(468, 121)
        Me.DayBox.MaxLength = 2
        Me.DayBox.Name = "DayBox"
        Me.DayBox.Size = New System.Drawing.Size(28, 20)
        Me.DayBox.TabIndex = 34
        Me.DayBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MonBox
        '
        Me.MonBox.Location = New System.Drawing.Point(498, 121)
        Me.MonBox.MaxLength = 2
        Me.MonBox.Name = "MonBox"
        Me.MonBox.Size = New System.Drawing.Size(28, 20)
        Me.MonBox.TabIndex = 35
        Me.MonBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YearBox
        '
        Me.YearBox.Location = New System.Drawing.Point(528, 121)
        Me.YearBox.MaxLength = 4
        Me.YearBox.Name = "YearBox"
        Me.YearBox.Size = New System.Drawing.Size(44, 20)
        Me.YearBox.TabIndex = 36
        Me.YearBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(390, 144)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(76, 20)
        Me.Label104.TabIndex = 37
        Me.Label104.Text = "Credit Date"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CrDateBox
        '
        Me.CrDateBox.Location = New System.Drawing.Point(468, 144)
        Me.CrDateBox.MaxLength = 10
        Me.CrDateBox.Name = "CrDateBox"
        Me.CrDateBox.Size = New System.Drawing.Size(80, 20)
        Me.CrDateBox.TabIndex = 38
        Me.CrDateBox.Tag = "DD-MM-YYYY"
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(642, 6)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(50, 20)
        Me.Label110.TabIndex = 39
        Me.Label110.Text = "Staff"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StaffBox
        '
        Me.StaffBox.Location = New System.Drawing.Point(694, 6)
        Me.StaffBox.MaxLength = 2
        Me.StaffBox.Name = "StaffBox"
        Me.StaffBox.Size = New System.Drawing.Size(30, 20)
        Me.StaffBox.TabIndex = 40
        Me.StaffBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'salespL
        '
        Me.salespL.Location = New System.Drawing.Point(726, 6)
        Me.salespL.Name = "salespL"
        Me.salespL.Size = New System.Drawing.Size(140, 20)
        Me.salespL.TabIndex = 41
        Me.salespL.Text = "Staff = "
        Me.salespL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(642, 29)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(50, 20)
        Me.Label106.TabIndex = 42
        Me.Label106.Text = "Terms"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TermBox
        '
        Me.TermBox.Location = New System.Drawing.Point(694, 29)
        Me.TermBox.MaxLength = 3
        Me.TermBox.Name = "TermBox"
        Me.TermBox.Size = New System.Drawing.Size(30, 20)
        Me.TermBox.TabIndex = 43
        Me.TermBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(726, 29)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(90, 20)
        Me.Label105.TabIndex = 44
        Me.Label105.Text = "Days / Month"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AgeBox
        '
        Me.AgeBox.Location = New System.Drawing.Point(818, 29)
        Me.AgeBox.MaxLength = 1
        Me.AgeBox.Name = "AgeBox"
        Me.AgeBox.Size = New System.Drawing.Size(24, 20)
        Me.AgeBox.TabIndex = 45
        Me.AgeBox.Tag = "D = days, M = month"
        Me.AgeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatPanel
        '
        Me.StatPanel.BackColor = System.Drawing.Color.Transparent
        Me.StatPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatPanel.Location = New System.Drawing.Point(642, 52)
        Me.StatPanel.Name = "StatPanel"
        Me.StatPanel.Size = New System.Drawing.Size(224, 116)
        Me.StatPanel.TabIndex = 46
        Me.StatPanel.Controls.Add(Me.Label107)
        Me.StatPanel.Controls.Add(Me.PAck)
        Me.StatPanel.Controls.Add(Me.OrdCk)
        Me.StatPanel.Controls.Add(Me.SuppCk)
        Me.StatPanel.Controls.Add(Me.FilledCk)
        Me.StatPanel.Controls.Add(Me.ReturnCk)
        Me.StatPanel.Controls.Add(Me.RetDoneCk)
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(0, 1)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(222, 16)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "Order Status"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PAck
        '
        Me.PAck.Location = New System.Drawing.Point(6, 18)
        Me.PAck.Name = "PAck"
        Me.PAck.Size = New System.Drawing.Size(210, 16)
        Me.PAck.TabIndex = 1
        Me.PAck.Text = "Price/Availability"
        Me.PAck.UseVisualStyleBackColor = True
        '
        'OrdCk
        '
        Me.OrdCk.Location = New System.Drawing.Point(6, 34)
        Me.OrdCk.Name = "OrdCk"
        Me.OrdCk.Size = New System.Drawing.Size(210, 16)
        Me.OrdCk.TabIndex = 2
        Me.OrdCk.Text = "Ordered Parts"
        Me.OrdCk.UseVisualStyleBackColor = True
        '
        'SuppCk
        '
        Me.SuppCk.Location = New System.Drawing.Point(6, 50)
        Me.SuppCk.Name = "SuppCk"
        Me.SuppCk.Size = New System.Drawing.Size(210, 16)
        Me.SuppCk.TabIndex = 3
        Me.SuppCk.Text = "Supplied Only"
        Me.SuppCk.UseVisualStyleBackColor = True
        '
        'FilledCk
        '
        Me.FilledCk.Location = New System.Drawing.Point(6, 66)
        Me.FilledCk.Name = "FilledCk"
        Me.FilledCk.Size = New System.Drawing.Size(210, 16)
        Me.FilledCk.TabIndex = 4
        Me.FilledCk.Text = "Finalised Order"
        Me.FilledCk.UseVisualStyleBackColor = True
        '
        'ReturnCk
        '
        Me.ReturnCk.Location = New System.Drawing.Point(6, 82)
        Me.ReturnCk.Name = "ReturnCk"
        Me.ReturnCk.Size = New System.Drawing.Size(210, 16)
        Me.ReturnCk.TabIndex = 5
        Me.ReturnCk.Text = "Return Action"
        Me.ReturnCk.UseVisualStyleBackColor = True
        '
        'RetDoneCk
        '
        Me.RetDoneCk.Location = New System.Drawing.Point(6, 98)
        Me.RetDoneCk.Name = "RetDoneCk"
        Me.RetDoneCk.Size = New System.Drawing.Size(210, 16)
        Me.RetDoneCk.TabIndex = 6
        Me.RetDoneCk.Text = "Return Credited"
        Me.RetDoneCk.UseVisualStyleBackColor = True
        '
        'ActLable
        '
        Me.ActLable.ForeColor = System.Drawing.Color.Navy
        Me.ActLable.Location = New System.Drawing.Point(870, 6)
        Me.ActLable.Name = "ActLable"
        Me.ActLable.Size = New System.Drawing.Size(134, 18)
        Me.ActLable.TabIndex = 47
        Me.ActLable.Text = ""
        Me.ActLable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YesPrintedCk
        '
        Me.YesPrintedCk.Location = New System.Drawing.Point(872, 26)
        Me.YesPrintedCk.Name = "YesPrintedCk"
        Me.YesPrintedCk.Size = New System.Drawing.Size(130, 18)
        Me.YesPrintedCk.TabIndex = 48
        Me.YesPrintedCk.Text = "Printed"
        Me.YesPrintedCk.UseVisualStyleBackColor = True
        '
        'YesEmailedCk
        '
        Me.YesEmailedCk.Location = New System.Drawing.Point(872, 45)
        Me.YesEmailedCk.Name = "YesEmailedCk"
        Me.YesEmailedCk.Size = New System.Drawing.Size(130, 18)
        Me.YesEmailedCk.TabIndex = 49
        Me.YesEmailedCk.Text = "Emailed"
        Me.YesEmailedCk.UseVisualStyleBackColor = True
        '
        'WordRapCk
        '
        Me.WordRapCk.Location = New System.Drawing.Point(872, 64)
        Me.WordRapCk.Name = "WordRapCk"
        Me.WordRapCk.Size = New System.Drawing.Size(130, 18)
        Me.WordRapCk.TabIndex = 50
        Me.WordRapCk.Tag = "Word wrap: text typed past the end of a line carries on to the next line"
        Me.WordRapCk.Text = "Word Wrap"
        Me.WordRapCk.UseVisualStyleBackColor = True
        '
        'FindwebBut
        '
        Me.FindwebBut.Location = New System.Drawing.Point(870, 86)
        Me.FindwebBut.Name = "FindwebBut"
        Me.FindwebBut.Size = New System.Drawing.Size(66, 24)
        Me.FindwebBut.TabIndex = 51
        Me.FindwebBut.Tag = "Search the web for the supplier"
        Me.FindwebBut.Text = "Web"
        Me.FindwebBut.UseVisualStyleBackColor = True
        '
        'MapBut1
        '
        Me.MapBut1.Location = New System.Drawing.Point(938, 86)
        Me.MapBut1.Name = "MapBut1"
        Me.MapBut1.Size = New System.Drawing.Size(66, 24)
        Me.MapBut1.TabIndex = 52
        Me.MapBut1.Tag = "Search the web for the address"
        Me.MapBut1.Text = "Map"
        Me.MapBut1.UseVisualStyleBackColor = True
        '
        'colbut
        '
        Me.colbut.Location = New System.Drawing.Point(870, 114)
        Me.colbut.Name = "colbut"
        Me.colbut.Size = New System.Drawing.Size(66, 24)
        Me.colbut.TabIndex = 53
        Me.colbut.Tag = "Colour of the current line"
        Me.colbut.Text = "Colour"
        Me.colbut.UseVisualStyleBackColor = True
        '
        'barcodebut
        '
        Me.barcodebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.barcodebut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.barcodebut.Location = New System.Drawing.Point(938, 114)
        Me.barcodebut.Name = "barcodebut"
        Me.barcodebut.Size = New System.Drawing.Size(66, 24)
        Me.barcodebut.TabIndex = 54
        Me.barcodebut.Tag = "Print barcode labels"
        Me.barcodebut.Text = "Barcodes"
        Me.barcodebut.UseVisualStyleBackColor = True
        '
        'PDABut
        '
        Me.PDABut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PDABut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.PDABut.Location = New System.Drawing.Point(870, 142)
        Me.PDABut.Name = "PDABut"
        Me.PDABut.Size = New System.Drawing.Size(66, 24)
        Me.PDABut.TabIndex = 55
        Me.PDABut.Tag = "Import parts from a PDA / scanner file"
        Me.PDABut.Text = "PDA Import"
        Me.PDABut.UseVisualStyleBackColor = True
        '
        'BrPan
        '
        Me.BrPan.Location = New System.Drawing.Point(0, 0)
        Me.BrPan.Name = "BrPan"
        Me.BrPan.Size = New System.Drawing.Size(10, 10)
        Me.BrPan.Visible = False
        '
        'GrPan
        '
        Me.GrPan.Location = New System.Drawing.Point(0, 0)
        Me.GrPan.Name = "GrPan"
        Me.GrPan.Size = New System.Drawing.Size(10, 10)
        Me.GrPan.Visible = False
        '
        'OrPan
        '
        Me.OrPan.Location = New System.Drawing.Point(0, 0)
        Me.OrPan.Name = "OrPan"
        Me.OrPan.Size = New System.Drawing.Size(10, 10)
        Me.OrPan.Visible = False
        '
        'barBr
        '
        Me.barBr.Location = New System.Drawing.Point(0, 0)
        Me.barBr.Name = "barBr"
        Me.barBr.Size = New System.Drawing.Size(10, 10)
        Me.barBr.Visible = False
        '
        'barGr
        '
        Me.barGr.Location = New System.Drawing.Point(0, 0)
        Me.barGr.Name = "barGr"
        Me.barGr.Size = New System.Drawing.Size(10, 10)
        Me.barGr.Visible = False
        '
        'BarOr
        '
        Me.BarOr.Location = New System.Drawing.Point(0, 0)
        Me.BarOr.Name = "BarOr"
        Me.BarOr.Size = New System.Drawing.Size(10, 10)
        Me.BarOr.Visible = False
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.toppanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.toppanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1008, 52)
        Me.toppanel.Controls.Add(Me.topbutpanel)
        Me.toppanel.Controls.Add(Me.Panel3)
        Me.toppanel.Controls.Add(Me.toplabel)
        Me.toppanel.Controls.Add(Me.invnumLabel)
        Me.toppanel.Controls.Add(Me.TypeLabel)
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.topbutpanel.Location = New System.Drawing.Point(892, 12)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(113, 28)
        Me.topbutpanel.TabIndex = 0
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        '
        'helpBut
        '
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = My.Resources.Resources.buthelp
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.Location = New System.Drawing.Point(1, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 0
        Me.helpBut.Tag = "Click to bring up help files"
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = My.Resources.Resources.butmin1
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.Location = New System.Drawing.Point(29, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 1
        Me.Tminbut.Tag = "Click to minimze to windows toolbar"
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'tmaxbut
        '
        Me.tmaxbut.BackColor = System.Drawing.Color.Blue
        Me.tmaxbut.BackgroundImage = My.Resources.Resources.butmax1
        Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmaxbut.FlatAppearance.BorderSize = 0
        Me.tmaxbut.Location = New System.Drawing.Point(57, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 2
        Me.tmaxbut.Tag = "Click to re size screen"
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.Location = New System.Drawing.Point(85, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 3
        Me.texitbut.Tag = "Click to save and exit screen"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(510, 52)
        Me.Panel3.TabIndex = 1
        Me.Panel3.Controls.Add(Me.FormExitBut)
        Me.Panel3.Controls.Add(Me.viewBut)
        Me.Panel3.Controls.Add(Me.editBut)
        Me.Panel3.Controls.Add(Me.StockBut)
        '
        'FormExitBut
        '
        Me.FormExitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormExitBut.Location = New System.Drawing.Point(4, 4)
        Me.FormExitBut.Name = "FormExitBut"
        Me.FormExitBut.Size = New System.Drawing.Size(120, 44)
        Me.FormExitBut.TabIndex = 0
        Me.FormExitBut.Tag = "Back to the order list  [Esc]"
        Me.FormExitBut.Text = "Exit"
        Me.FormExitBut.UseVisualStyleBackColor = True
        '
        'viewBut
        '
        Me.viewBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.viewBut.Location = New System.Drawing.Point(134, 4)
        Me.viewBut.Name = "viewBut"
        Me.viewBut.Size = New System.Drawing.Size(120, 44)
        Me.viewBut.TabIndex = 1
        Me.viewBut.Tag = "View the order  [F2]  (saves the changes)"
        Me.viewBut.Text = "View  [F2]"
        Me.viewBut.UseVisualStyleBackColor = True
        '
        'editBut
        '
        Me.editBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBut.Location = New System.Drawing.Point(258, 4)
        Me.editBut.Name = "editBut"
        Me.editBut.Size = New System.Drawing.Size(120, 44)
        Me.editBut.TabIndex = 2
        Me.editBut.Tag = "Edit the order  [F4]"
        Me.editBut.Text = "Edit  [F4]"
        Me.editBut.UseVisualStyleBackColor = True
        '
        'StockBut
        '
        Me.StockBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockBut.Location = New System.Drawing.Point(382, 4)
        Me.StockBut.Name = "StockBut"
        Me.StockBut.Size = New System.Drawing.Size(120, 44)
        Me.StockBut.TabIndex = 3
        Me.StockBut.Tag = "Add parts from the stock file  [F3]"
        Me.StockBut.Text = "Stock  [F3]"
        Me.StockBut.UseVisualStyleBackColor = True
        '
        'toplabel
        '
        Me.toplabel.BackColor = System.Drawing.Color.Transparent
        Me.toplabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toplabel.ForeColor = System.Drawing.Color.Navy
        Me.toplabel.Location = New System.Drawing.Point(515, 4)
        Me.toplabel.Name = "toplabel"
        Me.toplabel.Size = New System.Drawing.Size(372, 22)
        Me.toplabel.TabIndex = 2
        Me.toplabel.Text = "Supplier"
        Me.toplabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'invnumLabel
        '
        Me.invnumLabel.BackColor = System.Drawing.Color.Transparent
        Me.invnumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invnumLabel.ForeColor = System.Drawing.Color.Maroon
        Me.invnumLabel.Location = New System.Drawing.Point(515, 28)
        Me.invnumLabel.Name = "invnumLabel"
        Me.invnumLabel.Size = New System.Drawing.Size(120, 20)
        Me.invnumLabel.TabIndex = 3
        Me.invnumLabel.Text = "Order"
        Me.invnumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeLabel
        '
        Me.TypeLabel.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TypeLabel.Location = New System.Drawing.Point(640, 28)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(247, 20)
        Me.TypeLabel.TabIndex = 4
        Me.TypeLabel.Text = "ORDER"
        Me.TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'botpanel
        '
        Me.botpanel.BackColor = System.Drawing.Color.Silver
        Me.botpanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.botpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botpanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botpanel.Location = New System.Drawing.Point(0, 671)
        Me.botpanel.Name = "botpanel"
        Me.botpanel.Size = New System.Drawing.Size(1008, 28)
        Me.botpanel.Controls.Add(Me.helpbox)
        '
        'helpbox
        '
        Me.helpbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpbox.BackColor = System.Drawing.Color.Transparent
        Me.helpbox.ForeColor = System.Drawing.Color.Indigo
        Me.helpbox.Location = New System.Drawing.Point(4, 5)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(1000, 18)
        Me.helpbox.TabIndex = 0
        Me.helpbox.Tag = "Orders"
        Me.helpbox.Text = "Orders"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'ordTopForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 699)
        Me.ControlBox = False
        Me.Controls.Add(Me.emailPanel)
        Me.Controls.Add(Me.colPanel)
        Me.Controls.Add(Me.picturePanel)
        Me.Controls.Add(Me.Notepanel)
        Me.Controls.Add(Me.HotKeyPanel)
        Me.Controls.Add(Me.FindOPTPanel)
        Me.Controls.Add(Me.StockPanel)
        Me.Controls.Add(Me.ViewButPanel)
        Me.Controls.Add(Me.EditButPanel)
        Me.Controls.Add(Me.TotalsPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.invBotPanel)
        Me.Controls.Add(Me.EditTopPanel)
        Me.Controls.Add(Me.BrPan)
        Me.Controls.Add(Me.GrPan)
        Me.Controls.Add(Me.OrPan)
        Me.Controls.Add(Me.barBr)
        Me.Controls.Add(Me.barGr)
        Me.Controls.Add(Me.BarOr)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.botpanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(150, 250)
        Me.Name = "ordTopForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orders"
        Me.emailPanel.ResumeLayout(False)
        Me.emailPanel.PerformLayout()
        Me.colPanel.ResumeLayout(False)
        Me.colPanel.PerformLayout()
        Me.picturePanel.ResumeLayout(False)
        Me.PicttopPanel.ResumeLayout(False)
        Me.PicttopPanel.PerformLayout()
        Me.Notepanel.ResumeLayout(False)
        Me.Notepanel.PerformLayout()
        Me.HotKeyPanel.ResumeLayout(False)
        Me.FindOPTPanel.ResumeLayout(False)
        Me.FindOPTPanel.PerformLayout()
        Me.StockPanel.ResumeLayout(False)
        Me.StockPanel.PerformLayout()
        Me.botstklistPanel.ResumeLayout(False)
        Me.botstklistPanel.PerformLayout()
        Me.scrollPanel.ResumeLayout(False)
        Me.ViewButPanel.ResumeLayout(False)
        Me.ViewButPanel.PerformLayout()
        Me.EditButPanel.ResumeLayout(False)
        Me.EditButPanel.PerformLayout()
        Me.TotalsPanel.ResumeLayout(False)
        Me.TotalsPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.invBotPanel.ResumeLayout(False)
        Me.invBotPanel.PerformLayout()
        Me.EditTopPanel.ResumeLayout(False)
        Me.EditTopPanel.PerformLayout()
        Me.StatPanel.ResumeLayout(False)
        Me.StatPanel.PerformLayout()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        Me.topbutpanel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.botpanel.ResumeLayout(False)
        Me.botpanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class custForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(custForm))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.notePanel = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.custlist = New System.Windows.Forms.ListView
        Me.custnumcol = New System.Windows.Forms.ColumnHeader
        Me.Namecol = New System.Windows.Forms.ColumnHeader
        Me.ContactCol = New System.Windows.Forms.ColumnHeader
        Me.Add1Col = New System.Windows.Forms.ColumnHeader
        Me.Add2Col = New System.Windows.Forms.ColumnHeader
        Me.Emailcol = New System.Windows.Forms.ColumnHeader
        Me.BalCol = New System.Windows.Forms.ColumnHeader
        Me.termCol = New System.Windows.Forms.ColumnHeader
        Me.araynumCol = New System.Windows.Forms.ColumnHeader
        Me.findPanel = New System.Windows.Forms.Panel
        Me.HideCk = New System.Windows.Forms.CheckBox
        Me.SubFindBut = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.finduntickBut = New System.Windows.Forms.Button
        Me.findtickBut = New System.Windows.Forms.Button
        Me.EmailCk = New System.Windows.Forms.CheckBox
        Me.findsavebut = New System.Windows.Forms.Button
        Me.FirstCk = New System.Windows.Forms.CheckBox
        Me.MobCk = New System.Windows.Forms.CheckBox
        Me.CodeCk = New System.Windows.Forms.CheckBox
        Me.SpareCk = New System.Windows.Forms.CheckBox
        Me.ContactCk = New System.Windows.Forms.CheckBox
        Me.PhCk = New System.Windows.Forms.CheckBox
        Me.PostCk = New System.Windows.Forms.CheckBox
        Me.cityCk = New System.Windows.Forms.CheckBox
        Me.AddCk = New System.Windows.Forms.CheckBox
        Me.NameCk = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.stockfindbut = New System.Windows.Forms.Button
        Me.findLetBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.findTextBox = New System.Windows.Forms.TextBox
        Me.findOkBut = New System.Windows.Forms.Button
        Me.FindExitBut = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.partfilePanel = New System.Windows.Forms.Panel
        Me.FileListBox1 = New System.Windows.Forms.ListBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.stockfingexitbut = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.fBOrderBut = New System.Windows.Forms.Button
        Me.needBut = New System.Windows.Forms.Button
        Me.fileBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.newIvPanel = New System.Windows.Forms.Panel
        Me.newPABut = New System.Windows.Forms.Button
        Me.saveuserBut = New System.Windows.Forms.Button
        Me.refBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.UserChangeBut = New System.Windows.Forms.Button
        Me.salesCombo = New System.Windows.Forms.ComboBox
        Me.UserLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Spare1Box = New System.Windows.Forms.TextBox
        Me.Spare1Label = New System.Windows.Forms.Label
        Me.code1Box = New System.Windows.Forms.TextBox
        Me.Code1Label = New System.Windows.Forms.Label
        Me.STaxBox = New System.Windows.Forms.TextBox
        Me.salesTaxLabel = New System.Windows.Forms.Label
        Me.RABut = New System.Windows.Forms.Button
        Me.OrderBut = New System.Windows.Forms.Button
        Me.ExitNewBut = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.jobbox = New System.Windows.Forms.TextBox
        Me.jobLabel = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.totalPanel = New System.Windows.Forms.Panel
        Me.FaxBox = New System.Windows.Forms.Label
        Me.PhBox = New System.Windows.Forms.Label
        Me.sparebox = New System.Windows.Forms.Label
        Me.mobbox = New System.Windows.Forms.Label
        Me.codebox = New System.Windows.Forms.Label
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.PhLabel = New System.Windows.Forms.Label
        Me.mobLabel = New System.Windows.Forms.Label
        Me.spareLabel = New System.Windows.Forms.Label
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.listPanel = New System.Windows.Forms.Panel
        Me.memoMBut = New System.Windows.Forms.Button
        Me.LastInvBut = New System.Windows.Forms.Button
        Me.LNotPaid = New System.Windows.Forms.Button
        Me.DocBut = New System.Windows.Forms.Button
        Me.listbut = New System.Windows.Forms.Button
        Me.findBut = New System.Windows.Forms.Button
        Me.Emailbut = New System.Windows.Forms.Button
        Me.printBut = New System.Windows.Forms.Button
        Me.undeletebut = New System.Windows.Forms.Button
        Me.deletebut = New System.Windows.Forms.Button
        Me.Selectbut = New System.Windows.Forms.Button
        Me.changebut = New System.Windows.Forms.Button
        Me.addbut = New System.Windows.Forms.Button
        Me.exitbut = New System.Windows.Forms.Button
        Me.toppanel = New System.Windows.Forms.Panel
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.recentBut = New System.Windows.Forms.Button
        Me.findLabel = New System.Windows.Forms.Label
        Me.CountLabel = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.recentList = New System.Windows.Forms.ComboBox
        Me.DeactivateCK = New System.Windows.Forms.CheckBox
        Me.toplabel = New System.Windows.Forms.Label
        Me.botpanel = New System.Windows.Forms.Panel
        Me.refreshBut = New System.Windows.Forms.Button
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.helpbox = New System.Windows.Forms.Label
        Me.openSBarBut = New System.Windows.Forms.Button
        Me.scrollPanel = New System.Windows.Forms.Panel
        Me.openBut = New System.Windows.Forms.Button
        Me.LeftBut = New System.Windows.Forms.Button
        Me.PDnBut = New System.Windows.Forms.Button
        Me.DnBut = New System.Windows.Forms.Button
        Me.RighBut = New System.Windows.Forms.Button
        Me.PUpBut = New System.Windows.Forms.Button
        Me.upBut = New System.Windows.Forms.Button
        Me.PBotBut = New System.Windows.Forms.Button
        Me.PTopBut = New System.Windows.Forms.Button
        Me.notePanel.SuspendLayout()
        Me.findPanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.partfilePanel.SuspendLayout()
        Me.newIvPanel.SuspendLayout()
        Me.totalPanel.SuspendLayout()
        Me.listPanel.SuspendLayout()
        Me.toppanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.botpanel.SuspendLayout()
        Me.scrollPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'notePanel
        '
        Me.notePanel.BackColor = System.Drawing.Color.LawnGreen
        Me.notePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.notePanel.Controls.Add(Me.Label16)
        Me.notePanel.Location = New System.Drawing.Point(623, 71)
        Me.notePanel.Name = "notePanel"
        Me.notePanel.Size = New System.Drawing.Size(312, 100)
        Me.notePanel.TabIndex = 74
        Me.notePanel.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(58, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(219, 33)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Email Working"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'custlist
        '
        Me.custlist.Alignment = System.Windows.Forms.ListViewAlignment.Default
        Me.custlist.AllowColumnReorder = True
        Me.custlist.AutoArrange = False
        Me.custlist.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.custlist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.custnumcol, Me.Namecol, Me.ContactCol, Me.Add1Col, Me.Add2Col, Me.Emailcol, Me.BalCol, Me.termCol, Me.araynumCol})
        Me.custlist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.custlist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custlist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.custlist.FullRowSelect = True
        Me.custlist.GridLines = True
        Me.custlist.HideSelection = False
        Me.custlist.Location = New System.Drawing.Point(0, 42)
        Me.custlist.Margin = New System.Windows.Forms.Padding(0)
        Me.custlist.Name = "custlist"
        Me.custlist.Size = New System.Drawing.Size(955, 487)
        Me.custlist.TabIndex = 0
        Me.custlist.Tag = "To highlight more than 1 part, hold down the [Ctrl] key and click.  "
        Me.custlist.UseCompatibleStateImageBehavior = False
        Me.custlist.View = System.Windows.Forms.View.Details
        Me.custlist.VirtualMode = True
        '
        'custnumcol
        '
        Me.custnumcol.Text = " No."
        Me.custnumcol.Width = 52
        '
        'Namecol
        '
        Me.Namecol.Text = "*      Name / First      # = Account Linked"
        Me.Namecol.Width = 259
        '
        'ContactCol
        '
        Me.ContactCol.Text = "         Contact Name"
        Me.ContactCol.Width = 197
        '
        'Add1Col
        '
        Me.Add1Col.Text = "          Address 1"
        Me.Add1Col.Width = 461
        '
        'Add2Col
        '
        Me.Add2Col.Text = "          Address 2"
        Me.Add2Col.Width = 461
        '
        'Emailcol
        '
        Me.Emailcol.Text = "         Email Address"
        Me.Emailcol.Width = 359
        '
        'BalCol
        '
        Me.BalCol.Text = "Purchases"
        Me.BalCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BalCol.Width = 80
        '
        'termCol
        '
        Me.termCol.Text = "Term"
        Me.termCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.termCol.Width = 50
        '
        'araynumCol
        '
        Me.araynumCol.Text = "Item No"
        Me.araynumCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'findPanel
        '
        Me.findPanel.BackColor = System.Drawing.Color.LightGray
        Me.findPanel.BackgroundImage = CType(resources.GetObject("findPanel.BackgroundImage"), System.Drawing.Image)
        Me.findPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.findPanel.Controls.Add(Me.HideCk)
        Me.findPanel.Controls.Add(Me.SubFindBut)
        Me.findPanel.Controls.Add(Me.GroupBox1)
        Me.findPanel.Controls.Add(Me.Label4)
        Me.findPanel.Controls.Add(Me.Label7)
        Me.findPanel.Controls.Add(Me.Label6)
        Me.findPanel.Controls.Add(Me.Label5)
        Me.findPanel.Controls.Add(Me.stockfindbut)
        Me.findPanel.Controls.Add(Me.findLetBox)
        Me.findPanel.Controls.Add(Me.Label3)
        Me.findPanel.Controls.Add(Me.findTextBox)
        Me.findPanel.Controls.Add(Me.findOkBut)
        Me.findPanel.Controls.Add(Me.FindExitBut)
        Me.findPanel.Controls.Add(Me.Label2)
        Me.findPanel.Location = New System.Drawing.Point(596, 91)
        Me.findPanel.Name = "findPanel"
        Me.findPanel.Size = New System.Drawing.Size(460, 286)
        Me.findPanel.TabIndex = 19
        Me.findPanel.Visible = False
        '
        'HideCk
        '
        Me.HideCk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HideCk.AutoSize = True
        Me.HideCk.BackColor = System.Drawing.Color.Magenta
        Me.HideCk.Checked = True
        Me.HideCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HideCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HideCk.Location = New System.Drawing.Point(32, 200)
        Me.HideCk.Name = "HideCk"
        Me.HideCk.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.HideCk.Size = New System.Drawing.Size(137, 19)
        Me.HideCk.TabIndex = 85
        Me.HideCk.Tag = "This option Hides or Shows Suppliers who are deactivated."
        Me.HideCk.Text = "Hide Deactivated"
        Me.HideCk.UseVisualStyleBackColor = False
        '
        'SubFindBut
        '
        Me.SubFindBut.BackColor = System.Drawing.Color.Transparent
        Me.SubFindBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SubFindBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.SubFindBut.FlatAppearance.BorderSize = 0
        Me.SubFindBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.SubFindBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SubFindBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubFindBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubFindBut.ForeColor = System.Drawing.Color.Black
        Me.SubFindBut.Image = CType(resources.GetObject("SubFindBut.Image"), System.Drawing.Image)
        Me.SubFindBut.Location = New System.Drawing.Point(92, 70)
        Me.SubFindBut.Name = "SubFindBut"
        Me.SubFindBut.Size = New System.Drawing.Size(66, 63)
        Me.SubFindBut.TabIndex = 3
        Me.SubFindBut.Tag = "Click to find in the current list only."
        Me.SubFindBut.Text = "&List Find"
        Me.SubFindBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SubFindBut.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.finduntickBut)
        Me.GroupBox1.Controls.Add(Me.findtickBut)
        Me.GroupBox1.Controls.Add(Me.EmailCk)
        Me.GroupBox1.Controls.Add(Me.findsavebut)
        Me.GroupBox1.Controls.Add(Me.FirstCk)
        Me.GroupBox1.Controls.Add(Me.MobCk)
        Me.GroupBox1.Controls.Add(Me.CodeCk)
        Me.GroupBox1.Controls.Add(Me.SpareCk)
        Me.GroupBox1.Controls.Add(Me.ContactCk)
        Me.GroupBox1.Controls.Add(Me.PhCk)
        Me.GroupBox1.Controls.Add(Me.PostCk)
        Me.GroupBox1.Controls.Add(Me.cityCk)
        Me.GroupBox1.Controls.Add(Me.AddCk)
        Me.GroupBox1.Controls.Add(Me.NameCk)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(242, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(198, 250)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search only in fields selected."
        '
        'finduntickBut
        '
        Me.finduntickBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.finduntickBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.finduntickBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.finduntickBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.finduntickBut.Location = New System.Drawing.Point(132, 106)
        Me.finduntickBut.Name = "finduntickBut"
        Me.finduntickBut.Size = New System.Drawing.Size(57, 36)
        Me.finduntickBut.TabIndex = 15
        Me.finduntickBut.TabStop = False
        Me.finduntickBut.Tag = "Click to untick all the options on this panel."
        Me.finduntickBut.Text = "&Untick"
        Me.finduntickBut.UseVisualStyleBackColor = True
        '
        'findtickBut
        '
        Me.findtickBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findtickBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.findtickBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.findtickBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findtickBut.Location = New System.Drawing.Point(132, 64)
        Me.findtickBut.Name = "findtickBut"
        Me.findtickBut.Size = New System.Drawing.Size(57, 36)
        Me.findtickBut.TabIndex = 14
        Me.findtickBut.TabStop = False
        Me.findtickBut.Tag = "Click to tick all the options on this panel."
        Me.findtickBut.Text = "&Tick All"
        Me.findtickBut.UseVisualStyleBackColor = True
        '
        'EmailCk
        '
        Me.EmailCk.AutoSize = True
        Me.EmailCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailCk.Location = New System.Drawing.Point(11, 216)
        Me.EmailCk.Name = "EmailCk"
        Me.EmailCk.Size = New System.Drawing.Size(58, 19)
        Me.EmailCk.TabIndex = 10
        Me.EmailCk.TabStop = False
        Me.EmailCk.Tag = "Select the field to search in."
        Me.EmailCk.Text = "&Email"
        Me.EmailCk.UseVisualStyleBackColor = True
        '
        'findsavebut
        '
        Me.findsavebut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findsavebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.findsavebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.findsavebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findsavebut.Location = New System.Drawing.Point(132, 22)
        Me.findsavebut.Name = "findsavebut"
        Me.findsavebut.Size = New System.Drawing.Size(57, 36)
        Me.findsavebut.TabIndex = 11
        Me.findsavebut.TabStop = False
        Me.findsavebut.Tag = "Click to save the setups on this panel."
        Me.findsavebut.Text = "&Save"
        Me.findsavebut.UseVisualStyleBackColor = True
        '
        'FirstCk
        '
        Me.FirstCk.AutoSize = True
        Me.FirstCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCk.Location = New System.Drawing.Point(11, 16)
        Me.FirstCk.Name = "FirstCk"
        Me.FirstCk.Size = New System.Drawing.Size(96, 19)
        Me.FirstCk.TabIndex = 0
        Me.FirstCk.TabStop = False
        Me.FirstCk.Tag = "Select the field to search in."
        Me.FirstCk.Text = "&0 First Name"
        Me.FirstCk.UseVisualStyleBackColor = True
        '
        'MobCk
        '
        Me.MobCk.AutoSize = True
        Me.MobCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobCk.Location = New System.Drawing.Point(11, 196)
        Me.MobCk.Name = "MobCk"
        Me.MobCk.Size = New System.Drawing.Size(122, 19)
        Me.MobCk.TabIndex = 9
        Me.MobCk.TabStop = False
        Me.MobCk.Tag = "Select the field to search in."
        Me.MobCk.Text = "&9 Mobile Number"
        Me.MobCk.UseVisualStyleBackColor = True
        '
        'CodeCk
        '
        Me.CodeCk.AutoSize = True
        Me.CodeCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeCk.Location = New System.Drawing.Point(11, 176)
        Me.CodeCk.Name = "CodeCk"
        Me.CodeCk.Size = New System.Drawing.Size(65, 19)
        Me.CodeCk.TabIndex = 8
        Me.CodeCk.TabStop = False
        Me.CodeCk.Tag = "Select the field to search in."
        Me.CodeCk.Text = "&8 Code"
        Me.CodeCk.UseVisualStyleBackColor = True
        '
        'SpareCk
        '
        Me.SpareCk.AutoSize = True
        Me.SpareCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpareCk.Location = New System.Drawing.Point(11, 156)
        Me.SpareCk.Name = "SpareCk"
        Me.SpareCk.Size = New System.Drawing.Size(69, 19)
        Me.SpareCk.TabIndex = 7
        Me.SpareCk.TabStop = False
        Me.SpareCk.Tag = "Select the field to search in."
        Me.SpareCk.Text = "&7 Spare"
        Me.SpareCk.UseVisualStyleBackColor = True
        '
        'ContactCk
        '
        Me.ContactCk.AutoSize = True
        Me.ContactCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactCk.Location = New System.Drawing.Point(11, 136)
        Me.ContactCk.Name = "ContactCk"
        Me.ContactCk.Size = New System.Drawing.Size(114, 19)
        Me.ContactCk.TabIndex = 6
        Me.ContactCk.TabStop = False
        Me.ContactCk.Tag = "Select the field to search in."
        Me.ContactCk.Text = "&6 Contact Name"
        Me.ContactCk.UseVisualStyleBackColor = True
        '
        'PhCk
        '
        Me.PhCk.AutoSize = True
        Me.PhCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhCk.Location = New System.Drawing.Point(11, 116)
        Me.PhCk.Name = "PhCk"
        Me.PhCk.Size = New System.Drawing.Size(120, 19)
        Me.PhCk.TabIndex = 5
        Me.PhCk.TabStop = False
        Me.PhCk.Tag = "Select the field to search in."
        Me.PhCk.Text = "&5 Phone Number"
        Me.PhCk.UseVisualStyleBackColor = True
        '
        'PostCk
        '
        Me.PostCk.AutoSize = True
        Me.PostCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostCk.Location = New System.Drawing.Point(11, 96)
        Me.PostCk.Name = "PostCk"
        Me.PostCk.Size = New System.Drawing.Size(92, 19)
        Me.PostCk.TabIndex = 4
        Me.PostCk.TabStop = False
        Me.PostCk.Tag = "Select the field to search in."
        Me.PostCk.Text = "&4 Post Code"
        Me.PostCk.UseVisualStyleBackColor = True
        '
        'cityCk
        '
        Me.cityCk.AutoSize = True
        Me.cityCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cityCk.Location = New System.Drawing.Point(11, 76)
        Me.cityCk.Name = "cityCk"
        Me.cityCk.Size = New System.Drawing.Size(92, 19)
        Me.cityCk.TabIndex = 3
        Me.cityCk.TabStop = False
        Me.cityCk.Tag = "Select the field to search in."
        Me.cityCk.Text = "&3 City / State"
        Me.cityCk.UseVisualStyleBackColor = True
        '
        'AddCk
        '
        Me.AddCk.AutoSize = True
        Me.AddCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCk.Location = New System.Drawing.Point(11, 56)
        Me.AddCk.Name = "AddCk"
        Me.AddCk.Size = New System.Drawing.Size(80, 19)
        Me.AddCk.TabIndex = 2
        Me.AddCk.TabStop = False
        Me.AddCk.Tag = "Select the field to search in."
        Me.AddCk.Text = "&2 Address"
        Me.AddCk.UseVisualStyleBackColor = True
        '
        'NameCk
        '
        Me.NameCk.AutoSize = True
        Me.NameCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameCk.Location = New System.Drawing.Point(11, 36)
        Me.NameCk.Name = "NameCk"
        Me.NameCk.Size = New System.Drawing.Size(70, 19)
        Me.NameCk.TabIndex = 1
        Me.NameCk.TabStop = False
        Me.NameCk.Tag = "Select the field to search in."
        Me.NameCk.Text = "&1 Name"
        Me.NameCk.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkGray
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label4.Location = New System.Drawing.Point(456, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(2, 279)
        Me.Label4.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(0, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(3, 279)
        Me.Label7.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkGray
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label6.Location = New System.Drawing.Point(0, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(458, 2)
        Me.Label6.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(458, 3)
        Me.Label5.TabIndex = 8
        '
        'stockfindbut
        '
        Me.stockfindbut.BackColor = System.Drawing.Color.Transparent
        Me.stockfindbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.stockfindbut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.stockfindbut.FlatAppearance.BorderSize = 0
        Me.stockfindbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.stockfindbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.stockfindbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stockfindbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stockfindbut.ForeColor = System.Drawing.Color.Black
        Me.stockfindbut.Image = CType(resources.GetObject("stockfindbut.Image"), System.Drawing.Image)
        Me.stockfindbut.Location = New System.Drawing.Point(19, 225)
        Me.stockfindbut.Name = "stockfindbut"
        Me.stockfindbut.Size = New System.Drawing.Size(212, 44)
        Me.stockfindbut.TabIndex = 2
        Me.stockfindbut.Tag = "click to find in the full date base of names."
        Me.stockfindbut.Text = "  List Suppliers With" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   &Parts Needed To Order"
        Me.stockfindbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.stockfindbut.UseVisualStyleBackColor = False
        '
        'findLetBox
        '
        Me.findLetBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.findLetBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findLetBox.Location = New System.Drawing.Point(31, 167)
        Me.findLetBox.Name = "findLetBox"
        Me.findLetBox.Size = New System.Drawing.Size(191, 26)
        Me.findLetBox.TabIndex = 1
        Me.findLetBox.Tag = "Enter letters [ABC] ect. to show names starting with the first letter only"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 35)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Find names with 1st. letter. [ABC] or [Blank] = all. "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'findTextBox
        '
        Me.findTextBox.BackColor = System.Drawing.Color.White
        Me.findTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findTextBox.Location = New System.Drawing.Point(31, 38)
        Me.findTextBox.Name = "findTextBox"
        Me.findTextBox.Size = New System.Drawing.Size(191, 26)
        Me.findTextBox.TabIndex = 0
        Me.findTextBox.Tag = "Enter the text you wish to find."
        '
        'findOkBut
        '
        Me.findOkBut.BackColor = System.Drawing.Color.Transparent
        Me.findOkBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findOkBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findOkBut.FlatAppearance.BorderSize = 0
        Me.findOkBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.findOkBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.findOkBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findOkBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findOkBut.ForeColor = System.Drawing.Color.Black
        Me.findOkBut.Image = CType(resources.GetObject("findOkBut.Image"), System.Drawing.Image)
        Me.findOkBut.Location = New System.Drawing.Point(164, 70)
        Me.findOkBut.Name = "findOkBut"
        Me.findOkBut.Size = New System.Drawing.Size(66, 63)
        Me.findOkBut.TabIndex = 2
        Me.findOkBut.Tag = "click to find in the full date base of names."
        Me.findOkBut.Text = "All &Find"
        Me.findOkBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.findOkBut.UseVisualStyleBackColor = False
        '
        'FindExitBut
        '
        Me.FindExitBut.BackColor = System.Drawing.Color.Transparent
        Me.FindExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FindExitBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.FindExitBut.FlatAppearance.BorderSize = 0
        Me.FindExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.FindExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FindExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindExitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindExitBut.ForeColor = System.Drawing.Color.Black
        Me.FindExitBut.Image = CType(resources.GetObject("FindExitBut.Image"), System.Drawing.Image)
        Me.FindExitBut.Location = New System.Drawing.Point(20, 70)
        Me.FindExitBut.Name = "FindExitBut"
        Me.FindExitBut.Size = New System.Drawing.Size(66, 63)
        Me.FindExitBut.TabIndex = 0
        Me.FindExitBut.Tag = "Click to exit screen"
        Me.FindExitBut.Text = " E&xit"
        Me.FindExitBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.FindExitBut.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 51)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Type text to find in list."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'partfilePanel
        '
        Me.partfilePanel.BackColor = System.Drawing.Color.LightGray
        Me.partfilePanel.BackgroundImage = CType(resources.GetObject("partfilePanel.BackgroundImage"), System.Drawing.Image)
        Me.partfilePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.partfilePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.partfilePanel.Controls.Add(Me.FileListBox1)
        Me.partfilePanel.Controls.Add(Me.Label19)
        Me.partfilePanel.Controls.Add(Me.stockfingexitbut)
        Me.partfilePanel.Controls.Add(Me.Button1)
        Me.partfilePanel.Controls.Add(Me.fBOrderBut)
        Me.partfilePanel.Controls.Add(Me.needBut)
        Me.partfilePanel.Controls.Add(Me.fileBox)
        Me.partfilePanel.Controls.Add(Me.Label13)
        Me.partfilePanel.Controls.Add(Me.Label14)
        Me.partfilePanel.Controls.Add(Me.Label15)
        Me.partfilePanel.Controls.Add(Me.Label17)
        Me.partfilePanel.Location = New System.Drawing.Point(393, 141)
        Me.partfilePanel.Name = "partfilePanel"
        Me.partfilePanel.Size = New System.Drawing.Size(305, 312)
        Me.partfilePanel.TabIndex = 75
        Me.partfilePanel.Visible = False
        '
        'FileListBox1
        '
        Me.FileListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileListBox1.FormattingEnabled = True
        Me.FileListBox1.ItemHeight = 16
        Me.FileListBox1.Location = New System.Drawing.Point(64, 92)
        Me.FileListBox1.Name = "FileListBox1"
        Me.FileListBox1.Size = New System.Drawing.Size(49, 18)
        Me.FileListBox1.Sorted = True
        Me.FileListBox1.TabIndex = 212
        Me.FileListBox1.Visible = False
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(21, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(260, 28)
        Me.Label19.TabIndex = 204
        Me.Label19.Text = "Find Supplier To Order From "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stockfingexitbut
        '
        Me.stockfingexitbut.BackColor = System.Drawing.Color.Transparent
        Me.stockfingexitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.stockfingexitbut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.stockfingexitbut.FlatAppearance.BorderSize = 0
        Me.stockfingexitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.stockfingexitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.stockfingexitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stockfingexitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stockfingexitbut.ForeColor = System.Drawing.Color.Black
        Me.stockfingexitbut.Image = CType(resources.GetObject("stockfingexitbut.Image"), System.Drawing.Image)
        Me.stockfingexitbut.Location = New System.Drawing.Point(182, 64)
        Me.stockfingexitbut.Name = "stockfingexitbut"
        Me.stockfingexitbut.Size = New System.Drawing.Size(100, 69)
        Me.stockfingexitbut.TabIndex = 203
        Me.stockfingexitbut.Tag = "Click to exit screen"
        Me.stockfingexitbut.Text = " E&xit"
        Me.stockfingexitbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stockfingexitbut.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(146, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 202
        Me.Button1.UseVisualStyleBackColor = False
        '
        'fBOrderBut
        '
        Me.fBOrderBut.BackColor = System.Drawing.Color.Transparent
        Me.fBOrderBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.fBOrderBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.fBOrderBut.FlatAppearance.BorderSize = 0
        Me.fBOrderBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.fBOrderBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.fBOrderBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fBOrderBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fBOrderBut.ForeColor = System.Drawing.Color.Black
        Me.fBOrderBut.Image = CType(resources.GetObject("fBOrderBut.Image"), System.Drawing.Image)
        Me.fBOrderBut.Location = New System.Drawing.Point(182, 222)
        Me.fBOrderBut.Name = "fBOrderBut"
        Me.fBOrderBut.Size = New System.Drawing.Size(100, 69)
        Me.fBOrderBut.TabIndex = 11
        Me.fBOrderBut.Tag = "click to find in the full date base of names."
        Me.fBOrderBut.Text = "Suppliers with Back Orders"
        Me.fBOrderBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.fBOrderBut.UseVisualStyleBackColor = False
        '
        'needBut
        '
        Me.needBut.BackColor = System.Drawing.Color.Transparent
        Me.needBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.needBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.needBut.FlatAppearance.BorderSize = 0
        Me.needBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.needBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.needBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.needBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.needBut.ForeColor = System.Drawing.Color.Black
        Me.needBut.Image = CType(resources.GetObject("needBut.Image"), System.Drawing.Image)
        Me.needBut.Location = New System.Drawing.Point(182, 143)
        Me.needBut.Name = "needBut"
        Me.needBut.Size = New System.Drawing.Size(100, 69)
        Me.needBut.TabIndex = 12
        Me.needBut.Tag = "Click to find in the current list only."
        Me.needBut.Text = "Suppliers with Stock Needed"
        Me.needBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.needBut.UseVisualStyleBackColor = False
        '
        'fileBox
        '
        Me.fileBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fileBox.Location = New System.Drawing.Point(21, 64)
        Me.fileBox.Name = "fileBox"
        Me.fileBox.ReadOnly = True
        Me.fileBox.Size = New System.Drawing.Size(145, 22)
        Me.fileBox.TabIndex = 201
        Me.fileBox.TabStop = False
        Me.fileBox.Tag = "Click to load a Stock file to the list."
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.DarkGray
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label13.Location = New System.Drawing.Point(301, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(2, 305)
        Me.Label13.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Location = New System.Drawing.Point(0, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(3, 305)
        Me.Label14.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DarkGray
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label15.Location = New System.Drawing.Point(0, 308)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(303, 2)
        Me.Label15.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(303, 3)
        Me.Label17.TabIndex = 8
        '
        'newIvPanel
        '
        Me.newIvPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.newIvPanel.BackgroundImage = CType(resources.GetObject("newIvPanel.BackgroundImage"), System.Drawing.Image)
        Me.newIvPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.newIvPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newIvPanel.Controls.Add(Me.newPABut)
        Me.newIvPanel.Controls.Add(Me.saveuserBut)
        Me.newIvPanel.Controls.Add(Me.refBox)
        Me.newIvPanel.Controls.Add(Me.Label12)
        Me.newIvPanel.Controls.Add(Me.DatePicker)
        Me.newIvPanel.Controls.Add(Me.UserChangeBut)
        Me.newIvPanel.Controls.Add(Me.salesCombo)
        Me.newIvPanel.Controls.Add(Me.UserLabel)
        Me.newIvPanel.Controls.Add(Me.Label1)
        Me.newIvPanel.Controls.Add(Me.Spare1Box)
        Me.newIvPanel.Controls.Add(Me.Spare1Label)
        Me.newIvPanel.Controls.Add(Me.code1Box)
        Me.newIvPanel.Controls.Add(Me.Code1Label)
        Me.newIvPanel.Controls.Add(Me.STaxBox)
        Me.newIvPanel.Controls.Add(Me.salesTaxLabel)
        Me.newIvPanel.Controls.Add(Me.RABut)
        Me.newIvPanel.Controls.Add(Me.OrderBut)
        Me.newIvPanel.Controls.Add(Me.ExitNewBut)
        Me.newIvPanel.Controls.Add(Me.Label8)
        Me.newIvPanel.Controls.Add(Me.Label9)
        Me.newIvPanel.Controls.Add(Me.Label10)
        Me.newIvPanel.Controls.Add(Me.Label11)
        Me.newIvPanel.Controls.Add(Me.jobbox)
        Me.newIvPanel.Controls.Add(Me.jobLabel)
        Me.newIvPanel.Controls.Add(Me.Label18)
        Me.newIvPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newIvPanel.Location = New System.Drawing.Point(6, 84)
        Me.newIvPanel.Name = "newIvPanel"
        Me.newIvPanel.Size = New System.Drawing.Size(382, 428)
        Me.newIvPanel.TabIndex = 22
        Me.newIvPanel.Visible = False
        '
        'newPABut
        '
        Me.newPABut.BackColor = System.Drawing.Color.Transparent
        Me.newPABut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.newPABut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.newPABut.FlatAppearance.BorderSize = 0
        Me.newPABut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.newPABut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.newPABut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.newPABut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newPABut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.newPABut.Image = CType(resources.GetObject("newPABut.Image"), System.Drawing.Image)
        Me.newPABut.Location = New System.Drawing.Point(193, 344)
        Me.newPABut.Name = "newPABut"
        Me.newPABut.Size = New System.Drawing.Size(83, 68)
        Me.newPABut.TabIndex = 45
        Me.newPABut.Tag = "Click to start a new Order"
        Me.newPABut.Text = "&Price and Availbility"
        Me.newPABut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.newPABut.UseVisualStyleBackColor = False
        '
        'saveuserBut
        '
        Me.saveuserBut.Location = New System.Drawing.Point(254, 84)
        Me.saveuserBut.Name = "saveuserBut"
        Me.saveuserBut.Size = New System.Drawing.Size(97, 26)
        Me.saveuserBut.TabIndex = 11
        Me.saveuserBut.Tag = "Only set as default if this is the main user of this computer"
        Me.saveuserBut.Text = "Set as default"
        Me.saveuserBut.UseVisualStyleBackColor = True
        '
        'refBox
        '
        Me.refBox.BackColor = System.Drawing.Color.White
        Me.refBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refBox.Location = New System.Drawing.Point(183, 159)
        Me.refBox.Name = "refBox"
        Me.refBox.Size = New System.Drawing.Size(165, 22)
        Me.refBox.TabIndex = 2
        Me.refBox.Tag = "Enter the text for  a reference number"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(19, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.Label12.Size = New System.Drawing.Size(335, 34)
        Me.Label12.TabIndex = 44
        Me.Label12.Tag = "This Field is for a reference number"
        Me.Label12.Text = "Reference Number  "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DatePicker
        '
        Me.DatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Location = New System.Drawing.Point(93, 306)
        Me.DatePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Size = New System.Drawing.Size(254, 21)
        Me.DatePicker.TabIndex = 6
        '
        'UserChangeBut
        '
        Me.UserChangeBut.Location = New System.Drawing.Point(25, 83)
        Me.UserChangeBut.Name = "UserChangeBut"
        Me.UserChangeBut.Size = New System.Drawing.Size(58, 27)
        Me.UserChangeBut.TabIndex = 10
        Me.UserChangeBut.Tag = "Click to change or add a user name in list."
        Me.UserChangeBut.Text = "Change"
        Me.UserChangeBut.UseVisualStyleBackColor = True
        '
        'salesCombo
        '
        Me.salesCombo.DropDownHeight = 150
        Me.salesCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.salesCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesCombo.IntegralHeight = False
        Me.salesCombo.Location = New System.Drawing.Point(86, 85)
        Me.salesCombo.Name = "salesCombo"
        Me.salesCombo.Size = New System.Drawing.Size(165, 24)
        Me.salesCombo.TabIndex = 0
        '
        'UserLabel
        '
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UserLabel.Location = New System.Drawing.Point(19, 67)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.UserLabel.Size = New System.Drawing.Size(335, 46)
        Me.UserLabel.TabIndex = 35
        Me.UserLabel.Tag = "This Field is renamable in setup"
        Me.UserLabel.Text = "Staff User Name on Order."
        Me.UserLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(19, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 34)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Start a New Order "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spare1Box
        '
        Me.Spare1Box.BackColor = System.Drawing.Color.White
        Me.Spare1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spare1Box.Location = New System.Drawing.Point(183, 270)
        Me.Spare1Box.Name = "Spare1Box"
        Me.Spare1Box.Size = New System.Drawing.Size(165, 22)
        Me.Spare1Box.TabIndex = 5
        Me.Spare1Box.Tag = "Enter the text for this field."
        '
        'Spare1Label
        '
        Me.Spare1Label.BackColor = System.Drawing.Color.Transparent
        Me.Spare1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spare1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Spare1Label.Location = New System.Drawing.Point(19, 264)
        Me.Spare1Label.Name = "Spare1Label"
        Me.Spare1Label.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.Spare1Label.Size = New System.Drawing.Size(335, 34)
        Me.Spare1Label.TabIndex = 24
        Me.Spare1Label.Tag = "This Field is renamable in setup"
        Me.Spare1Label.Text = "Spare Field   "
        Me.Spare1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'code1Box
        '
        Me.code1Box.BackColor = System.Drawing.Color.White
        Me.code1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.code1Box.Location = New System.Drawing.Point(183, 234)
        Me.code1Box.Name = "code1Box"
        Me.code1Box.Size = New System.Drawing.Size(165, 22)
        Me.code1Box.TabIndex = 4
        Me.code1Box.Tag = "Enter the text for this field."
        '
        'Code1Label
        '
        Me.Code1Label.BackColor = System.Drawing.Color.Transparent
        Me.Code1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Code1Label.Location = New System.Drawing.Point(19, 227)
        Me.Code1Label.Name = "Code1Label"
        Me.Code1Label.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.Code1Label.Size = New System.Drawing.Size(335, 34)
        Me.Code1Label.TabIndex = 22
        Me.Code1Label.Tag = "This Field is renamable in setup"
        Me.Code1Label.Text = "Code Field   "
        Me.Code1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'STaxBox
        '
        Me.STaxBox.BackColor = System.Drawing.Color.White
        Me.STaxBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STaxBox.Location = New System.Drawing.Point(183, 196)
        Me.STaxBox.Name = "STaxBox"
        Me.STaxBox.Size = New System.Drawing.Size(165, 22)
        Me.STaxBox.TabIndex = 3
        Me.STaxBox.Tag = "Enter the text for this field."
        '
        'salesTaxLabel
        '
        Me.salesTaxLabel.BackColor = System.Drawing.Color.Transparent
        Me.salesTaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesTaxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.salesTaxLabel.Location = New System.Drawing.Point(19, 190)
        Me.salesTaxLabel.Name = "salesTaxLabel"
        Me.salesTaxLabel.Padding = New System.Windows.Forms.Padding(0, 0, 150, 0)
        Me.salesTaxLabel.Size = New System.Drawing.Size(335, 34)
        Me.salesTaxLabel.TabIndex = 20
        Me.salesTaxLabel.Tag = "This Field is for your Sales tax excemption number"
        Me.salesTaxLabel.Text = " My Sales Tax Number   "
        Me.salesTaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RABut
        '
        Me.RABut.BackColor = System.Drawing.Color.Transparent
        Me.RABut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RABut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.RABut.FlatAppearance.BorderSize = 0
        Me.RABut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.RABut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.RABut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RABut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RABut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RABut.Image = CType(resources.GetObject("RABut.Image"), System.Drawing.Image)
        Me.RABut.Location = New System.Drawing.Point(282, 344)
        Me.RABut.Name = "RABut"
        Me.RABut.Size = New System.Drawing.Size(83, 68)
        Me.RABut.TabIndex = 8
        Me.RABut.Tag = "Click to start a new Hire Order"
        Me.RABut.Text = "&Return "
        Me.RABut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RABut.UseVisualStyleBackColor = False
        '
        'OrderBut
        '
        Me.OrderBut.BackColor = System.Drawing.Color.Transparent
        Me.OrderBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OrderBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.OrderBut.FlatAppearance.BorderSize = 0
        Me.OrderBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.OrderBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.OrderBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrderBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OrderBut.Image = CType(resources.GetObject("OrderBut.Image"), System.Drawing.Image)
        Me.OrderBut.Location = New System.Drawing.Point(104, 344)
        Me.OrderBut.Name = "OrderBut"
        Me.OrderBut.Size = New System.Drawing.Size(83, 68)
        Me.OrderBut.TabIndex = 7
        Me.OrderBut.Tag = "Click to start a new Order"
        Me.OrderBut.Text = "&Order"
        Me.OrderBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OrderBut.UseVisualStyleBackColor = False
        '
        'ExitNewBut
        '
        Me.ExitNewBut.BackColor = System.Drawing.Color.Transparent
        Me.ExitNewBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ExitNewBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.ExitNewBut.FlatAppearance.BorderSize = 0
        Me.ExitNewBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.ExitNewBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ExitNewBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitNewBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitNewBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitNewBut.Image = CType(resources.GetObject("ExitNewBut.Image"), System.Drawing.Image)
        Me.ExitNewBut.Location = New System.Drawing.Point(15, 344)
        Me.ExitNewBut.Name = "ExitNewBut"
        Me.ExitNewBut.Size = New System.Drawing.Size(83, 68)
        Me.ExitNewBut.TabIndex = 9
        Me.ExitNewBut.Tag = "Click to Exit "
        Me.ExitNewBut.Text = "E&xit"
        Me.ExitNewBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ExitNewBut.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label8.Location = New System.Drawing.Point(377, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(3, 420)
        Me.Label8.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Linen
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Location = New System.Drawing.Point(0, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(3, 420)
        Me.Label9.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label10.Location = New System.Drawing.Point(0, 423)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(380, 3)
        Me.Label10.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Linen
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(380, 3)
        Me.Label11.TabIndex = 8
        '
        'jobbox
        '
        Me.jobbox.BackColor = System.Drawing.Color.White
        Me.jobbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jobbox.Location = New System.Drawing.Point(183, 122)
        Me.jobbox.Name = "jobbox"
        Me.jobbox.Size = New System.Drawing.Size(165, 22)
        Me.jobbox.TabIndex = 1
        Me.jobbox.Tag = "Enter the text for this field."
        '
        'jobLabel
        '
        Me.jobLabel.BackColor = System.Drawing.Color.Transparent
        Me.jobLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jobLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.jobLabel.Location = New System.Drawing.Point(19, 116)
        Me.jobLabel.Name = "jobLabel"
        Me.jobLabel.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.jobLabel.Size = New System.Drawing.Size(335, 34)
        Me.jobLabel.TabIndex = 4
        Me.jobLabel.Tag = "This Field is renamable in setup"
        Me.jobLabel.Text = "Job Number Field   "
        Me.jobLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(19, 301)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(335, 34)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "        Date"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'totalPanel
        '
        Me.totalPanel.BackColor = System.Drawing.Color.Gold
        Me.totalPanel.BackgroundImage = CType(resources.GetObject("totalPanel.BackgroundImage"), System.Drawing.Image)
        Me.totalPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.totalPanel.Controls.Add(Me.FaxBox)
        Me.totalPanel.Controls.Add(Me.PhBox)
        Me.totalPanel.Controls.Add(Me.sparebox)
        Me.totalPanel.Controls.Add(Me.mobbox)
        Me.totalPanel.Controls.Add(Me.codebox)
        Me.totalPanel.Controls.Add(Me.FaxLabel)
        Me.totalPanel.Controls.Add(Me.PhLabel)
        Me.totalPanel.Controls.Add(Me.mobLabel)
        Me.totalPanel.Controls.Add(Me.spareLabel)
        Me.totalPanel.Controls.Add(Me.CodeLabel)
        Me.totalPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.totalPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalPanel.Location = New System.Drawing.Point(0, 529)
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New System.Drawing.Size(1008, 37)
        Me.totalPanel.TabIndex = 17
        '
        'FaxBox
        '
        Me.FaxBox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.FaxBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaxBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FaxBox.Location = New System.Drawing.Point(183, 8)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.FaxBox.Size = New System.Drawing.Size(110, 20)
        Me.FaxBox.TabIndex = 8
        Me.FaxBox.Tag = "Click to send Number to Clipboard."
        Me.FaxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhBox
        '
        Me.PhBox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PhBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PhBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PhBox.Location = New System.Drawing.Point(35, 8)
        Me.PhBox.Name = "PhBox"
        Me.PhBox.Size = New System.Drawing.Size(110, 20)
        Me.PhBox.TabIndex = 6
        Me.PhBox.Tag = " Click to send Number to Clipboard. / Double Click to Dial Number."
        Me.PhBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sparebox
        '
        Me.sparebox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.sparebox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sparebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sparebox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sparebox.Location = New System.Drawing.Point(568, 8)
        Me.sparebox.Name = "sparebox"
        Me.sparebox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.sparebox.Size = New System.Drawing.Size(153, 20)
        Me.sparebox.TabIndex = 2
        Me.sparebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mobbox
        '
        Me.mobbox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.mobbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mobbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mobbox.Location = New System.Drawing.Point(336, 8)
        Me.mobbox.Name = "mobbox"
        Me.mobbox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.mobbox.Size = New System.Drawing.Size(110, 20)
        Me.mobbox.TabIndex = 1
        Me.mobbox.Tag = "Click to send Number to Clipboard. / Double Click to Dial Number."
        Me.mobbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'codebox
        '
        Me.codebox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.codebox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.codebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codebox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.codebox.Location = New System.Drawing.Point(847, 8)
        Me.codebox.Name = "codebox"
        Me.codebox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.codebox.Size = New System.Drawing.Size(153, 20)
        Me.codebox.TabIndex = 0
        Me.codebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.BackColor = System.Drawing.Color.Transparent
        Me.FaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FaxLabel.Location = New System.Drawing.Point(153, 11)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 15)
        Me.FaxLabel.TabIndex = 9
        Me.FaxLabel.Tag = ""
        Me.FaxLabel.Text = "Fax"
        Me.FaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhLabel
        '
        Me.PhLabel.AutoSize = True
        Me.PhLabel.BackColor = System.Drawing.Color.Transparent
        Me.PhLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PhLabel.Location = New System.Drawing.Point(4, 11)
        Me.PhLabel.Name = "PhLabel"
        Me.PhLabel.Size = New System.Drawing.Size(28, 15)
        Me.PhLabel.TabIndex = 7
        Me.PhLabel.Text = " Ph."
        Me.PhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mobLabel
        '
        Me.mobLabel.AutoSize = True
        Me.mobLabel.BackColor = System.Drawing.Color.Transparent
        Me.mobLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mobLabel.Location = New System.Drawing.Point(301, 11)
        Me.mobLabel.Name = "mobLabel"
        Me.mobLabel.Size = New System.Drawing.Size(32, 15)
        Me.mobLabel.TabIndex = 5
        Me.mobLabel.Tag = ""
        Me.mobLabel.Text = "Mob"
        Me.mobLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spareLabel
        '
        Me.spareLabel.BackColor = System.Drawing.Color.Transparent
        Me.spareLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spareLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.spareLabel.Location = New System.Drawing.Point(455, 11)
        Me.spareLabel.Name = "spareLabel"
        Me.spareLabel.Size = New System.Drawing.Size(106, 15)
        Me.spareLabel.TabIndex = 4
        Me.spareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CodeLabel.Location = New System.Drawing.Point(731, 11)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(110, 15)
        Me.CodeLabel.TabIndex = 3
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'listPanel
        '
        Me.listPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.listPanel.BackgroundImage = CType(resources.GetObject("listPanel.BackgroundImage"), System.Drawing.Image)
        Me.listPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.listPanel.Controls.Add(Me.memoMBut)
        Me.listPanel.Controls.Add(Me.LastInvBut)
        Me.listPanel.Controls.Add(Me.LNotPaid)
        Me.listPanel.Controls.Add(Me.DocBut)
        Me.listPanel.Controls.Add(Me.listbut)
        Me.listPanel.Controls.Add(Me.findBut)
        Me.listPanel.Controls.Add(Me.Emailbut)
        Me.listPanel.Controls.Add(Me.printBut)
        Me.listPanel.Controls.Add(Me.undeletebut)
        Me.listPanel.Controls.Add(Me.deletebut)
        Me.listPanel.Controls.Add(Me.Selectbut)
        Me.listPanel.Controls.Add(Me.changebut)
        Me.listPanel.Controls.Add(Me.addbut)
        Me.listPanel.Controls.Add(Me.exitbut)
        Me.listPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.listPanel.Location = New System.Drawing.Point(0, 566)
        Me.listPanel.Name = "listPanel"
        Me.listPanel.Size = New System.Drawing.Size(1008, 80)
        Me.listPanel.TabIndex = 1
        Me.listPanel.Visible = False
        '
        'memoMBut
        '
        Me.memoMBut.BackColor = System.Drawing.Color.Transparent
        Me.memoMBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.memoMBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.memoMBut.FlatAppearance.BorderSize = 0
        Me.memoMBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.memoMBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.memoMBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.memoMBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memoMBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.memoMBut.Image = CType(resources.GetObject("memoMBut.Image"), System.Drawing.Image)
        Me.memoMBut.Location = New System.Drawing.Point(566, 6)
        Me.memoMBut.Name = "memoMBut"
        Me.memoMBut.Size = New System.Drawing.Size(66, 68)
        Me.memoMBut.TabIndex = 8
        Me.memoMBut.Tag = "Click to Put customer on Memo"
        Me.memoMBut.Text = "Memo Mail"
        Me.memoMBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.memoMBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.memoMBut.UseVisualStyleBackColor = False
        '
        'LastInvBut
        '
        Me.LastInvBut.BackColor = System.Drawing.Color.Transparent
        Me.LastInvBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LastInvBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.LastInvBut.FlatAppearance.BorderSize = 0
        Me.LastInvBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.LastInvBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LastInvBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LastInvBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastInvBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LastInvBut.Image = CType(resources.GetObject("LastInvBut.Image"), System.Drawing.Image)
        Me.LastInvBut.Location = New System.Drawing.Point(846, 6)
        Me.LastInvBut.Name = "LastInvBut"
        Me.LastInvBut.Size = New System.Drawing.Size(74, 68)
        Me.LastInvBut.TabIndex = 12
        Me.LastInvBut.Tag = "Click to Show the last Order for the currently highlighted Supplier"
        Me.LastInvBut.Text = "Last &Order for Supp"
        Me.LastInvBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LastInvBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LastInvBut.UseCompatibleTextRendering = True
        Me.LastInvBut.UseVisualStyleBackColor = False
        '
        'LNotPaid
        '
        Me.LNotPaid.BackColor = System.Drawing.Color.Transparent
        Me.LNotPaid.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LNotPaid.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.LNotPaid.FlatAppearance.BorderSize = 0
        Me.LNotPaid.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.LNotPaid.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LNotPaid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LNotPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNotPaid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LNotPaid.Image = CType(resources.GetObject("LNotPaid.Image"), System.Drawing.Image)
        Me.LNotPaid.Location = New System.Drawing.Point(775, 6)
        Me.LNotPaid.Name = "LNotPaid"
        Me.LNotPaid.Size = New System.Drawing.Size(68, 68)
        Me.LNotPaid.TabIndex = 11
        Me.LNotPaid.Tag = "Click to list the not paid Orders  for the currently highlighted Supplier"
        Me.LNotPaid.Text = "&Not Filled for Supp."
        Me.LNotPaid.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LNotPaid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LNotPaid.UseCompatibleTextRendering = True
        Me.LNotPaid.UseVisualStyleBackColor = False
        '
        'DocBut
        '
        Me.DocBut.BackColor = System.Drawing.Color.Transparent
        Me.DocBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DocBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.DocBut.FlatAppearance.BorderSize = 0
        Me.DocBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.DocBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DocBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DocBut.Image = CType(resources.GetObject("DocBut.Image"), System.Drawing.Image)
        Me.DocBut.Location = New System.Drawing.Point(923, 6)
        Me.DocBut.Name = "DocBut"
        Me.DocBut.Size = New System.Drawing.Size(76, 68)
        Me.DocBut.TabIndex = 13
        Me.DocBut.Tag = "Click to show or attach document to this Supplier."
        Me.DocBut.Text = "Docu&ments"
        Me.DocBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DocBut.UseCompatibleTextRendering = True
        Me.DocBut.UseVisualStyleBackColor = False
        '
        'listbut
        '
        Me.listbut.BackColor = System.Drawing.Color.Transparent
        Me.listbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.listbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.listbut.FlatAppearance.BorderSize = 0
        Me.listbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.listbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.listbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listbut.Image = CType(resources.GetObject("listbut.Image"), System.Drawing.Image)
        Me.listbut.Location = New System.Drawing.Point(704, 6)
        Me.listbut.Name = "listbut"
        Me.listbut.Size = New System.Drawing.Size(68, 68)
        Me.listbut.TabIndex = 10
        Me.listbut.Tag = "Click to list the Orders  for the currently highlighted Supplier"
        Me.listbut.Text = "&List All for  Supplier."
        Me.listbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.listbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.listbut.UseCompatibleTextRendering = True
        Me.listbut.UseVisualStyleBackColor = False
        '
        'findBut
        '
        Me.findBut.BackColor = System.Drawing.Color.Transparent
        Me.findBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.findBut.FlatAppearance.BorderSize = 0
        Me.findBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.findBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.findBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.findBut.Image = CType(resources.GetObject("findBut.Image"), System.Drawing.Image)
        Me.findBut.Location = New System.Drawing.Point(359, 6)
        Me.findBut.Name = "findBut"
        Me.findBut.Size = New System.Drawing.Size(66, 68)
        Me.findBut.TabIndex = 5
        Me.findBut.Tag = "Click to find a Supplier with the entered find text."
        Me.findBut.Text = "&Find"
        Me.findBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.findBut.UseVisualStyleBackColor = False
        '
        'Emailbut
        '
        Me.Emailbut.BackColor = System.Drawing.Color.Transparent
        Me.Emailbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Emailbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.Emailbut.FlatAppearance.BorderSize = 0
        Me.Emailbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.Emailbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Emailbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Emailbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emailbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Emailbut.Image = CType(resources.GetObject("Emailbut.Image"), System.Drawing.Image)
        Me.Emailbut.Location = New System.Drawing.Point(635, 6)
        Me.Emailbut.Name = "Emailbut"
        Me.Emailbut.Size = New System.Drawing.Size(66, 68)
        Me.Emailbut.TabIndex = 9
        Me.Emailbut.Tag = "Click to email the selected Supplier."
        Me.Emailbut.Text = "&Email"
        Me.Emailbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Emailbut.UseVisualStyleBackColor = False
        '
        'printBut
        '
        Me.printBut.BackColor = System.Drawing.Color.Transparent
        Me.printBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.printBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.printBut.FlatAppearance.BorderSize = 0
        Me.printBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.printBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.printBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.printBut.Image = CType(resources.GetObject("printBut.Image"), System.Drawing.Image)
        Me.printBut.Location = New System.Drawing.Point(290, 6)
        Me.printBut.Name = "printBut"
        Me.printBut.Size = New System.Drawing.Size(66, 68)
        Me.printBut.TabIndex = 4
        Me.printBut.Tag = "Click to print  selected Suppliers  OR  a list of selected Names."
        Me.printBut.Text = "&Print "
        Me.printBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.printBut.UseVisualStyleBackColor = False
        '
        'undeletebut
        '
        Me.undeletebut.BackColor = System.Drawing.Color.Transparent
        Me.undeletebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.undeletebut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.undeletebut.FlatAppearance.BorderSize = 0
        Me.undeletebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.undeletebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.undeletebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.undeletebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.undeletebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.undeletebut.Image = CType(resources.GetObject("undeletebut.Image"), System.Drawing.Image)
        Me.undeletebut.Location = New System.Drawing.Point(497, 6)
        Me.undeletebut.Name = "undeletebut"
        Me.undeletebut.Size = New System.Drawing.Size(66, 68)
        Me.undeletebut.TabIndex = 7
        Me.undeletebut.Tag = "Click to undelete the last deleted Supplier"
        Me.undeletebut.Text = "&Undelete"
        Me.undeletebut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.undeletebut.UseVisualStyleBackColor = False
        '
        'deletebut
        '
        Me.deletebut.BackColor = System.Drawing.Color.Transparent
        Me.deletebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.deletebut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.deletebut.FlatAppearance.BorderSize = 0
        Me.deletebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.deletebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.deletebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deletebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deletebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.deletebut.Image = CType(resources.GetObject("deletebut.Image"), System.Drawing.Image)
        Me.deletebut.Location = New System.Drawing.Point(428, 6)
        Me.deletebut.Name = "deletebut"
        Me.deletebut.Size = New System.Drawing.Size(66, 68)
        Me.deletebut.TabIndex = 6
        Me.deletebut.Tag = "Click to delete the highlighted Supplier."
        Me.deletebut.Text = "Delete"
        Me.deletebut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.deletebut.UseVisualStyleBackColor = False
        '
        'Selectbut
        '
        Me.Selectbut.BackColor = System.Drawing.Color.Transparent
        Me.Selectbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Selectbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.Selectbut.FlatAppearance.BorderSize = 0
        Me.Selectbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.Selectbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Selectbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Selectbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selectbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selectbut.Image = CType(resources.GetObject("Selectbut.Image"), System.Drawing.Image)
        Me.Selectbut.Location = New System.Drawing.Point(83, 6)
        Me.Selectbut.Name = "Selectbut"
        Me.Selectbut.Size = New System.Drawing.Size(66, 68)
        Me.Selectbut.TabIndex = 1
        Me.Selectbut.Tag = "Click to Select the Supplier highlighted"
        Me.Selectbut.Text = "&Select"
        Me.Selectbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Selectbut.UseVisualStyleBackColor = False
        '
        'changebut
        '
        Me.changebut.BackColor = System.Drawing.Color.Transparent
        Me.changebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.changebut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.changebut.FlatAppearance.BorderSize = 0
        Me.changebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.changebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.changebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.changebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.changebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.changebut.Image = CType(resources.GetObject("changebut.Image"), System.Drawing.Image)
        Me.changebut.Location = New System.Drawing.Point(221, 6)
        Me.changebut.Name = "changebut"
        Me.changebut.Size = New System.Drawing.Size(66, 68)
        Me.changebut.TabIndex = 3
        Me.changebut.Tag = "Click to change a Supplier account. "
        Me.changebut.Text = "&Change"
        Me.changebut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.changebut.UseVisualStyleBackColor = False
        '
        'addbut
        '
        Me.addbut.BackColor = System.Drawing.Color.Transparent
        Me.addbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.addbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.addbut.FlatAppearance.BorderSize = 0
        Me.addbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.addbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.addbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addbut.Image = CType(resources.GetObject("addbut.Image"), System.Drawing.Image)
        Me.addbut.Location = New System.Drawing.Point(152, 6)
        Me.addbut.Name = "addbut"
        Me.addbut.Size = New System.Drawing.Size(66, 68)
        Me.addbut.TabIndex = 2
        Me.addbut.Tag = "Click to add a new Supplier Account."
        Me.addbut.Text = "&Add Supplier"
        Me.addbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.addbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.addbut.UseCompatibleTextRendering = True
        Me.addbut.UseVisualStyleBackColor = False
        '
        'exitbut
        '
        Me.exitbut.BackColor = System.Drawing.Color.Transparent
        Me.exitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exitbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.exitbut.FlatAppearance.BorderSize = 0
        Me.exitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.exitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.exitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitbut.Image = CType(resources.GetObject("exitbut.Image"), System.Drawing.Image)
        Me.exitbut.Location = New System.Drawing.Point(14, 6)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(66, 68)
        Me.exitbut.TabIndex = 0
        Me.exitbut.Tag = "Click to exit Supplier list."
        Me.exitbut.Text = "E&xit"
        Me.exitbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.exitbut.UseVisualStyleBackColor = False
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.toppanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.toppanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.toppanel.Controls.Add(Me.topbutpanel)
        Me.toppanel.Controls.Add(Me.recentBut)
        Me.toppanel.Controls.Add(Me.findLabel)
        Me.toppanel.Controls.Add(Me.CountLabel)
        Me.toppanel.Controls.Add(Me.Label20)
        Me.toppanel.Controls.Add(Me.recentList)
        Me.toppanel.Controls.Add(Me.DeactivateCK)
        Me.toppanel.Controls.Add(Me.toplabel)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1008, 42)
        Me.toppanel.TabIndex = 14
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(884, 7)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(113, 28)
        Me.topbutpanel.TabIndex = 59
        '
        'helpBut
        '
        Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = My.Resources.Resources.buthelp
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpBut.ForeColor = System.Drawing.Color.White
        Me.helpBut.Location = New System.Drawing.Point(1, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 3
        Me.helpBut.Tag = "Click to bring up help files"
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'tmaxbut
        '
        Me.tmaxbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tmaxbut.BackColor = System.Drawing.Color.Blue
        Me.tmaxbut.BackgroundImage = My.Resources.Resources.butmax1
        Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tmaxbut.FlatAppearance.BorderSize = 0
        Me.tmaxbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.tmaxbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmaxbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmaxbut.ForeColor = System.Drawing.Color.White
        Me.tmaxbut.Location = New System.Drawing.Point(57, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.Tag = "Click to re size screen"
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.Dock = System.Windows.Forms.DockStyle.Right
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(85, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.Tag = "Click to exit screen"
        Me.texitbut.Text = "    X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = My.Resources.Resources.butmin1
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tminbut.ForeColor = System.Drawing.Color.White
        Me.Tminbut.Location = New System.Drawing.Point(29, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 2
        Me.Tminbut.Tag = "Click to minimze to windows toolbar"
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'recentBut
        '
        Me.recentBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.recentBut.BackColor = System.Drawing.Color.Transparent
        Me.recentBut.FlatAppearance.BorderSize = 0
        Me.recentBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.recentBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recentBut.ForeColor = System.Drawing.Color.Navy
        Me.recentBut.Image = CType(resources.GetObject("recentBut.Image"), System.Drawing.Image)
        Me.recentBut.Location = New System.Drawing.Point(161, 5)
        Me.recentBut.Name = "recentBut"
        Me.recentBut.Size = New System.Drawing.Size(35, 32)
        Me.recentBut.TabIndex = 83
        Me.recentBut.Tag = "Click this button to view recent accounts selected."
        Me.recentBut.UseVisualStyleBackColor = False
        '
        'findLabel
        '
        Me.findLabel.BackColor = System.Drawing.Color.Lavender
        Me.findLabel.ForeColor = System.Drawing.Color.Indigo
        Me.findLabel.Location = New System.Drawing.Point(60, 12)
        Me.findLabel.Name = "findLabel"
        Me.findLabel.Size = New System.Drawing.Size(100, 18)
        Me.findLabel.TabIndex = 61
        Me.findLabel.Tag = "Text to find in list."
        Me.findLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountLabel
        '
        Me.CountLabel.BackColor = System.Drawing.Color.Lavender
        Me.CountLabel.ForeColor = System.Drawing.Color.Indigo
        Me.CountLabel.Location = New System.Drawing.Point(10, 12)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel.TabIndex = 60
        Me.CountLabel.Tag = "Number of Suppliers listed."
        Me.CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Indigo
        Me.Label20.Location = New System.Drawing.Point(691, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(190, 13)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "NOTE Employees don't show in Orders"
        '
        'recentList
        '
        Me.recentList.DropDownHeight = 406
        Me.recentList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recentList.DropDownWidth = 220
        Me.recentList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recentList.FormattingEnabled = True
        Me.recentList.IntegralHeight = False
        Me.recentList.ItemHeight = 15
        Me.recentList.Location = New System.Drawing.Point(161, 10)
        Me.recentList.MaxDropDownItems = 20
        Me.recentList.Name = "recentList"
        Me.recentList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.recentList.Size = New System.Drawing.Size(20, 23)
        Me.recentList.TabIndex = 82
        Me.recentList.Tag = "Select from a list Recently found customers"
        '
        'DeactivateCK
        '
        Me.DeactivateCK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeactivateCK.AutoSize = True
        Me.DeactivateCK.BackColor = System.Drawing.Color.Magenta
        Me.DeactivateCK.Checked = True
        Me.DeactivateCK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DeactivateCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeactivateCK.ForeColor = System.Drawing.Color.Indigo
        Me.DeactivateCK.Location = New System.Drawing.Point(732, 4)
        Me.DeactivateCK.Name = "DeactivateCK"
        Me.DeactivateCK.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.DeactivateCK.Size = New System.Drawing.Size(137, 19)
        Me.DeactivateCK.TabIndex = 85
        Me.DeactivateCK.Tag = "This option Hides or Shows Suppliers who are deactivated."
        Me.DeactivateCK.Text = "Hide Deactivated"
        Me.DeactivateCK.UseVisualStyleBackColor = False
        '
        'toplabel
        '
        Me.toplabel.BackColor = System.Drawing.Color.Transparent
        Me.toplabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.toplabel.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toplabel.ForeColor = System.Drawing.Color.Indigo
        Me.toplabel.Location = New System.Drawing.Point(0, 0)
        Me.toplabel.Name = "toplabel"
        Me.toplabel.Size = New System.Drawing.Size(1008, 42)
        Me.toplabel.TabIndex = 2
        Me.toplabel.Text = "List Screen"
        Me.toplabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'botpanel
        '
        Me.botpanel.BackColor = System.Drawing.Color.Silver
        Me.botpanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.botpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botpanel.Controls.Add(Me.refreshBut)
        Me.botpanel.Controls.Add(Me.MemoLabel)
        Me.botpanel.Controls.Add(Me.helpbox)
        Me.botpanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botpanel.Location = New System.Drawing.Point(0, 646)
        Me.botpanel.Name = "botpanel"
        Me.botpanel.Size = New System.Drawing.Size(1008, 38)
        Me.botpanel.TabIndex = 21
        '
        'refreshBut
        '
        Me.refreshBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.refreshBut.BackColor = System.Drawing.Color.Transparent
        Me.refreshBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refreshBut.ForeColor = System.Drawing.Color.Indigo
        Me.refreshBut.Location = New System.Drawing.Point(3, 6)
        Me.refreshBut.Name = "refreshBut"
        Me.refreshBut.Size = New System.Drawing.Size(58, 27)
        Me.refreshBut.TabIndex = 81
        Me.refreshBut.Tag = "Click this button to Refresh the list with any changes you have made."
        Me.refreshBut.Text = "Refresh"
        Me.refreshBut.UseVisualStyleBackColor = False
        '
        'MemoLabel
        '
        Me.MemoLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoLabel.BackColor = System.Drawing.Color.GhostWhite
        Me.MemoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemoLabel.ForeColor = System.Drawing.Color.Indigo
        Me.MemoLabel.Location = New System.Drawing.Point(64, 10)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(525, 18)
        Me.MemoLabel.TabIndex = 3
        Me.MemoLabel.Tag = ""
        Me.MemoLabel.Text = "Memo:"
        Me.MemoLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'helpbox
        '
        Me.helpbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpbox.BackColor = System.Drawing.Color.Transparent
        Me.helpbox.ForeColor = System.Drawing.Color.Indigo
        Me.helpbox.Location = New System.Drawing.Point(592, 10)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(408, 18)
        Me.helpbox.TabIndex = 0
        Me.helpbox.Tag = "Sample Software  0491570156          info@software.example"
        Me.helpbox.Text = "Sample Software  0491570156 "
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'openSBarBut
        '
        Me.openSBarBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.openSBarBut.BackColor = System.Drawing.Color.Transparent
        Me.openSBarBut.FlatAppearance.BorderSize = 0
        Me.openSBarBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openSBarBut.Image = CType(resources.GetObject("openSBarBut.Image"), System.Drawing.Image)
        Me.openSBarBut.Location = New System.Drawing.Point(949, 268)
        Me.openSBarBut.Name = "openSBarBut"
        Me.openSBarBut.Size = New System.Drawing.Size(34, 34)
        Me.openSBarBut.TabIndex = 78
        Me.openSBarBut.TabStop = False
        Me.openSBarBut.UseVisualStyleBackColor = False
        '
        'scrollPanel
        '
        Me.scrollPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.scrollPanel.Controls.Add(Me.openBut)
        Me.scrollPanel.Controls.Add(Me.LeftBut)
        Me.scrollPanel.Controls.Add(Me.PDnBut)
        Me.scrollPanel.Controls.Add(Me.DnBut)
        Me.scrollPanel.Controls.Add(Me.RighBut)
        Me.scrollPanel.Controls.Add(Me.PUpBut)
        Me.scrollPanel.Controls.Add(Me.upBut)
        Me.scrollPanel.Controls.Add(Me.PBotBut)
        Me.scrollPanel.Controls.Add(Me.PTopBut)
        Me.scrollPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.scrollPanel.Location = New System.Drawing.Point(955, 42)
        Me.scrollPanel.Name = "scrollPanel"
        Me.scrollPanel.Size = New System.Drawing.Size(53, 487)
        Me.scrollPanel.TabIndex = 77
        Me.scrollPanel.Visible = False
        '
        'openBut
        '
        Me.openBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.openBut.Image = CType(resources.GetObject("openBut.Image"), System.Drawing.Image)
        Me.openBut.Location = New System.Drawing.Point(0, 212)
        Me.openBut.Margin = New System.Windows.Forms.Padding(0)
        Me.openBut.Name = "openBut"
        Me.openBut.Size = New System.Drawing.Size(53, 53)
        Me.openBut.TabIndex = 8
        Me.openBut.TabStop = False
        Me.openBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.openBut.UseVisualStyleBackColor = True
        '
        'LeftBut
        '
        Me.LeftBut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LeftBut.Image = CType(resources.GetObject("LeftBut.Image"), System.Drawing.Image)
        Me.LeftBut.Location = New System.Drawing.Point(0, 275)
        Me.LeftBut.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftBut.Name = "LeftBut"
        Me.LeftBut.Size = New System.Drawing.Size(53, 53)
        Me.LeftBut.TabIndex = 7
        Me.LeftBut.TabStop = False
        Me.LeftBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LeftBut.UseCompatibleTextRendering = True
        Me.LeftBut.UseVisualStyleBackColor = True
        '
        'PDnBut
        '
        Me.PDnBut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PDnBut.Image = CType(resources.GetObject("PDnBut.Image"), System.Drawing.Image)
        Me.PDnBut.Location = New System.Drawing.Point(0, 328)
        Me.PDnBut.Margin = New System.Windows.Forms.Padding(0)
        Me.PDnBut.Name = "PDnBut"
        Me.PDnBut.Size = New System.Drawing.Size(53, 53)
        Me.PDnBut.TabIndex = 6
        Me.PDnBut.TabStop = False
        Me.PDnBut.UseVisualStyleBackColor = True
        '
        'DnBut
        '
        Me.DnBut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DnBut.Image = CType(resources.GetObject("DnBut.Image"), System.Drawing.Image)
        Me.DnBut.Location = New System.Drawing.Point(0, 381)
        Me.DnBut.Margin = New System.Windows.Forms.Padding(0)
        Me.DnBut.Name = "DnBut"
        Me.DnBut.Size = New System.Drawing.Size(53, 53)
        Me.DnBut.TabIndex = 5
        Me.DnBut.TabStop = False
        Me.DnBut.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.DnBut.UseVisualStyleBackColor = True
        '
        'RighBut
        '
        Me.RighBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.RighBut.Image = CType(resources.GetObject("RighBut.Image"), System.Drawing.Image)
        Me.RighBut.Location = New System.Drawing.Point(0, 159)
        Me.RighBut.Margin = New System.Windows.Forms.Padding(0)
        Me.RighBut.Name = "RighBut"
        Me.RighBut.Size = New System.Drawing.Size(53, 53)
        Me.RighBut.TabIndex = 4
        Me.RighBut.TabStop = False
        Me.RighBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RighBut.UseVisualStyleBackColor = True
        '
        'PUpBut
        '
        Me.PUpBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.PUpBut.Image = CType(resources.GetObject("PUpBut.Image"), System.Drawing.Image)
        Me.PUpBut.Location = New System.Drawing.Point(0, 106)
        Me.PUpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.PUpBut.Name = "PUpBut"
        Me.PUpBut.Size = New System.Drawing.Size(53, 53)
        Me.PUpBut.TabIndex = 3
        Me.PUpBut.TabStop = False
        Me.PUpBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PUpBut.UseVisualStyleBackColor = True
        '
        'upBut
        '
        Me.upBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.upBut.Image = CType(resources.GetObject("upBut.Image"), System.Drawing.Image)
        Me.upBut.Location = New System.Drawing.Point(0, 53)
        Me.upBut.Margin = New System.Windows.Forms.Padding(0)
        Me.upBut.Name = "upBut"
        Me.upBut.Size = New System.Drawing.Size(53, 53)
        Me.upBut.TabIndex = 2
        Me.upBut.TabStop = False
        Me.upBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.upBut.UseVisualStyleBackColor = True
        '
        'PBotBut
        '
        Me.PBotBut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PBotBut.Image = CType(resources.GetObject("PBotBut.Image"), System.Drawing.Image)
        Me.PBotBut.Location = New System.Drawing.Point(0, 434)
        Me.PBotBut.Margin = New System.Windows.Forms.Padding(0)
        Me.PBotBut.Name = "PBotBut"
        Me.PBotBut.Size = New System.Drawing.Size(53, 53)
        Me.PBotBut.TabIndex = 1
        Me.PBotBut.TabStop = False
        Me.PBotBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PBotBut.UseVisualStyleBackColor = True
        '
        'PTopBut
        '
        Me.PTopBut.Dock = System.Windows.Forms.DockStyle.Top
        Me.PTopBut.Image = CType(resources.GetObject("PTopBut.Image"), System.Drawing.Image)
        Me.PTopBut.Location = New System.Drawing.Point(0, 0)
        Me.PTopBut.Margin = New System.Windows.Forms.Padding(0)
        Me.PTopBut.Name = "PTopBut"
        Me.PTopBut.Size = New System.Drawing.Size(53, 53)
        Me.PTopBut.TabIndex = 0
        Me.PTopBut.TabStop = False
        Me.PTopBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PTopBut.UseVisualStyleBackColor = True
        '
        'custForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 684)
        Me.ControlBox = False
        Me.Controls.Add(Me.partfilePanel)
        Me.Controls.Add(Me.openSBarBut)
        Me.Controls.Add(Me.findPanel)
        Me.Controls.Add(Me.newIvPanel)
        Me.Controls.Add(Me.notePanel)
        Me.Controls.Add(Me.custlist)
        Me.Controls.Add(Me.scrollPanel)
        Me.Controls.Add(Me.totalPanel)
        Me.Controls.Add(Me.listPanel)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.botpanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(150, 250)
        Me.Name = "custForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.notePanel.ResumeLayout(False)
        Me.findPanel.ResumeLayout(False)
        Me.findPanel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.partfilePanel.ResumeLayout(False)
        Me.partfilePanel.PerformLayout()
        Me.newIvPanel.ResumeLayout(False)
        Me.newIvPanel.PerformLayout()
        Me.totalPanel.ResumeLayout(False)
        Me.totalPanel.PerformLayout()
        Me.listPanel.ResumeLayout(False)
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        Me.topbutpanel.ResumeLayout(False)
        Me.botpanel.ResumeLayout(False)
        Me.scrollPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

Partial Class Payinputform
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Payinputform))
        Me.namebox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.catnamelabel = New System.Windows.Forms.Label()
        Me.catnumlabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.desbox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.invbox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.invdaybox = New System.Windows.Forms.TextBox()
        Me.banklabel = New System.Windows.Forms.Label()
        Me.bankbox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cqhbox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.amtbox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.taxbox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.personbox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.invyearbox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.daybox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MonthBox = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.YearBox = New System.Windows.Forms.TextBox()
        Me.personlabel = New System.Windows.Forms.Label()
        Me.TaxLabel = New System.Windows.Forms.Label()
        Me.mainpanel = New System.Windows.Forms.Panel()
        Me.termsLabel = New System.Windows.Forms.Label()
        Me.TermsBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PartPayLabel = New System.Windows.Forms.Label()
        Me.invmonthbox = New System.Windows.Forms.TextBox()
        Me.Paybut = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.banklist = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.okbut = New System.Windows.Forms.Button()
        Me.exitinbut = New System.Windows.Forms.Button()
        Me.chHelpbox = New System.Windows.Forms.Label()
        Me.catbut = New System.Windows.Forms.Button()
        Me.abaPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bsbNoBox = New System.Windows.Forms.TextBox()
        Me.acctBox = New System.Windows.Forms.TextBox()
        Me.AcctLabel = New System.Windows.Forms.Label()
        Me.bsbNoLabel = New System.Windows.Forms.Label()
        Me.ABAck = New System.Windows.Forms.CheckBox()
        Me.bsbnameBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.topPanel = New System.Windows.Forms.Panel()
        Me.topbutpanel = New System.Windows.Forms.Panel()
        Me.helpBut = New System.Windows.Forms.Button()
        Me.tmaxbut = New System.Windows.Forms.Button()
        Me.texitbut = New System.Windows.Forms.Button()
        Me.Tminbut = New System.Windows.Forms.Button()
        Me.topLabel = New System.Windows.Forms.Label()
        Me.botPanel = New System.Windows.Forms.Panel()
        Me.helpbox = New System.Windows.Forms.Label()
        Me.pZeroBut = New System.Windows.Forms.Button()
        Me.tZeroBut = New System.Windows.Forms.Button()
        Me.pCalcBut = New System.Windows.Forms.Button()
        Me.tCalcBut = New System.Windows.Forms.Button()
        Me.mainpanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.abaPanel.SuspendLayout()
        Me.topPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.botPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'namebox
        '
        Me.namebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.namebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namebox.Location = New System.Drawing.Point(133, 55)
        Me.namebox.MaxLength = 30
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(375, 22)
        Me.namebox.TabIndex = 22
        Me.namebox.Tag = "Supplier name or  details"
        Me.namebox.Text = " "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 55)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label1.Size = New System.Drawing.Size(115, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Tag = "Name or details of this transaction"
        Me.Label1.Text = "Name or Detail"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(13, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(472, 39)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "   Category "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'catnamelabel
        '
        Me.catnamelabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.catnamelabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.catnamelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catnamelabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.catnamelabel.Location = New System.Drawing.Point(135, 18)
        Me.catnamelabel.Name = "catnamelabel"
        Me.catnamelabel.Size = New System.Drawing.Size(373, 23)
        Me.catnamelabel.TabIndex = 4
        Me.catnamelabel.Tag = "Category name and BAS codes for this transaction   "
        Me.catnamelabel.Text = " "
        Me.catnamelabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'catnumlabel
        '
        Me.catnumlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.catnumlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.catnumlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catnumlabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.catnumlabel.Location = New System.Drawing.Point(90, 18)
        Me.catnumlabel.Name = "catnumlabel"
        Me.catnumlabel.Size = New System.Drawing.Size(39, 23)
        Me.catnumlabel.TabIndex = 3
        Me.catnumlabel.Tag = "Category number"
        Me.catnumlabel.Text = " "
        Me.catnumlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(13, 83)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label7.Size = New System.Drawing.Size(115, 22)
        Me.Label7.TabIndex = 11
        Me.Label7.Tag = "Description of transaction"
        Me.Label7.Text = "Description"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'desbox
        '
        Me.desbox.BackColor = System.Drawing.Color.White
        Me.desbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desbox.Location = New System.Drawing.Point(133, 83)
        Me.desbox.MaxLength = 30
        Me.desbox.Name = "desbox"
        Me.desbox.Size = New System.Drawing.Size(375, 22)
        Me.desbox.TabIndex = 0
        Me.desbox.Tag = "Description of the transaction in 25 letters"
        Me.desbox.Text = " "
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(13, 139)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label8.Size = New System.Drawing.Size(115, 22)
        Me.Label8.TabIndex = 13
        Me.Label8.Tag = "Invoice number"
        Me.Label8.Text = "Invoice Number"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'invbox
        '
        Me.invbox.BackColor = System.Drawing.Color.White
        Me.invbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invbox.Location = New System.Drawing.Point(133, 139)
        Me.invbox.MaxLength = 12
        Me.invbox.Name = "invbox"
        Me.invbox.Size = New System.Drawing.Size(92, 22)
        Me.invbox.TabIndex = 4
        Me.invbox.Tag = "Invoice numberof Bill"
        Me.invbox.Text = " "
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(262, 111)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 22)
        Me.Label10.TabIndex = 17
        Me.Label10.Tag = "Month"
        Me.Label10.Text = " Month"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'invdaybox
        '
        Me.invdaybox.BackColor = System.Drawing.Color.White
        Me.invdaybox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invdaybox.Location = New System.Drawing.Point(133, 111)
        Me.invdaybox.MaxLength = 2
        Me.invdaybox.Name = "invdaybox"
        Me.invdaybox.Size = New System.Drawing.Size(39, 22)
        Me.invdaybox.TabIndex = 1
        Me.invdaybox.Tag = "This is the day of the month the Bill was received. "
        Me.invdaybox.Text = "00"
        Me.invdaybox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'banklabel
        '
        Me.banklabel.BackColor = System.Drawing.Color.Transparent
        Me.banklabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.banklabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.banklabel.Location = New System.Drawing.Point(13, 322)
        Me.banklabel.Margin = New System.Windows.Forms.Padding(3)
        Me.banklabel.Name = "banklabel"
        Me.banklabel.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.banklabel.Size = New System.Drawing.Size(115, 22)
        Me.banklabel.TabIndex = 19
        Me.banklabel.Tag = "Bank account number"
        Me.banklabel.Text = "Bank Account"
        Me.banklabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bankbox
        '
        Me.bankbox.BackColor = System.Drawing.Color.White
        Me.bankbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankbox.Location = New System.Drawing.Point(133, 322)
        Me.bankbox.MaxLength = 4
        Me.bankbox.Name = "bankbox"
        Me.bankbox.Size = New System.Drawing.Size(31, 22)
        Me.bankbox.TabIndex = 10
        Me.bankbox.Tag = "Bank number must be between 1 and 40"
        Me.bankbox.Text = " "
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(13, 350)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label12.Size = New System.Drawing.Size(115, 22)
        Me.Label12.TabIndex = 21
        Me.Label12.Tag = "Cheque number"
        Me.Label12.Text = "Cheque Number"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cqhbox
        '
        Me.cqhbox.BackColor = System.Drawing.Color.White
        Me.cqhbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqhbox.Location = New System.Drawing.Point(133, 350)
        Me.cqhbox.MaxLength = 10
        Me.cqhbox.Name = "cqhbox"
        Me.cqhbox.Size = New System.Drawing.Size(92, 22)
        Me.cqhbox.TabIndex = 11
        Me.cqhbox.Tag = "Cheque number of the transaction"
        Me.cqhbox.Text = " "
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(13, 167)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label13.Size = New System.Drawing.Size(115, 22)
        Me.Label13.TabIndex = 23
        Me.Label13.Tag = "Full amount"
        Me.Label13.Text = "Full Amount  $"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'amtbox
        '
        Me.amtbox.BackColor = System.Drawing.Color.White
        Me.amtbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amtbox.Location = New System.Drawing.Point(133, 167)
        Me.amtbox.MaxLength = 12
        Me.amtbox.Name = "amtbox"
        Me.amtbox.Size = New System.Drawing.Size(92, 22)
        Me.amtbox.TabIndex = 5
        Me.amtbox.Tag = "The full transaction amount.  Do not type in dollar signs."
        Me.amtbox.Text = " "
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(13, 195)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label14.Size = New System.Drawing.Size(115, 22)
        Me.Label14.TabIndex = 25
        Me.Label14.Tag = "Tax Amount"
        Me.Label14.Text = "Tax Amount $"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'taxbox
        '
        Me.taxbox.BackColor = System.Drawing.Color.White
        Me.taxbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taxbox.Location = New System.Drawing.Point(133, 195)
        Me.taxbox.MaxLength = 10
        Me.taxbox.Name = "taxbox"
        Me.taxbox.Size = New System.Drawing.Size(92, 22)
        Me.taxbox.TabIndex = 6
        Me.taxbox.Tag = "The Tax Amount.  Do not type dollar signs."
        Me.taxbox.Text = " "
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(13, 223)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label15.Size = New System.Drawing.Size(115, 22)
        Me.Label15.TabIndex = 27
        Me.Label15.Tag = "Personal amount"
        Me.Label15.Text = "Personal Amt. $"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'personbox
        '
        Me.personbox.BackColor = System.Drawing.Color.White
        Me.personbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.personbox.Location = New System.Drawing.Point(133, 223)
        Me.personbox.MaxLength = 12
        Me.personbox.Name = "personbox"
        Me.personbox.Size = New System.Drawing.Size(92, 22)
        Me.personbox.TabIndex = 7
        Me.personbox.Tag = "The amount that is a non-claimable business expense"
        Me.personbox.Text = " "
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(13, 111)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Label17.Size = New System.Drawing.Size(115, 22)
        Me.Label17.TabIndex = 31
        Me.Label17.Tag = "Invoice creation date"
        Me.Label17.Text = "Invoice Date"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'invyearbox
        '
        Me.invyearbox.BackColor = System.Drawing.Color.White
        Me.invyearbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invyearbox.Location = New System.Drawing.Point(326, 111)
        Me.invyearbox.MaxLength = 4
        Me.invyearbox.Name = "invyearbox"
        Me.invyearbox.Size = New System.Drawing.Size(63, 22)
        Me.invyearbox.TabIndex = 3
        Me.invyearbox.Tag = "This is the Year the Bill was received. "
        Me.invyearbox.Text = "0000 "
        Me.invyearbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(13, 378)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label18.Size = New System.Drawing.Size(115, 22)
        Me.Label18.TabIndex = 33
        Me.Label18.Tag = "Paid on Day"
        Me.Label18.Text = "Paid on Day"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'daybox
        '
        Me.daybox.BackColor = System.Drawing.Color.White
        Me.daybox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daybox.Location = New System.Drawing.Point(133, 378)
        Me.daybox.MaxLength = 2
        Me.daybox.Name = "daybox"
        Me.daybox.Size = New System.Drawing.Size(32, 22)
        Me.daybox.TabIndex = 13
        Me.daybox.Tag = "Day the Bill was paid.  MUST BE ENTERED."
        Me.daybox.Text = " "
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(13, 406)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label19.Size = New System.Drawing.Size(115, 22)
        Me.Label19.TabIndex = 35
        Me.Label19.Tag = "Paid in Month "
        Me.Label19.Text = "Paid in Month "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthBox
        '
        Me.MonthBox.BackColor = System.Drawing.Color.White
        Me.MonthBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBox.Location = New System.Drawing.Point(133, 406)
        Me.MonthBox.MaxLength = 2
        Me.MonthBox.Name = "MonthBox"
        Me.MonthBox.Size = New System.Drawing.Size(32, 22)
        Me.MonthBox.TabIndex = 14
        Me.MonthBox.Tag = "Month the Bill was paid.   MUST BE ENTERED.."
        Me.MonthBox.Text = " "
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(13, 434)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label20.Size = New System.Drawing.Size(115, 22)
        Me.Label20.TabIndex = 37
        Me.Label20.Tag = "Paid in Year YYYY"
        Me.Label20.Text = "Paid in Year "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearBox
        '
        Me.YearBox.BackColor = System.Drawing.Color.White
        Me.YearBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearBox.Location = New System.Drawing.Point(133, 434)
        Me.YearBox.MaxLength = 4
        Me.YearBox.Name = "YearBox"
        Me.YearBox.Size = New System.Drawing.Size(62, 22)
        Me.YearBox.TabIndex = 15
        Me.YearBox.Tag = "Year the Bill was paid.   MUST BE ENTERED."
        Me.YearBox.Text = " "
        '
        'personlabel
        '
        Me.personlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.personlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.personlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.personlabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.personlabel.Location = New System.Drawing.Point(305, 223)
        Me.personlabel.Name = "personlabel"
        Me.personlabel.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.personlabel.Size = New System.Drawing.Size(203, 22)
        Me.personlabel.TabIndex = 48
        Me.personlabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxLabel
        '
        Me.TaxLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TaxLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TaxLabel.Location = New System.Drawing.Point(305, 195)
        Me.TaxLabel.Name = "TaxLabel"
        Me.TaxLabel.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TaxLabel.Size = New System.Drawing.Size(203, 22)
        Me.TaxLabel.TabIndex = 49
        Me.TaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mainpanel
        '
        Me.mainpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.mainpanel.BackgroundImage = CType(resources.GetObject("mainpanel.BackgroundImage"), System.Drawing.Image)
        Me.mainpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mainpanel.Controls.Add(Me.pZeroBut)
        Me.mainpanel.Controls.Add(Me.tZeroBut)
        Me.mainpanel.Controls.Add(Me.pCalcBut)
        Me.mainpanel.Controls.Add(Me.tCalcBut)
        Me.mainpanel.Controls.Add(Me.termsLabel)
        Me.mainpanel.Controls.Add(Me.TermsBox)
        Me.mainpanel.Controls.Add(Me.Panel2)
        Me.mainpanel.Controls.Add(Me.PartPayLabel)
        Me.mainpanel.Controls.Add(Me.invmonthbox)
        Me.mainpanel.Controls.Add(Me.Paybut)
        Me.mainpanel.Controls.Add(Me.invdaybox)
        Me.mainpanel.Controls.Add(Me.Label5)
        Me.mainpanel.Controls.Add(Me.banklist)
        Me.mainpanel.Controls.Add(Me.invyearbox)
        Me.mainpanel.Controls.Add(Me.Label2)
        Me.mainpanel.Controls.Add(Me.Label24)
        Me.mainpanel.Controls.Add(Me.TaxLabel)
        Me.mainpanel.Controls.Add(Me.personlabel)
        Me.mainpanel.Controls.Add(Me.okbut)
        Me.mainpanel.Controls.Add(Me.Label20)
        Me.mainpanel.Controls.Add(Me.YearBox)
        Me.mainpanel.Controls.Add(Me.Label19)
        Me.mainpanel.Controls.Add(Me.MonthBox)
        Me.mainpanel.Controls.Add(Me.Label18)
        Me.mainpanel.Controls.Add(Me.daybox)
        Me.mainpanel.Controls.Add(Me.Label15)
        Me.mainpanel.Controls.Add(Me.personbox)
        Me.mainpanel.Controls.Add(Me.Label14)
        Me.mainpanel.Controls.Add(Me.taxbox)
        Me.mainpanel.Controls.Add(Me.Label13)
        Me.mainpanel.Controls.Add(Me.amtbox)
        Me.mainpanel.Controls.Add(Me.Label12)
        Me.mainpanel.Controls.Add(Me.cqhbox)
        Me.mainpanel.Controls.Add(Me.banklabel)
        Me.mainpanel.Controls.Add(Me.bankbox)
        Me.mainpanel.Controls.Add(Me.Label10)
        Me.mainpanel.Controls.Add(Me.Label8)
        Me.mainpanel.Controls.Add(Me.invbox)
        Me.mainpanel.Controls.Add(Me.Label7)
        Me.mainpanel.Controls.Add(Me.desbox)
        Me.mainpanel.Controls.Add(Me.catnumlabel)
        Me.mainpanel.Controls.Add(Me.catnamelabel)
        Me.mainpanel.Controls.Add(Me.Label4)
        Me.mainpanel.Controls.Add(Me.Label1)
        Me.mainpanel.Controls.Add(Me.namebox)
        Me.mainpanel.Controls.Add(Me.exitinbut)
        Me.mainpanel.Controls.Add(Me.Label17)
        Me.mainpanel.Controls.Add(Me.chHelpbox)
        Me.mainpanel.Controls.Add(Me.catbut)
        Me.mainpanel.Controls.Add(Me.abaPanel)
        Me.mainpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainpanel.Location = New System.Drawing.Point(0, 42)
        Me.mainpanel.Name = "mainpanel"
        Me.mainpanel.Size = New System.Drawing.Size(654, 468)
        Me.mainpanel.TabIndex = 0
        '
        'termsLabel
        '
        Me.termsLabel.BackColor = System.Drawing.Color.Transparent
        Me.termsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.termsLabel.Location = New System.Drawing.Point(12, 251)
        Me.termsLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.termsLabel.Name = "termsLabel"
        Me.termsLabel.Size = New System.Drawing.Size(158, 22)
        Me.termsLabel.TabIndex = 77
        Me.termsLabel.Tag = "Terms to pay bill in days"
        Me.termsLabel.Text = "Terms to Pay Days"
        Me.termsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TermsBox
        '
        Me.TermsBox.BackColor = System.Drawing.Color.White
        Me.TermsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermsBox.Location = New System.Drawing.Point(173, 251)
        Me.TermsBox.MaxLength = 3
        Me.TermsBox.Name = "TermsBox"
        Me.TermsBox.Size = New System.Drawing.Size(51, 22)
        Me.TermsBox.TabIndex = 8
        Me.TermsBox.Tag = "Terms to pay bill in days"
        Me.TermsBox.Text = " "
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(0, 283)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(628, 26)
        Me.Panel2.TabIndex = 75
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(622, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "DO BELOW IF PAYING TO LEDGER.  If you need a REMITTANCE, Pay from CREDITORS. "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseMnemonic = False
        '
        'PartPayLabel
        '
        Me.PartPayLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PartPayLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PartPayLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartPayLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PartPayLabel.Location = New System.Drawing.Point(231, 167)
        Me.PartPayLabel.Name = "PartPayLabel"
        Me.PartPayLabel.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.PartPayLabel.Size = New System.Drawing.Size(277, 22)
        Me.PartPayLabel.TabIndex = 72
        Me.PartPayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'invmonthbox
        '
        Me.invmonthbox.BackColor = System.Drawing.Color.White
        Me.invmonthbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invmonthbox.Location = New System.Drawing.Point(222, 111)
        Me.invmonthbox.MaxLength = 2
        Me.invmonthbox.Name = "invmonthbox"
        Me.invmonthbox.Size = New System.Drawing.Size(39, 22)
        Me.invmonthbox.TabIndex = 2
        Me.invmonthbox.Tag = "This is the month the Bill was received. "
        Me.invmonthbox.Text = "00 "
        Me.invmonthbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Paybut
        '
        Me.Paybut.BackColor = System.Drawing.Color.Transparent
        Me.Paybut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Paybut.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Paybut.FlatAppearance.BorderSize = 0
        Me.Paybut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Paybut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Paybut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Paybut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paybut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Paybut.Image = CType(resources.GetObject("Paybut.Image"), System.Drawing.Image)
        Me.Paybut.Location = New System.Drawing.Point(521, 360)
        Me.Paybut.Name = "Paybut"
        Me.Paybut.Size = New System.Drawing.Size(116, 86)
        Me.Paybut.TabIndex = 16
        Me.Paybut.Tag = "Click to pay this transaction to the bookkeeping ledger. "
        Me.Paybut.Text = "&Pay To Ledger By-Pass Creditors"
        Me.Paybut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Paybut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Paybut.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(173, 111)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 22)
        Me.Label5.TabIndex = 58
        Me.Label5.Tag = "Day"
        Me.Label5.Text = "Day"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'banklist
        '
        Me.banklist.BackColor = System.Drawing.Color.LightYellow
        Me.banklist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.banklist.FullRowSelect = True
        Me.banklist.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.banklist.HideSelection = False
        Me.banklist.Location = New System.Drawing.Point(542, 322)
        Me.banklist.MultiSelect = False
        Me.banklist.Name = "banklist"
        Me.banklist.Size = New System.Drawing.Size(258, 134)
        Me.banklist.TabIndex = 57
        Me.banklist.UseCompatibleStateImageBehavior = False
        Me.banklist.View = System.Windows.Forms.View.Details
        Me.banklist.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 220
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(392, 111)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 22)
        Me.Label2.TabIndex = 54
        Me.Label2.Tag = "Year as YYYY"
        Me.Label2.Text = "Year"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(170, 327)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 13)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "F12 for list"
        '
        'okbut
        '
        Me.okbut.BackColor = System.Drawing.Color.Transparent
        Me.okbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.okbut.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.okbut.FlatAppearance.BorderSize = 0
        Me.okbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.okbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.okbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.okbut.Image = CType(resources.GetObject("okbut.Image"), System.Drawing.Image)
        Me.okbut.Location = New System.Drawing.Point(521, 195)
        Me.okbut.Name = "okbut"
        Me.okbut.Size = New System.Drawing.Size(116, 78)
        Me.okbut.TabIndex = 9
        Me.okbut.Tag = "Click to save transaction to Creditors list. "
        Me.okbut.Text = "&Ok && Save To Creditors List"
        Me.okbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.okbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.okbut.UseVisualStyleBackColor = False
        '
        'exitinbut
        '
        Me.exitinbut.BackColor = System.Drawing.Color.Transparent
        Me.exitinbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exitinbut.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.exitinbut.FlatAppearance.BorderSize = 0
        Me.exitinbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.exitinbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.exitinbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitinbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitinbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitinbut.Image = CType(resources.GetObject("exitinbut.Image"), System.Drawing.Image)
        Me.exitinbut.Location = New System.Drawing.Point(521, 10)
        Me.exitinbut.Name = "exitinbut"
        Me.exitinbut.Size = New System.Drawing.Size(116, 62)
        Me.exitinbut.TabIndex = 18
        Me.exitinbut.Tag = "Click to exit or exit changes."
        Me.exitinbut.Text = "E&xit"
        Me.exitinbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.exitinbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.exitinbut.UseVisualStyleBackColor = False
        '
        'chHelpbox
        '
        Me.chHelpbox.BackColor = System.Drawing.Color.LightYellow
        Me.chHelpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.chHelpbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chHelpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chHelpbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chHelpbox.Location = New System.Drawing.Point(505, 349)
        Me.chHelpbox.Name = "chHelpbox"
        Me.chHelpbox.Size = New System.Drawing.Size(258, 134)
        Me.chHelpbox.TabIndex = 62
        Me.chHelpbox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chHelpbox.Visible = False
        '
        'catbut
        '
        Me.catbut.BackColor = System.Drawing.Color.Transparent
        Me.catbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.catbut.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.catbut.FlatAppearance.BorderSize = 0
        Me.catbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.catbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.catbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.catbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.catbut.Image = CType(resources.GetObject("catbut.Image"), System.Drawing.Image)
        Me.catbut.Location = New System.Drawing.Point(521, 77)
        Me.catbut.Name = "catbut"
        Me.catbut.Size = New System.Drawing.Size(116, 62)
        Me.catbut.TabIndex = 17
        Me.catbut.Tag = "Click to Re-select category"
        Me.catbut.Text = "&Change Category"
        Me.catbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.catbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.catbut.UseVisualStyleBackColor = False
        '
        'abaPanel
        '
        Me.abaPanel.BackColor = System.Drawing.Color.Transparent
        Me.abaPanel.Controls.Add(Me.Label3)
        Me.abaPanel.Controls.Add(Me.bsbNoBox)
        Me.abaPanel.Controls.Add(Me.acctBox)
        Me.abaPanel.Controls.Add(Me.AcctLabel)
        Me.abaPanel.Controls.Add(Me.bsbNoLabel)
        Me.abaPanel.Controls.Add(Me.ABAck)
        Me.abaPanel.Controls.Add(Me.bsbnameBox)
        Me.abaPanel.Controls.Add(Me.Label21)
        Me.abaPanel.Location = New System.Drawing.Point(228, 328)
        Me.abaPanel.Name = "abaPanel"
        Me.abaPanel.Size = New System.Drawing.Size(269, 100)
        Me.abaPanel.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 79)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(267, 22)
        Me.Label3.TabIndex = 83
        Me.Label3.Tag = ""
        Me.Label3.Text = "ABA files are viewed & sent from creditors."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseMnemonic = False
        '
        'bsbNoBox
        '
        Me.bsbNoBox.BackColor = System.Drawing.Color.White
        Me.bsbNoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsbNoBox.Location = New System.Drawing.Point(44, 51)
        Me.bsbNoBox.MaxLength = 17
        Me.bsbNoBox.Name = "bsbNoBox"
        Me.bsbNoBox.Size = New System.Drawing.Size(59, 22)
        Me.bsbNoBox.TabIndex = 2
        Me.bsbNoBox.Tag = "BSB number that  transaction is paid to.  Format is ###-###"
        Me.bsbNoBox.Text = "###-###"
        '
        'acctBox
        '
        Me.acctBox.BackColor = System.Drawing.Color.White
        Me.acctBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acctBox.Location = New System.Drawing.Point(182, 51)
        Me.acctBox.MaxLength = 17
        Me.acctBox.Name = "acctBox"
        Me.acctBox.Size = New System.Drawing.Size(76, 22)
        Me.acctBox.TabIndex = 3
        Me.acctBox.Tag = "Account number the transaction is paid to."
        Me.acctBox.Text = "000000000"
        '
        'AcctLabel
        '
        Me.AcctLabel.BackColor = System.Drawing.Color.Transparent
        Me.AcctLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AcctLabel.Location = New System.Drawing.Point(106, 51)
        Me.AcctLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.AcctLabel.Name = "AcctLabel"
        Me.AcctLabel.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.AcctLabel.Size = New System.Drawing.Size(94, 22)
        Me.AcctLabel.TabIndex = 78
        Me.AcctLabel.Tag = "BSB number"
        Me.AcctLabel.Text = "Account No"
        Me.AcctLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bsbNoLabel
        '
        Me.bsbNoLabel.BackColor = System.Drawing.Color.Transparent
        Me.bsbNoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsbNoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bsbNoLabel.Location = New System.Drawing.Point(4, 51)
        Me.bsbNoLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.bsbNoLabel.Name = "bsbNoLabel"
        Me.bsbNoLabel.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.bsbNoLabel.Size = New System.Drawing.Size(41, 22)
        Me.bsbNoLabel.TabIndex = 76
        Me.bsbNoLabel.Tag = "BSB number as ###-###"
        Me.bsbNoLabel.Text = "BSB"
        Me.bsbNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ABAck
        '
        Me.ABAck.AutoSize = True
        Me.ABAck.BackColor = System.Drawing.Color.Transparent
        Me.ABAck.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ABAck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABAck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ABAck.Location = New System.Drawing.Point(25, 0)
        Me.ABAck.Name = "ABAck"
        Me.ABAck.Size = New System.Drawing.Size(224, 20)
        Me.ABAck.TabIndex = 0
        Me.ABAck.TabStop = False
        Me.ABAck.Tag = "Add this transaction to a ABA File for Bulk Payment to upload to your bank( Check " & _
    "bank setups in Ledger)"
        Me.ABAck.Text = "Add to ABA File for Bulk Payment"
        Me.ABAck.UseVisualStyleBackColor = True
        '
        'bsbnameBox
        '
        Me.bsbnameBox.BackColor = System.Drawing.Color.White
        Me.bsbnameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsbnameBox.Location = New System.Drawing.Point(44, 23)
        Me.bsbnameBox.MaxLength = 17
        Me.bsbnameBox.Name = "bsbnameBox"
        Me.bsbnameBox.Size = New System.Drawing.Size(214, 22)
        Me.bsbnameBox.TabIndex = 1
        Me.bsbnameBox.Tag = "Bank Account Name that transaction is paid to."
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 12)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label21.Size = New System.Drawing.Size(54, 41)
        Me.Label21.TabIndex = 82
        Me.Label21.Tag = "BSB number"
        Me.Label21.Text = "Acct Name"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'topPanel
        '
        Me.topPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.topPanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.topPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.topPanel.Controls.Add(Me.topbutpanel)
        Me.topPanel.Controls.Add(Me.topLabel)
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topPanel.Location = New System.Drawing.Point(0, 0)
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(654, 42)
        Me.topPanel.TabIndex = 56
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(527, 7)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(114, 28)
        Me.topbutpanel.TabIndex = 58
        '
        'helpBut
        '
        Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = CType(resources.GetObject("helpBut.BackgroundImage"), System.Drawing.Image)
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpBut.ForeColor = System.Drawing.Color.White
        Me.helpBut.Location = New System.Drawing.Point(2, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 3
        Me.helpBut.TabStop = False
        Me.helpBut.Tag = "Click to get help on this window."
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'tmaxbut
        '
        Me.tmaxbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tmaxbut.BackColor = System.Drawing.Color.Blue
        Me.tmaxbut.BackgroundImage = CType(resources.GetObject("tmaxbut.BackgroundImage"), System.Drawing.Image)
        Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tmaxbut.FlatAppearance.BorderSize = 0
        Me.tmaxbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.tmaxbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmaxbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmaxbut.ForeColor = System.Drawing.Color.White
        Me.tmaxbut.Location = New System.Drawing.Point(58, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.TabStop = False
        Me.tmaxbut.Tag = "Click to resize wondow."
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(86, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Click to exit inputs."
        Me.texitbut.Text = "      X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = CType(resources.GetObject("Tminbut.BackgroundImage"), System.Drawing.Image)
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tminbut.ForeColor = System.Drawing.Color.White
        Me.Tminbut.Location = New System.Drawing.Point(30, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 2
        Me.Tminbut.TabStop = False
        Me.Tminbut.Tag = "Click to minimize to the tool bar."
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'topLabel
        '
        Me.topLabel.BackColor = System.Drawing.Color.Transparent
        Me.topLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.topLabel.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topLabel.ForeColor = System.Drawing.Color.Indigo
        Me.topLabel.Location = New System.Drawing.Point(0, 0)
        Me.topLabel.Name = "topLabel"
        Me.topLabel.Size = New System.Drawing.Size(654, 42)
        Me.topLabel.TabIndex = 6
        Me.topLabel.Text = "Send to Creditors"
        Me.topLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'botPanel
        '
        Me.botPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.botPanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.botPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botPanel.Controls.Add(Me.helpbox)
        Me.botPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botPanel.Location = New System.Drawing.Point(0, 510)
        Me.botPanel.Name = "botPanel"
        Me.botPanel.Size = New System.Drawing.Size(654, 36)
        Me.botPanel.TabIndex = 58
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Transparent
        Me.helpbox.ForeColor = System.Drawing.Color.Indigo
        Me.helpbox.Location = New System.Drawing.Point(14, 9)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(600, 18)
        Me.helpbox.TabIndex = 50
        Me.helpbox.Text = "Help Box"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.helpbox.UseMnemonic = False
        '
        'pZeroBut
        '
        Me.pZeroBut.Location = New System.Drawing.Point(265, 222)
        Me.pZeroBut.Name = "pZeroBut"
        Me.pZeroBut.Size = New System.Drawing.Size(39, 24)
        Me.pZeroBut.TabIndex = 87
        Me.pZeroBut.Tag = "Sets Personal to Zero."
        Me.pZeroBut.Text = "Zero"
        Me.pZeroBut.UseVisualStyleBackColor = True
        '
        'tZeroBut
        '
        Me.tZeroBut.Location = New System.Drawing.Point(265, 194)
        Me.tZeroBut.Name = "tZeroBut"
        Me.tZeroBut.Size = New System.Drawing.Size(39, 24)
        Me.tZeroBut.TabIndex = 86
        Me.tZeroBut.Tag = "Sets Tax to Zero."
        Me.tZeroBut.Text = "Zero"
        Me.tZeroBut.UseVisualStyleBackColor = True
        '
        'pCalcBut
        '
        Me.pCalcBut.Location = New System.Drawing.Point(226, 222)
        Me.pCalcBut.Name = "pCalcBut"
        Me.pCalcBut.Size = New System.Drawing.Size(39, 24)
        Me.pCalcBut.TabIndex = 85
        Me.pCalcBut.Tag = "Calculates Personal as per the default rate."
        Me.pCalcBut.Text = "Calc"
        Me.pCalcBut.UseVisualStyleBackColor = True
        '
        'tCalcBut
        '
        Me.tCalcBut.Location = New System.Drawing.Point(226, 194)
        Me.tCalcBut.Name = "tCalcBut"
        Me.tCalcBut.Size = New System.Drawing.Size(39, 24)
        Me.tCalcBut.TabIndex = 84
        Me.tCalcBut.Tag = "Calculates Tax as per the default rate."
        Me.tCalcBut.Text = "Calc"
        Me.tCalcBut.UseVisualStyleBackColor = True
        '
        'Payinputform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(654, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.mainpanel)
        Me.Controls.Add(Me.topPanel)
        Me.Controls.Add(Me.botPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(670, 585)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(150, 150)
        Me.Name = "Payinputform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "645, 576"
        Me.Text = " "
        Me.mainpanel.ResumeLayout(False)
        Me.mainpanel.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.abaPanel.ResumeLayout(False)
        Me.abaPanel.PerformLayout()
        Me.topPanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        Me.botPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

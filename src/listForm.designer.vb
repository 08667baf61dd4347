Partial Class listForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(listForm))
        Me.Listall = New System.Windows.Forms.ListView
        Me.araynumcol = New System.Windows.Forms.ColumnHeader
        Me.InvNumcol = New System.Windows.Forms.ColumnHeader
        Me.actcol = New System.Windows.Forms.ColumnHeader
        Me.NameCol = New System.Windows.Forms.ColumnHeader
        Me.Statcol = New System.Windows.Forms.ColumnHeader
        Me.TermCol = New System.Windows.Forms.ColumnHeader
        Me.crDateCol = New System.Windows.Forms.ColumnHeader
        Me.DateCol = New System.Windows.Forms.ColumnHeader
        Me.printcol = New System.Windows.Forms.ColumnHeader
        Me.TotalCol = New System.Windows.Forms.ColumnHeader
        Me.JobCol = New System.Windows.Forms.ColumnHeader
        Me.OrderCol = New System.Windows.Forms.ColumnHeader
        Me.taxCol = New System.Windows.Forms.ColumnHeader
        Me.contactCol = New System.Windows.Forms.ColumnHeader
        Me.partpaidcol = New System.Windows.Forms.ColumnHeader
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.RareGraphicsExport = New RareFind.DigitalDocumentCreation.Graphics(Me.components)
        Me.newIvListPanel = New System.Windows.Forms.Panel
        Me.savebookBut = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.npaidBut = New System.Windows.Forms.Button
        Me.AllBut = New System.Windows.Forms.Button
        Me.PABut = New System.Windows.Forms.Button
        Me.paidBut = New System.Windows.Forms.Button
        Me.EnteredBkCk = New System.Windows.Forms.CheckBox
        Me.CurrentBkCk = New System.Windows.Forms.CheckBox
        Me.BookAllCk = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.bookBox = New System.Windows.Forms.TextBox
        Me.bookTrigerLabel = New System.Windows.Forms.Label
        Me.jobLabel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.PandACk = New System.Windows.Forms.CheckBox
        Me.LaybuyCk = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.OkAllBut = New System.Windows.Forms.Button
        Me.IvCk = New System.Windows.Forms.CheckBox
        Me.findBox = New System.Windows.Forms.TextBox
        Me.Ok20But = New System.Windows.Forms.Button
        Me.salesCombo = New System.Windows.Forms.ComboBox
        Me.OkTopBut = New System.Windows.Forms.Button
        Me.PayAllCk = New System.Windows.Forms.CheckBox
        Me.NotPaidCk = New System.Windows.Forms.CheckBox
        Me.PaidCk = New System.Windows.Forms.CheckBox
        Me.SalesCk = New System.Windows.Forms.CheckBox
        Me.FormAllCk = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.orderLabel = New System.Windows.Forms.Label
        Me.UserLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.FindTopLabel = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LoadingLabel = New System.Windows.Forms.Label
        Me.toppanel = New System.Windows.Forms.Panel
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.toplabel = New System.Windows.Forms.Label
        Me.countLabel = New System.Windows.Forms.Label
        Me.totalPanel = New System.Windows.Forms.Panel
        Me.extotLabel = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.taxLabel = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PHBox = New System.Windows.Forms.Label
        Me.Mobbox = New System.Windows.Forms.Label
        Me.taggedbut = New System.Windows.Forms.Button
        Me.nottagbut = New System.Windows.Forms.Button
        Me.PaidLabel = New System.Windows.Forms.Label
        Me.NotPaidLabel = New System.Windows.Forms.Label
        Me.totLabel = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.listPanel = New System.Windows.Forms.Panel
        Me.printEmailSelbut = New System.Windows.Forms.Button
        Me.delInvBut = New System.Windows.Forms.Button
        Me.copyIvBut = New System.Windows.Forms.Button
        Me.newIvBut = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.AllActBut = New System.Windows.Forms.Button
        Me.salesbut = New System.Windows.Forms.Button
        Me.OneActBut = New System.Windows.Forms.Button
        Me.showbut = New System.Windows.Forms.Button
        Me.exitbut = New System.Windows.Forms.Button
        Me.chokbut = New System.Windows.Forms.Button
        Me.exitchbut = New System.Windows.Forms.Button
        Me.printBut = New System.Windows.Forms.Button
        Me.botpanel = New System.Windows.Forms.Panel
        Me.helpbox = New System.Windows.Forms.Label
        Me.howToLabel = New System.Windows.Forms.Label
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
        Me.PriEmlPanel = New System.Windows.Forms.Panel
        Me.emailSelBut = New System.Windows.Forms.Button
        Me.printSelbut = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.emailsendlable = New System.Windows.Forms.Label
        Me.newIvListPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.toppanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.totalPanel.SuspendLayout()
        Me.listPanel.SuspendLayout()
        Me.botpanel.SuspendLayout()
        Me.scrollPanel.SuspendLayout()
        Me.PriEmlPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Listall
        '
        Me.Listall.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.Listall.AllowColumnReorder = True
        Me.Listall.AutoArrange = False
        Me.Listall.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Listall.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.araynumcol, Me.InvNumcol, Me.actcol, Me.NameCol, Me.Statcol, Me.TermCol, Me.crDateCol, Me.DateCol, Me.printcol, Me.TotalCol, Me.JobCol, Me.OrderCol, Me.taxCol, Me.contactCol, Me.partpaidcol})
        Me.Listall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Listall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listall.ForeColor = System.Drawing.Color.Black
        Me.Listall.FullRowSelect = True
        Me.Listall.GridLines = True
        Me.Listall.HideSelection = False
        Me.Listall.Location = New System.Drawing.Point(0, 42)
        Me.Listall.Margin = New System.Windows.Forms.Padding(0)
        Me.Listall.Name = "Listall"
        Me.Listall.Size = New System.Drawing.Size(955, 476)
        Me.Listall.TabIndex = 0
        Me.Listall.Tag = "To highlight more than 1 Order, hold down the [Ctrl] key and click.    To Sort lis" & _
            "t click on the column header.   Just drag column at top to move column.      "
        Me.Listall.UseCompatibleStateImageBehavior = False
        Me.Listall.View = System.Windows.Forms.View.Details
        Me.Listall.VirtualMode = True
        '
        'araynumcol
        '
        Me.araynumcol.Text = "ArayNum"
        Me.araynumcol.Width = 5
        '
        'InvNumcol
        '
        Me.InvNumcol.Text = "Order"
        '
        'actcol
        '
        Me.actcol.Text = "Account"
        Me.actcol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NameCol
        '
        Me.NameCol.Text = "    Name"
        Me.NameCol.Width = 260
        '
        'Statcol
        '
        Me.Statcol.Text = "Status"
        Me.Statcol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Statcol.Width = 75
        '
        'TermCol
        '
        Me.TermCol.Text = "Terms"
        Me.TermCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TermCol.Width = 50
        '
        'crDateCol
        '
        Me.crDateCol.Text = "Created"
        Me.crDateCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.crDateCol.Width = 120
        '
        'DateCol
        '
        Me.DateCol.Text = "Issued"
        Me.DateCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateCol.Width = 80
        '
        'printcol
        '
        Me.printcol.Text = "Printed"
        Me.printcol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.printcol.Width = 80
        '
        'TotalCol
        '
        Me.TotalCol.Text = "Total   "
        Me.TotalCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotalCol.Width = 90
        '
        'JobCol
        '
        Me.JobCol.Text = " Job Number"
        Me.JobCol.Width = 100
        '
        'OrderCol
        '
        Me.OrderCol.Text = " Ref. Number"
        Me.OrderCol.Width = 100
        '
        'taxCol
        '
        Me.taxCol.Text = " Tax"
        Me.taxCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.taxCol.Width = 70
        '
        'contactCol
        '
        Me.contactCol.Text = "Contact Name"
        Me.contactCol.Width = 150
        '
        'partpaidcol
        '
        Me.partpaidcol.Text = "Part Paid"
        Me.partpaidcol.Width = 90
        '
        'RareGraphicsExport
        '
        Me.RareGraphicsExport.DOCProperties.DocumentInfo = CType(resources.GetObject("resource.DocumentInfo"), RareFind.DigitalDocumentCreation.DocumentProperties)
        Me.RareGraphicsExport.DOCProperties.GraphicDataInBinary = False
        Me.RareGraphicsExport.DOCProperties.Image = CType(resources.GetObject("resource.Image"), RareFind.DigitalDocumentCreation.ImageProperties)
        Me.RareGraphicsExport.DOCProperties.OutputAccuracy = CType(resources.GetObject("resource.OutputAccuracy"), RareFind.DigitalDocumentCreation.WordDocument.DocOutputAccuracy)
        CType(Me.RareGraphicsExport.DOCProperties, RareFind.DigitalDocumentCreation.Main).PageProperties = CType(resources.GetObject("resource.PageProperties"), RareFind.DigitalDocumentCreation.PageInfo)
        CType(Me.RareGraphicsExport.DOCProperties, RareFind.DigitalDocumentCreation.Main).Save = CType(resources.GetObject("resource.Save"), RareFind.DigitalDocumentCreation.SaveProperties)
        Me.RareGraphicsExport.ExcelProperties.Cells = CType(resources.GetObject("resource.Cells"), RareFind.DigitalDocumentCreation.ExcelDocument.CellProperties)
        Me.RareGraphicsExport.ExcelProperties.Objects = CType(resources.GetObject("resource.Objects"), RareFind.DigitalDocumentCreation.ExcelDocument.ObjectProperties)
        CType(Me.RareGraphicsExport.ExcelProperties, RareFind.DigitalDocumentCreation.Main).PageProperties = CType(resources.GetObject("resource.PageProperties1"), RareFind.DigitalDocumentCreation.PageInfo)
        CType(Me.RareGraphicsExport.ExcelProperties, RareFind.DigitalDocumentCreation.Main).Save = CType(resources.GetObject("resource.Save1"), RareFind.DigitalDocumentCreation.SaveProperties)
        Me.RareGraphicsExport.ExcelProperties.Sheets = CType(resources.GetObject("resource.Sheets"), RareFind.DigitalDocumentCreation.ExcelDocument.SheetProperties)
        Me.RareGraphicsExport.HTMLProperties.DocumentInfo = CType(resources.GetObject("resource.DocumentInfo1"), RareFind.DigitalDocumentCreation.DocumentProperties)
        Me.RareGraphicsExport.HTMLProperties.GenerateIndexPage = True
        Me.RareGraphicsExport.HTMLProperties.Image = CType(resources.GetObject("resource.Image1"), RareFind.DigitalDocumentCreation.ImageProperties)
        Me.RareGraphicsExport.HTMLProperties.ImageFolder = ""
        Me.RareGraphicsExport.HTMLProperties.JavaScript = CType(resources.GetObject("resource.JavaScript"), RareFind.DigitalDocumentCreation.HTMLDocument.HTMLJavaScript)
        Me.RareGraphicsExport.HTMLProperties.Navigator = CType(resources.GetObject("resource.Navigator"), RareFind.DigitalDocumentCreation.HTMLDocument.HTMLPageNavigation)
        CType(Me.RareGraphicsExport.HTMLProperties, RareFind.DigitalDocumentCreation.Main).PageProperties = CType(resources.GetObject("resource.PageProperties2"), RareFind.DigitalDocumentCreation.PageInfo)
        Me.RareGraphicsExport.HTMLProperties.Pages = CType(resources.GetObject("resource.Pages"), RareFind.DigitalDocumentCreation.HTMLDocument.HTMLPages)
        CType(Me.RareGraphicsExport.HTMLProperties, RareFind.DigitalDocumentCreation.Main).Save = CType(resources.GetObject("resource.Save2"), RareFind.DigitalDocumentCreation.SaveProperties)
        Me.RareGraphicsExport.HTMLProperties.StyleSheet = CType(resources.GetObject("resource.StyleSheet"), RareFind.DigitalDocumentCreation.HTMLDocument.HTMLStyleSheet)
        Me.RareGraphicsExport.ImageProperties.ImageAttributes = CType(resources.GetObject("resource.ImageAttributes"), RareFind.DigitalDocumentCreation.Images.ImageProperties)
        CType(Me.RareGraphicsExport.ImageProperties, RareFind.DigitalDocumentCreation.Main).PageProperties = CType(resources.GetObject("resource.PageProperties3"), RareFind.DigitalDocumentCreation.PageInfo)
        CType(Me.RareGraphicsExport.ImageProperties, RareFind.DigitalDocumentCreation.Main).Save = CType(resources.GetObject("resource.Save3"), RareFind.DigitalDocumentCreation.SaveProperties)
        Me.RareGraphicsExport.LicenseKey = ""
        Me.RareGraphicsExport.OutputToStream = False
        Me.RareGraphicsExport.PDFProperties.Compression = CType(resources.GetObject("resource.Compression"), RareFind.DigitalDocumentCreation.PDFDocument.PDFCompression)
        Me.RareGraphicsExport.PDFProperties.DocumentInfo = CType(resources.GetObject("resource.DocumentInfo2"), RareFind.DigitalDocumentCreation.DocumentProperties)
        Me.RareGraphicsExport.PDFProperties.DocumentSecurity = CType(resources.GetObject("resource.DocumentSecurity"), RareFind.DigitalDocumentCreation.PDFDocument.PDFDocumentSecurity)
        Me.RareGraphicsExport.PDFProperties.FontEmbedding = CType(resources.GetObject("resource.FontEmbedding"), RareFind.DigitalDocumentCreation.PDFDocument.PDFFontEmbedding)
        Me.RareGraphicsExport.PDFProperties.Image = CType(resources.GetObject("resource.Image2"), RareFind.DigitalDocumentCreation.ImageProperties)
        CType(Me.RareGraphicsExport.PDFProperties, RareFind.DigitalDocumentCreation.Main).PageProperties = CType(resources.GetObject("resource.PageProperties4"), RareFind.DigitalDocumentCreation.PageInfo)
        CType(Me.RareGraphicsExport.PDFProperties, RareFind.DigitalDocumentCreation.Main).Save = CType(resources.GetObject("resource.Save4"), RareFind.DigitalDocumentCreation.SaveProperties)
        Me.RareGraphicsExport.PDFProperties.SlideShow = CType(resources.GetObject("resource.SlideShow"), RareFind.DigitalDocumentCreation.PDFDocument.PDFSlideShow)
        Me.RareGraphicsExport.PDFProperties.ViewerPreferences = CType(resources.GetObject("resource.ViewerPreferences"), RareFind.DigitalDocumentCreation.PDFDocument.PDFViewerPreferences)
        Me.RareGraphicsExport.SelectedFormat = CType(0, RareFind.DigitalDocumentCreation.DocumentFormats)
        Me.RareGraphicsExport.ShowProgressDialog = True
        Me.RareGraphicsExport.ShowPropertiesDialog = True
        Me.RareGraphicsExport.SilentMode = False
        Me.RareGraphicsExport.UserStream = Nothing
        CType(Me.RareGraphicsExport.XMLProperties, RareFind.DigitalDocumentCreation.Main).PageProperties = CType(resources.GetObject("resource.PageProperties5"), RareFind.DigitalDocumentCreation.PageInfo)
        CType(Me.RareGraphicsExport.XMLProperties, RareFind.DigitalDocumentCreation.Main).Save = CType(resources.GetObject("resource.Save5"), RareFind.DigitalDocumentCreation.SaveProperties)
        Me.RareGraphicsExport.XMLProperties.XMLSettings = CType(resources.GetObject("resource.XMLSettings"), RareFind.DigitalDocumentCreation.XMLDocument.XMLProperties)
        '
        'newIvListPanel
        '
        Me.newIvListPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.newIvListPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.newIvListPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newIvListPanel.Controls.Add(Me.savebookBut)
        Me.newIvListPanel.Controls.Add(Me.Panel3)
        Me.newIvListPanel.Controls.Add(Me.EnteredBkCk)
        Me.newIvListPanel.Controls.Add(Me.CurrentBkCk)
        Me.newIvListPanel.Controls.Add(Me.BookAllCk)
        Me.newIvListPanel.Controls.Add(Me.Label8)
        Me.newIvListPanel.Controls.Add(Me.Label9)
        Me.newIvListPanel.Controls.Add(Me.Label10)
        Me.newIvListPanel.Controls.Add(Me.bookBox)
        Me.newIvListPanel.Controls.Add(Me.bookTrigerLabel)
        Me.newIvListPanel.Controls.Add(Me.jobLabel)
        Me.newIvListPanel.Controls.Add(Me.Panel1)
        Me.newIvListPanel.Controls.Add(Me.Panel5)
        Me.newIvListPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newIvListPanel.Location = New System.Drawing.Point(177, 81)
        Me.newIvListPanel.Name = "newIvListPanel"
        Me.newIvListPanel.Size = New System.Drawing.Size(700, 416)
        Me.newIvListPanel.TabIndex = 23
        Me.newIvListPanel.Visible = False
        '
        'savebookBut
        '
        Me.savebookBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.savebookBut.BackgroundImage = CType(resources.GetObject("savebookBut.BackgroundImage"), System.Drawing.Image)
        Me.savebookBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.savebookBut.FlatAppearance.BorderColor = System.Drawing.Color.SlateBlue
        Me.savebookBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.savebookBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.savebookBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savebookBut.ForeColor = System.Drawing.Color.Navy
        Me.savebookBut.Location = New System.Drawing.Point(455, 59)
        Me.savebookBut.Name = "savebookBut"
        Me.savebookBut.Size = New System.Drawing.Size(61, 31)
        Me.savebookBut.TabIndex = 70
        Me.savebookBut.Tag = "Saves the settings for Prefix books to look in."
        Me.savebookBut.Text = "Save"
        Me.savebookBut.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.npaidBut)
        Me.Panel3.Controls.Add(Me.AllBut)
        Me.Panel3.Controls.Add(Me.PABut)
        Me.Panel3.Controls.Add(Me.paidBut)
        Me.Panel3.Location = New System.Drawing.Point(560, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(125, 357)
        Me.Panel3.TabIndex = 68
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(11, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 19)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "QUICK LIST"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npaidBut
        '
        Me.npaidBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.npaidBut.BackColor = System.Drawing.Color.Transparent
        Me.npaidBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.npaidBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.npaidBut.FlatAppearance.BorderSize = 0
        Me.npaidBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.npaidBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.npaidBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.npaidBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npaidBut.ForeColor = System.Drawing.Color.Navy
        Me.npaidBut.Image = CType(resources.GetObject("npaidBut.Image"), System.Drawing.Image)
        Me.npaidBut.Location = New System.Drawing.Point(15, 29)
        Me.npaidBut.Name = "npaidBut"
        Me.npaidBut.Size = New System.Drawing.Size(95, 72)
        Me.npaidBut.TabIndex = 0
        Me.npaidBut.Tag = "Click to quickly list Pending Orders."
        Me.npaidBut.Text = "Quick List " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pending"
        Me.npaidBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.npaidBut.UseVisualStyleBackColor = False
        '
        'AllBut
        '
        Me.AllBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AllBut.BackColor = System.Drawing.Color.Transparent
        Me.AllBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AllBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.AllBut.FlatAppearance.BorderSize = 0
        Me.AllBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.AllBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.AllBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBut.ForeColor = System.Drawing.Color.Navy
        Me.AllBut.Image = CType(resources.GetObject("AllBut.Image"), System.Drawing.Image)
        Me.AllBut.Location = New System.Drawing.Point(15, 270)
        Me.AllBut.Name = "AllBut"
        Me.AllBut.Size = New System.Drawing.Size(95, 72)
        Me.AllBut.TabIndex = 2
        Me.AllBut.Tag = "Click to quickly list all Orders"
        Me.AllBut.Text = "Quick List " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All "
        Me.AllBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AllBut.UseVisualStyleBackColor = False
        '
        'PABut
        '
        Me.PABut.BackColor = System.Drawing.Color.Transparent
        Me.PABut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PABut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.PABut.FlatAppearance.BorderSize = 0
        Me.PABut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.PABut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.PABut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PABut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PABut.ForeColor = System.Drawing.Color.Navy
        Me.PABut.Image = CType(resources.GetObject("PABut.Image"), System.Drawing.Image)
        Me.PABut.Location = New System.Drawing.Point(15, 189)
        Me.PABut.Name = "PABut"
        Me.PABut.Size = New System.Drawing.Size(95, 72)
        Me.PABut.TabIndex = 3
        Me.PABut.Tag = "Click to quickly list Price and Availability Requests "
        Me.PABut.Text = " Q-List Price " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "& Availability "
        Me.PABut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PABut.UseMnemonic = False
        Me.PABut.UseVisualStyleBackColor = False
        '
        'paidBut
        '
        Me.paidBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.paidBut.BackColor = System.Drawing.Color.Transparent
        Me.paidBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.paidBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.paidBut.FlatAppearance.BorderSize = 0
        Me.paidBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.paidBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.paidBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.paidBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paidBut.ForeColor = System.Drawing.Color.Navy
        Me.paidBut.Image = CType(resources.GetObject("paidBut.Image"), System.Drawing.Image)
        Me.paidBut.Location = New System.Drawing.Point(15, 109)
        Me.paidBut.Name = "paidBut"
        Me.paidBut.Size = New System.Drawing.Size(95, 72)
        Me.paidBut.TabIndex = 1
        Me.paidBut.Tag = "Click to quickly list Finalised Order"
        Me.paidBut.Text = "Quick List " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Finalised"
        Me.paidBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.paidBut.UseVisualStyleBackColor = False
        '
        'EnteredBkCk
        '
        Me.EnteredBkCk.AutoSize = True
        Me.EnteredBkCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EnteredBkCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnteredBkCk.ForeColor = System.Drawing.Color.Navy
        Me.EnteredBkCk.Location = New System.Drawing.Point(141, 51)
        Me.EnteredBkCk.Name = "EnteredBkCk"
        Me.EnteredBkCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.EnteredBkCk.Size = New System.Drawing.Size(80, 20)
        Me.EnteredBkCk.TabIndex = 12
        Me.EnteredBkCk.TabStop = False
        Me.EnteredBkCk.Tag = "Tick to Enter the books to look in."
        Me.EnteredBkCk.Text = "&6 - Enter"
        Me.EnteredBkCk.UseVisualStyleBackColor = False
        '
        'CurrentBkCk
        '
        Me.CurrentBkCk.AutoSize = True
        Me.CurrentBkCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentBkCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentBkCk.ForeColor = System.Drawing.Color.Navy
        Me.CurrentBkCk.Location = New System.Drawing.Point(234, 51)
        Me.CurrentBkCk.Name = "CurrentBkCk"
        Me.CurrentBkCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CurrentBkCk.Size = New System.Drawing.Size(91, 20)
        Me.CurrentBkCk.TabIndex = 13
        Me.CurrentBkCk.TabStop = False
        Me.CurrentBkCk.Tag = "Tick to List only in the Current Book."
        Me.CurrentBkCk.Text = "&7 - Current"
        Me.CurrentBkCk.UseVisualStyleBackColor = False
        '
        'BookAllCk
        '
        Me.BookAllCk.AutoSize = True
        Me.BookAllCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BookAllCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BookAllCk.ForeColor = System.Drawing.Color.Navy
        Me.BookAllCk.Location = New System.Drawing.Point(342, 51)
        Me.BookAllCk.Name = "BookAllCk"
        Me.BookAllCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.BookAllCk.Size = New System.Drawing.Size(64, 20)
        Me.BookAllCk.TabIndex = 14
        Me.BookAllCk.TabStop = False
        Me.BookAllCk.Tag = "Tick to show Forms in books A- Z ."
        Me.BookAllCk.Text = "&8 - All"
        Me.BookAllCk.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.SlateBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label8.Location = New System.Drawing.Point(696, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(2, 376)
        Me.Label8.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Location = New System.Drawing.Point(0, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(3, 376)
        Me.Label9.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SlateBlue
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label10.Location = New System.Drawing.Point(0, 412)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(698, 2)
        Me.Label10.TabIndex = 9
        '
        'bookBox
        '
        Me.bookBox.BackColor = System.Drawing.Color.White
        Me.bookBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.bookBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bookBox.Location = New System.Drawing.Point(144, 75)
        Me.bookBox.Name = "bookBox"
        Me.bookBox.Size = New System.Drawing.Size(269, 21)
        Me.bookBox.TabIndex = 0
        Me.bookBox.Tag = "Enter the Order Prefix's Books to look in."
        Me.bookBox.Text = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        '
        'bookTrigerLabel
        '
        Me.bookTrigerLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bookTrigerLabel.Location = New System.Drawing.Point(137, 74)
        Me.bookTrigerLabel.Name = "bookTrigerLabel"
        Me.bookTrigerLabel.Size = New System.Drawing.Size(247, 24)
        Me.bookTrigerLabel.TabIndex = 47
        Me.bookTrigerLabel.Text = "bookTrigerLabel"
        Me.bookTrigerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jobLabel
        '
        Me.jobLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.jobLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jobLabel.ForeColor = System.Drawing.Color.Navy
        Me.jobLabel.Location = New System.Drawing.Point(13, 46)
        Me.jobLabel.Name = "jobLabel"
        Me.jobLabel.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.jobLabel.Size = New System.Drawing.Size(534, 60)
        Me.jobLabel.TabIndex = 4
        Me.jobLabel.Tag = ""
        Me.jobLabel.Text = "      Book Prefixs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      To Look In"
        Me.jobLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.PandACk)
        Me.Panel1.Controls.Add(Me.LaybuyCk)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.OkAllBut)
        Me.Panel1.Controls.Add(Me.IvCk)
        Me.Panel1.Controls.Add(Me.findBox)
        Me.Panel1.Controls.Add(Me.Ok20But)
        Me.Panel1.Controls.Add(Me.salesCombo)
        Me.Panel1.Controls.Add(Me.OkTopBut)
        Me.Panel1.Controls.Add(Me.PayAllCk)
        Me.Panel1.Controls.Add(Me.NotPaidCk)
        Me.Panel1.Controls.Add(Me.PaidCk)
        Me.Panel1.Controls.Add(Me.SalesCk)
        Me.Panel1.Controls.Add(Me.FormAllCk)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.orderLabel)
        Me.Panel1.Controls.Add(Me.UserLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(13, 118)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 284)
        Me.Panel1.TabIndex = 69
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(149, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(244, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Leave blank to list all and speed up search. "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.SlateBlue
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Navy
        Me.Button3.Location = New System.Drawing.Point(32, 239)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(74, 26)
        Me.Button3.TabIndex = 60
        Me.Button3.Tag = "Clears the text to find box."
        Me.Button3.Text = "Clear Text"
        Me.Button3.UseCompatibleTextRendering = True
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PandACk
        '
        Me.PandACk.AutoSize = True
        Me.PandACk.BackColor = System.Drawing.Color.Transparent
        Me.PandACk.Checked = True
        Me.PandACk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PandACk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PandACk.ForeColor = System.Drawing.Color.Navy
        Me.PandACk.Location = New System.Drawing.Point(204, 170)
        Me.PandACk.Name = "PandACk"
        Me.PandACk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PandACk.Size = New System.Drawing.Size(197, 20)
        Me.PandACk.TabIndex = 59
        Me.PandACk.TabStop = False
        Me.PandACk.Tag = "Tick to show All Finalised Orders."
        Me.PandACk.Text = "&9 - List Price and Availability"
        Me.PandACk.UseVisualStyleBackColor = False
        '
        'LaybuyCk
        '
        Me.LaybuyCk.AutoSize = True
        Me.LaybuyCk.BackColor = System.Drawing.Color.Transparent
        Me.LaybuyCk.Checked = True
        Me.LaybuyCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LaybuyCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaybuyCk.ForeColor = System.Drawing.Color.Navy
        Me.LaybuyCk.Location = New System.Drawing.Point(307, 144)
        Me.LaybuyCk.Name = "LaybuyCk"
        Me.LaybuyCk.Size = New System.Drawing.Size(96, 20)
        Me.LaybuyCk.TabIndex = 1
        Me.LaybuyCk.TabStop = False
        Me.LaybuyCk.Tag = "Tick to show Labuys not paid."
        Me.LaybuyCk.Text = "List &Returns"
        Me.LaybuyCk.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(143, 238)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(244, 15)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Leave blank to list all and speed up search. "
        '
        'OkAllBut
        '
        Me.OkAllBut.BackColor = System.Drawing.Color.Transparent
        Me.OkAllBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OkAllBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.OkAllBut.FlatAppearance.BorderSize = 0
        Me.OkAllBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.OkAllBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.OkAllBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkAllBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkAllBut.ForeColor = System.Drawing.Color.Navy
        Me.OkAllBut.Image = CType(resources.GetObject("OkAllBut.Image"), System.Drawing.Image)
        Me.OkAllBut.Location = New System.Drawing.Point(428, 197)
        Me.OkAllBut.Name = "OkAllBut"
        Me.OkAllBut.Size = New System.Drawing.Size(95, 72)
        Me.OkAllBut.TabIndex = 4
        Me.OkAllBut.Tag = "Click to Find the above setting in Invoce top and the 80 lines on the Order.  (Ma" & _
            "y take longer to load )"
        Me.OkAllBut.Text = "Find in &All (Slow)"
        Me.OkAllBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OkAllBut.UseVisualStyleBackColor = False
        '
        'IvCk
        '
        Me.IvCk.AutoSize = True
        Me.IvCk.BackColor = System.Drawing.Color.Transparent
        Me.IvCk.Checked = True
        Me.IvCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IvCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IvCk.ForeColor = System.Drawing.Color.Navy
        Me.IvCk.Location = New System.Drawing.Point(208, 144)
        Me.IvCk.Name = "IvCk"
        Me.IvCk.Size = New System.Drawing.Size(91, 20)
        Me.IvCk.TabIndex = 0
        Me.IvCk.TabStop = False
        Me.IvCk.Tag = "Tick to show Orders paid or not paid as per above."
        Me.IvCk.Text = "List &Orders"
        Me.IvCk.UseVisualStyleBackColor = False
        '
        'findBox
        '
        Me.findBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.[Suggest]
        Me.findBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.findBox.BackColor = System.Drawing.Color.White
        Me.findBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findBox.Location = New System.Drawing.Point(128, 215)
        Me.findBox.Name = "findBox"
        Me.findBox.Size = New System.Drawing.Size(272, 22)
        Me.findBox.TabIndex = 1
        Me.findBox.Tag = "Enter the Text to Find on Form. "
        '
        'Ok20But
        '
        Me.Ok20But.BackColor = System.Drawing.Color.Transparent
        Me.Ok20But.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ok20But.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.Ok20But.FlatAppearance.BorderSize = 0
        Me.Ok20But.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.Ok20But.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.Ok20But.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok20But.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok20But.ForeColor = System.Drawing.Color.Navy
        Me.Ok20But.Image = CType(resources.GetObject("Ok20But.Image"), System.Drawing.Image)
        Me.Ok20But.Location = New System.Drawing.Point(428, 105)
        Me.Ok20But.Name = "Ok20But"
        Me.Ok20But.Size = New System.Drawing.Size(95, 72)
        Me.Ok20But.TabIndex = 3
        Me.Ok20But.Tag = "Click to Find the above setting in Invoce top and first 20 lines on the Order."
        Me.Ok20But.Text = "&Find in Top && First 20 Lines"
        Me.Ok20But.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Ok20But.UseVisualStyleBackColor = False
        '
        'salesCombo
        '
        Me.salesCombo.DropDownHeight = 150
        Me.salesCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.salesCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesCombo.IntegralHeight = False
        Me.salesCombo.Location = New System.Drawing.Point(207, 94)
        Me.salesCombo.Name = "salesCombo"
        Me.salesCombo.Size = New System.Drawing.Size(193, 24)
        Me.salesCombo.TabIndex = 11
        Me.salesCombo.Tag = "Drop down list to select sales Person. "
        '
        'OkTopBut
        '
        Me.OkTopBut.BackColor = System.Drawing.Color.Transparent
        Me.OkTopBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OkTopBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.OkTopBut.FlatAppearance.BorderSize = 0
        Me.OkTopBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.OkTopBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.OkTopBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkTopBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkTopBut.ForeColor = System.Drawing.Color.Navy
        Me.OkTopBut.Image = CType(resources.GetObject("OkTopBut.Image"), System.Drawing.Image)
        Me.OkTopBut.Location = New System.Drawing.Point(428, 15)
        Me.OkTopBut.Name = "OkTopBut"
        Me.OkTopBut.Size = New System.Drawing.Size(95, 72)
        Me.OkTopBut.TabIndex = 2
        Me.OkTopBut.Tag = "Click to Find the above setting in Invoce top only on the Order.  ( Fast to load )" & _
            ""
        Me.OkTopBut.Text = "Find in Order &Top (Fast)"
        Me.OkTopBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OkTopBut.UseVisualStyleBackColor = False
        '
        'PayAllCk
        '
        Me.PayAllCk.AutoSize = True
        Me.PayAllCk.BackColor = System.Drawing.Color.Transparent
        Me.PayAllCk.Checked = True
        Me.PayAllCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PayAllCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayAllCk.ForeColor = System.Drawing.Color.Navy
        Me.PayAllCk.Location = New System.Drawing.Point(127, 44)
        Me.PayAllCk.Name = "PayAllCk"
        Me.PayAllCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PayAllCk.Size = New System.Drawing.Size(64, 20)
        Me.PayAllCk.TabIndex = 6
        Me.PayAllCk.TabStop = False
        Me.PayAllCk.Tag = "Tick to show All Paid and Not Paid Orders."
        Me.PayAllCk.Text = "&1 - All"
        Me.PayAllCk.UseVisualStyleBackColor = False
        '
        'NotPaidCk
        '
        Me.NotPaidCk.AutoSize = True
        Me.NotPaidCk.BackColor = System.Drawing.Color.Transparent
        Me.NotPaidCk.Checked = True
        Me.NotPaidCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NotPaidCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotPaidCk.ForeColor = System.Drawing.Color.Navy
        Me.NotPaidCk.Location = New System.Drawing.Point(200, 44)
        Me.NotPaidCk.Name = "NotPaidCk"
        Me.NotPaidCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.NotPaidCk.Size = New System.Drawing.Size(99, 20)
        Me.NotPaidCk.TabIndex = 7
        Me.NotPaidCk.TabStop = False
        Me.NotPaidCk.Tag = "Tick to show All Not Finalised Orders."
        Me.NotPaidCk.Text = "&2 - Pending"
        Me.NotPaidCk.UseVisualStyleBackColor = False
        '
        'PaidCk
        '
        Me.PaidCk.AutoSize = True
        Me.PaidCk.BackColor = System.Drawing.Color.Transparent
        Me.PaidCk.Checked = True
        Me.PaidCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PaidCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidCk.ForeColor = System.Drawing.Color.Navy
        Me.PaidCk.Location = New System.Drawing.Point(306, 44)
        Me.PaidCk.Name = "PaidCk"
        Me.PaidCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PaidCk.Size = New System.Drawing.Size(104, 20)
        Me.PaidCk.TabIndex = 8
        Me.PaidCk.TabStop = False
        Me.PaidCk.Tag = "Tick to show All Finalised Orders."
        Me.PaidCk.Text = "&3 - Finalised"
        Me.PaidCk.UseVisualStyleBackColor = False
        '
        'SalesCk
        '
        Me.SalesCk.AutoSize = True
        Me.SalesCk.BackColor = System.Drawing.Color.Transparent
        Me.SalesCk.Checked = True
        Me.SalesCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SalesCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesCk.ForeColor = System.Drawing.Color.Navy
        Me.SalesCk.Location = New System.Drawing.Point(128, 96)
        Me.SalesCk.Name = "SalesCk"
        Me.SalesCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SalesCk.Size = New System.Drawing.Size(64, 20)
        Me.SalesCk.TabIndex = 10
        Me.SalesCk.TabStop = False
        Me.SalesCk.Tag = "Tick to List Forms for All Sales Persons."
        Me.SalesCk.Text = "&4 - All"
        Me.SalesCk.UseVisualStyleBackColor = False
        '
        'FormAllCk
        '
        Me.FormAllCk.AutoSize = True
        Me.FormAllCk.BackColor = System.Drawing.Color.Transparent
        Me.FormAllCk.Checked = True
        Me.FormAllCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FormAllCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormAllCk.ForeColor = System.Drawing.Color.Navy
        Me.FormAllCk.Location = New System.Drawing.Point(127, 144)
        Me.FormAllCk.Name = "FormAllCk"
        Me.FormAllCk.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.FormAllCk.Size = New System.Drawing.Size(64, 20)
        Me.FormAllCk.TabIndex = 9
        Me.FormAllCk.TabStop = False
        Me.FormAllCk.Tag = "Tick to show All Form Types"
        Me.FormAllCk.Text = "&5 - All"
        Me.FormAllCk.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(18, 133)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.Label12.Size = New System.Drawing.Size(399, 65)
        Me.Label12.TabIndex = 38
        Me.Label12.Tag = ""
        Me.Label12.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Form Type"
        '
        'orderLabel
        '
        Me.orderLabel.BackColor = System.Drawing.Color.Transparent
        Me.orderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orderLabel.ForeColor = System.Drawing.Color.Navy
        Me.orderLabel.Location = New System.Drawing.Point(18, 208)
        Me.orderLabel.Name = "orderLabel"
        Me.orderLabel.Padding = New System.Windows.Forms.Padding(0, 10, 170, 0)
        Me.orderLabel.Size = New System.Drawing.Size(399, 60)
        Me.orderLabel.TabIndex = 20
        Me.orderLabel.Tag = ""
        Me.orderLabel.Text = " Text To Find   "
        '
        'UserLabel
        '
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.ForeColor = System.Drawing.Color.Navy
        Me.UserLabel.Location = New System.Drawing.Point(18, 81)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.UserLabel.Size = New System.Drawing.Size(399, 49)
        Me.UserLabel.TabIndex = 35
        Me.UserLabel.Tag = "This Field is renamable in setup"
        Me.UserLabel.Text = " Sales Person"
        Me.UserLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(18, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 0, 170, 0)
        Me.Label4.Size = New System.Drawing.Size(399, 49)
        Me.Label4.TabIndex = 37
        Me.Label4.Tag = ""
        Me.Label4.Text = "   Payment "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel5.BackgroundImage = My.Resources.Resources.butbarB3
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.FindTopLabel)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(698, 36)
        Me.Panel5.TabIndex = 71
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.BackgroundImage = My.Resources.Resources.buthelp
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(625, 4)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 28)
        Me.Button2.TabIndex = 34
        Me.Button2.TabStop = False
        Me.Button2.Tag = "Click to bring up help files"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.BackgroundImage = My.Resources.Resources.butexit
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(654, 4)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 28)
        Me.Button1.TabIndex = 33
        Me.Button1.TabStop = False
        Me.Button1.Tag = "Click to exit screen"
        Me.Button1.Text = "    X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FindTopLabel
        '
        Me.FindTopLabel.BackColor = System.Drawing.Color.Transparent
        Me.FindTopLabel.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindTopLabel.ForeColor = System.Drawing.Color.Indigo
        Me.FindTopLabel.Location = New System.Drawing.Point(101, 4)
        Me.FindTopLabel.Name = "FindTopLabel"
        Me.FindTopLabel.Size = New System.Drawing.Size(487, 28)
        Me.FindTopLabel.TabIndex = 32
        Me.FindTopLabel.Text = "List Orders "
        Me.FindTopLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LoadingLabel
        '
        Me.LoadingLabel.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.LoadingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoadingLabel.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadingLabel.Location = New System.Drawing.Point(256, 265)
        Me.LoadingLabel.Name = "LoadingLabel"
        Me.LoadingLabel.Size = New System.Drawing.Size(467, 68)
        Me.LoadingLabel.TabIndex = 24
        Me.LoadingLabel.Text = "Loading Orders"
        Me.LoadingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadingLabel.Visible = False
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.toppanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.toppanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.toppanel.Controls.Add(Me.topbutpanel)
        Me.toppanel.Controls.Add(Me.Label2)
        Me.toppanel.Controls.Add(Me.toplabel)
        Me.toppanel.Controls.Add(Me.countLabel)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1008, 42)
        Me.toppanel.TabIndex = 0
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
        Me.helpBut.TabIndex = 23
        Me.helpBut.TabStop = False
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
        Me.tmaxbut.TabStop = False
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
        Me.texitbut.TabIndex = 2
        Me.texitbut.TabStop = False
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
        Me.Tminbut.TabIndex = 0
        Me.Tminbut.TabStop = False
        Me.Tminbut.Tag = "Click to minimze to windows toolbar"
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Indigo
        Me.Label2.Location = New System.Drawing.Point(8, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 28)
        Me.Label2.TabIndex = 60
        Me.Label2.Tag = "List Legend for markers."
        Me.Label2.Text = "# = Linked to another Account." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "< = Part Filled Amou" & _
            "nt Removed."
        '
        'toplabel
        '
        Me.toplabel.BackColor = System.Drawing.Color.Transparent
        Me.toplabel.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toplabel.ForeColor = System.Drawing.Color.Indigo
        Me.toplabel.Location = New System.Drawing.Point(152, 0)
        Me.toplabel.Name = "toplabel"
        Me.toplabel.Size = New System.Drawing.Size(675, 42)
        Me.toplabel.TabIndex = 2
        Me.toplabel.Text = "List Orders Screen"
        Me.toplabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'countLabel
        '
        Me.countLabel.BackColor = System.Drawing.Color.Transparent
        Me.countLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countLabel.ForeColor = System.Drawing.Color.Indigo
        Me.countLabel.Location = New System.Drawing.Point(824, 13)
        Me.countLabel.Name = "countLabel"
        Me.countLabel.Size = New System.Drawing.Size(58, 20)
        Me.countLabel.TabIndex = 61
        Me.countLabel.Text = "00000"
        '
        'totalPanel
        '
        Me.totalPanel.BackColor = System.Drawing.Color.LightSkyBlue
        Me.totalPanel.BackgroundImage = CType(resources.GetObject("totalPanel.BackgroundImage"), System.Drawing.Image)
        Me.totalPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.totalPanel.Controls.Add(Me.extotLabel)
        Me.totalPanel.Controls.Add(Me.Label20)
        Me.totalPanel.Controls.Add(Me.taxLabel)
        Me.totalPanel.Controls.Add(Me.Label14)
        Me.totalPanel.Controls.Add(Me.PHBox)
        Me.totalPanel.Controls.Add(Me.Mobbox)
        Me.totalPanel.Controls.Add(Me.taggedbut)
        Me.totalPanel.Controls.Add(Me.nottagbut)
        Me.totalPanel.Controls.Add(Me.PaidLabel)
        Me.totalPanel.Controls.Add(Me.NotPaidLabel)
        Me.totalPanel.Controls.Add(Me.totLabel)
        Me.totalPanel.Controls.Add(Me.Label5)
        Me.totalPanel.Controls.Add(Me.Label7)
        Me.totalPanel.Controls.Add(Me.Label6)
        Me.totalPanel.Controls.Add(Me.Label19)
        Me.totalPanel.Controls.Add(Me.Label16)
        Me.totalPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.totalPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalPanel.Location = New System.Drawing.Point(0, 518)
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New System.Drawing.Size(1008, 54)
        Me.totalPanel.TabIndex = 3
        '
        'extotLabel
        '
        Me.extotLabel.BackColor = System.Drawing.Color.Lavender
        Me.extotLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.extotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extotLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.extotLabel.Location = New System.Drawing.Point(745, 25)
        Me.extotLabel.Name = "extotLabel"
        Me.extotLabel.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.extotLabel.Size = New System.Drawing.Size(120, 20)
        Me.extotLabel.TabIndex = 13
        Me.extotLabel.Tag = "Price / Availability forms Totals are Not included  '** Unless Tagged **'"
        Me.extotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SeaGreen
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(745, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 16)
        Me.Label20.TabIndex = 14
        Me.Label20.Tag = "Price / Availability forms Totals are Not included '** Unless Tagged **'"
        Me.Label20.Text = "Ex-Tax Total"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'taxLabel
        '
        Me.taxLabel.BackColor = System.Drawing.Color.Lavender
        Me.taxLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.taxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.taxLabel.Location = New System.Drawing.Point(634, 25)
        Me.taxLabel.Name = "taxLabel"
        Me.taxLabel.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.taxLabel.Size = New System.Drawing.Size(105, 20)
        Me.taxLabel.TabIndex = 11
        Me.taxLabel.Tag = "Price / Availability forms Totals are Not included  '** Unless Tagged **'"
        Me.taxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.MediumOrchid
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(634, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 16)
        Me.Label14.TabIndex = 12
        Me.Label14.Tag = "Price / Availability forms Totals are Not included '** Unless Tagged **'"
        Me.Label14.Text = "Tax Total"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PHBox
        '
        Me.PHBox.BackColor = System.Drawing.Color.Lavender
        Me.PHBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PHBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PHBox.Location = New System.Drawing.Point(12, 25)
        Me.PHBox.Name = "PHBox"
        Me.PHBox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.PHBox.Size = New System.Drawing.Size(115, 20)
        Me.PHBox.TabIndex = 8
        Me.PHBox.Tag = "Double Click to Dial Number."
        Me.PHBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mobbox
        '
        Me.Mobbox.BackColor = System.Drawing.Color.Lavender
        Me.Mobbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mobbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mobbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Mobbox.Location = New System.Drawing.Point(137, 25)
        Me.Mobbox.Name = "Mobbox"
        Me.Mobbox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Mobbox.Size = New System.Drawing.Size(117, 20)
        Me.Mobbox.TabIndex = 7
        Me.Mobbox.Tag = "Double Click to Dial Number."
        Me.Mobbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'taggedbut
        '
        Me.taggedbut.BackColor = System.Drawing.Color.Transparent
        Me.taggedbut.BackgroundImage = CType(resources.GetObject("taggedbut.BackgroundImage"), System.Drawing.Image)
        Me.taggedbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.taggedbut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.taggedbut.FlatAppearance.BorderSize = 0
        Me.taggedbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.taggedbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.taggedbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.taggedbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taggedbut.ForeColor = System.Drawing.Color.Navy
        Me.taggedbut.Location = New System.Drawing.Point(274, 9)
        Me.taggedbut.Name = "taggedbut"
        Me.taggedbut.Size = New System.Drawing.Size(66, 36)
        Me.taggedbut.TabIndex = 0
        Me.taggedbut.Tag = "This button shows the total of all tagged transactions in the total boxes to the " & _
            "right  in yellow."
        Me.taggedbut.Text = "&Tagged"
        Me.taggedbut.UseVisualStyleBackColor = False
        '
        'nottagbut
        '
        Me.nottagbut.BackColor = System.Drawing.Color.Transparent
        Me.nottagbut.BackgroundImage = CType(resources.GetObject("nottagbut.BackgroundImage"), System.Drawing.Image)
        Me.nottagbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nottagbut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.nottagbut.FlatAppearance.BorderSize = 0
        Me.nottagbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.nottagbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.nottagbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nottagbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nottagbut.ForeColor = System.Drawing.Color.Navy
        Me.nottagbut.Location = New System.Drawing.Point(341, 9)
        Me.nottagbut.Name = "nottagbut"
        Me.nottagbut.Size = New System.Drawing.Size(66, 36)
        Me.nottagbut.TabIndex = 1
        Me.nottagbut.Tag = "This button shows the total of All listed transactions in grey to the right."
        Me.nottagbut.Text = "All Liste&d"
        Me.nottagbut.UseVisualStyleBackColor = False
        '
        'PaidLabel
        '
        Me.PaidLabel.BackColor = System.Drawing.Color.Lavender
        Me.PaidLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PaidLabel.Location = New System.Drawing.Point(517, 25)
        Me.PaidLabel.Name = "PaidLabel"
        Me.PaidLabel.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.PaidLabel.Size = New System.Drawing.Size(111, 20)
        Me.PaidLabel.TabIndex = 2
        Me.PaidLabel.Tag = "Total Finalised listed.  '*** Note: Price and Availability forms Totals are Not i" & _
            "ncluded."
        Me.PaidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NotPaidLabel
        '
        Me.NotPaidLabel.BackColor = System.Drawing.Color.Lavender
        Me.NotPaidLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NotPaidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotPaidLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NotPaidLabel.Location = New System.Drawing.Point(411, 25)
        Me.NotPaidLabel.Name = "NotPaidLabel"
        Me.NotPaidLabel.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.NotPaidLabel.Size = New System.Drawing.Size(100, 20)
        Me.NotPaidLabel.TabIndex = 1
        Me.NotPaidLabel.Tag = "Total Pending listed.  '*** Note: Price and Availability forms Totals are Not inc" & _
            "luded."
        Me.NotPaidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'totLabel
        '
        Me.totLabel.BackColor = System.Drawing.Color.Lavender
        Me.totLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.totLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totLabel.Location = New System.Drawing.Point(871, 25)
        Me.totLabel.Name = "totLabel"
        Me.totLabel.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.totLabel.Size = New System.Drawing.Size(120, 20)
        Me.totLabel.TabIndex = 0
        Me.totLabel.Tag = "Price / Availability forms Totals are Not included  '** Unless Tagged **'"
        Me.totLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(871, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Tag = "Price / Availability forms Totals are Not included '** Unless Tagged **'"
        Me.Label5.Text = "Inc-Tax Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Firebrick
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(411, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Tag = "Total Pending listed.  '*** Note: Price and Availability forms Totals are Not inc" & _
            "luded."
        Me.Label7.Text = "Pending"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DimGray
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(517, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Tag = "Total Finalised listed.  '*** Note: Price and Availability forms Totals are Not i" & _
            "ncluded."
        Me.Label6.Text = "Finalised"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(137, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 16)
        Me.Label19.TabIndex = 10
        Me.Label19.Tag = ""
        Me.Label19.Text = "Mobile"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(13, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Tag = ""
        Me.Label16.Text = "Phone"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'listPanel
        '
        Me.listPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.listPanel.BackgroundImage = CType(resources.GetObject("listPanel.BackgroundImage"), System.Drawing.Image)
        Me.listPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.listPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listPanel.Controls.Add(Me.printEmailSelbut)
        Me.listPanel.Controls.Add(Me.delInvBut)
        Me.listPanel.Controls.Add(Me.copyIvBut)
        Me.listPanel.Controls.Add(Me.newIvBut)
        Me.listPanel.Controls.Add(Me.Label13)
        Me.listPanel.Controls.Add(Me.Label3)
        Me.listPanel.Controls.Add(Me.AllActBut)
        Me.listPanel.Controls.Add(Me.salesbut)
        Me.listPanel.Controls.Add(Me.OneActBut)
        Me.listPanel.Controls.Add(Me.showbut)
        Me.listPanel.Controls.Add(Me.exitbut)
        Me.listPanel.Controls.Add(Me.chokbut)
        Me.listPanel.Controls.Add(Me.exitchbut)
        Me.listPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.listPanel.Location = New System.Drawing.Point(0, 572)
        Me.listPanel.Name = "listPanel"
        Me.listPanel.Size = New System.Drawing.Size(1008, 74)
        Me.listPanel.TabIndex = 1
        '
        'printEmailSelbut
        '
        Me.printEmailSelbut.BackColor = System.Drawing.Color.Transparent
        Me.printEmailSelbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.printEmailSelbut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.printEmailSelbut.FlatAppearance.BorderSize = 0
        Me.printEmailSelbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.printEmailSelbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.printEmailSelbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printEmailSelbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printEmailSelbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.printEmailSelbut.Image = CType(resources.GetObject("printEmailSelbut.Image"), System.Drawing.Image)
        Me.printEmailSelbut.Location = New System.Drawing.Point(209, 4)
        Me.printEmailSelbut.Name = "printEmailSelbut"
        Me.printEmailSelbut.Size = New System.Drawing.Size(95, 63)
        Me.printEmailSelbut.TabIndex = 53
        Me.printEmailSelbut.Tag = "Click to Print OR Email From the pop up menu."
        Me.printEmailSelbut.Text = "Print Men&u"
        Me.printEmailSelbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.printEmailSelbut.UseCompatibleTextRendering = True
        Me.printEmailSelbut.UseVisualStyleBackColor = False
        '
        'delInvBut
        '
        Me.delInvBut.BackColor = System.Drawing.Color.Transparent
        Me.delInvBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delInvBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.delInvBut.FlatAppearance.BorderSize = 0
        Me.delInvBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.delInvBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.delInvBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delInvBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delInvBut.ForeColor = System.Drawing.Color.Navy
        Me.delInvBut.Image = CType(resources.GetObject("delInvBut.Image"), System.Drawing.Image)
        Me.delInvBut.Location = New System.Drawing.Point(860, 4)
        Me.delInvBut.Name = "delInvBut"
        Me.delInvBut.Size = New System.Drawing.Size(95, 63)
        Me.delInvBut.TabIndex = 52
        Me.delInvBut.Tag = "Click to Delete the Order Highlighted."
        Me.delInvBut.Text = "&Delete Order"
        Me.delInvBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.delInvBut.UseVisualStyleBackColor = False
        '
        'copyIvBut
        '
        Me.copyIvBut.BackColor = System.Drawing.Color.Transparent
        Me.copyIvBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.copyIvBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.copyIvBut.FlatAppearance.BorderSize = 0
        Me.copyIvBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.copyIvBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.copyIvBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.copyIvBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyIvBut.ForeColor = System.Drawing.Color.Navy
        Me.copyIvBut.Image = CType(resources.GetObject("copyIvBut.Image"), System.Drawing.Image)
        Me.copyIvBut.Location = New System.Drawing.Point(759, 4)
        Me.copyIvBut.Name = "copyIvBut"
        Me.copyIvBut.Size = New System.Drawing.Size(95, 63)
        Me.copyIvBut.TabIndex = 51
        Me.copyIvBut.Tag = "Click to Copy the Order Highlighted to the next free Order in the current book."
        Me.copyIvBut.Text = "Copy Order"
        Me.copyIvBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.copyIvBut.UseVisualStyleBackColor = False
        '
        'newIvBut
        '
        Me.newIvBut.BackColor = System.Drawing.Color.Transparent
        Me.newIvBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.newIvBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.newIvBut.FlatAppearance.BorderSize = 0
        Me.newIvBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.newIvBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.newIvBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.newIvBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newIvBut.ForeColor = System.Drawing.Color.Navy
        Me.newIvBut.Image = CType(resources.GetObject("newIvBut.Image"), System.Drawing.Image)
        Me.newIvBut.Location = New System.Drawing.Point(658, 4)
        Me.newIvBut.Name = "newIvBut"
        Me.newIvBut.Size = New System.Drawing.Size(95, 63)
        Me.newIvBut.TabIndex = 50
        Me.newIvBut.Tag = "Click to Show the Supplier list and or Start a New Order.  "
        Me.newIvBut.Text = "&New Order"
        Me.newIvBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.newIvBut.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(642, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(5, 74)
        Me.Label13.TabIndex = 48
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(417, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(5, 74)
        Me.Label3.TabIndex = 47
        '
        'AllActBut
        '
        Me.AllActBut.BackColor = System.Drawing.Color.Transparent
        Me.AllActBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AllActBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.AllActBut.FlatAppearance.BorderSize = 0
        Me.AllActBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.AllActBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.AllActBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllActBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllActBut.ForeColor = System.Drawing.Color.Navy
        Me.AllActBut.Image = CType(resources.GetObject("AllActBut.Image"), System.Drawing.Image)
        Me.AllActBut.Location = New System.Drawing.Point(434, 4)
        Me.AllActBut.Name = "AllActBut"
        Me.AllActBut.Size = New System.Drawing.Size(95, 63)
        Me.AllActBut.TabIndex = 0
        Me.AllActBut.Tag = "Click to load Orders for All Suppliers or Find sub groups."
        Me.AllActBut.Text = "&All Supplier"
        Me.AllActBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AllActBut.UseVisualStyleBackColor = False
        '
        'salesbut
        '
        Me.salesbut.BackColor = System.Drawing.Color.Transparent
        Me.salesbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.salesbut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.salesbut.FlatAppearance.BorderSize = 0
        Me.salesbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.salesbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.salesbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salesbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesbut.ForeColor = System.Drawing.Color.Navy
        Me.salesbut.Image = CType(resources.GetObject("salesbut.Image"), System.Drawing.Image)
        Me.salesbut.Location = New System.Drawing.Point(310, 4)
        Me.salesbut.Name = "salesbut"
        Me.salesbut.Size = New System.Drawing.Size(95, 63)
        Me.salesbut.TabIndex = 6
        Me.salesbut.Tag = "Click to show Sales History for all or selected, listing items on the Orders.  "
        Me.salesbut.Text = "&Purchases"
        Me.salesbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.salesbut.UseVisualStyleBackColor = False
        '
        'OneActBut
        '
        Me.OneActBut.BackColor = System.Drawing.Color.Transparent
        Me.OneActBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OneActBut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.OneActBut.FlatAppearance.BorderSize = 0
        Me.OneActBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.OneActBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.OneActBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OneActBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OneActBut.ForeColor = System.Drawing.Color.Navy
        Me.OneActBut.Image = CType(resources.GetObject("OneActBut.Image"), System.Drawing.Image)
        Me.OneActBut.Location = New System.Drawing.Point(535, 4)
        Me.OneActBut.Name = "OneActBut"
        Me.OneActBut.Size = New System.Drawing.Size(95, 63)
        Me.OneActBut.TabIndex = 1
        Me.OneActBut.Tag = "Click to load Orders for One Supplier or Find sub groups."
        Me.OneActBut.Text = "&1 Supplier"
        Me.OneActBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OneActBut.UseVisualStyleBackColor = False
        '
        'showbut
        '
        Me.showbut.BackColor = System.Drawing.Color.Transparent
        Me.showbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.showbut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.showbut.FlatAppearance.BorderSize = 0
        Me.showbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.showbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.showbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.showbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showbut.ForeColor = System.Drawing.Color.Navy
        Me.showbut.Image = CType(resources.GetObject("showbut.Image"), System.Drawing.Image)
        Me.showbut.Location = New System.Drawing.Point(108, 4)
        Me.showbut.Name = "showbut"
        Me.showbut.Size = New System.Drawing.Size(95, 63)
        Me.showbut.TabIndex = 3
        Me.showbut.Tag = "Click to Show the Order Highlighted and or Edit."
        Me.showbut.Text = "&Order Show"
        Me.showbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.showbut.UseVisualStyleBackColor = False
        '
        'exitbut
        '
        Me.exitbut.BackColor = System.Drawing.Color.Transparent
        Me.exitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exitbut.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.exitbut.FlatAppearance.BorderSize = 0
        Me.exitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CornflowerBlue
        Me.exitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.exitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitbut.ForeColor = System.Drawing.Color.Navy
        Me.exitbut.Image = CType(resources.GetObject("exitbut.Image"), System.Drawing.Image)
        Me.exitbut.Location = New System.Drawing.Point(7, 4)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(95, 63)
        Me.exitbut.TabIndex = 7
        Me.exitbut.Tag = "Click to exit Order list."
        Me.exitbut.Text = "E&xit"
        Me.exitbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.exitbut.UseVisualStyleBackColor = False
        '
        'chokbut
        '
        Me.chokbut.Image = CType(resources.GetObject("chokbut.Image"), System.Drawing.Image)
        Me.chokbut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chokbut.Location = New System.Drawing.Point(620, 266)
        Me.chokbut.Name = "chokbut"
        Me.chokbut.Size = New System.Drawing.Size(65, 61)
        Me.chokbut.TabIndex = 11
        Me.chokbut.Tag = "&Ok"
        Me.chokbut.Text = "&Ok  "
        Me.chokbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'exitchbut
        '
        Me.exitchbut.Image = CType(resources.GetObject("exitchbut.Image"), System.Drawing.Image)
        Me.exitchbut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.exitchbut.Location = New System.Drawing.Point(329, 266)
        Me.exitchbut.Name = "exitchbut"
        Me.exitchbut.Size = New System.Drawing.Size(65, 61)
        Me.exitchbut.TabIndex = 12
        Me.exitchbut.Text = "E&xit"
        Me.exitchbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'printBut
        '
        Me.printBut.BackColor = System.Drawing.Color.Transparent
        Me.printBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.printBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.printBut.FlatAppearance.BorderSize = 0
        Me.printBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.printBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.printBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.printBut.Image = CType(resources.GetObject("printBut.Image"), System.Drawing.Image)
        Me.printBut.Location = New System.Drawing.Point(16, 12)
        Me.printBut.Name = "printBut"
        Me.printBut.Size = New System.Drawing.Size(88, 68)
        Me.printBut.TabIndex = 5
        Me.printBut.Tag = "Click to print in a list, all or selected items, as listed by the way the list is " & _
            "sorted. "
        Me.printBut.Text = "&Print List or Selected List"
        Me.printBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.printBut.UseVisualStyleBackColor = False
        '
        'botpanel
        '
        Me.botpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.botpanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.botpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botpanel.Controls.Add(Me.helpbox)
        Me.botpanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botpanel.Location = New System.Drawing.Point(0, 646)
        Me.botpanel.Name = "botpanel"
        Me.botpanel.Size = New System.Drawing.Size(1008, 38)
        Me.botpanel.TabIndex = 12
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Transparent
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.Indigo
        Me.helpbox.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.helpbox.Location = New System.Drawing.Point(13, 10)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(985, 19)
        Me.helpbox.TabIndex = 0
        Me.helpbox.Tag = "Northwind Software  0400000000          info@northwind.example"
        Me.helpbox.Text = "Northwind Software  0400000000 "
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'howToLabel
        '
        Me.howToLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.howToLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.howToLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.howToLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.howToLabel.Image = CType(resources.GetObject("howToLabel.Image"), System.Drawing.Image)
        Me.howToLabel.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.howToLabel.Location = New System.Drawing.Point(418, 409)
        Me.howToLabel.Name = "howToLabel"
        Me.howToLabel.Size = New System.Drawing.Size(230, 159)
        Me.howToLabel.TabIndex = 26
        Me.howToLabel.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FOR FIRST TIME USERS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "To find and list your Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press 1 of the 2 Buttons below !" & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10)
        Me.howToLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'openSBarBut
        '
        Me.openSBarBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.openSBarBut.BackColor = System.Drawing.Color.Transparent
        Me.openSBarBut.FlatAppearance.BorderSize = 0
        Me.openSBarBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openSBarBut.Image = CType(resources.GetObject("openSBarBut.Image"), System.Drawing.Image)
        Me.openSBarBut.Location = New System.Drawing.Point(952, 272)
        Me.openSBarBut.Name = "openSBarBut"
        Me.openSBarBut.Size = New System.Drawing.Size(34, 34)
        Me.openSBarBut.TabIndex = 29
        Me.openSBarBut.TabStop = False
        Me.openSBarBut.UseVisualStyleBackColor = False
        '
        'scrollPanel
        '
        Me.scrollPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.scrollPanel.Size = New System.Drawing.Size(53, 476)
        Me.scrollPanel.TabIndex = 28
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
        Me.LeftBut.Location = New System.Drawing.Point(0, 264)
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
        Me.PDnBut.Location = New System.Drawing.Point(0, 317)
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
        Me.DnBut.Location = New System.Drawing.Point(0, 370)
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
        Me.PBotBut.Location = New System.Drawing.Point(0, 423)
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
        'PriEmlPanel
        '
        Me.PriEmlPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PriEmlPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PriEmlPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriEmlPanel.Controls.Add(Me.emailSelBut)
        Me.PriEmlPanel.Controls.Add(Me.printSelbut)
        Me.PriEmlPanel.Controls.Add(Me.Label11)
        Me.PriEmlPanel.Controls.Add(Me.printBut)
        Me.PriEmlPanel.Location = New System.Drawing.Point(90, 468)
        Me.PriEmlPanel.Name = "PriEmlPanel"
        Me.PriEmlPanel.Size = New System.Drawing.Size(326, 100)
        Me.PriEmlPanel.TabIndex = 81
        Me.PriEmlPanel.Visible = False
        '
        'emailSelBut
        '
        Me.emailSelBut.BackColor = System.Drawing.Color.Transparent
        Me.emailSelBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.emailSelBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.emailSelBut.FlatAppearance.BorderSize = 0
        Me.emailSelBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.emailSelBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.emailSelBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.emailSelBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailSelBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.emailSelBut.Image = CType(resources.GetObject("emailSelBut.Image"), System.Drawing.Image)
        Me.emailSelBut.Location = New System.Drawing.Point(220, 12)
        Me.emailSelBut.Name = "emailSelBut"
        Me.emailSelBut.Size = New System.Drawing.Size(88, 68)
        Me.emailSelBut.TabIndex = 3
        Me.emailSelBut.Tag = "Click to Email  selected Orders. "
        Me.emailSelBut.Text = "Selected  Orders E&mail"
        Me.emailSelBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.emailSelBut.UseCompatibleTextRendering = True
        Me.emailSelBut.UseVisualStyleBackColor = False
        '
        'printSelbut
        '
        Me.printSelbut.BackColor = System.Drawing.Color.Transparent
        Me.printSelbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.printSelbut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.printSelbut.FlatAppearance.BorderSize = 0
        Me.printSelbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.printSelbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.printSelbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printSelbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printSelbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.printSelbut.Image = CType(resources.GetObject("printSelbut.Image"), System.Drawing.Image)
        Me.printSelbut.Location = New System.Drawing.Point(118, 12)
        Me.printSelbut.Name = "printSelbut"
        Me.printSelbut.Size = New System.Drawing.Size(88, 68)
        Me.printSelbut.TabIndex = 2
        Me.printSelbut.Tag = "Click to print  selected Orders. "
        Me.printSelbut.Text = "&Selected Orders Print"
        Me.printSelbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.printSelbut.UseCompatibleTextRendering = True
        Me.printSelbut.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(84, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Click Print Menu button again to hide."
        '
        'emailsendlable
        '
        Me.emailsendlable.BackColor = System.Drawing.Color.LawnGreen
        Me.emailsendlable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emailsendlable.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailsendlable.Location = New System.Drawing.Point(314, 283)
        Me.emailsendlable.Name = "emailsendlable"
        Me.emailsendlable.Size = New System.Drawing.Size(381, 119)
        Me.emailsendlable.TabIndex = 82
        Me.emailsendlable.Text = "Sending Email"
        Me.emailsendlable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.emailsendlable.Visible = False
        '
        'listForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 684)
        Me.ControlBox = False
        Me.Controls.Add(Me.newIvListPanel)
        Me.Controls.Add(Me.emailsendlable)
        Me.Controls.Add(Me.PriEmlPanel)
        Me.Controls.Add(Me.LoadingLabel)
        Me.Controls.Add(Me.openSBarBut)
        Me.Controls.Add(Me.howToLabel)
        Me.Controls.Add(Me.Listall)
        Me.Controls.Add(Me.scrollPanel)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.totalPanel)
        Me.Controls.Add(Me.listPanel)
        Me.Controls.Add(Me.botpanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(150, 150)
        Me.Name = "listForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.newIvListPanel.ResumeLayout(False)
        Me.newIvListPanel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.toppanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        Me.totalPanel.ResumeLayout(False)
        Me.listPanel.ResumeLayout(False)
        Me.botpanel.ResumeLayout(False)
        Me.scrollPanel.ResumeLayout(False)
        Me.PriEmlPanel.ResumeLayout(False)
        Me.PriEmlPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class barListForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(barListForm))
        Me.barList = New System.Windows.Forms.ListView()
        Me.recnumCol = New System.Windows.Forms.ColumnHeader()
        Me.barcol = New System.Windows.Forms.ColumnHeader()
        Me.desCol = New System.Windows.Forms.ColumnHeader()
        Me.Catalogcol = New System.Windows.Forms.ColumnHeader()
        Me.QTYCol = New System.Windows.Forms.ColumnHeader()
        Me.botPanel = New System.Windows.Forms.Panel()
        Me.helpbox = New System.Windows.Forms.Label()
        Me.topPanel = New System.Windows.Forms.Panel()
        Me.topbutpanel = New System.Windows.Forms.Panel()
        Me.tmaxbut = New System.Windows.Forms.Button()
        Me.texitbut = New System.Windows.Forms.Button()
        Me.helpBut = New System.Windows.Forms.Button()
        Me.topLabel = New System.Windows.Forms.Label()
        Me.ButPanel = New System.Windows.Forms.Panel()
        Me.PrintBut = New System.Windows.Forms.Button()
        Me.setupBut = New System.Windows.Forms.Button()
        Me.QtyBut = New System.Windows.Forms.Button()
        Me.selectallBut = New System.Windows.Forms.Button()
        Me.Donebut = New System.Windows.Forms.Button()
        Me.botPanel.SuspendLayout()
        Me.topPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.ButPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'barList
        '
        Me.barList.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.barList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.recnumCol, Me.barcol, Me.desCol, Me.Catalogcol, Me.QTYCol})
        Me.barList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.barList.FullRowSelect = True
        Me.barList.GridLines = True
        Me.barList.HideSelection = False
        Me.barList.Location = New System.Drawing.Point(0, 36)
        Me.barList.MultiSelect = False
        Me.barList.Name = "barList"
        Me.barList.Size = New System.Drawing.Size(768, 431)
        Me.barList.TabIndex = 74
        Me.barList.Tag = " To Sort list click on the column header. "
        Me.barList.UseCompatibleStateImageBehavior = False
        Me.barList.View = System.Windows.Forms.View.Details
        Me.barList.VirtualMode = True
        '
        'recnumCol
        '
        Me.recnumCol.Text = "*No."
        Me.recnumCol.Width = 40
        '
        'barcol
        '
        Me.barcol.Text = "    Part/barcode"
        Me.barcol.Width = 125
        '
        'desCol
        '
        Me.desCol.Text = "    Description"
        Me.desCol.Width = 335
        '
        'Catalogcol
        '
        Me.Catalogcol.Text = "    Catalogue"
        Me.Catalogcol.Width = 165
        '
        'QTYCol
        '
        Me.QTYCol.Text = "   Qty."
        Me.QTYCol.Width = 80
        '
        'botPanel
        '
        Me.botPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.botPanel.BackgroundImage = My.Resources.Resources.butbarB3
        Me.botPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botPanel.Controls.Add(Me.helpbox)
        Me.botPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botPanel.Location = New System.Drawing.Point(0, 546)
        Me.botPanel.Name = "botPanel"
        Me.botPanel.Size = New System.Drawing.Size(768, 32)
        Me.botPanel.TabIndex = 75
        '
        'helpbox
        '
        Me.helpbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpbox.BackColor = System.Drawing.Color.Transparent
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.Indigo
        Me.helpbox.Location = New System.Drawing.Point(12, 8)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(742, 18)
        Me.helpbox.TabIndex = 50
        Me.helpbox.Text = "Help Box"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.topPanel.Size = New System.Drawing.Size(768, 36)
        Me.topPanel.TabIndex = 76
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Location = New System.Drawing.Point(668, 5)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(86, 28)
        Me.topbutpanel.TabIndex = 58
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
        Me.tmaxbut.Location = New System.Drawing.Point(30, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.TabStop = False
        Me.tmaxbut.Tag = "Click to resize to default size. "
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
        Me.texitbut.Location = New System.Drawing.Point(58, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Click to exit back to Order."
        Me.texitbut.Text = "      X"
        Me.texitbut.UseVisualStyleBackColor = False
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
        Me.helpBut.Location = New System.Drawing.Point(2, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 71
        Me.helpBut.TabStop = False
        Me.helpBut.Tag = "Click to bring up help files."
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'topLabel
        '
        Me.topLabel.BackColor = System.Drawing.Color.Transparent
        Me.topLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.topLabel.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topLabel.ForeColor = System.Drawing.Color.Indigo
        Me.topLabel.Location = New System.Drawing.Point(0, 0)
        Me.topLabel.Name = "topLabel"
        Me.topLabel.Size = New System.Drawing.Size(662, 36)
        Me.topLabel.TabIndex = 6
        Me.topLabel.Text = "PRINT BARCODE LIST"
        Me.topLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButPanel
        '
        Me.ButPanel.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ButPanel.BackgroundImage = CType(resources.GetObject("ButPanel.BackgroundImage"), System.Drawing.Image)
        Me.ButPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButPanel.Controls.Add(Me.PrintBut)
        Me.ButPanel.Controls.Add(Me.setupBut)
        Me.ButPanel.Controls.Add(Me.QtyBut)
        Me.ButPanel.Controls.Add(Me.selectallBut)
        Me.ButPanel.Controls.Add(Me.Donebut)
        Me.ButPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButPanel.Location = New System.Drawing.Point(0, 467)
        Me.ButPanel.Name = "ButPanel"
        Me.ButPanel.Size = New System.Drawing.Size(768, 79)
        Me.ButPanel.TabIndex = 77
        '
        'PrintBut
        '
        Me.PrintBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintBut.BackColor = System.Drawing.Color.Transparent
        Me.PrintBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.PrintBut.FlatAppearance.BorderSize = 0
        Me.PrintBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.PrintBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PrintBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PrintBut.Image = CType(resources.GetObject("PrintBut.Image"), System.Drawing.Image)
        Me.PrintBut.Location = New System.Drawing.Point(320, 7)
        Me.PrintBut.Name = "PrintBut"
        Me.PrintBut.Size = New System.Drawing.Size(127, 66)
        Me.PrintBut.TabIndex = 73
        Me.PrintBut.Tag = "Click to Print Barcode Stickers for all highlighted parts times there quantity."
        Me.PrintBut.Text = "Quick &Print Selected"
        Me.PrintBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PrintBut.UseVisualStyleBackColor = False
        '
        'setupBut
        '
        Me.setupBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.setupBut.BackColor = System.Drawing.Color.Transparent
        Me.setupBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.setupBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.setupBut.FlatAppearance.BorderSize = 0
        Me.setupBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.setupBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.setupBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.setupBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setupBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.setupBut.Image = CType(resources.GetObject("setupBut.Image"), System.Drawing.Image)
        Me.setupBut.Location = New System.Drawing.Point(172, 7)
        Me.setupBut.Name = "setupBut"
        Me.setupBut.Size = New System.Drawing.Size(127, 66)
        Me.setupBut.TabIndex = 72
        Me.setupBut.Tag = "Click to Setup Sticker layouts and or print selected. "
        Me.setupBut.Text = "&Setup Layout && Print"
        Me.setupBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.setupBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.setupBut.UseVisualStyleBackColor = False
        '
        'QtyBut
        '
        Me.QtyBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.QtyBut.BackColor = System.Drawing.Color.Transparent
        Me.QtyBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.QtyBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.QtyBut.FlatAppearance.BorderSize = 0
        Me.QtyBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.QtyBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.QtyBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QtyBut.Image = CType(resources.GetObject("QtyBut.Image"), System.Drawing.Image)
        Me.QtyBut.Location = New System.Drawing.Point(616, 7)
        Me.QtyBut.Name = "QtyBut"
        Me.QtyBut.Size = New System.Drawing.Size(127, 66)
        Me.QtyBut.TabIndex = 70
        Me.QtyBut.Tag = "Click to change Quantity of Barcode Sticker to print on all hilighted items."
        Me.QtyBut.Text = "&Change Quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " On Selected"
        Me.QtyBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QtyBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.QtyBut.UseVisualStyleBackColor = False
        '
        'selectallBut
        '
        Me.selectallBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.selectallBut.BackColor = System.Drawing.Color.Transparent
        Me.selectallBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selectallBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.selectallBut.FlatAppearance.BorderSize = 0
        Me.selectallBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.selectallBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.selectallBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.selectallBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectallBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.selectallBut.Image = CType(resources.GetObject("selectallBut.Image"), System.Drawing.Image)
        Me.selectallBut.Location = New System.Drawing.Point(468, 7)
        Me.selectallBut.Name = "selectallBut"
        Me.selectallBut.Size = New System.Drawing.Size(127, 66)
        Me.selectallBut.TabIndex = 69
        Me.selectallBut.Tag = "Click to Highlight All listed."
        Me.selectallBut.Text = "&Select All"
        Me.selectallBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.selectallBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.selectallBut.UseVisualStyleBackColor = False
        '
        'Donebut
        '
        Me.Donebut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Donebut.BackColor = System.Drawing.Color.Transparent
        Me.Donebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Donebut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Donebut.FlatAppearance.BorderSize = 0
        Me.Donebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Donebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.Donebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Donebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Donebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Donebut.Image = CType(resources.GetObject("Donebut.Image"), System.Drawing.Image)
        Me.Donebut.Location = New System.Drawing.Point(24, 7)
        Me.Donebut.Name = "Donebut"
        Me.Donebut.Size = New System.Drawing.Size(127, 66)
        Me.Donebut.TabIndex = 68
        Me.Donebut.Tag = "Click to exit back to Order."
        Me.Donebut.Text = "Done E&xit"
        Me.Donebut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Donebut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Donebut.UseVisualStyleBackColor = False
        '
        'barListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(768, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.barList)
        Me.Controls.Add(Me.ButPanel)
        Me.Controls.Add(Me.botPanel)
        Me.Controls.Add(Me.topPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(100, 100)
        Me.Name = "barListForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "barlistForm"
        Me.botPanel.ResumeLayout(False)
        Me.topPanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        Me.ButPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents barList As System.Windows.Forms.ListView
    Friend WithEvents barcol As System.Windows.Forms.ColumnHeader
    Friend WithEvents Catalogcol As System.Windows.Forms.ColumnHeader
    Friend WithEvents desCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents QTYCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents botPanel As System.Windows.Forms.Panel
    Friend WithEvents helpbox As System.Windows.Forms.Label
    Friend WithEvents topPanel As System.Windows.Forms.Panel
    Friend WithEvents topbutpanel As System.Windows.Forms.Panel
    Friend WithEvents tmaxbut As System.Windows.Forms.Button
    Friend WithEvents texitbut As System.Windows.Forms.Button
    Friend WithEvents helpBut As System.Windows.Forms.Button
    Friend WithEvents topLabel As System.Windows.Forms.Label
    Friend WithEvents ButPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintBut As System.Windows.Forms.Button
    Friend WithEvents setupBut As System.Windows.Forms.Button
    Friend WithEvents QtyBut As System.Windows.Forms.Button
    Friend WithEvents selectallBut As System.Windows.Forms.Button
    Friend WithEvents Donebut As System.Windows.Forms.Button
    Friend WithEvents recnumCol As System.Windows.Forms.ColumnHeader
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportForm))
        Me.exportPanel = New System.Windows.Forms.Panel()
        Me.countbox = New System.Windows.Forms.Label()
        Me.headck = New System.Windows.Forms.CheckBox()
        Me.TabOpt = New System.Windows.Forms.RadioButton()
        Me.commaOpt = New System.Windows.Forms.RadioButton()
        Me.browseBut = New System.Windows.Forms.Button()
        Me.fileTextBox = New System.Windows.Forms.TextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.doimportBut = New System.Windows.Forms.Button()
        Me.importExitBut = New System.Windows.Forms.Button()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.exportPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'exportPanel
        '
        Me.exportPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.exportPanel.BackgroundImage = CType(resources.GetObject("exportPanel.BackgroundImage"), System.Drawing.Image)
        Me.exportPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exportPanel.Controls.Add(Me.countbox)
        Me.exportPanel.Controls.Add(Me.headck)
        Me.exportPanel.Controls.Add(Me.TabOpt)
        Me.exportPanel.Controls.Add(Me.commaOpt)
        Me.exportPanel.Controls.Add(Me.browseBut)
        Me.exportPanel.Controls.Add(Me.fileTextBox)
        Me.exportPanel.Controls.Add(Me.Label143)
        Me.exportPanel.Controls.Add(Me.Label155)
        Me.exportPanel.Controls.Add(Me.doimportBut)
        Me.exportPanel.Controls.Add(Me.importExitBut)
        Me.exportPanel.Controls.Add(Me.Label156)
        Me.exportPanel.Controls.Add(Me.Label157)
        Me.exportPanel.Controls.Add(Me.Label158)
        Me.exportPanel.Controls.Add(Me.Label159)
        Me.exportPanel.Controls.Add(Me.Label160)
        Me.exportPanel.Controls.Add(Me.Label161)
        Me.exportPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.exportPanel.Location = New System.Drawing.Point(0, 0)
        Me.exportPanel.Name = "exportPanel"
        Me.exportPanel.Size = New System.Drawing.Size(477, 202)
        Me.exportPanel.TabIndex = 154
        '
        'countbox
        '
        Me.countbox.BackColor = System.Drawing.Color.Transparent
        Me.countbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.countbox.Location = New System.Drawing.Point(354, 106)
        Me.countbox.Name = "countbox"
        Me.countbox.Size = New System.Drawing.Size(101, 21)
        Me.countbox.TabIndex = 43
        Me.countbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'headck
        '
        Me.headck.AutoSize = True
        Me.headck.BackColor = System.Drawing.Color.Transparent
        Me.headck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headck.ForeColor = System.Drawing.Color.Navy
        Me.headck.Location = New System.Drawing.Point(151, 166)
        Me.headck.Name = "headck"
        Me.headck.Size = New System.Drawing.Size(116, 19)
        Me.headck.TabIndex = 41
        Me.headck.Tag = "If exporting it include headers in the Export file.  If importing it sets stock t" & _
    "o add to or overwrite quantities."
        Me.headck.Text = "Include Headers"
        Me.headck.UseVisualStyleBackColor = False
        Me.headck.Visible = False
        '
        'TabOpt
        '
        Me.TabOpt.AutoSize = True
        Me.TabOpt.BackColor = System.Drawing.Color.Transparent
        Me.TabOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabOpt.ForeColor = System.Drawing.Color.Navy
        Me.TabOpt.Location = New System.Drawing.Point(151, 143)
        Me.TabOpt.Name = "TabOpt"
        Me.TabOpt.Size = New System.Drawing.Size(104, 19)
        Me.TabOpt.TabIndex = 40
        Me.TabOpt.Tag = "Select to Tab separate fields in a part record "
        Me.TabOpt.Text = "&Tab separated"
        Me.TabOpt.UseVisualStyleBackColor = False
        '
        'commaOpt
        '
        Me.commaOpt.AutoSize = True
        Me.commaOpt.BackColor = System.Drawing.Color.Transparent
        Me.commaOpt.Checked = True
        Me.commaOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commaOpt.ForeColor = System.Drawing.Color.Navy
        Me.commaOpt.Location = New System.Drawing.Point(151, 117)
        Me.commaOpt.Name = "commaOpt"
        Me.commaOpt.Size = New System.Drawing.Size(127, 19)
        Me.commaOpt.TabIndex = 39
        Me.commaOpt.TabStop = True
        Me.commaOpt.Tag = "Select to Comma separate fields in a part record"
        Me.commaOpt.Text = "&Comma separated"
        Me.commaOpt.UseVisualStyleBackColor = False
        '
        'browseBut
        '
        Me.browseBut.BackColor = System.Drawing.Color.Transparent
        Me.browseBut.BackgroundImage = CType(resources.GetObject("browseBut.BackgroundImage"), System.Drawing.Image)
        Me.browseBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.browseBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.browseBut.FlatAppearance.BorderSize = 0
        Me.browseBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.browseBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.browseBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.browseBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browseBut.ForeColor = System.Drawing.Color.Navy
        Me.browseBut.Location = New System.Drawing.Point(392, 73)
        Me.browseBut.Name = "browseBut"
        Me.browseBut.Size = New System.Drawing.Size(63, 25)
        Me.browseBut.TabIndex = 38
        Me.browseBut.Tag = "Click to select a file to save the data to."
        Me.browseBut.Text = "&Browse"
        Me.browseBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.browseBut.UseVisualStyleBackColor = False
        '
        'fileTextBox
        '
        Me.fileTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fileTextBox.Location = New System.Drawing.Point(19, 74)
        Me.fileTextBox.MaxLength = 100
        Me.fileTextBox.Name = "fileTextBox"
        Me.fileTextBox.Size = New System.Drawing.Size(370, 22)
        Me.fileTextBox.TabIndex = 0
        Me.fileTextBox.Tag = "Type in a new name for the stock Export/import file.  Do not use spaces or punct" & _
    "uation."
        Me.fileTextBox.Text = "Price.csv "
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label143.Font = New System.Drawing.Font("Buxton Sketch", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Navy
        Me.Label143.Location = New System.Drawing.Point(79, 17)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(310, 30)
        Me.Label143.TabIndex = 37
        Me.Label143.Text = "Import PDA Stock Data File"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Navy
        Me.Label155.Location = New System.Drawing.Point(19, 56)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(131, 16)
        Me.Label155.TabIndex = 36
        Me.Label155.Text = "Import from file name"
        '
        'doimportBut
        '
        Me.doimportBut.BackColor = System.Drawing.Color.Transparent
        Me.doimportBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.doimportBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.doimportBut.FlatAppearance.BorderSize = 0
        Me.doimportBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.doimportBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.doimportBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doimportBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doimportBut.ForeColor = System.Drawing.Color.Navy
        Me.doimportBut.Image = CType(resources.GetObject("doimportBut.Image"), System.Drawing.Image)
        Me.doimportBut.Location = New System.Drawing.Point(355, 139)
        Me.doimportBut.Name = "doimportBut"
        Me.doimportBut.Size = New System.Drawing.Size(100, 51)
        Me.doimportBut.TabIndex = 1
        Me.doimportBut.Tag = "Click to Export/import the selected files to the name above."
        Me.doimportBut.Text = "&Ok"
        Me.doimportBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.doimportBut.UseVisualStyleBackColor = False
        '
        'importExitBut
        '
        Me.importExitBut.BackColor = System.Drawing.Color.Transparent
        Me.importExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.importExitBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.importExitBut.FlatAppearance.BorderSize = 0
        Me.importExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.importExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.importExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.importExitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importExitBut.ForeColor = System.Drawing.Color.Navy
        Me.importExitBut.Image = CType(resources.GetObject("importExitBut.Image"), System.Drawing.Image)
        Me.importExitBut.Location = New System.Drawing.Point(22, 135)
        Me.importExitBut.Name = "importExitBut"
        Me.importExitBut.Size = New System.Drawing.Size(100, 55)
        Me.importExitBut.TabIndex = 2
        Me.importExitBut.Tag = "Click to exit and not save. "
        Me.importExitBut.Text = "E&xit"
        Me.importExitBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.importExitBut.UseVisualStyleBackColor = False
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.SteelBlue
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label156.Location = New System.Drawing.Point(475, 2)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(2, 198)
        Me.Label156.TabIndex = 29
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label157.Location = New System.Drawing.Point(2, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(475, 2)
        Me.Label157.TabIndex = 28
        '
        'Label158
        '
        Me.Label158.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label158.BackColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(368, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(128, 2)
        Me.Label158.TabIndex = 27
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.White
        Me.Label159.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label159.Location = New System.Drawing.Point(0, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(2, 200)
        Me.Label159.TabIndex = 26
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.SteelBlue
        Me.Label160.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label160.Location = New System.Drawing.Point(0, 200)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(477, 2)
        Me.Label160.TabIndex = 25
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label161.Location = New System.Drawing.Point(132, 103)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(213, 87)
        Me.Label161.TabIndex = 42
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        Me.OpenFileDialog.RestoreDirectory = True
        Me.OpenFileDialog.ShowReadOnly = True
        '
        'ImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(477, 202)
        Me.ControlBox = False
        Me.Controls.Add(Me.exportPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ImportForm"
        Me.TopMost = True
        Me.exportPanel.ResumeLayout(False)
        Me.exportPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents exportPanel As System.Windows.Forms.Panel
    Friend WithEvents headck As System.Windows.Forms.CheckBox
    Friend WithEvents TabOpt As System.Windows.Forms.RadioButton
    Friend WithEvents commaOpt As System.Windows.Forms.RadioButton
    Friend WithEvents browseBut As System.Windows.Forms.Button
    Friend WithEvents fileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents doimportBut As System.Windows.Forms.Button
    Friend WithEvents importExitBut As System.Windows.Forms.Button
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents countbox As Label
End Class

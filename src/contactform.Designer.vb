<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contactform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.contactList = New System.Windows.Forms.ListBox()
        Me.nameLabel = New System.Windows.Forms.Label()
        Me.nameBox = New System.Windows.Forms.TextBox()
        Me.positionLabel = New System.Windows.Forms.Label()
        Me.positionBox = New System.Windows.Forms.TextBox()
        Me.phLabel = New System.Windows.Forms.Label()
        Me.phBox = New System.Windows.Forms.TextBox()
        Me.faxLabel = New System.Windows.Forms.Label()
        Me.faxBox = New System.Windows.Forms.TextBox()
        Me.mobLabel = New System.Windows.Forms.Label()
        Me.mobBox = New System.Windows.Forms.TextBox()
        Me.emailLabel = New System.Windows.Forms.Label()
        Me.emailBox = New System.Windows.Forms.TextBox()
        Me.mainCk = New System.Windows.Forms.CheckBox()
        Me.okbut = New System.Windows.Forms.Button()
        Me.exitbut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'contactList
        '
        Me.contactList.FormattingEnabled = True
        Me.contactList.Location = New System.Drawing.Point(12, 12)
        Me.contactList.Name = "contactList"
        Me.contactList.Size = New System.Drawing.Size(420, 82)
        Me.contactList.TabIndex = 0
        '
        'nameLabel
        '
        Me.nameLabel.AutoSize = False
        Me.nameLabel.Location = New System.Drawing.Point(12, 106)
        Me.nameLabel.Name = "nameLabel"
        Me.nameLabel.Size = New System.Drawing.Size(90, 20)
        Me.nameLabel.TabIndex = 0
        Me.nameLabel.Text = "Name"
        '
        'nameBox
        '
        Me.nameBox.MaxLength = 30
        Me.nameBox.Location = New System.Drawing.Point(110, 103)
        Me.nameBox.Name = "nameBox"
        Me.nameBox.Size = New System.Drawing.Size(322, 20)
        Me.nameBox.TabIndex = 1
        '
        'positionLabel
        '
        Me.positionLabel.AutoSize = False
        Me.positionLabel.Location = New System.Drawing.Point(12, 132)
        Me.positionLabel.Name = "positionLabel"
        Me.positionLabel.Size = New System.Drawing.Size(90, 20)
        Me.positionLabel.TabIndex = 0
        Me.positionLabel.Text = "Position"
        '
        'positionBox
        '
        Me.positionBox.MaxLength = 25
        Me.positionBox.Location = New System.Drawing.Point(110, 129)
        Me.positionBox.Name = "positionBox"
        Me.positionBox.Size = New System.Drawing.Size(322, 20)
        Me.positionBox.TabIndex = 2
        '
        'phLabel
        '
        Me.phLabel.AutoSize = False
        Me.phLabel.Location = New System.Drawing.Point(12, 158)
        Me.phLabel.Name = "phLabel"
        Me.phLabel.Size = New System.Drawing.Size(90, 20)
        Me.phLabel.TabIndex = 0
        Me.phLabel.Text = "Phone"
        '
        'phBox
        '
        Me.phBox.MaxLength = 14
        Me.phBox.Location = New System.Drawing.Point(110, 155)
        Me.phBox.Name = "phBox"
        Me.phBox.Size = New System.Drawing.Size(150, 20)
        Me.phBox.TabIndex = 3
        '
        'faxLabel
        '
        Me.faxLabel.AutoSize = False
        Me.faxLabel.Location = New System.Drawing.Point(12, 184)
        Me.faxLabel.Name = "faxLabel"
        Me.faxLabel.Size = New System.Drawing.Size(90, 20)
        Me.faxLabel.TabIndex = 0
        Me.faxLabel.Text = "Fax"
        '
        'faxBox
        '
        Me.faxBox.MaxLength = 14
        Me.faxBox.Location = New System.Drawing.Point(110, 181)
        Me.faxBox.Name = "faxBox"
        Me.faxBox.Size = New System.Drawing.Size(150, 20)
        Me.faxBox.TabIndex = 4
        '
        'mobLabel
        '
        Me.mobLabel.AutoSize = False
        Me.mobLabel.Location = New System.Drawing.Point(12, 210)
        Me.mobLabel.Name = "mobLabel"
        Me.mobLabel.Size = New System.Drawing.Size(90, 20)
        Me.mobLabel.TabIndex = 0
        Me.mobLabel.Text = "Mobile"
        '
        'mobBox
        '
        Me.mobBox.MaxLength = 14
        Me.mobBox.Location = New System.Drawing.Point(110, 207)
        Me.mobBox.Name = "mobBox"
        Me.mobBox.Size = New System.Drawing.Size(150, 20)
        Me.mobBox.TabIndex = 5
        '
        'emailLabel
        '
        Me.emailLabel.AutoSize = False
        Me.emailLabel.Location = New System.Drawing.Point(12, 236)
        Me.emailLabel.Name = "emailLabel"
        Me.emailLabel.Size = New System.Drawing.Size(90, 20)
        Me.emailLabel.TabIndex = 0
        Me.emailLabel.Text = "Email"
        '
        'emailBox
        '
        Me.emailBox.MaxLength = 48
        Me.emailBox.Location = New System.Drawing.Point(110, 233)
        Me.emailBox.Name = "emailBox"
        Me.emailBox.Size = New System.Drawing.Size(322, 20)
        Me.emailBox.TabIndex = 6
        '
        'mainCk
        '
        Me.mainCk.UseVisualStyleBackColor = True
        Me.mainCk.Location = New System.Drawing.Point(110, 259)
        Me.mainCk.Name = "mainCk"
        Me.mainCk.Size = New System.Drawing.Size(322, 20)
        Me.mainCk.TabIndex = 7
        Me.mainCk.Text = "Main contact of this supplier"
        '
        'okbut
        '
        Me.okbut.UseVisualStyleBackColor = True
        Me.okbut.Location = New System.Drawing.Point(222, 288)
        Me.okbut.Name = "okbut"
        Me.okbut.Size = New System.Drawing.Size(100, 30)
        Me.okbut.TabIndex = 8
        Me.okbut.Text = "&OK"
        '
        'exitbut
        '
        Me.exitbut.UseVisualStyleBackColor = True
        Me.exitbut.Location = New System.Drawing.Point(332, 288)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(100, 30)
        Me.exitbut.TabIndex = 9
        Me.exitbut.Text = "Save && E&xit"
        '
        'contactform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(444, 330)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "contactform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contacts"
        Me.Controls.Add(Me.contactList)
        Me.Controls.Add(Me.nameLabel)
        Me.Controls.Add(Me.nameBox)
        Me.Controls.Add(Me.positionLabel)
        Me.Controls.Add(Me.positionBox)
        Me.Controls.Add(Me.phLabel)
        Me.Controls.Add(Me.phBox)
        Me.Controls.Add(Me.faxLabel)
        Me.Controls.Add(Me.faxBox)
        Me.Controls.Add(Me.mobLabel)
        Me.Controls.Add(Me.mobBox)
        Me.Controls.Add(Me.emailLabel)
        Me.Controls.Add(Me.emailBox)
        Me.Controls.Add(Me.mainCk)
        Me.Controls.Add(Me.okbut)
        Me.Controls.Add(Me.exitbut)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents contactList As System.Windows.Forms.ListBox
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents nameBox As System.Windows.Forms.TextBox
    Friend WithEvents positionLabel As System.Windows.Forms.Label
    Friend WithEvents positionBox As System.Windows.Forms.TextBox
    Friend WithEvents phLabel As System.Windows.Forms.Label
    Friend WithEvents phBox As System.Windows.Forms.TextBox
    Friend WithEvents faxLabel As System.Windows.Forms.Label
    Friend WithEvents faxBox As System.Windows.Forms.TextBox
    Friend WithEvents mobLabel As System.Windows.Forms.Label
    Friend WithEvents mobBox As System.Windows.Forms.TextBox
    Friend WithEvents emailLabel As System.Windows.Forms.Label
    Friend WithEvents emailBox As System.Windows.Forms.TextBox
    Friend WithEvents mainCk As System.Windows.Forms.CheckBox
    Friend WithEvents okbut As System.Windows.Forms.Button
    Friend WithEvents exitbut As System.Windows.Forms.Button
End Class

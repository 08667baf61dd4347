<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToTxt = New System.Windows.Forms.TextBox()
        Me.FromTxt = New System.Windows.Forms.TextBox()
        Me.SubjectTxt = New System.Windows.Forms.TextBox()
        Me.HostnameTxt = New System.Windows.Forms.TextBox()
        Me.MessageTxt = New System.Windows.Forms.TextBox()
        Me.Attachlst = New System.Windows.Forms.ListBox()
        Me.lheadCk = New System.Windows.Forms.CheckBox()
        Me.copyCk = New System.Windows.Forms.CheckBox()
        Me.ReadreceiptCk = New System.Windows.Forms.CheckBox()
        Me.sendBut = New System.Windows.Forms.Button()
        Me.cancelBut = New System.Windows.Forms.Button()
        Me.skipBut = New System.Windows.Forms.Button()
        Me.defaultbut = New System.Windows.Forms.Button()
        Me.attachBut = New System.Windows.Forms.Button()
        Me.removeBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "To:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "From:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Subject:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Host:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Message:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 330)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Attachments:"
        '
        'ToTxt
        '
        Me.ToTxt.Location = New System.Drawing.Point(88, 12)
        Me.ToTxt.Name = "ToTxt"
        Me.ToTxt.Size = New System.Drawing.Size(440, 20)
        Me.ToTxt.TabIndex = 1
        Me.ToTxt.Tag = "Addresses to send to; more than one are separated by commas"
        '
        'FromTxt
        '
        Me.FromTxt.Location = New System.Drawing.Point(88, 40)
        Me.FromTxt.Name = "FromTxt"
        Me.FromTxt.Size = New System.Drawing.Size(440, 20)
        Me.FromTxt.TabIndex = 3
        '
        'SubjectTxt
        '
        Me.SubjectTxt.Location = New System.Drawing.Point(88, 68)
        Me.SubjectTxt.Name = "SubjectTxt"
        Me.SubjectTxt.Size = New System.Drawing.Size(440, 20)
        Me.SubjectTxt.TabIndex = 5
        '
        'HostnameTxt
        '
        Me.HostnameTxt.Location = New System.Drawing.Point(88, 96)
        Me.HostnameTxt.Name = "HostnameTxt"
        Me.HostnameTxt.ReadOnly = True
        Me.HostnameTxt.Size = New System.Drawing.Size(440, 20)
        Me.HostnameTxt.TabIndex = 7
        Me.HostnameTxt.TabStop = False
        '
        'MessageTxt
        '
        Me.MessageTxt.AcceptsReturn = True
        Me.MessageTxt.Location = New System.Drawing.Point(88, 124)
        Me.MessageTxt.Multiline = True
        Me.MessageTxt.Name = "MessageTxt"
        Me.MessageTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MessageTxt.Size = New System.Drawing.Size(440, 196)
        Me.MessageTxt.TabIndex = 9
        '
        'Attachlst
        '
        Me.Attachlst.Location = New System.Drawing.Point(88, 330)
        Me.Attachlst.Name = "Attachlst"
        Me.Attachlst.Size = New System.Drawing.Size(340, 56)
        Me.Attachlst.TabIndex = 11
        '
        'attachBut
        '
        Me.attachBut.Location = New System.Drawing.Point(438, 330)
        Me.attachBut.Name = "attachBut"
        Me.attachBut.Size = New System.Drawing.Size(90, 25)
        Me.attachBut.TabIndex = 12
        Me.attachBut.Text = "&Attach..."
        '
        'removeBut
        '
        Me.removeBut.Location = New System.Drawing.Point(438, 361)
        Me.removeBut.Name = "removeBut"
        Me.removeBut.Size = New System.Drawing.Size(90, 25)
        Me.removeBut.TabIndex = 13
        Me.removeBut.Text = "&Remove"
        '
        'lheadCk
        '
        Me.lheadCk.Location = New System.Drawing.Point(88, 394)
        Me.lheadCk.Name = "lheadCk"
        Me.lheadCk.Size = New System.Drawing.Size(130, 20)
        Me.lheadCk.TabIndex = 14
        Me.lheadCk.Text = "&Letterhead"
        '
        'copyCk
        '
        Me.copyCk.Location = New System.Drawing.Point(224, 394)
        Me.copyCk.Name = "copyCk"
        Me.copyCk.Size = New System.Drawing.Size(130, 20)
        Me.copyCk.TabIndex = 15
        Me.copyCk.Text = "&Copy to me"
        '
        'ReadreceiptCk
        '
        Me.ReadreceiptCk.Location = New System.Drawing.Point(360, 394)
        Me.ReadreceiptCk.Name = "ReadreceiptCk"
        Me.ReadreceiptCk.Size = New System.Drawing.Size(168, 20)
        Me.ReadreceiptCk.TabIndex = 16
        Me.ReadreceiptCk.Text = "Read &receipt"
        '
        'sendBut
        '
        Me.sendBut.Location = New System.Drawing.Point(88, 424)
        Me.sendBut.Name = "sendBut"
        Me.sendBut.Size = New System.Drawing.Size(100, 30)
        Me.sendBut.TabIndex = 17
        Me.sendBut.Text = "&SEND"
        '
        'defaultbut
        '
        Me.defaultbut.Location = New System.Drawing.Point(194, 424)
        Me.defaultbut.Name = "defaultbut"
        Me.defaultbut.Size = New System.Drawing.Size(122, 30)
        Me.defaultbut.TabIndex = 18
        Me.defaultbut.Text = "&DEFAULT PROGRAM"
        '
        'skipBut
        '
        Me.skipBut.Location = New System.Drawing.Point(322, 424)
        Me.skipBut.Name = "skipBut"
        Me.skipBut.Size = New System.Drawing.Size(100, 30)
        Me.skipBut.TabIndex = 19
        Me.skipBut.Text = "S&KIP"
        '
        'cancelBut
        '
        Me.cancelBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelBut.Location = New System.Drawing.Point(428, 424)
        Me.cancelBut.Name = "cancelBut"
        Me.cancelBut.Size = New System.Drawing.Size(100, 30)
        Me.cancelBut.TabIndex = 20
        Me.cancelBut.Text = "E&XIT"
        '
        'EmailForm
        '
        Me.AcceptButton = Me.sendBut
        Me.CancelButton = Me.cancelBut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(544, 468)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToTxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FromTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SubjectTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.HostnameTxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MessageTxt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Attachlst)
        Me.Controls.Add(Me.attachBut)
        Me.Controls.Add(Me.removeBut)
        Me.Controls.Add(Me.lheadCk)
        Me.Controls.Add(Me.copyCk)
        Me.Controls.Add(Me.ReadreceiptCk)
        Me.Controls.Add(Me.sendBut)
        Me.Controls.Add(Me.defaultbut)
        Me.Controls.Add(Me.skipBut)
        Me.Controls.Add(Me.cancelBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EmailForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send Email"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToTxt As System.Windows.Forms.TextBox
    Friend WithEvents FromTxt As System.Windows.Forms.TextBox
    Friend WithEvents SubjectTxt As System.Windows.Forms.TextBox
    Friend WithEvents HostnameTxt As System.Windows.Forms.TextBox
    Friend WithEvents MessageTxt As System.Windows.Forms.TextBox
    Friend WithEvents Attachlst As System.Windows.Forms.ListBox
    Friend WithEvents lheadCk As System.Windows.Forms.CheckBox
    Friend WithEvents copyCk As System.Windows.Forms.CheckBox
    Friend WithEvents ReadreceiptCk As System.Windows.Forms.CheckBox
    Friend WithEvents sendBut As System.Windows.Forms.Button
    Friend WithEvents cancelBut As System.Windows.Forms.Button
    Friend WithEvents skipBut As System.Windows.Forms.Button
    Friend WithEvents defaultbut As System.Windows.Forms.Button
    Friend WithEvents attachBut As System.Windows.Forms.Button
    Friend WithEvents removeBut As System.Windows.Forms.Button
End Class

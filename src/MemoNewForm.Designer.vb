<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemoNewForm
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
        Me.userLabel = New System.Windows.Forms.Label()
        Me.userCombo = New System.Windows.Forms.ComboBox()
        Me.typeLabel = New System.Windows.Forms.Label()
        Me.typeCombo = New System.Windows.Forms.ComboBox()
        Me.urgentLabel = New System.Windows.Forms.Label()
        Me.urgentCombo = New System.Windows.Forms.ComboBox()
        Me.accountLabel = New System.Windows.Forms.Label()
        Me.AccountBox = New System.Windows.Forms.TextBox()
        Me.dateLabel = New System.Windows.Forms.Label()
        Me.dayBox = New System.Windows.Forms.TextBox()
        Me.monthBox = New System.Windows.Forms.TextBox()
        Me.yearBox = New System.Windows.Forms.TextBox()
        Me.TimeBox = New System.Windows.Forms.TextBox()
        Me.memoBox = New System.Windows.Forms.TextBox()
        Me.okbut = New System.Windows.Forms.Button()
        Me.exitbut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'userLabel
        '
        Me.userLabel.AutoSize = False
        Me.userLabel.Location = New System.Drawing.Point(12, 15)
        Me.userLabel.Name = "userLabel"
        Me.userLabel.Size = New System.Drawing.Size(80, 20)
        Me.userLabel.TabIndex = 0
        Me.userLabel.Text = "For Staff"
        '
        'userCombo
        '
        Me.userCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.userCombo.FormattingEnabled = True
        Me.userCombo.Location = New System.Drawing.Point(95, 12)
        Me.userCombo.Name = "userCombo"
        Me.userCombo.Size = New System.Drawing.Size(200, 21)
        Me.userCombo.TabIndex = 0
        '
        'typeLabel
        '
        Me.typeLabel.AutoSize = False
        Me.typeLabel.Location = New System.Drawing.Point(310, 15)
        Me.typeLabel.Name = "typeLabel"
        Me.typeLabel.Size = New System.Drawing.Size(50, 20)
        Me.typeLabel.TabIndex = 0
        Me.typeLabel.Text = "Type"
        '
        'typeCombo
        '
        Me.typeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.typeCombo.FormattingEnabled = True
        Me.typeCombo.Items.AddRange(New Object() {"Memo", "Phone Call", "Order", "Follow Up", "Complaint"})
        Me.typeCombo.Location = New System.Drawing.Point(365, 12)
        Me.typeCombo.Name = "typeCombo"
        Me.typeCombo.Size = New System.Drawing.Size(130, 21)
        Me.typeCombo.TabIndex = 1
        '
        'urgentLabel
        '
        Me.urgentLabel.AutoSize = False
        Me.urgentLabel.Location = New System.Drawing.Point(12, 44)
        Me.urgentLabel.Name = "urgentLabel"
        Me.urgentLabel.Size = New System.Drawing.Size(80, 20)
        Me.urgentLabel.TabIndex = 0
        Me.urgentLabel.Text = "Urgency"
        '
        'urgentCombo
        '
        Me.urgentCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.urgentCombo.FormattingEnabled = True
        Me.urgentCombo.Items.AddRange(New Object() {"Normal", "Urgent", "Very Urgent"})
        Me.urgentCombo.Location = New System.Drawing.Point(95, 41)
        Me.urgentCombo.Name = "urgentCombo"
        Me.urgentCombo.Size = New System.Drawing.Size(120, 21)
        Me.urgentCombo.TabIndex = 2
        '
        'accountLabel
        '
        Me.accountLabel.AutoSize = False
        Me.accountLabel.Location = New System.Drawing.Point(310, 44)
        Me.accountLabel.Name = "accountLabel"
        Me.accountLabel.Size = New System.Drawing.Size(50, 20)
        Me.accountLabel.TabIndex = 0
        Me.accountLabel.Text = "Account"
        '
        'AccountBox
        '
        Me.AccountBox.MaxLength = 5
        Me.AccountBox.Location = New System.Drawing.Point(365, 41)
        Me.AccountBox.Name = "AccountBox"
        Me.AccountBox.Size = New System.Drawing.Size(60, 20)
        Me.AccountBox.TabIndex = 3
        '
        'dateLabel
        '
        Me.dateLabel.AutoSize = False
        Me.dateLabel.Location = New System.Drawing.Point(12, 73)
        Me.dateLabel.Name = "dateLabel"
        Me.dateLabel.Size = New System.Drawing.Size(80, 20)
        Me.dateLabel.TabIndex = 0
        Me.dateLabel.Text = "Date / Time"
        '
        'dayBox
        '
        Me.dayBox.MaxLength = 2
        Me.dayBox.Location = New System.Drawing.Point(95, 70)
        Me.dayBox.Name = "dayBox"
        Me.dayBox.Size = New System.Drawing.Size(30, 20)
        Me.dayBox.TabIndex = 4
        '
        'monthBox
        '
        Me.monthBox.MaxLength = 2
        Me.monthBox.Location = New System.Drawing.Point(130, 70)
        Me.monthBox.Name = "monthBox"
        Me.monthBox.Size = New System.Drawing.Size(30, 20)
        Me.monthBox.TabIndex = 5
        '
        'yearBox
        '
        Me.yearBox.MaxLength = 4
        Me.yearBox.Location = New System.Drawing.Point(165, 70)
        Me.yearBox.Name = "yearBox"
        Me.yearBox.Size = New System.Drawing.Size(50, 20)
        Me.yearBox.TabIndex = 6
        '
        'TimeBox
        '
        Me.TimeBox.MaxLength = 5
        Me.TimeBox.Location = New System.Drawing.Point(225, 70)
        Me.TimeBox.Name = "TimeBox"
        Me.TimeBox.Size = New System.Drawing.Size(60, 20)
        Me.TimeBox.TabIndex = 7
        '
        'memoBox
        '
        Me.memoBox.MaxLength = 1000
        Me.memoBox.Multiline = True
        Me.memoBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.memoBox.Location = New System.Drawing.Point(12, 100)
        Me.memoBox.Name = "memoBox"
        Me.memoBox.Size = New System.Drawing.Size(483, 250)
        Me.memoBox.TabIndex = 8
        '
        'okbut
        '
        Me.okbut.UseVisualStyleBackColor = True
        Me.okbut.Location = New System.Drawing.Point(285, 360)
        Me.okbut.Name = "okbut"
        Me.okbut.Size = New System.Drawing.Size(100, 30)
        Me.okbut.TabIndex = 9
        Me.okbut.Text = "&Save Memo"
        '
        'exitbut
        '
        Me.exitbut.UseVisualStyleBackColor = True
        Me.exitbut.Location = New System.Drawing.Point(395, 360)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(100, 30)
        Me.exitbut.TabIndex = 10
        Me.exitbut.Text = "E&xit"
        '
        'MemoNewForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(507, 402)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MemoNewForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Memo"
        Me.Controls.Add(Me.userLabel)
        Me.Controls.Add(Me.userCombo)
        Me.Controls.Add(Me.typeLabel)
        Me.Controls.Add(Me.typeCombo)
        Me.Controls.Add(Me.urgentLabel)
        Me.Controls.Add(Me.urgentCombo)
        Me.Controls.Add(Me.accountLabel)
        Me.Controls.Add(Me.AccountBox)
        Me.Controls.Add(Me.dateLabel)
        Me.Controls.Add(Me.dayBox)
        Me.Controls.Add(Me.monthBox)
        Me.Controls.Add(Me.yearBox)
        Me.Controls.Add(Me.TimeBox)
        Me.Controls.Add(Me.memoBox)
        Me.Controls.Add(Me.okbut)
        Me.Controls.Add(Me.exitbut)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents userLabel As System.Windows.Forms.Label
    Friend WithEvents userCombo As System.Windows.Forms.ComboBox
    Friend WithEvents typeLabel As System.Windows.Forms.Label
    Friend WithEvents typeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents urgentLabel As System.Windows.Forms.Label
    Friend WithEvents urgentCombo As System.Windows.Forms.ComboBox
    Friend WithEvents accountLabel As System.Windows.Forms.Label
    Friend WithEvents AccountBox As System.Windows.Forms.TextBox
    Friend WithEvents dateLabel As System.Windows.Forms.Label
    Friend WithEvents dayBox As System.Windows.Forms.TextBox
    Friend WithEvents monthBox As System.Windows.Forms.TextBox
    Friend WithEvents yearBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeBox As System.Windows.Forms.TextBox
    Friend WithEvents memoBox As System.Windows.Forms.TextBox
    Friend WithEvents okbut As System.Windows.Forms.Button
    Friend WithEvents exitbut As System.Windows.Forms.Button
End Class

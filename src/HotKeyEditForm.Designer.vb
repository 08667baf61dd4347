<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotKeyEditForm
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
        Me.captionBox = New System.Windows.Forms.TextBox()
        Me.findBox = New System.Windows.Forms.TextBox()
        Me.colorBox = New System.Windows.Forms.ComboBox()
        Me.modeBox = New System.Windows.Forms.ComboBox()
        Me.AskQutCk = New System.Windows.Forms.CheckBox()
        Me.AskPriceCk = New System.Windows.Forms.CheckBox()
        Me.AskDisCk = New System.Windows.Forms.CheckBox()
        Me.fullListCk = New System.Windows.Forms.CheckBox()
        Me.exstendCk = New System.Windows.Forms.CheckBox()
        Me.PrecodeCk = New System.Windows.Forms.CheckBox()
        Me.partnumCk = New System.Windows.Forms.CheckBox()
        Me.descripCk = New System.Windows.Forms.CheckBox()
        Me.catalogCk = New System.Windows.Forms.CheckBox()
        Me.groupCk = New System.Windows.Forms.CheckBox()
        Me.noteCk = New System.Windows.Forms.CheckBox()
        Me.okbut = New System.Windows.Forms.Button()
        Me.cancelbut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caption"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Find text"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Colour"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Mode"
        '
        'captionBox
        '
        Me.captionBox.Location = New System.Drawing.Point(90, 12)
        Me.captionBox.MaxLength = 30
        Me.captionBox.Name = "captionBox"
        Me.captionBox.Size = New System.Drawing.Size(250, 20)
        Me.captionBox.TabIndex = 4
        '
        'findBox
        '
        Me.findBox.Location = New System.Drawing.Point(90, 42)
        Me.findBox.MaxLength = 30
        Me.findBox.Name = "findBox"
        Me.findBox.Size = New System.Drawing.Size(250, 20)
        Me.findBox.TabIndex = 5
        '
        'colorBox
        '
        Me.colorBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.colorBox.Items.AddRange(New Object() {"0 Black", "1 Goldenrod", "2 Royal blue", "3 Lime green", "4 Dodger blue", "5 Gray", "6 Red", "7 Slate blue", "8 Dark orange", "9 Deep pink"})
        Me.colorBox.Location = New System.Drawing.Point(90, 72)
        Me.colorBox.Name = "colorBox"
        Me.colorBox.Size = New System.Drawing.Size(150, 21)
        Me.colorBox.TabIndex = 6
        '
        'modeBox
        '
        Me.modeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modeBox.Items.AddRange(New Object() {"0 Keep mode", "1 Scan", "2 Find", "3 Refind"})
        Me.modeBox.Location = New System.Drawing.Point(90, 102)
        Me.modeBox.Name = "modeBox"
        Me.modeBox.Size = New System.Drawing.Size(150, 21)
        Me.modeBox.TabIndex = 7
        '
        'AskQutCk
        '
        Me.AskQutCk.AutoSize = True
        Me.AskQutCk.Location = New System.Drawing.Point(15, 140)
        Me.AskQutCk.Name = "AskQutCk"
        Me.AskQutCk.Size = New System.Drawing.Size(150, 17)
        Me.AskQutCk.TabIndex = 8
        Me.AskQutCk.Text = "Ask &Quantity"
        Me.AskQutCk.UseVisualStyleBackColor = True
        '
        'AskPriceCk
        '
        Me.AskPriceCk.AutoSize = True
        Me.AskPriceCk.Location = New System.Drawing.Point(15, 165)
        Me.AskPriceCk.Name = "AskPriceCk"
        Me.AskPriceCk.Size = New System.Drawing.Size(150, 17)
        Me.AskPriceCk.TabIndex = 9
        Me.AskPriceCk.Text = "Ask &Price"
        Me.AskPriceCk.UseVisualStyleBackColor = True
        '
        'AskDisCk
        '
        Me.AskDisCk.AutoSize = True
        Me.AskDisCk.Location = New System.Drawing.Point(15, 190)
        Me.AskDisCk.Name = "AskDisCk"
        Me.AskDisCk.Size = New System.Drawing.Size(150, 17)
        Me.AskDisCk.TabIndex = 10
        Me.AskDisCk.Text = "Ask &Discount"
        Me.AskDisCk.UseVisualStyleBackColor = True
        '
        'fullListCk
        '
        Me.fullListCk.AutoSize = True
        Me.fullListCk.Location = New System.Drawing.Point(15, 215)
        Me.fullListCk.Name = "fullListCk"
        Me.fullListCk.Size = New System.Drawing.Size(150, 17)
        Me.fullListCk.TabIndex = 11
        Me.fullListCk.Text = "&Full list"
        Me.fullListCk.UseVisualStyleBackColor = True
        '
        'exstendCk
        '
        Me.exstendCk.AutoSize = True
        Me.exstendCk.Location = New System.Drawing.Point(15, 240)
        Me.exstendCk.Name = "exstendCk"
        Me.exstendCk.Size = New System.Drawing.Size(150, 17)
        Me.exstendCk.TabIndex = 12
        Me.exstendCk.Text = "&Extend typed text"
        Me.exstendCk.UseVisualStyleBackColor = True
        '
        'PrecodeCk
        '
        Me.PrecodeCk.AutoSize = True
        Me.PrecodeCk.Location = New System.Drawing.Point(15, 265)
        Me.PrecodeCk.Name = "PrecodeCk"
        Me.PrecodeCk.Size = New System.Drawing.Size(150, 17)
        Me.PrecodeCk.TabIndex = 13
        Me.PrecodeCk.Text = "Price &code"
        Me.PrecodeCk.UseVisualStyleBackColor = True
        '
        'partnumCk
        '
        Me.partnumCk.AutoSize = True
        Me.partnumCk.Location = New System.Drawing.Point(200, 140)
        Me.partnumCk.Name = "partnumCk"
        Me.partnumCk.Size = New System.Drawing.Size(150, 17)
        Me.partnumCk.TabIndex = 14
        Me.partnumCk.Text = "Find part &number"
        Me.partnumCk.UseVisualStyleBackColor = True
        '
        'descripCk
        '
        Me.descripCk.AutoSize = True
        Me.descripCk.Location = New System.Drawing.Point(200, 165)
        Me.descripCk.Name = "descripCk"
        Me.descripCk.Size = New System.Drawing.Size(150, 17)
        Me.descripCk.TabIndex = 15
        Me.descripCk.Text = "Find d&escription"
        Me.descripCk.UseVisualStyleBackColor = True
        '
        'catalogCk
        '
        Me.catalogCk.AutoSize = True
        Me.catalogCk.Location = New System.Drawing.Point(200, 190)
        Me.catalogCk.Name = "catalogCk"
        Me.catalogCk.Size = New System.Drawing.Size(150, 17)
        Me.catalogCk.TabIndex = 16
        Me.catalogCk.Text = "Find c&atalog"
        Me.catalogCk.UseVisualStyleBackColor = True
        '
        'groupCk
        '
        Me.groupCk.AutoSize = True
        Me.groupCk.Location = New System.Drawing.Point(200, 215)
        Me.groupCk.Name = "groupCk"
        Me.groupCk.Size = New System.Drawing.Size(150, 17)
        Me.groupCk.TabIndex = 17
        Me.groupCk.Text = "Find &group"
        Me.groupCk.UseVisualStyleBackColor = True
        '
        'noteCk
        '
        Me.noteCk.AutoSize = True
        Me.noteCk.Location = New System.Drawing.Point(200, 240)
        Me.noteCk.Name = "noteCk"
        Me.noteCk.Size = New System.Drawing.Size(150, 17)
        Me.noteCk.TabIndex = 18
        Me.noteCk.Text = "Find n&ote"
        Me.noteCk.UseVisualStyleBackColor = True
        '
        'okbut
        '
        Me.okbut.Location = New System.Drawing.Point(160, 300)
        Me.okbut.Name = "okbut"
        Me.okbut.Size = New System.Drawing.Size(90, 28)
        Me.okbut.TabIndex = 19
        Me.okbut.Text = "&OK"
        Me.okbut.UseVisualStyleBackColor = True
        '
        'cancelbut
        '
        Me.cancelbut.Location = New System.Drawing.Point(260, 300)
        Me.cancelbut.Name = "cancelbut"
        Me.cancelbut.Size = New System.Drawing.Size(90, 28)
        Me.cancelbut.TabIndex = 20
        Me.cancelbut.Text = "&Cancel"
        Me.cancelbut.UseVisualStyleBackColor = True
        '
        'HotKeyEditForm
        '
        Me.AcceptButton = Me.okbut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.cancelbut
        Me.ClientSize = New System.Drawing.Size(364, 342)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.captionBox)
        Me.Controls.Add(Me.findBox)
        Me.Controls.Add(Me.colorBox)
        Me.Controls.Add(Me.modeBox)
        Me.Controls.Add(Me.AskQutCk)
        Me.Controls.Add(Me.AskPriceCk)
        Me.Controls.Add(Me.AskDisCk)
        Me.Controls.Add(Me.fullListCk)
        Me.Controls.Add(Me.exstendCk)
        Me.Controls.Add(Me.PrecodeCk)
        Me.Controls.Add(Me.partnumCk)
        Me.Controls.Add(Me.descripCk)
        Me.Controls.Add(Me.catalogCk)
        Me.Controls.Add(Me.groupCk)
        Me.Controls.Add(Me.noteCk)
        Me.Controls.Add(Me.okbut)
        Me.Controls.Add(Me.cancelbut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HotKeyEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hot Key"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents captionBox As System.Windows.Forms.TextBox
    Friend WithEvents findBox As System.Windows.Forms.TextBox
    Friend WithEvents colorBox As System.Windows.Forms.ComboBox
    Friend WithEvents modeBox As System.Windows.Forms.ComboBox
    Friend WithEvents AskQutCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskPriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskDisCk As System.Windows.Forms.CheckBox
    Friend WithEvents fullListCk As System.Windows.Forms.CheckBox
    Friend WithEvents exstendCk As System.Windows.Forms.CheckBox
    Friend WithEvents PrecodeCk As System.Windows.Forms.CheckBox
    Friend WithEvents partnumCk As System.Windows.Forms.CheckBox
    Friend WithEvents descripCk As System.Windows.Forms.CheckBox
    Friend WithEvents catalogCk As System.Windows.Forms.CheckBox
    Friend WithEvents groupCk As System.Windows.Forms.CheckBox
    Friend WithEvents noteCk As System.Windows.Forms.CheckBox
    Friend WithEvents okbut As System.Windows.Forms.Button
    Friend WithEvents cancelbut As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class docmanform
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
        Me.listNameLabel = New System.Windows.Forms.Label()
        Me.docList = New System.Windows.Forms.ListBox()
        Me.addBut = New System.Windows.Forms.Button()
        Me.openBut = New System.Windows.Forms.Button()
        Me.exitbut = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'listNameLabel
        '
        Me.listNameLabel.AutoSize = False
        Me.listNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listNameLabel.Location = New System.Drawing.Point(12, 9)
        Me.listNameLabel.Name = "listNameLabel"
        Me.listNameLabel.Size = New System.Drawing.Size(483, 22)
        Me.listNameLabel.TabIndex = 0
        Me.listNameLabel.Text = "For"
        '
        'docList
        '
        Me.docList.FormattingEnabled = True
        Me.docList.HorizontalScrollbar = True
        Me.docList.Location = New System.Drawing.Point(12, 36)
        Me.docList.Name = "docList"
        Me.docList.Size = New System.Drawing.Size(483, 238)
        Me.docList.TabIndex = 0
        '
        'addBut
        '
        Me.addBut.Tag = "Click to copy a file into the documents of this account"
        Me.addBut.UseVisualStyleBackColor = True
        Me.addBut.Location = New System.Drawing.Point(12, 284)
        Me.addBut.Name = "addBut"
        Me.addBut.Size = New System.Drawing.Size(120, 30)
        Me.addBut.TabIndex = 1
        Me.addBut.Text = "&Add Document"
        '
        'openBut
        '
        Me.openBut.Tag = "Click to open the highlighted document"
        Me.openBut.UseVisualStyleBackColor = True
        Me.openBut.Location = New System.Drawing.Point(142, 284)
        Me.openBut.Name = "openBut"
        Me.openBut.Size = New System.Drawing.Size(120, 30)
        Me.openBut.TabIndex = 2
        Me.openBut.Text = "&Open Document"
        '
        'exitbut
        '
        Me.exitbut.UseVisualStyleBackColor = True
        Me.exitbut.Location = New System.Drawing.Point(395, 284)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(100, 30)
        Me.exitbut.TabIndex = 3
        Me.exitbut.Text = "E&xit"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Title = "Add Document"
        '
        'docmanform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(507, 326)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "docmanform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documents"
        Me.Controls.Add(Me.listNameLabel)
        Me.Controls.Add(Me.docList)
        Me.Controls.Add(Me.addBut)
        Me.Controls.Add(Me.openBut)
        Me.Controls.Add(Me.exitbut)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents listNameLabel As System.Windows.Forms.Label
    Friend WithEvents docList As System.Windows.Forms.ListBox
    Friend WithEvents addBut As System.Windows.Forms.Button
    Friend WithEvents openBut As System.Windows.Forms.Button
    Friend WithEvents exitbut As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class

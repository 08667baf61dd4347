<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salesForm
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
        Me.salesList = New System.Windows.Forms.ListView()
        Me.ordCol = New System.Windows.Forms.ColumnHeader()
        Me.dateCol = New System.Windows.Forms.ColumnHeader()
        Me.partCol = New System.Windows.Forms.ColumnHeader()
        Me.descCol = New System.Windows.Forms.ColumnHeader()
        Me.qtyCol = New System.Windows.Forms.ColumnHeader()
        Me.costCol = New System.Windows.Forms.ColumnHeader()
        Me.totCol = New System.Windows.Forms.ColumnHeader()
        Me.botPanel = New System.Windows.Forms.Panel()
        Me.totLabel = New System.Windows.Forms.Label()
        Me.exitbut = New System.Windows.Forms.Button()
        Me.botPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'salesList
        '
        Me.salesList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ordCol, Me.dateCol, Me.partCol, Me.descCol, Me.qtyCol, Me.costCol, Me.totCol})
        Me.salesList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.salesList.FullRowSelect = True
        Me.salesList.Location = New System.Drawing.Point(0, 0)
        Me.salesList.Name = "salesList"
        Me.salesList.Size = New System.Drawing.Size(884, 520)
        Me.salesList.TabIndex = 0
        Me.salesList.View = System.Windows.Forms.View.Details
        '
        'ordCol
        '
        Me.ordCol.Text = "Order"
        Me.ordCol.Width = 80
        '
        'dateCol
        '
        Me.dateCol.Text = "Date"
        Me.dateCol.Width = 80
        '
        'partCol
        '
        Me.partCol.Text = "Part Number"
        Me.partCol.Width = 120
        '
        'descCol
        '
        Me.descCol.Text = "Description"
        Me.descCol.Width = 330
        '
        'qtyCol
        '
        Me.qtyCol.Text = "Qty"
        Me.qtyCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'costCol
        '
        Me.costCol.Text = "Cost"
        Me.costCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.costCol.Width = 90
        '
        'totCol
        '
        Me.totCol.Text = "Total"
        Me.totCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totCol.Width = 100
        '
        'botPanel
        '
        Me.botPanel.Controls.Add(Me.totLabel)
        Me.botPanel.Controls.Add(Me.exitbut)
        Me.botPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botPanel.Location = New System.Drawing.Point(0, 520)
        Me.botPanel.Name = "botPanel"
        Me.botPanel.Size = New System.Drawing.Size(884, 42)
        Me.botPanel.TabIndex = 1
        '
        'totLabel
        '
        Me.totLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totLabel.Location = New System.Drawing.Point(12, 10)
        Me.totLabel.Name = "totLabel"
        Me.totLabel.Size = New System.Drawing.Size(600, 22)
        Me.totLabel.TabIndex = 1
        '
        'exitbut
        '
        Me.exitbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.exitbut.Location = New System.Drawing.Point(772, 6)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(100, 30)
        Me.exitbut.TabIndex = 0
        Me.exitbut.Text = "E&xit"
        '
        'salesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.exitbut
        Me.ClientSize = New System.Drawing.Size(884, 562)
        Me.Controls.Add(Me.salesList)
        Me.Controls.Add(Me.botPanel)
        Me.Name = "salesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales of the Listed Orders"
        Me.botPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents salesList As System.Windows.Forms.ListView
    Friend WithEvents ordCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents dateCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents partCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents descCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents qtyCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents costCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents totCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents botPanel As System.Windows.Forms.Panel
    Friend WithEvents totLabel As System.Windows.Forms.Label
    Friend WithEvents exitbut As System.Windows.Forms.Button
End Class

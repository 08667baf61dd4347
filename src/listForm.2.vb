' Partial listForm window: the constructor builds its controls through InitializeComponent, and
' Dispose frees the components container before the base form cleans up.
Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    Private z As New System.Drawing.Color
    Private rf As Integer = 0
    Private wt As Integer = 1024
    Private Ht As Integer = 730

#Region "   Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    <DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This is skipped when disposing is False, since other managed objects may already have
        ' been finalized.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class

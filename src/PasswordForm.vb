Partial Public Class PasswordForm
    Inherits System.Windows.Forms.Form

    ' Set when the PIN typed matches; any other way of closing leaves password at 0.
    Dim pinOk As Boolean

    Private Sub PasswordForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        pinOk = False
        pinBox.Text = ""
        pinBox.Select()
    End Sub

    ''' <summary>
    ''' The caller sets password to the PIN asked for: 7 opens the program (pinOrder0), 15 changes
    ''' setups, orders and their status (pinChangeOrd0), 16 changes stock (pinChangeSk0).
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim pin As String = ""
        If password = 7 Then pin = pinSetup0.pinOrder0
        If password = 15 Then pin = pinSetup0.pinChangeOrd0
        If password = 16 Then pin = pinSetup0.pinChangeSk0
        If Trim(pin) <> "" And Trim(pinBox.Text) = Trim(pin) Then
            pinOk = True
        Else
            MsgBox("Wrong Pin!", MsgBoxStyle.Critical, Label2.Text)
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub PasswordForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If pinOk = False Then password = 0
        pinBox.Text = ""
    End Sub
End Class

' Prepares the order form when it loads by setting its title, its search-field checkboxes and its
' window placement from stored setup values. The title joins the current directory with bizName.
' Each checkbox copies one CompSetup0 flag. Fixed pixel coordinates place three panels. The window
' is then maximized or sized against the primary screen's working area. The scroll panel appears
' when its pinSetup0 flag is on.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient

Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    Private Sub custForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CurDir() & "\" & " Orders - " & bizName
        ' Each checkbox is checked only when its flag is exactly "1". Any other value, including
        ' an empty string, clears it.
        If CompSetup0.findFirstName0 = "1" Then
            FirstCk.Checked = True
        Else
            FirstCk.Checked = False
        End If
        If CompSetup0.findName0 = "1" Then
            NameCk.Checked = True
        Else
            NameCk.Checked = False
        End If
        If CompSetup0.findAddress0 = "1" Then
            AddCk.Checked = True
        Else
            AddCk.Checked = False
        End If
        If CompSetup0.findCity0 = "1" Then
            cityCk.Checked = True
        Else
            cityCk.Checked = False
        End If
        If CompSetup0.findPostCode0 = "1" Then
            PostCk.Checked = True
        Else
            PostCk.Checked = False
        End If
        If CompSetup0.findPhone0 = "1" Then
            PhCk.Checked = True
        Else
            PhCk.Checked = False
        End If
        If CompSetup0.findContact0 = "1" Then
            ContactCk.Checked = True
        Else
            ContactCk.Checked = False
        End If
        If CompSetup0.findSpare0 = "1" Then
            SpareCk.Checked = True
        Else
            SpareCk.Checked = False
        End If
        If CompSetup0.findCode0 = "1" Then
            CodeCk.Checked = True
        Else
            CodeCk.Checked = False
        End If
        If CompSetup0.findmob0 = "1" Then
            MobCk.Checked = True
        Else
            MobCk.Checked = False
        End If
        If CompSetup0.findemail0 = "1" Then
            EmailCk.Checked = True
        Else
            EmailCk.Checked = False
        End If
        notePanel.Top = 243
        notePanel.Left = 363
        findPanel.Top = 157
        findPanel.Left = 276
        newIvPanel.Top = 157
        newIvPanel.Left = 306
        Hgt = Screen.PrimaryScreen.WorkingArea.Size.Height
        ' Centres a form of height Ht vertically. For example, Hgt 1040 and Ht 700 give topp 170.
        ' Screens under 780 pixels tall pin the top to 5 instead.
        topp = (Hgt - Ht) / 2
        If Hgt < 780 Then topp = 5
        ' MaxList0 takes precedence over Maxheight0. When neither flag is "1", the window uses the
        ' stored Ht and wt at offset topp.
        If pinSetup0.MaxList0 = "1" Then
            Me.WindowState = FormWindowState.Maximized
        Else
            If pinSetup0.Maxheight0 = "1" Then
                Me.Top = 5
                ' With the top at 5, this height leaves 15 pixels of the working area below the
                ' form.
                Me.Height = Hgt - 20
                Me.Width = wt
            Else
                Me.Top = topp
                Me.Height = Ht
                Me.Width = wt
            End If
        End If
        ' This only turns the scroll panel on. When the flag is not "1", both controls keep their
        ' existing visibility.
        If pinSetup0.scrollbut0 = "1" Then
            scrollPanel.Visible = True
            openSBarBut.Visible = False
        End If
    End Sub


End Class

' Sets up an order-entry window. On Load it reads the utility record and picks a company data path
' and business name from it. It then loads the setup, header, category, user and part-group files,
' fills the part group list and lays out four panels, leaving only the main one visible. Each time
' the form becomes visible it refreshes the date, the tax year and the last order number, read
' from the order-top file named by the order prefix. The first paint may ask for the order pin and
' then loads the customer names. The handlers work through shared module-level state such as
' Utilfile0, CompSetup0, memoPath, loadtest and bizName.
Partial Public Class ordform
    Inherits System.Windows.Forms.Form

    Protected Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Private Sub invform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The hand cursor stays until the background worker's DoWork puts back the default cursor.
        Me.Cursor = Cursors.Hand

        Control.CheckForIllegalCrossThreadCalls = False
        BackgroundWorker1.RunWorkerAsync(2000)

        ' Only the working-area width is tested, against 1000, and the message does not stop
        ' loading.
        If System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Size.Width < 1000 Then
            MsgBox("Screen Size is set too Small For Bizz Wizz!  Minimum size is 1024 x 768 Pixels", MsgBoxStyle.Information + MsgBoxStyle.SystemModal)
        End If


        Me.Height = 724
        Me.Width = 942

        ' ReDim discards earlier contents, leaving IvBot10.line0 with 20 entries (0 to 19) and
        ' IvBot20.line0 with 60 (0 to 59).
        ReDim IvBot10.line0(19)

        ReDim IvBot20.line0(59)

        'Load Utility file setups
        Dim FLN As String = "Util.fil"
        Dim startrecnum As Integer = 0
        Dim num1 As Integer = 1
        loadNoPath(FLN, startrecnum, num1, 2, utln)

        computer = Trim(Utilfile0.ComputerNum0)
        ' Val of a blank or non-numeric computer number is 0, so, for example, "  " becomes "1".
        If Val(computer) < 1 Then
            computer = "1"
        End If
        'if no computer then set to 1
        If tagCompany = 0 Then
            ' This runs only while tagCompany is still 0, so the company path and name are chosen
            ' once and later loads keep them.
            tagCompany = 1
            If Val(Utilfile0.CompanyNum0) = 0 Then
                Utilfile0.CompanyNum0 = "1"
            End If
            'if no company then set to 1


            If Val(Utilfile0.CompanyNum0) = 1 Then
                ' Each company number from 1 to 10 selects its own Bpath and Bname pair, and a
                ' number outside 1 to 10 leaves the net path and bizName as they were.
                LoadNetPath(Trim(Utilfile0.Bpath10))
                bizName = Trim(Utilfile0.Bname10)
            End If
            'set path and biz name for the first time
            If Val(Utilfile0.CompanyNum0) = 2 Then
                LoadNetPath(Trim(Utilfile0.Bpath20))
                bizName = Trim(Utilfile0.Bname20)
            End If
            If Val(Utilfile0.CompanyNum0) = 3 Then
                LoadNetPath(Trim(Utilfile0.Bpath30))
                bizName = Trim(Utilfile0.Bname30)
            End If
            If Val(Utilfile0.CompanyNum0) = 4 Then
                LoadNetPath(Trim(Utilfile0.Bpath40))
                bizName = Trim(Utilfile0.Bname40)
            End If
            If Val(Utilfile0.CompanyNum0) = 5 Then
                LoadNetPath(Trim(Utilfile0.Bpath50))
                bizName = Trim(Utilfile0.Bname50)
            End If
            If Val(Utilfile0.CompanyNum0) = 6 Then
                LoadNetPath(Trim(Utilfile0.Bpath60))
                bizName = Trim(Utilfile0.Bname60)
            End If
            If Val(Utilfile0.CompanyNum0) = 7 Then
                LoadNetPath(Trim(Utilfile0.Bpath70))
                bizName = Trim(Utilfile0.Bname70)
            End If
            If Val(Utilfile0.CompanyNum0) = 8 Then
                LoadNetPath(Trim(Utilfile0.Bpath80))
                bizName = Trim(Utilfile0.Bname80)
            End If
            If Val(Utilfile0.CompanyNum0) = 9 Then
                LoadNetPath(Trim(Utilfile0.Bpath90))
                bizName = Trim(Utilfile0.Bname90)
            End If
            If Val(Utilfile0.CompanyNum0) = 10 Then
                LoadNetPath(Trim(Utilfile0.Bpath100))
                bizName = Trim(Utilfile0.Bname100)
            End If

        End If


        'start using provided computer and company
        Me.Text = CurDir() & "\ Orders" & " - " & bizName

        ' An unset memo company falls back to the main company, and the same 1 to 10 mapping then
        ' sets memoPath, which stays unchanged for any other number.
        If Val(Utilfile0.memoCompanyNum0) = 0 Then
            Utilfile0.memoCompanyNum0 = Utilfile0.CompanyNum0
        End If


        If Val(Utilfile0.memoCompanyNum0) = 1 Then
            memoPath = Trim(Utilfile0.Bpath10)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 2 Then
            memoPath = Trim(Utilfile0.Bpath20)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 3 Then
            memoPath = Trim(Utilfile0.Bpath30)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 4 Then
            memoPath = Trim(Utilfile0.Bpath40)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 5 Then
            memoPath = Trim(Utilfile0.Bpath50)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 6 Then
            memoPath = Trim(Utilfile0.Bpath60)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 7 Then
            memoPath = Trim(Utilfile0.Bpath70)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 8 Then
            memoPath = Trim(Utilfile0.Bpath80)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 9 Then
            memoPath = Trim(Utilfile0.Bpath90)
        End If
        If Val(Utilfile0.memoCompanyNum0) = 10 Then
            memoPath = Trim(Utilfile0.Bpath100)
        End If

        'Load Company Setup file
        FLN = "AllSetup.fil"
        num1 = 1
        startrecnum = 0
        LoadOne(FLN, startrecnum, num1, 6, allSUln)

        ' A blank serial, or one whose first character is a null, becomes "Trial", and only its
        ' first three characters go to PUP.
        If Trim(Utilfile0.serialNum0) = "" Or (Mid(Utilfile0.serialNum0, 1, 1)) = Chr(0) Then
            Utilfile0.serialNum0 = "Trial"
        End If
        PUP(Mid(Utilfile0.serialNum0, 1, 3), d, 4)

        Label47.Text = "Computer " + computer

        LOADHEAD()

        'Load Category names file:
        FLN = "catnames.fil"
        ' Category names are read starting at record 150, not 0.
        startrecnum = 150
        LOADFile(FLN, startrecnum, 2, catln)

        'load userfile
        FLN = memoPath + "UserName6.fil"
        startrecnum = 0
        LOADFile(FLN, startrecnum, 4, Userln)

        FLN = "partgroup.fil"
        startrecnum = 0
        LOADFile(FLN, startrecnum, 5, pgroupln)

        partInputForm.groupComboBox.Items.Clear()
        ' Entries 1 to 99 are added, each padded or cut to exactly 20 characters so the names line
        ' up.
        For I = 1 To 99
            partInputForm.groupComboBox.Items.Add(Mid(Trim(pgroup0(I).groupname0) + Space(20), 1, 20))
        Next


        loadsetups()

        ' The font name comes from CompSetup0, so this line relies on loadsetups having run just
        ' before it.
        FontCombo.Font = New Font(Trim(CompSetup0.PrintFont0), 9, FontStyle.Regular, GraphicsUnit.Point, 0)

        mainpanel.Visible = True
        TotalPanel.Visible = False
        setupPanel.Visible = False
        invsetupPanel.Visible = False

        ' All four panels fill the whole form, and switching screens means changing which one is
        ' visible.
        mainpanel.Dock = DockStyle.Fill
        setupPanel.Dock = DockStyle.Fill
        TotalPanel.Dock = DockStyle.Fill
        invsetupPanel.Dock = DockStyle.Fill

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        ' No ordTopForm here: My.Forms gives this worker thread a second ordTopForm of its own,
        ' built off the window thread, which Mono's drawing library does not survive.
        ordtopformloaded = 1

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub invform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            botdatepan.Text = Format(Now(), "Long Date")
            loaddate()
            TaxYearSet()

            ' Each of these arrays is reset to two elements every time the form is shown, which
            ' clears totals left from before.
            ReDim current(1)
            ReDim due(1)
            ReDim overDue(1)

            Pre = Trim(CompSetup0.ordprefix0)

            ' The file name is built from the order prefix, for example prefix "A" gives
            ' "AOrdtop.iv3", and the label below shows InvEndi after this load.
            LoadOne(Pre + "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

            loadedLabel.Text = "Last Order  " & Pre & InvEndi.ToString & "  "
            PreBox.Text = Pre

            ' Setting TopMost and then clearing it raises the window above others without keeping
            ' it pinned there.
            Me.TopMost = True
            Me.TopMost = False

        End If

    End Sub

    Private Sub invform_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' loadtest is set before the pin dialog opens, so repaints while the dialog is up do not
        ' start this block again.
        If loadtest = 0 Then
            loadtest = 1
            If Val(Trim(pinSetup0.pinOrder0)) <> 0 Then
                PasswordForm.Label2.Text = "Bizz Wizz Order's Pin"
                ' password is set to 7 before the dialog, and if it comes back as 0, End stops the
                ' whole program.
                password = 7
                PasswordForm.ShowDialog()
                If password = 0 Then
                    End
                End If
            End If
            ' Pending window messages are handled first so the form finishes drawing before the
            ' customer file loads.
            Application.DoEvents()
            Loadcust("SNamedata.bw3", custendi, custln)
            custrecnum = 1


            Activate()
            Me.BringToFront()
        End If

    End Sub


End Class

' Serves as the main menu and launcher. On load it checks Util.fil and its serial prefix, fixes
' the computer number, fills the company list and loads the per-computer setup files. Each time
' the form becomes visible it resets the panels, reloads the settings and shows the unlock status.
' Hover, Enter and Click on a tab button show that tab's panel, raise the button, and copy the
' sender's Tag into HelpBox. Most other buttons hand off to loadprogram. Three shared flags tie
' the handlers together: loadheadfile lets LOADHEAD run once until the Designer or Import button
' clears it; CheckExit stops the toolbar check boxes from saving when Load sets them; and FormHide
' makes the first Shown swap this form for Form2.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fullfilenameor As System.IO.FileInfo
        Dim fullfilename2or As System.IO.FileInfo
        Dim fullfilename3or As System.IO.FileInfo
        Dim temp As String


        loaddate()
        Me.Cursor = Cursors.WaitCursor
        ' Util.fil is looked up in the current directory. Without it, Loadfiles.exe is started and
        ' End stops this process at once, so nothing below runs.
        fullfilenameor = New System.IO.FileInfo("Util.fil")
        If Not (fullfilenameor.Exists) Then

            loadprogram("Loadfiles.exe", 0, 1)
            End
        End If
        loadNoPath("Util.fil", 0, 1, 2, utln)
        ' UCase makes the prefix test case-insensitive, so a serial starting "tri" passes. Any
        ' first three characters other than the four listed also hand over to Loadfiles.exe and
        ' end the program.
        If UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTF" And
                UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTY" And
                UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTM" _
                           And UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "TRI" Then
            loadprogram("Loadfiles.exe", 0, 1)
            End
        End If
        'enter the computer number
        ' Val drops leading zeros and any non-numeric tail, so "07" becomes "7" and the setup
        ' files are named like "PinSetup7.fil".
        computer = Val(Utilfile0.ComputerNum0).ToString
        ' A number of 0 or text that Val cannot read triggers the prompt. The default answer is
        ' the current second; Trim strips the leading space that Str adds. Only the first two
        ' characters are kept, so "123" becomes 12. If the prompt is cancelled, an empty number is
        ' saved, computer stays "0", and the prompt comes back on the next start.
        If Val(computer) <= 0 Then
            computer = Trim(InputBox("Give your Computer a number from 1 to 99 each computer must have a different number", "COMPUTER NUMBER", Str(Second(Now()))))
            Utilfile0.ComputerNum0 = Mid(computer, 1, 2)
            computer = Val(Utilfile0.ComputerNum0).ToString
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If

        If Utilfile0.windowsXP0 = "1" Then
            WindowsXPCheck.Checked = True
        Else
            WindowsXPCheck.Checked = False
        End If
        ' The list is filled only while empty, because UnlockBut_Click calls this handler again
        ' and would otherwise add every company twice.
        If BuzCombo.Items.Count = 0 Then
            ' Slot 1 is always listed. When it has no name it becomes "DEFAULT COMPANY", with a
            ' Company1 folder beside the current directory. For example, CurDir "C:\App\Bin" has
            ' its last backslash at index 6, so Mid keeps "C:\App" and the path becomes
            ' "C:\App\Company1\".
            If Trim(Utilfile0.Bname10) = "" Then
                Utilfile0.Bname10 = "DEFAULT COMPANY"
                temp = Mid(CurDir(), 1, CurDir().LastIndexOf("\"))
                Utilfile0.Bpath10 = temp & "\Company1\"

            End If
            BuzCombo.Items.Add(" 1 - " & Utilfile0.Bname10)
            If Trim(Utilfile0.Bname20) <> "" Then
                BuzCombo.Items.Add(" 2 - " & Utilfile0.Bname20)
            End If

            If Trim(Utilfile0.Bname30) <> "" Then
                BuzCombo.Items.Add(" 3 - " & Utilfile0.Bname30)
            End If

            If Trim(Utilfile0.Bname40) <> "" Then
                BuzCombo.Items.Add(" 4 - " & Utilfile0.Bname40)
            End If

            If Trim(Utilfile0.Bname50) <> "" Then
                BuzCombo.Items.Add(" 5 - " & Utilfile0.Bname50)
            End If
        End If

        'sets business name if empty
        If Val(Utilfile0.CompanyNum0) = 0 Or BuzCombo.FindString(" " & Val(Utilfile0.CompanyNum0) & " - ") < 0 Then
            ' FindString matches the start of an entry, so a saved company 3 whose slot name is
            ' blank finds no " 3 - " entry. It is then reset to company 1 and saved.
            Utilfile0.CompanyNum0 = "1"
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If
        If Val(Utilfile0.CompanyNum0) = 1 And Utilfile0.Bname10 = "" Then
            Utilfile0.CompanyNum0 = "1"
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If
        ' Each of these checks falls back to company 1 when the selected slot's name is exactly
        ' empty. Unlike the list-building code, they do not Trim the name first.
        If Val(Utilfile0.CompanyNum0) = 2 And Utilfile0.Bname20 = "" Then
            Utilfile0.CompanyNum0 = "1"
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If
        If Val(Utilfile0.CompanyNum0) = 3 And Utilfile0.Bname30 = "" Then
            Utilfile0.CompanyNum0 = "1"
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If
        If Val(Utilfile0.CompanyNum0) = 4 And Utilfile0.Bname40 = "" Then
            Utilfile0.CompanyNum0 = "1"
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If
        If Val(Utilfile0.CompanyNum0) = 5 And Utilfile0.Bname50 = "" Then
            Utilfile0.CompanyNum0 = "1"
            saveNoPath("Util.fil", 0, 1, 2, utln)
        End If
        ' Blank slots have no entry, so the entry is found by the company number it starts with.
        BuzCombo.SelectedIndex = BuzCombo.FindString(" " & Val(Utilfile0.CompanyNum0) & " - ")
        loadone("AllSetup.fil", 0, 1, 6, SUln)
        'Check Version
        fullfilename2or = New System.IO.FileInfo(LCase(Mid(Utilfile0.serialNum0, 1, 3) & "SYST.DLL"))
        If Not (fullfilename2or.Exists) Then
            PUP(Mid(Utilfile0.serialNum0, 1, 3), "31", 1)
        End If
        fullfilename3or = New System.IO.FileInfo(LCase(Mid(Utilfile0.serialNum0, 1, 3) & "SYSP.DLL"))
        If Not (fullfilename3or.Exists) Then
            PUP(Mid(Utilfile0.serialNum0, 1, 3), "31", 1)
        End If
        'Check to see if it is locked out
        PUP(Mid(Utilfile0.serialNum0, 1, 3), d, 5)

        ' Pin settings are kept per computer, for example "PinSetup7.fil" for computer 7.
        ' LoadOldVersionDataBut_Click reads the master pin from them.
        loadone("PinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)

        ' When NetPath has no copy for this computer, the shared MuSetup.fil is loaded and saved
        ' under this computer's name. ToolbarCheck_CheckedChanged later writes its changes to that
        ' per-computer file.
        fullfilenameor = New System.IO.FileInfo(NetPath & "MuSetup" & computer & ".fil")
        If Not (fullfilenameor.Exists) Then
            loadone("MuSetup.fil", 0, 1, 7, compsetupln)
            saveone("MuSetup" & computer & ".fil", 0, 1, 7, compsetupln)
            fullfilenameor = Nothing
        Else
            loadone("MuSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        End If
        computerBox.Text = Val(computer).ToString
        Timer1.Start()

        ' Setting CheckExit to 1 makes the CheckedChanged handler drop the event raised by this
        ' code's own change, so nothing is saved during load. It is set again before the second
        ' box because the handler clears it.
        CheckExit = 1
        If Trim(CompSetup0.AlwaysToolbar0) = "1" Then

            ToolbarCheck.Checked = True
            ' FormHide "1" makes Form1_Shown hide this form and show Form2 as soon as it first
            ' appears.
            FormHide = "1"

        Else
            ToolbarCheck.Checked = False
        End If
        CheckExit = 1
        If Trim(CompSetup0.ChangeToToolbar0) = "1" Then
            ToolbarChange.Checked = True


        Else
            ToolbarChange.Checked = False
        End If
        ' If the assignment above left the check box unchanged, no event fired to clear the flag,
        ' so it is cleared here. Otherwise the user's first click would be ignored.
        CheckExit = 0
        Me.Height = 346
        Me.Width = 789
        ' Form2 is shown only while LOADHEAD may run, then hidden again. The loadheadfile flag
        ' keeps LOADHEAD to a single run until something sets the flag back to 0.
        Form2.Show()
        If loadheadfile = 0 Then
            loadheadfile = 1
            LOADHEAD()
        End If
        Form2.Hide()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Form1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' This runs each time the form is shown again, for example after Tminbut has swapped it
        ' for Form2.
        If Me.Visible = True Then
            Me.Cursor = Cursors.WaitCursor
            ' Every panel is hidden at a fixed position and every tab button is lowered to Top 3.
            ' The hover handlers open one panel and raise its button to Top 0.
            MainPanel.Top = 38
            MainPanel.Left = 158
            MainPanel.Visible = False
            ProgramPanel.Top = 38
            ProgramPanel.Left = 2
            ProgramPanel.Visible = False
            WebPanel.Top = 38
            WebPanel.Left = 219
            WebPanel.Visible = False
            ToolPanel.Top = 38
            ToolPanel.Left = 496
            ToolPanel.Visible = False
            UtilityPanel.Top = 38
            UtilityPanel.Left = 167
            UtilityPanel.Visible = False
            SendPanel.Top = 114
            SendPanel.Left = 240
            SendPanel.Visible = False
            ProgramBut.Top = 3
            UtilityBut.Top = 3
            WebBut.Top = 3
            toolBut.Top = 3
            MainBut.Top = 3
            loadone("AllSetup.fil", 0, 1, 6, SUln)
            loadNoPath("Util.fil", 0, 1, 2, utln)
            ' Unlike Form1_Load, an unknown prefix here is replaced with "TRIAL" and saved rather
            ' than ending the program. "TRIAL" starts with "TRI", so it passes the test from then
            ' on.
            If UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTF" And
                        UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTY" And
                        UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTM" _
                        And UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "TRI" Then
                Utilfile0.serialNum0 = "TRIAL"
            End If
            saveNoPath("Util.fil", 0, 1, 2, utln)
            VersionLabel.Text = "Serial No. = " & Trim(Utilfile0.serialNum0) & "      "

            ' Val(d) sets the display: above 30 is silver "Unlocked"; 3 to 30 is yellow; 1 or 2 is
            ' orange-red with a days-left warning; 0 or less is locked. For example, d "2" shows
            ' orange-red "2 days left", and an empty d counts as 0, so it shows locked.
            If Val(d) > 30 Then
                VersionLabel.BackColor = Color.Silver
                VersionLabel.Text = VersionLabel.Text + "Unlocked "
            Else
                If Val(d) > 2 Then
                    VersionLabel.BackColor = Color.Yellow

                Else
                    VersionLabel.BackColor = Color.OrangeRed
                End If
                If Val(d) > 0 Then

                    VersionLabel.Text = VersionLabel.Text + d & " days left"

                    MsgBox("YOU HAVE ONLY " & Trim(d) & " DAYS LEFT BEFORE VELRAVAN CYNEFEN LOCKS" & Chr(13) & "Please Phone, Fax or Email now for your unlock code", MsgBoxStyle.SystemModal + MsgBoxStyle.Information, "UNLOCK SOON")

                Else
                    VersionLabel.Text = VersionLabel.Text + "    LOCKED"
                    MsgBox("VELRAVAN CYNEFEN IS NOW LOCKED" & Chr(13) & "Please Phone, Fax or Email now for your unlock code", MsgBoxStyle.SystemModal + MsgBoxStyle.Critical + MsgBoxStyle.Question, "UNLOCK NOW")
                    ' The unlock dialog opens by itself only while unlockTag is 0. Nothing in this
                    ' file sets the flag back, so later shows only display the message.
                    If unlockTag = 0 Then
                        unlockTag = 1
                        unlockForm.ShowDialog()
                        Me.BringToFront()
                    End If
                End If
            End If
            If loadheadfile = 0 Then
                loadheadfile = 1
                LOADHEAD()
            End If

            BackForm.Activate()
            alarmcall()
            ' The button's width is read as the sign of a larger screen DPI. Above 160 pixels the
            ' warning shows on every show of the form.
            If ProgramBut.Width > 160 Then
                MsgBox("THE WINDOWS FONT (DPI)  IS TO LARGE PLEASE RESET WINDOW SCREEN FONTS TO (96 DPI )" & _
                        " AS VELRAVAN CYNEFEN WILL ONLY WORK AT 96DPI", MsgBoxStyle.SystemModal + MsgBoxStyle.Critical)
            End If
            Me.Cursor = Cursors.Default

        End If
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The date is refreshed on every activation, so it stays right when the menu is left open
        ' past midnight. LOADHEAD also runs again here once Designer or Import has cleared
        ' loadheadfile.
        dateLabel.Text = Format(Date.Now.Date, "dddd, d-MMMM-yyyy")
        If loadheadfile = 0 Then
            loadheadfile = 1
            LOADHEAD()
        End If

    End Sub


    ''' <summary>
    ''' The printer check runs once, on the first paint, so the "Checking Printer" panel is on
    ''' screen while it works. loadpro is set first, so the paints that Refresh raises and later paints skip it.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' checks if there is a printer available
        If loadpro = 0 Then
            loadpro = 1
            SendPanel.Visible = True
            Me.Cursor = Cursors.WaitCursor
            SendLabel.Text = "Checking Printer"
            SendLabel.Refresh()
            Me.Refresh()
            LoadPrinter()
            Me.Cursor = Cursors.Default
            SendPanel.Visible = False
            ' The label text is put back to the mail message, ready for the next time SendPanel is
            ' shown.
            SendLabel.Text = "Sending Mail, Please Wait....."
        End If

    End Sub
    ''' <summary>
    ''' Click, Enter and MouseEnter all open the Utility panel, so keyboard and mouse users reach it
    ''' the same way. Focus then moves to swapBut inside the panel.
    ''' </summary>
    Private Sub UtilityBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UtilityBut.Click, UtilityBut.Enter, UtilityBut.MouseEnter
        MainPanel.Visible = False
        WebPanel.Visible = False
        ProgramPanel.Visible = False
        UtilityPanel.Visible = True
        ToolPanel.Visible = False
        ProgramBut.Top = 3
        UtilityBut.Top = 0
        WebBut.Top = 3
        toolBut.Top = 3
        MainBut.Top = 3
        HelpBox.Text = sender.tag
        swapBut.Focus()

    End Sub
    ''' <summary>
    ''' Same pattern as the Utility handler: only ProgramPanel is left open and its button raised,
    ''' then focus goes to DiaryBut.
    ''' </summary>
    Private Sub ProgramBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramBut.Click, ProgramBut.Enter, ProgramBut.MouseEnter
        MainPanel.Visible = False
        WebPanel.Visible = False
        ProgramPanel.Visible = True
        UtilityPanel.Visible = False
        ToolPanel.Visible = False
        ProgramBut.Top = 0
        UtilityBut.Top = 3
        WebBut.Top = 3
        toolBut.Top = 3
        MainBut.Top = 3
        HelpBox.Text = sender.tag
        DiaryBut.Focus()
    End Sub
    Private Sub WebBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBut.Click, WebBut.Enter, WebBut.MouseEnter
        MainPanel.Visible = False
        WebPanel.Visible = True
        ProgramPanel.Visible = False
        UtilityPanel.Visible = False
        ToolPanel.Visible = False
        ProgramBut.Top = 3
        UtilityBut.Top = 3
        WebBut.Top = 0
        toolBut.Top = 3
        MainBut.Top = 3
        HelpBox.Text = sender.tag
        BWHomeBut.Focus()
    End Sub
    ''' <summary>
    ''' This also fires when the mouse reaches the background, labels and pictures. Only MainBut
    ''' itself opens MainPanel; any other sender closes every panel and lowers all the buttons.
    ''' </summary>
    Private Sub MainBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TopPanel.MouseEnter, Panel3.MouseEnter, BackPanel.MouseEnter, MainBut.Enter, MainBut.MouseEnter, Spare2Label.MouseHover, Spare1Label.MouseHover, EmailLabel.MouseHover, ABNLabel.MouseHover, PhoneLabel.MouseHover, CityPostLabel.MouseHover, AddressLabel.MouseHover, NameLabel.MouseHover, BizPic.MouseHover, Panel1.MouseHover, PictureBox1.MouseEnter, verLabel.MouseEnter, dateLabel.MouseEnter

        WebPanel.Visible = False
        ProgramPanel.Visible = False
        UtilityPanel.Visible = False
        ToolPanel.Visible = False
        If sender.name = "MainBut" Then
            MainPanel.Visible = True
            MainBut.Top = 0
        Else
            MainPanel.Visible = False
            MainBut.Top = 3
        End If
        ProgramBut.Top = 3
        UtilityBut.Top = 3
        WebBut.Top = 3
        toolBut.Top = 3
        HelpBox.Text = sender.tag
    End Sub
    ''' <summary>
    ''' The Tools panel follows the same pattern, with focus moved to LoadOldVersionDataBut.
    ''' </summary>
    Private Sub toolBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolBut.Click, toolBut.Enter, toolBut.MouseEnter

        MainPanel.Visible = False
        WebPanel.Visible = False
        ProgramPanel.Visible = False
        UtilityPanel.Visible = False
        ToolPanel.Visible = True
        ProgramBut.Top = 3
        UtilityBut.Top = 3
        WebBut.Top = 3
        toolBut.Top = 0
        MainBut.Top = 3
        HelpBox.Text = sender.tag

        LoadOldVersionDataBut.Focus()

    End Sub

    ''' <summary>
    ''' Swaps the full menu for Form2; Form1_VisibleChanged does the reset when the menu is shown
    ''' again.
    ''' </summary>
    Private Sub Tminbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Form2.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' End stops the process at once, without raising closing events on open forms.
    ''' </summary>
    Private Sub texitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles texitbut.Click
        End
    End Sub
    ''' <summary>
    ''' Both check boxes share this handler, and each real change saves both settings to this
    ''' computer's MuSetup file. A CheckExit of 1 swallows exactly one event and clears itself.
    ''' </summary>
    Private Sub ToolbarCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolbarChange.CheckedChanged, ToolbarCheck.CheckedChanged
        If CheckExit = 1 Then
            CheckExit = 0
            Exit Sub
        End If
        If ToolbarCheck.Checked Then
            CompSetup0.AlwaysToolbar0 = "1"

        Else
            CompSetup0.AlwaysToolbar0 = "0"
        End If
        If ToolbarChange.Checked Then
            CompSetup0.ChangeToToolbar0 = "1"
        Else
            CompSetup0.ChangeToToolbar0 = "0"
        End If
        saveone("MuSetup" & computer & ".fil", 0, 1, 7, compsetupln)

    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Shown is raised only on the first display. The FormHide value set in Form1_Load
        ' therefore swaps to Form2 once, and is cleared so later shows keep the full menu.
        If Val(FormHide) = 1 Then
            Form2.Show()
            Me.Hide()
            FormHide = "0"
        End If
    End Sub

    Private Sub CalculatorBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculatorBut.Click
        loadprogram("calc.exe", 1, 0)

    End Sub


    Private Sub BWHomeBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BWHomeBut.Click
        loadprogram("http://www.vendor.example/", 1, 0)
    End Sub

    Private Sub BWNewsBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BWNewsBut.Click

        loadprogram("http://www.vendor.example/news.html", 1, 0)

    End Sub

    ''' <summary>
    ''' After the update page is opened the menu ends itself.
    ''' </summary>
    Private Sub UpdatesBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdatesBut.Click
        loadprogram("http://www.vendor.example/update.html", 1, 0)
        End
    End Sub
    Private Sub LedgerBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LedgerBut.Click

        loadprogram("ledger.exe", 0, 0)

    End Sub

    Private Sub DesignerBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DesignerBut.Click
        ' Clearing loadheadfile makes the next Activated or VisibleChanged run LOADHEAD again.
        loadheadfile = 0
        loadprogram("designer.exe", 0, 0)

    End Sub

    Private Sub Creditors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Creditors.Click

        loadprogram("creditors.exe", 0, 0)
    End Sub

    Private Sub DiaryBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiaryBut.Click
        loadprogram("diary.exe", 0, 0)

    End Sub

    Private Sub PhoneBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhoneBut.Click
        loadprogram("phone.exe", 0, 0)

    End Sub

    Private Sub InvoiceBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceBut.Click
        loadprogram("invoice.exe", 0, 0)

    End Sub

    Private Sub StockBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockBut.Click
        loadprogram("stock.exe", 0, 0)

    End Sub

    Private Sub OrdersBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrdersBut.Click
        loadprogram("order.exe", 0, 0)

    End Sub


    Private Sub POSaleBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles POSaleBut.Click
        loadprogram("point.exe", 0, 0)

    End Sub

    Private Sub DocumentsBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocumentsBut.Click
        ' With ToolbarChange on, the menu is swapped for Form2 before Form3 opens. Otherwise Form3
        ' opens over the menu.
        If ToolbarChange.Checked Then
            Form2.Show()
            Me.Hide()
        End If
        Form3.Show()
    End Sub

    Private Sub HelpBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpBut.Click
        loadhelp("menu.htm")
    End Sub

    Private Sub Backup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Backup.Click
        BackForm.Show()
    End Sub

    Private Sub UnlockBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnlockBut.Click
        unlockForm.ShowDialog()
        Me.BringToFront()
        ' Load and VisibleChanged are called directly with Nothing, since neither uses its
        ' arguments. This re-reads Util.fil and the setup files and redraws the lock status after
        ' an unlock. The company list is not duplicated, because Load only fills it when empty.
        Form1_Load(Nothing, Nothing)
        Form1_VisibleChanged(Nothing, Nothing)
    End Sub

    Private Sub PictureConvertBut_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        loadprogram("pictureconvert.exe", 0, 0)
    End Sub

    Private Sub ExportBut_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        loadprogram("export.exe", 0, 0)
    End Sub

    Private Sub MainBut_MouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Like the hover handlers below it, this only shows the control's Tag in HelpBox. The Tag is
    ''' read late-bound, so sender must be a control that has a Tag.
    ''' </summary>
    Private Sub DesignerBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnlockBut.MouseEnter, Backup.MouseEnter, DesignerBut.MouseEnter, swapBut.MouseEnter
        HelpBox.Text = sender.Tag
    End Sub

    Private Sub BWHomeBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdatesBut.MouseEnter, EmailBWBut.MouseEnter, BWNewsBut.MouseEnter, BWHomeBut.MouseEnter
        HelpBox.Text = sender.tag
    End Sub

    Private Sub LoadOldVersionDataBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UninstallBut.MouseEnter, ImportStockBut.MouseEnter, LoadOldVersionDataBut.MouseEnter
        HelpBox.Text = sender.tag
    End Sub

    Private Sub DiaryBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrdersBut.MouseEnter, StockBut.MouseEnter, InvoiceBut.MouseEnter, PhoneBut.MouseEnter, DiaryBut.MouseEnter
        HelpBox.Text = sender.tag
    End Sub

    Private Sub LedgerBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LedgerBut.MouseEnter, CalculatorBut.MouseEnter, DocumentsBut.MouseEnter, Creditors.MouseEnter, POSaleBut.MouseEnter
        HelpBox.Text = sender.tag
    End Sub

    Private Sub ToolbarCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolbarChange.MouseEnter, ToolbarCheck.MouseEnter
        HelpBox.Text = sender.tag
    End Sub


    Private Sub EmailBWBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmailBWBut.Click
        'compose a  email and send it
        message = " "
        EmailCust()
    End Sub

    Private Sub HelpBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpBut.MouseEnter, texitbut.MouseEnter, Tminbut.MouseEnter, computerBox.MouseEnter
        HelpBox.Text = sender.tag
    End Sub

    Private Sub LoadOldVersionDataBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadOldVersionDataBut.Click

        ' A master pin of 0, or one that Val cannot read, skips the check. Otherwise password is
        ' set to 1 before the dialog, and a 0 afterwards stops the import.
        If Val(pinSetup0.pinMaster0) <> 0 Then

            PasswordForm.PinLabel.Text = "Velravan Cynefen Master Pin"
            password = 1
            PasswordForm.ShowDialog()
            If password = 0 Then
                Exit Sub
            End If

        End If
        Me.BringToFront()
        loadprogram("Import.exe", 0, 0)
        ' Clearing loadheadfile makes LOADHEAD run again the next time the menu is activated or
        ' shown.
        loadheadfile = 0
    End Sub

End Class

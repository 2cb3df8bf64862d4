' Handles the main form's timed jobs and utility buttons: a clock tick that runs alarm checks
' every five minutes and starts a scheduled backup, switching companies, swapping between two
' letterheads, and PIN-gated uninstall and add-company actions. The handlers share module-level
' records such as Utilfile0, CompSetup0, pinSetup0, NetPath and bizName, and save Util.fil through
' saveNoPath after a change. PIN prompts report back through the shared password variable, and a
' handler stops when it comes back as 0.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timenow is a 24-hour "HH:mm" string, so Mid(Timenow, 4, 2) gives the minutes; at 14:05
        ' it yields "05".
        Timenow = Format(Date.Now, "HH:mm")
        ' An empty or non-numeric interval has Val 0 and is reset to "15".
        If Val(AllSetup0.interval0) = 0 Then AllSetup0.interval0 = "15"
        ' This fires on every tick that falls in a minute divisible by five, such as 14:00 or
        ' 14:05, so alarmcall can run more than once in that minute.
        If Val(Mid(Timenow, 4, 2)) Mod 5 = 0 Then alarmcall()
        ' This is a plain string match, so BackTime0 must be stored in the same "HH:mm" form, with
        ' a leading zero before ten o'clock.
        If CompSetup0.BackTime0 = Timenow And CompSetup0.BackAuto0 = "1" Then
            Beep()
            ' A missing backup.wav does not stop the backup that follows.
            On Error Resume Next
            Dim Sound As System.Media.SoundPlayer
            Sound = New System.Media.SoundPlayer("backup.wav")
            Sound.Play()
            Application.DoEvents()
            ' This blocks the UI thread for three seconds before the backup starts.
            System.Threading.Thread.Sleep(3000)
            ' backstart is set before Backup_Click is called.
            backstart = 1
            Backup_Click(sender, Nothing)
        End If
        ' "H:mm" has no leading zero, so 9:05 shows as "9:05".
        If BackForm.timeLabel.Visible = True Then BackForm.timeLabel.Text = Format(Date.Now, "H:mm")
    End Sub
    Sub alarmcall()
        On Error Resume Next
        Dim Sound As System.Media.SoundPlayer
        ' The count is cleared before each load, so a missing or short file leaves no alarms from
        ' an earlier run.
        alarmEndi = 0
        Dim F As New IO.FileInfo("alarmRec.Dy4")
        If F.Exists = True Then
            ' The file must hold at least alarmLn bytes. With alarmLn at 100, a 99-byte file exits
            ' here.
            If F.Length > alarmLn - 1 Then
                LOADDiaryFile("alarmRec.Dy4", alarmEndi, alarmLn)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        If alarmEndi > 0 Then
            ' The records are read from index 1 up to alarmEndi.
            For I = 1 To alarmEndi
                ' Starts one Alarm.exe per record with its record number.
                Shell("Alarm.exe " & diaryArray0(I).Recnum0, AppWinStyle.NormalFocus)
                Beep()
                Application.DoEvents()
                ' A soundAlarm0 that is empty or "0" has Val 0 and turns the sound on. Any other
                ' number keeps the alarm silent.
                If Val(AllSetup0.soundAlarm0) = 0 Then
                    On Error Resume Next
                    Sound = New System.Media.SoundPlayer("Alarm.wav")
                    Sound.Play()
                    Application.DoEvents()
                End If
            Next I
        End If
    End Sub

    Private Sub UninstallBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UninstallBut.Click
        ' The PIN is asked only when a nonzero master PIN is set. Setting password to 1 before the
        ' dialog opens marks this as the master-PIN check.
        If Val(pinSetup0.pinMaster0) <> 0 Then
            PasswordForm.PinLabel.Text = "Bizz Wizz Master Pin"
            password = 1
            PasswordForm.ShowDialog()
            Me.BringToFront()
            If password = 0 Then Exit Sub
        End If
        ' Only instructions are shown here. No files are removed.
        MsgBox("How to Uninstall Bizz Wizz! " & vbCr & vbCr & _
                "To Remove Program files use [Programs and Features]" & _
                " in Windows [Control_Panel]." & vbCr & vbCr & _
                "To remove Data files, Delete the BizzWizz 14 folder or just the Company folder." & vbCr & " ", MsgBoxStyle.OkOnly, "Uninstall")
    End Sub

    Private Sub windowsXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsXPCheck.Click
        If WindowsXPCheck.Checked = True Then
            Utilfile0.windowsXP0 = "1"
        Else
            Utilfile0.windowsXP0 = "0"
        End If
        ' The checkbox state is written to Util.fil straight away.
        saveNoPath("Util.fil", 0, 1, 2, utln)
    End Sub

    Private Sub BuzCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuzCombo.SelectedIndexChanged
        PasswordForm.unlockck.Checked = False
        ' Each entry starts with its company number, 1 to 5. With no selection the text is empty,
        ' the value is "0", no branch below matches, and the path and name stay unchanged.
        Utilfile0.CompanyNum0 = Val(BuzCombo.Text).ToString
        ' The new company number is saved before its path is loaded.
        saveNoPath("Util.fil", 0, 1, 2, utln)
        If Val(Utilfile0.CompanyNum0) = 1 Then
            LoadNetPath(Trim(Utilfile0.Bpath10))
            bizName = Trim(Utilfile0.Bname10)
        End If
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

        ' The Else covers both statements after the colon. A blank name disables the box and
        ' leaves its text as it was.
        If Trim(Utilfile0.Bname10) = "" Then BackForm.CoCk1.Enabled = False Else _
        BackForm.CoCk1.Enabled = True : BackForm.CoCk1.Text = Trim(Utilfile0.Bname10)

        If Trim(Utilfile0.Bname20) = "" Then BackForm.CoCk2.Enabled = False Else _
        BackForm.CoCk2.Enabled = True : BackForm.CoCk2.Text = Trim(Utilfile0.Bname20)

        If Trim(Utilfile0.Bname30) = "" Then BackForm.CoCk3.Enabled = False Else _
        BackForm.CoCk3.Enabled = True : BackForm.CoCk3.Text = Trim(Utilfile0.Bname30)

        If Trim(Utilfile0.Bname40) = "" Then BackForm.CoCk4.Enabled = False Else _
        BackForm.CoCk4.Enabled = True : BackForm.CoCk4.Text = Trim(Utilfile0.Bname40)

        If Trim(Utilfile0.Bname50) = "" Then BackForm.CoCk5.Enabled = False Else _
        BackForm.CoCk5.Enabled = True : BackForm.CoCk5.Text = Trim(Utilfile0.Bname50)

        ' The title is built from the current directory and not from NetPath.
        Me.Text = CurDir() & "\BW Main Menu - " & bizName
        pathlabel.Text = NetPath
        loadheadfile = 0
        ' Clearing loadheadfile and running Form1_Load again reloads the form for the selected
        ' company.
        Form1_Load(Nothing, Nothing)
    End Sub

    Private Sub addCompanyBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addCompanyBut.Click
        PasswordForm.unlockck.Visible = False
        PasswordForm.unlockck.Checked = False
        ' This gate checks pinUNins0, not the master PIN.
        If Val(pinSetup0.pinUNins0) <> 0 Then
            PasswordForm.PinLabel.Text = "Bizz Wizz Company Pin"
            password = 3
            PasswordForm.ShowDialog()
            Me.BringToFront()
            If password = 0 Then Exit Sub
        End If
        Dim yesno As Integer = MsgBox("PLEASE CLOSE ALL OPEN BIZZ WIZZ APPLICATIONS" & vbCr & "BEFORE CONTINUING", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "Warning")
        If yesno = MsgBoxResult.Cancel Then Exit Sub
        ' After Loadfiles.exe starts, End closes this program at once.
        loadprogram("Loadfiles.exe", 0, 1)
        End
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Panel1.Click, BizPic.Click, NameLabel.Click, AddressLabel.Click, CityPostLabel.Click, PhoneLabel.Click, ABNLabel.Click, EmailLabel.Click, Spare1Label.Click, Spare2Label.Click
        ' A click anywhere on the letterhead panel, its picture or its labels reloads the header.
        LOADHEAD()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.F1 Then
            HelpBut_Click(0, e)
            ' This keeps F1 from being handled again after help has opened.
            e.SuppressKeyPress = True
        Else
        End If
    End Sub

    Private Sub swapBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles swapBut.Click
        On Error Resume Next
        ' Temp files left by an earlier swap are deleted first. Any that are missing are skipped.
        Kill(NetPath & "headtmp.fil")
        Kill(NetPath & "headpictmp.bmp")
        Kill(NetPath & "headpictmp.jpg")
        ' The first letterhead and its pictures are moved aside to the temp names.
        Rename(NetPath & "lhead1.fil", NetPath & "headtmp.fil")
        Rename(NetPath & "lheadpic.bmp", NetPath & "headpictmp.bmp")
        Rename(NetPath & "lheadpic.jpg", NetPath & "headpictmp.jpg")
        On Error GoTo lab
        ' This must run after lhead1 is moved aside. The two letterheads rotate through the temp
        ' names. Without a second letterhead, lab puts the first back and tells the user.
        Rename(NetPath & "lhead2.fil", NetPath & "lhead1.fil")
        On Error Resume Next
        ' The old first letterhead becomes the second, and the jpg and bmp pictures are swapped
        ' the same way.
        Rename(NetPath & "headtmp.fil", NetPath & "lhead2.fil")
        Rename(NetPath & "lheadpic2.jpg", NetPath & "lheadpic.jpg")
        Rename(NetPath & "headpictmp.jpg", NetPath & "lheadpic2.jpg")
        Rename(NetPath & "lheadpic2.bmp", NetPath & "lheadpic.bmp")
        Rename(NetPath & "headpictmp.bmp", NetPath & "lheadpic2.bmp")
        LOADHEAD()
        Exit Sub
' Resume clears the error state before the restore steps run.
lab:    Resume nosecond
nosecond:
        On Error Resume Next
        ' The first letterhead and its pictures are put back under their own names.
        Rename(NetPath & "headtmp.fil", NetPath & "lhead1.fil")
        Rename(NetPath & "headpictmp.bmp", NetPath & "lheadpic.bmp")
        Rename(NetPath & "headpictmp.jpg", NetPath & "lheadpic.jpg")
        MsgBox("A second Letter head was not found. Use make second name the same as this one option first in the Designer Program.")
        LOADHEAD()
    End Sub

    Private Sub pdaBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdaBut.Click
        ' PdaSync.exe is started through loadprogram.
        loadprogram("PdaSync.exe", 0, 0)
    End Sub
End Class

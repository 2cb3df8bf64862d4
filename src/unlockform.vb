' Runs a two-step unlock screen. The user first confirms a serial number: its three-letter prefix
' is checked, it is saved to Util.fil, and a quote code is built in codeLabel. The user then
' enters an unlock code, which goes to PUP; the resulting emergency-unlock count is saved. The
' serial step must come first, because the unlock panel stays disabled until oksnBut_Click enables
' it. Handlers share state through module-level values such as Utilfile0, d, code and ver rather
' than passing arguments.
Option Explicit On
Public Class unlockForm
    Private Sub ExitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBut.Click, texitbut.Click
        Me.Close()
    End Sub

    Private Sub unlockForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title is prefixed with the current working directory.
        Me.Text = CurDir() & "\BW Un-Lock"

        If Me.Top < 100 Then
            Me.Top = 200
        End If
        If Me.Left < 100 Then
            Me.Left = 250


        End If
        ' The 50-pixel shift always runs after the minimum checks. For example, Left 80 becomes
        ' 250 and then 200, while Left 400 becomes 350.
        Me.Left = Me.Left - 50

        dateLabel.Text = Format(Date.Now.Date, "dddd, d-MM-yyyy")
        snBox.Text = Utilfile0.serialNum0
        verLabel.Text = ver
        snPanel.Left = 124
        snPanel.Top = 118

        ' The unlock panel starts disabled so the serial step has to be completed first.
        ulPanel.Enabled = False
        snPanel.Visible = True
    End Sub


    Private Sub emailBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailBut.Click

        MsgBox("Please check you have setup your letter head in the [Designer] so it can be put onto the Email Automatically.", MsgBoxStyle.Information, "Email")
        ' The request text is left in the shared message value, which EmailCust is called after
        ' setting.
        message = "PLEASE SEND UNLOCK CODE"
        EmailCust()
    End Sub

    Private Sub HelpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBut.Click
        loadhelp("menunloc.htm")
    End Sub

    Private Sub oksnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oksnBut.Click
        ' Six trailing spaces are added so that the Mid reads of characters 4 to 6 below always
        ' fall inside the string. For example, "ftf-123-45" becomes "FTF-123-45      ".
        Utilfile0.serialNum0 = UCase(Trim(snBox.Text)) & "      "

        okBut.Enabled = True

        If UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTF" And
            UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTY" And
              UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "FTM" And
             UCase(Mid(Utilfile0.serialNum0, 1, 3)) <> "TRI" Then
            ' Any unknown prefix is replaced by TRIAL, whose prefix "TRI" then drives the later
            ' checks.
            Utilfile0.serialNum0 = "TRIAL"
            MsgBox("Serial Number was not Valid. The Program will be set as a Trial Version!")

        End If
        savenopath("Util.fil", 0, 1, 2, utln)
        ulPanel.Enabled = True
        snPanel.Visible = False


        ' The file name is built from the lowercased prefix, for example "ftfsyst.dll", and is
        ' looked up relative to the current directory.
        Dim f As New System.IO.FileInfo(LCase(Mid(Utilfile0.serialNum0, 1, 3)) & "syst.dll")
        If Not f.Exists Then
            PUP((Mid(Utilfile0.serialNum0, 1, 3)), "1", 1)
        End If
        PUP((Mid(Utilfile0.serialNum0, 1, 3)), code, 2)
        Dim rem0 As String = "99"

        If InStr(Utilfile0.serialNum0, "-") > 0 Then
            rem0 = Trim(Utilfile0.serialNum0)
            ' This takes the two characters after the last hyphen. For "FTF-123-45", LastIndexOf
            ' gives 7, so Mid starts at 9 and rem0 becomes "45". Without a hyphen, rem0 stays
            ' "99".
            rem0 = Trim(Mid(rem0 & "  ", rem0.LastIndexOf("-") + 2, 2))
        End If

        If Trim(UCase(Utilfile0.serialNum0)) = "TRIAL" Then rem0 = "00"
        ' This reads d as it stands before the mode-5 PUP call further down.
        If Val(d) < 101 Then
            rem0 = rem0 + "-D" & d
        End If
        Dim sep As String
        ' Characters 4 to 6 add an N and/or one S for each S found. For "FTF-123-45" none match,
        ' giving "V" & ver & "F-" & code & "-45", possibly followed by a "-D" suffix.
        If Mid(Utilfile0.serialNum0, 4, 1) = "N" Then
            sep = "N"
        Else
            sep = ""
        End If
        If Mid(Utilfile0.serialNum0, 4, 1) = "S" Then sep = sep + "S"
        If Mid(Utilfile0.serialNum0, 5, 1) = "S" Then sep = sep + "S"
        If Mid(Utilfile0.serialNum0, 6, 1) = "S" Then sep = sep + "S"
        codeLabel.Text = "V" & ver & Mid(Utilfile0.serialNum0, 3, 1) & sep & "-" & code & "-" & rem0
        snBox.Text = Utilfile0.serialNum0  ' add to serial box the added bit
        PUP(Mid(Utilfile0.serialNum0, 1, 3), d, 5)  ' get days left
        If Val(d) > 32 Then ' check if already set up
            unlockBox.Text = " UNLOCKED"
            ExitBut.Select()
        Else
            okBut.Enabled = True
            unlockBox.Text = " "
            unlockBox.Select()
        End If
        ' The emergency button is enabled only when Val(d) is 1 or less.
        If Val(d) > 1 Then
            EmgBut.Enabled = False
        Else
            EmgBut.Enabled = True
        End If
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        ' The leading space on " UNLOCKED" is trimmed away, so a code shown as already unlocked is
        ' rejected here.
        If Trim(unlockBox.Text) = "" Or Trim(unlockBox.Text) = "UNLOCKED" Then Beep() : Exit Sub
        ' Codes ending in 9 are refused for the TRI, FTY and FTM prefixes, so among valid prefixes
        ' only FTF accepts them.
        If Strings.Right(UCase(Trim(unlockBox.Text)), 1) = "9" Then
            If UCase(Mid(Utilfile0.serialNum0, 1, 3)) = "TRI" Or UCase(Mid(Utilfile0.serialNum0, 1, 3)) = "FTY" Or UCase(Mid(Utilfile0.serialNum0, 1, 3)) = "FTM" Then
                MsgBox("Please check with GarroNex Software as your SN and Unlock do not match", MsgBoxStyle.Critical, "Unlock")
                Exit Sub
            End If
        End If
        ' The confirmed serial is saved before the unlock attempt, so it is kept even if the code
        ' is refused below.
        savenopath("Util.fil", 0, 1, 2, utln)
        d = "0"
        PUP(Mid(Utilfile0.serialNum0, 1, 3), UCase(Trim(unlockBox.Text)), 3)
        ' d is first reset to "0", so it is empty here only if the mode-3 call cleared it. In that
        ' case nothing further is saved.
        If d = "" Then Exit Sub
        PUP(Mid(Utilfile0.serialNum0, 1, 3), d, 5)
        ' For TRIAL serials, values above 60 are capped at "59" and written back with mode 1.
        If UCase(Mid(Utilfile0.serialNum0, 1, 3)) = "TRI" And Val(d) > 60 Then d = "59" : PUP(Mid(Utilfile0.serialNum0, 1, 3), d, 1)
        ' For non-trial serials, values above 59 allow two emergency unlocks. For example, "365"
        ' gives 2 and "30" gives 1. TRIAL is forced to 1 on the next step.
        If Val(d) > 59 Then
            Utilfile0.EmgNum0 = "2"
        Else : Utilfile0.EmgNum0 = "1"
        End If
        If UCase(Mid(Utilfile0.serialNum0, 1, 3)) = "TRI" Then Utilfile0.EmgNum0 = "1"
        saveone("AllSetup.fil", 0, 1, 6, SUln)
        savenopath("Util.fil", 0, 1, 2, utln)
        unlockBox.Text = "NOW UNLOCKED"
        okBut.Enabled = False
        EmgBut.Enabled = False
        Beep()
        ' Define an instance
        Dim mysounda As System.Media.SoundPlayer

        ' A missing or unplayable Unlock.wav is skipped, so focus still moves to the exit button.
        On Error Resume Next
        mysounda = New System.Media.SoundPlayer("Unlock.wav")
        'Play the sound
        mysounda.Play()
        ' Play returns immediately, and DoEvents lets pending form messages run before focus
        ' changes.
        Application.DoEvents()


        ExitBut.Select()


    End Sub

    Private Sub unlockBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles unlockBox.KeyDown
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then
            ' The handler ignores sender and e, so passing Nothing is enough. Enter or the Down
            ' arrow acts like the button.
            okBut_Click(Nothing, Nothing)
            e.SuppressKeyPress = True 'don't let Beep()


        End If
    End Sub
    Private Sub snBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles snBox.KeyDown
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then
            oksnBut_Click(Nothing, Nothing)
            e.SuppressKeyPress = True 'don't let Beep()


        End If
    End Sub

    Private Sub EmgBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmgBut.Click
        ' The count is reloaded from disk so that the decrement uses the saved value rather than
        ' the one in memory.
        loadNoPath("Util.fil", 0, 1, 2, utln)
        If Val(Utilfile0.EmgNum0) > 0 Then
            ' Each use lowers the count by one, for example "2" to "1". A value of zero or a
            ' non-numeric value reaches the message branch instead.
            Utilfile0.EmgNum0 = (Val(Utilfile0.EmgNum0) - 1).ToString
            PUP(Mid(Utilfile0.serialNum0, 1, 3), "7", 1)
            d = "7"
            savenopath("Util.fil", 0, 1, 2, utln)
            Me.Close()
        Else : MsgBox("You have used all your emergency unlocks")
        End If


    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Errors while loading or drawing the letterhead move on to the next statement, so the
        ' text lines still print.
        On Error Resume Next
        LogoImage = New Bitmap((NetPath + "lheadpic.bmp").Replace("\", "/"))


        PrintImage(e, LogoImage, 10, 10, LogoImage.Width, LogoImage.Height) ' Size the logo properly

        ' The PFont values are changed between groups of PrintText calls and are not restored
        ' after the page.
        PFontSize = 16
        PFontBold = True
        PFontItalic = True
        PrintText(e, "GarroNex Registration", 225, 250, True)


        PFontSize = 12

        PFontItalic = False

        PrintText(e, "Serial Number = " & Utilfile0.serialNum0, 225, 290, True)

        PrintText(e, "Unlock Quote Number = " & codeLabel.Text, 225, 310, True)
        PrintText(e, "Registered Date = " & dateLabel.Text, 225, 330, True)
        PFontSize = 10

        PFontItalic = True
        PrintText(e, "If not Printed above please fill out below", 225, 360, True)
        PFontSize = 12
        PFontItalic = False

        PrintText(e, "Contact Name  = __________________________", 225, 400, True)
        PrintText(e, "Mobile Number = __________________________", 225, 440, True)
        PrintText(e, "Email Address = __________________________", 225, 480, True)
        PrintText(e, "Country/State = __________________________", 225, 520, True)

        PFontItalic = True
        PFontSize = 10
        PrintText(e, "--------- Fold here to post ----------------------------------------------------------------------------------------------------------------------- ", 10, 750, True)
        PFontSize = 16
        PrintText(e, "POST OR FAX TO", 150, 880, True)
        PFontSize = 12
        PFontItalic = False
        PrintText(e, "Ph +61 8 5550 1234  Fax +61 8 5550 1235 ", 150, 910, True)
        PrintText(e, "GarroNex Software", 150, 980, True)

        PrintText(e, "12 Example Street ", 150, 1000, True)
        PrintText(e, "Sampletown WA 6000", 150, 1020, True)

        ' The whole form fits on a single page.
        e.HasMorePages = False
    End Sub

    Sub PrintImage(ByRef PrintArgs As System.Drawing.Printing.PrintPageEventArgs, ByRef Image As Image, ByVal LeftPos As Integer, ByVal TopPos As Integer, ByVal Width As Integer, ByVal Height As Integer)
        On Error Resume Next
        ' The alinex and aliney offsets are added to the given position. Drawing errors are
        ' ignored.
        PrintArgs.Graphics.DrawImage(Image, LeftPos + alinex, TopPos + aliney, Width, Height)
    End Sub

    Private Sub regoBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regoBut.Click
        MsgBox("Please check you have setup your Letter Head in the [Designer] so it can be put onto the Print Out Automatically.", MsgBoxStyle.Information, "Email")
        PrintDocument1.Print()
    End Sub

    Private Sub ExitBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitBut.MouseEnter, emailBut.MouseEnter, EmgBut.MouseEnter, okBut.MouseEnter, codeLabel.MouseEnter, unlockBox.MouseEnter, texitbut.MouseEnter, regoBut.MouseEnter, unlockBox.Enter, snBox.MouseEnter, oksnBut.MouseEnter, snBox.Enter
        ' The hovered or focused control's Tag is read late-bound and shown as help text.
        Me.HelpBox.Text = sender.tag
    End Sub



End Class

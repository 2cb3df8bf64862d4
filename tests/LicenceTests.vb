''' <summary>
''' Checks the trial licence: the days left in d, the unlock form's serial and key code, the trial
''' file, the locked menu once the days have run out, and the one-time emergency unlock.
''' </summary>
Public Class LicenceTests
    ' The trial's own file in the program folder, as PUP option 1 writes it on the first start.
    Private Shared Function Trial() As FileInfo
        Return New FileInfo(Path.Combine(Root, "Program", "trisyst.dll"))
    End Function

    <Fact>
    Sub TrialStartsWithItsDaysAndIsReadUnderOneName()
        Started()
        ' A fresh trial starts at 31, and reloading the menu must read the same count without
        ' rewriting trisyst.dll.
        Assert.Equal(31, Val(d))
        Dim written = Trial().LastWriteTimeUtc
        Global.mainmenu.My.MyProject.Forms.Form1 = Nothing
        Run(Global.mainmenu.My.MyProject.Forms.Form1, "Form1_Load")
        Assert.Equal(31, Val(d))
        Dim unlock = Global.mainmenu.My.MyProject.Forms.unlockForm
        Run(unlock, "unlockForm_Load")
        unlock.snBox.Text = "XYZ123"
        Answer()
        ' A made-up serial is refused with a message box, so the serial stays TRIAL and the key
        ' code ends in -D31.
        Run(unlock, "oksnBut_Click")
        Assert.Equal("TRIAL", Trim(Utilfile0.serialNum0))
        Assert.StartsWith("V" & ver & "I-", unlock.codeLabel.Text)
        Assert.EndsWith("-00-D31", unlock.codeLabel.Text)
        Assert.Equal(written, Trial().LastWriteTimeUtc)
        Assert.Single(Directory.GetFiles(Path.Combine(Root, "Program"), "*syst.dll"))
    End Sub

    <Fact>
    Sub MenuShowsUnlockedThenLockedWhenTheTrialHasRunOut()
        Dim menu = Started()
        menu.Show()
        Assert.Equal("Serial No. = TRIAL      Unlocked ", menu.VersionLabel.Text)
        menu.Hide()
        PUP("TRI", "-5", 1)
        Answer("^UNLOCK NOW$")
        Dim unlock = Global.mainmenu.My.MyProject.Forms.unlockForm
        Dim user As New Timer With {.Interval = 500, .Enabled = True}
        ' Every 500 ms, once unlockForm is visible, this clicks its Exit button as a user would,
        ' so Form1_Load can go on.
        AddHandler user.Tick, Sub() If unlock.Visible Then Run(unlock, "ExitBut_Click")
        Run(menu, "Form1_Load")
        menu.Show()
        Assert.True(menu.Enabled)
        Assert.EndsWith("LOCKED", menu.VersionLabel.Text)
        Assert.Equal("0", d)
        user.Dispose()
    End Sub

    <Fact>
    Sub EmergencyUnlockGivesSevenDaysAndCountsDown()
        Started()
        Utilfile0.EmgNum0 = "1"
        saveNoPath("Util.fil", 0, 1, 2, utln)
        Dim unlock = Global.mainmenu.My.MyProject.Forms.unlockForm
        ' The first emergency unlock takes EmgNum0 from 1 to 0 and leaves d at 7; a second press
        ' only brings a message box.
        Run(unlock, "EmgBut_Click")
        loadNoPath("Util.fil", 0, 1, 2, utln)
        Assert.Equal("0", Utilfile0.EmgNum0)
        PUP("TRI", d, 5)
        Assert.Equal("7", d)
        Answer()
        Run(unlock, "EmgBut_Click")
        Assert.Equal("0", Utilfile0.EmgNum0)
    End Sub
End Class

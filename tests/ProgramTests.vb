''' <summary>
''' Checks that menu and toolbar buttons start the suite programs by file name, as read from
''' suite.log, and that BackForm's automatic-backup and company tick boxes take effect only after
''' the right pin is typed.
''' </summary>
Public Class ProgramTests
    <Fact>
    Sub BothMenusStartTheSuiteProgramsByName()
        Dim menu = Started()
        Run(menu, "LedgerBut_Click")
        Assert.True(Logged("ledger.exe"))
        Run(menu, "POSaleBut_Click")
        Assert.True(Logged("point.exe"))
        Run(Global.mainmenu.My.MyProject.Forms.Form2, "SaleBut_Click")
        ' Both sale buttons start point.exe with no arguments, so the log holds "point.exe " twice
        ' on lines ending in a line feed.
        Assert.True(Logged("point.exe " & vbLf & "point.exe"))
    End Sub

    <Fact>
    Sub BackupSettingsAskTheBackupPin()
        Started()
        pinSetup0.pinBackup0 = "1234"
        saveone("PinSetup1.fil", 0, 1, 26, pinsetupln)
        Dim back = Global.mainmenu.My.MyProject.Forms.BackForm
        back.Show()
        back.autobkCk.Checked = True
        Answer("^Pin $", "9 9 9 9 Return")
        Run(back, "autobkCk_Click")
        Assert.False(back.autobkCk.Checked)
        Assert.True(back.Enabled)
        back.autobkCk.Checked = True
        Answer("^Pin $", "minus 6 0 7 6 Return")
        Run(back, "autobkCk_Click")
        Assert.False(back.autobkCk.Checked)
        back.CoCk1.Checked = False
        ' The CoCk1 pin is worked from the date: in March 2025, (3 + 2025) × 3 / 2 = 3042, typed
        ' as 3 0 4 2.
        Answer("^Pin $", String.Join(" ", CStr((Now.Month + Now.Year) * 3 / 2).Select(Function(c) CStr(c))) & " Return")
        Run(back, "CoCk1_Click", sender:=back.CoCk1)
        Assert.True(back.CoCk1.Checked)
        back.autobkCk.Checked = True
        Answer("^Pin $", "1 2 3 4 Return")
        Run(back, "autobkCk_Click")
        loadone("MuSetup1.fil", 0, 1, 7, compsetupln)
        Assert.Equal("1", CompSetup0.BackAuto0)
    End Sub
End Class

''' <summary>
''' Covers Form1's company switching, the Windows XP option, the letterhead swap, the Form2 toolbar
''' and the help page. Settings are checked by clearing a value in memory and reading Util.fil or
''' MuSetup1.fil back, and a rebuilt Form1 with Form1_Load run again shows what a restart would.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub SwitchingCompanyLoadsItsPathAndLetterhead()
        Lay()
        Dim second = Path.Combine(Root, "Company2")
        Directory.CreateDirectory(second)
        For Each f In Directory.GetFiles(Company)
            File.Copy(f, Path.Combine(second, Path.GetFileName(f)))
        Next
        File.Copy(Path.Combine(Company, "lhead2.fil"), Path.Combine(second, "lhead1.fil"), True)
        loadNoPath("Util.fil", 0, 1, 2, utln)
        Utilfile0.Bname20 = "Sample Trading"
        Utilfile0.Bpath20 = "..\Company2\"
        saveNoPath("Util.fil", 0, 1, 2, utln)
        Dim menu = Global.mainmenu.My.MyProject.Forms.Form1
        Run(menu, "Form1_Load")
        ' Choosing the second entry must switch NetPath and bizName to Company2 and save 2 as the
        ' current company.
        menu.BuzCombo.SelectedIndex = 1
        Assert.Equal("..\Company2\", NetPath)
        Assert.Equal("Sample Trading", bizName)
        Assert.Equal("Sample Trading", menu.NameLabel.Text)
        loadNoPath("Util.fil", 0, 1, 2, utln)
        Assert.Equal("2", Utilfile0.CompanyNum0)
        Utilfile0.Bname30 = Utilfile0.Bname20 : Utilfile0.Bpath30 = Utilfile0.Bpath20
        ' Company2 moves to the third slot and the second is blanked, so after the restart combo
        ' index 1 is expected to reach slot 3; selecting 0 first makes the choice of 1 a change.
        Utilfile0.Bname20 = Space(25) : Utilfile0.CompanyNum0 = "3"
        saveNoPath("Util.fil", 0, 1, 2, utln)
        Global.mainmenu.My.MyProject.Forms.Form1 = Nothing
        menu = Global.mainmenu.My.MyProject.Forms.Form1
        Run(menu, "Form1_Load")
        Assert.Equal("..\Company2\", NetPath)
        menu.BuzCombo.SelectedIndex = 0
        menu.BuzCombo.SelectedIndex = 1
        Assert.Equal("Sample Trading", bizName)
        loadNoPath("Util.fil", 0, 1, 2, utln)
        Assert.Equal("3", Utilfile0.CompanyNum0)
    End Sub

    <Fact>
    Sub XpOptionAndLetterheadSwapAreKept()
        Dim menu = Started()
        menu.WindowsXPCheck.Checked = True
        Run(menu, "windowsXP_Click")
        ' Zeroed in memory so only the reload from Util.fil can give back the 1 the click saved.
        Utilfile0.windowsXP0 = "0"
        loadNoPath("Util.fil", 0, 1, 2, utln)
        Assert.Equal("1", Utilfile0.windowsXP0)
        Run(menu, "swapBut_Click")
        Assert.Equal("Sample Trading", menu.NameLabel.Text)
        Run(menu, "swapBut_Click")
        Assert.Equal("Sample Company", menu.NameLabel.Text)
        ' With the second letterhead gone, the swap answers with a message box and keeps
        ' Company1's name and lhead1.fil.
        File.Delete(Path.Combine(Company, "lhead2.fil"))
        Answer()
        Run(menu, "swapBut_Click")
        Assert.Equal("Sample Company", menu.NameLabel.Text)
        Assert.True(File.Exists(Path.Combine(Company, "lhead1.fil")))
    End Sub

    <Fact>
    Sub ToolbarTakesOverAndKeepsItsSettings()
        Dim menu = Started()
        Dim bar = Global.mainmenu.My.MyProject.Forms.Form2
        Run(menu, "Tminbut_Click")
        Assert.True(bar.Visible)
        Assert.False(menu.Visible)
        ' The bar's new Left of 120 is expected in MuSetup1.fil after the mouse leaves PathLabel.
        bar.Left = 120
        Run(bar, "PathLabel_MouseLeave")
        menu.ToolbarCheck.Checked = True
        menu.ToolbarChange.Checked = True
        CompSetup0.leftToolbar0 = "0"
        loadone("MuSetup1.fil", 0, 1, 7, compsetupln)
        Assert.Equal(120, Val(CompSetup0.leftToolbar0))
        Assert.Equal({"1", "1"}, {CompSetup0.AlwaysToolbar0, CompSetup0.ChangeToToolbar0})
        Global.mainmenu.My.MyProject.Forms.Form1 = Nothing
        menu = Global.mainmenu.My.MyProject.Forms.Form1
        Run(menu, "Form1_Load")
        Assert.True(menu.ToolbarCheck.Checked And menu.ToolbarChange.Checked)
        bar.Hide()
    End Sub

    <Fact>
    Sub HelpOpensAPageThatShipsWithTheProgram()
        Dim menu = Started()
        ' Run from the build folder so the help page is looked for among the files copied with the
        ' program.
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
        Answer()
        Run(menu, "HelpBut_Click")
        Assert.True(File.Exists(Rub))
    End Sub
End Class

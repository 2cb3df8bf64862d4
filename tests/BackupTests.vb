''' <summary>
''' Runs BackForm's backupsub and restore on a freshly laid sample, setting backFrom to NetPath
''' before each backup. Opened deletes the backup folder first, so only copies the test makes are
''' counted. A second backup is expected to move the first copy into Company11, which therefore
''' lacks the later notes.txt.
''' </summary>
Public Class BackupTests
    ' The sample's backup drive is "/", so the copies land in /VelravanBack\<company folder>.
    Private Shared ReadOnly Backups As String = "/VelravanBack"

    Private Shared Function Opened() As BackForm
        Started()
        If Directory.Exists(Backups) Then Directory.Delete(Backups, True)
        Dim back = Global.mainmenu.My.MyProject.Forms.BackForm
        back.Show()
        Return back
    End Function

    <Fact>
    Sub BackupKeepsTwoCopies()
        Dim back = Opened()
        Assert.Equal("2", back.copysBox.Text)
        ' An archive three years old, such as 01-22-Jan1.arc when the year ends in 25; it must
        ' still be in the company folder after the backup taken with PosCk cleared.
        Dim archive = Path.Combine(Company, "01-" & Format(Year(Now) Mod 100 - 3, "00") & "-Jan1.arc")
        File.WriteAllText(archive, "sales")
        back.PosCk.Checked = False
        backFrom = NetPath : back.backupsub()
        Assert.True(File.Exists(archive))
        back.PosCk.Checked = True
        File.WriteAllText(Path.Combine(Company, "notes.txt"), "second")
        backFrom = NetPath : back.backupsub()
        Assert.True(File.Exists(Path.Combine(Backups, "Company11", "AllSetup.fil")))
        Assert.False(File.Exists(Path.Combine(Backups, "Company11", "notes.txt")))
        Assert.Equal("second", File.ReadAllText(Path.Combine(Backups, "Company1", "notes.txt")))
        Assert.Single(Directory.GetFiles(Path.Combine(Backups, "Company1"), "0 *"))
    End Sub

    <Fact>
    Sub RestoreBringsBackADeletedFile()
        Dim back = Opened()
        backFrom = NetPath : back.backupsub()
        File.Delete(Path.Combine(Company, "lhead2.fil"))
        Answer("^Overwrite Data$", "y")
        Run(back, "restoreBut_Click")
        Assert.True(File.Exists(Path.Combine(Company, "lhead2.fil")))
    End Sub
End Class

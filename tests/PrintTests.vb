''' <summary>
''' Prints the unlock form's registration page and reads it back: the loop waits up to 30 seconds
''' for a file in ~/PDF beyond those there before, and pdftotext extracts the newest one so its text
''' can be checked for the serial and key code.
''' </summary>
Public Class PrintTests
    <Fact>
    Sub RegistrationPagePrintsSerialAndKeyCode()
        Started()
        Dim unlock = Global.mainmenu.My.MyProject.Forms.unlockForm
        Run(unlock, "unlockForm_Load")
        Run(unlock, "oksnBut_Click")
        Dim pdfs = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs).Length, 0)
        unlock.PrintDocument1.Print()
        Dim deadline = Now.AddSeconds(30)
        Do Until (Directory.Exists(pdfs) AndAlso Directory.GetFiles(pdfs).Length > before) Or Now > deadline
            Threading.Thread.Sleep(300)
        Loop
        ' A further second lets the PDF finish writing before it is read.
        Threading.Thread.Sleep(1000)
        Dim newest = New DirectoryInfo(pdfs).GetFiles().OrderBy(Function(f) f.LastWriteTime).Last()
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", """" & newest.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Contains("Serial Number = TRIAL", text)
        Assert.Contains(unlock.codeLabel.Text, text)
    End Sub
End Class

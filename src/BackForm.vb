' Backs up company data folders to a chosen drive, keeps up to four rotating copies of each,
' restores the current company from its newest copy, and makes a separate accountant's copy that
' also carries program and help files. Settings flow one way on Load, from CompSetup0 into the
' controls, and back the other way through savesetup, which each settings handler calls after a
' change. The backup routines take their source folder from the shared backFrom, which the caller
' must set before each call. They report progress on ProgressBar1 and list files through
' FileListBox1 with a semicolon-separated pattern. Pin-protected changes share one sequence: set
' password to 2, show PasswordForm modally, and treat password = 0 afterwards as a refusal.
Option Strict Off
Option Explicit On
Public Class BackForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set by each backup routine to the destination company folder, and by restore to the backup
    ''' folder it reads from; it always ends with a backslash.
    ''' </summary>
    Public topath As String

    Private Sub BackForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption shows the process's current directory, which actcopyBackup also uses as the
        ' source of program files.
        Me.Text = CurDir() & "\BW Main Menu - " & bizName
        ' Flags are stored as the strings "1" and "0". Any other value, including blank, leaves
        ' the box unticked.
        If CompSetup0.BackAuto0 = "1" Then autobkCk.Checked = True Else autobkCk.Checked = False
        If CompSetup0.BackDocman0 = "1" Then docmanCk.Checked = True Else docmanCk.Checked = False
        If CompSetup0.BackPictures0 = "1" Then PictureCk.Checked = True Else PictureCk.Checked = False
        If CompSetup0.backcompany10 = "1" Then CoCk1.Checked = True Else CoCk1.Checked = False
        If CompSetup0.backcompany20 = "1" Then CoCk2.Checked = True Else CoCk2.Checked = False
        If CompSetup0.backcompany30 = "1" Then CoCk3.Checked = True Else CoCk3.Checked = False
        If CompSetup0.backcompany40 = "1" Then CoCk4.Checked = True Else CoCk4.Checked = False
        If CompSetup0.backcompany50 = "1" Then CoCk5.Checked = True Else CoCk5.Checked = False
        ' When auto backup is on, the label shows the time the form opened, not the stored backup
        ' time.
        If autobkCk.Checked = True Then timeLabel.Text = Format(Now, "H:mm") Else timeLabel.Text = "Auto Off"
        ' The content ticks are not stored by savesetup, so every load resets them all to ticked.
        AllCk.Checked = True : credCk.Checked = True : InvCk.Checked = True
        OrdCk.Checked = True : LedCk.Checked = True : diaryCk.Checked = True
        PosCk.Checked = True : suppCk.Checked = True : custCk.Checked = True
        StkCk.Checked = True : setupCk.Checked = True : PictCk.Checked = True
        docCk.Checked = True
        ' Val of a blank or non-numeric value is 0, so a missing count defaults to two copies. The
        ' default is only written to file when savesetup next runs.
        If Val(CompSetup0.backcopys0) = 0 Then
            copysBox.Text = "2" : CompSetup0.backcopys0 = "2"
        Else
            copysBox.Text = CompSetup0.backcopys0
        End If
        ProgressBar1.Left = 12 : ProgressBar1.Top = 8
        ProgressBar1.Visible = False
        ' A stored time the picker cannot parse is ignored and leaves the picker at its current
        ' value.
        On Error Resume Next
        DateTimePicker1.Text = Trim(CompSetup0.BackTime0)

        ' If the stored drive cannot be selected (blank or absent), L0 selects C:, saves all
        ' current settings, and Resume Next continues at the Exit Sub after the failed line.
        On Error GoTo L0
        DriveListBox1.Drive = CompSetup0.BackDrive0
        Exit Sub
L0:     'new program or setup per file
        DriveListBox1.Drive = "C:" : Call savesetup() : Resume Next
    End Sub

    Private Sub BackForm_Paint(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs the unattended backup once, on the first paint after backstart is set to 1 while
        ' auto backup is on.
        If backstart = 1 And CompSetup0.BackAuto0 = "1" Then
            ' Cleared before Me.Refresh, because that refresh paints again and would otherwise
            ' re-enter this block.
            backstart = 0
            Me.Refresh()
            Application.DoEvents()
            Call saveNoPath("Util.fil", 0, 1, 2, utln)
            PasswordForm.unlockck.Visible = True
            ' A company slot is backed up only when its box is ticked and its stored name is
            ' non-blank; its stored path becomes the source folder.
            If CoCk1.Checked And Not Trim(Utilfile0.Bname10) = "" Then
                backFrom = Trim(Utilfile0.Bpath10)
                Call autoBackup()
            End If
            If CoCk2.Checked And Not Trim(Utilfile0.Bname20) = "" Then
                backFrom = Trim(Utilfile0.Bpath20)
                Call autoBackup()
            End If
            If CoCk3.Checked And Not Trim(Utilfile0.Bname30) = "" Then
                backFrom = Trim(Utilfile0.Bpath30)
                Call autoBackup()
            End If
            If CoCk4.Checked And Not Trim(Utilfile0.Bname40) = "" Then
                backFrom = Trim(Utilfile0.Bpath40)
                Call autoBackup()
            End If
            If CoCk5.Checked And Not Trim(Utilfile0.Bname50) = "" Then
                backFrom = Trim(Utilfile0.Bpath50)
                Call autoBackup()
            End If
            ' backFrom is cleared once every slot has run, and the form closes without waiting for
            ' the user.
            backFrom = "" : Me.Close()
        End If
    End Sub
    Private Sub BackForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If MyBase.Visible Then
            ' Runs only when the form becomes visible, not when it hides. The file name includes
            ' the computer value, so each machine has its own pin setup.
            loadone("PinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
        End If
    End Sub
    ''' <summary>
    ''' Copies every persisted control value into CompSetup0 and writes the file. Callers rely on
    ''' this to make each edit permanent at once.
    ''' </summary>
    Private Sub savesetup()
        If autobkCk.Checked Then CompSetup0.BackAuto0 = "1" Else CompSetup0.BackAuto0 = "0"
        If docmanCk.Checked Then CompSetup0.BackDocman0 = "1" Else CompSetup0.BackDocman0 = "0"
        If PictureCk.Checked Then CompSetup0.BackPictures0 = "1" Else CompSetup0.BackPictures0 = "0"
        If CoCk1.Checked Then CompSetup0.backcompany10 = "1" Else CompSetup0.backcompany10 = "0"
        If CoCk2.Checked Then CompSetup0.backcompany20 = "1" Else CompSetup0.backcompany20 = "0"
        If CoCk3.Checked Then CompSetup0.backcompany30 = "1" Else CompSetup0.backcompany30 = "0"
        If CoCk4.Checked Then CompSetup0.backcompany40 = "1" Else CompSetup0.backcompany40 = "0"
        If CoCk5.Checked Then CompSetup0.backcompany50 = "1" Else CompSetup0.backcompany50 = "0"
        ' The copy count is stored as typed. Only copysBox_Leave clamps it to the range 1 to 4.
        CompSetup0.backcopys0 = copysBox.Text
        CompSetup0.BackTime0 = Trim(DateTimePicker1.Text)
        ' The drive list text starts with the drive letter and colon, so the first two characters
        ' give values such as "c:", which autoBackup and backupsub pass to DriveInfo.
        CompSetup0.BackDrive0 = Mid(DriveListBox1.Drive, 1, 2)
        Call saveone("MuSetup" & computer & ".fil", 0, 1, 7, compsetupln)   'muSetup.fil
    End Sub
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' Hides the form instead of closing it, so the instance and its control values survive for
        ' the next show.
        Me.Hide()
    End Sub
    Private Sub optPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles optPanel.Paint, Panel1.Paint
        ' One handler draws the border for both panels; the numbers are passed through to
        ' panborder unchanged.
        Call panborder(sender, e, 193, 146, 47)
    End Sub
    Private Sub DriveListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriveListBox1.Click
        DriveListBox1.Refresh()
        Call savesetup()
    End Sub
    Private Sub DriveListBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriveListBox1.Leave
        CompSetup0.BackDrive0 = Mid(DriveListBox1.Drive, 1, 2)
        Call savesetup()
    End Sub
    Private Sub copysBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles copysBox.Leave
        ' Clamps the count to 1 to 4. For example, "7" becomes "4", and "abc" (Val 0) becomes "1".
        If Val(copysBox.Text) > 4 Then copysBox.Text = "4"
        If Val(copysBox.Text) < 1 Then copysBox.Text = "1"
        Call savesetup()
    End Sub
    ''' <summary>
    ''' Shared by the three option boxes. A pin is asked only when a nonzero backup pin is set.
    ''' </summary>
    Private Sub autobkCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autobkCk.Click, PictureCk.Click, docmanCk.Click
        If Not Val(pinSetup0.pinBackup0) = 0 Then
            PasswordForm.PinLabel.Text = "Velravan Cynefen Backup Pin"
            password = 2 : PasswordForm.ShowDialog()
            Me.BringToFront()
            If password = 0 Then
                ' The click has already toggled a box, so a refused pin puts all three boxes back
                ' to their stored values rather than flipping only the sender.
                If CompSetup0.BackAuto0 = "1" Then autobkCk.Checked = True Else autobkCk.Checked = False
                If CompSetup0.BackDocman0 = "1" Then docmanCk.Checked = True Else docmanCk.Checked = False
                If CompSetup0.BackPictures0 = "1" Then PictureCk.Checked = True Else PictureCk.Checked = False
                Exit Sub
            End If
        End If
        ' Both statements after Then belong to the Then branch, and both after Else belong to the
        ' Else branch. Ticking auto backup starts Form1's timer, and unticking stops it.
        If autobkCk.Checked = True Then Form1.Timer1.Start() : timeLabel.Text = Format(Now, "H:mm") Else Form1.Timer1.Stop() : timeLabel.Text = "Auto Off"
        Call savesetup()
    End Sub
    Private Sub DateTimePicker1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.Leave
        If Not Val(pinSetup0.pinBackup0) = 0 Then
            PasswordForm.PinLabel.Text = "Velravan Cynefen Backup Pin"
            password = 2 : PasswordForm.ShowDialog()
            Me.BringToFront()
            If password = 0 Then
                ' A refused pin returns the picker to the stored time without saving.
                DateTimePicker1.Text = CompSetup0.BackTime0 : Exit Sub
            End If
        End If
        Call savesetup()
    End Sub
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' Any width below 918 expands to 918, and any wider form shrinks to 733.
        If Me.Width < 918 Then Me.Width = 918 Else Me.Width = 733
    End Sub
    Private Sub AllCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCk.Click
        ' With All ticked, the option panel is locked and every content box is forced on.
        ' Unticking only unlocks the panel and leaves the boxes as they are.
        If AllCk.Checked Then
            optPanel.Enabled = False
            credCk.Checked = True : InvCk.Checked = True : OrdCk.Checked = True
            LedCk.Checked = True : diaryCk.Checked = True : PosCk.Checked = True
            suppCk.Checked = True : custCk.Checked = True : StkCk.Checked = True
            setupCk.Checked = True : PictCk.Checked = True : docCk.Checked = True
        Else
            optPanel.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Returns the last folder name of a path that ends in a backslash. For example,
    ''' "\\srv\data\Acme\" drops its trailing backslash, and the text after the last remaining
    ''' backslash gives "Acme".
    ''' </summary>
    Private Sub getbwfolder(ByRef fold As String, ByVal frompath As String)
        ' If frompath has no trailing backslash, fold keeps the caller's value. Callers pass "",
        ' which stays "" through the next two lines.
        If Microsoft.VisualBasic.Right(frompath, 1) = "\" Then fold = Mid(frompath, 1, Len(frompath) - 1)
        Dim I As Integer = fold.LastIndexOf("\") + 1
        fold = fold.Substring(I, Len(fold) - I)
    End Sub
    ''' <summary>
    ''' Unattended backup of the folder in backFrom. Its file pattern is fixed and ignores the
    ''' content ticks, but it rotates copies the same way backupsub does.
    ''' </summary>
    Private Sub autoBackup()
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        Me.Refresh()
        Application.DoEvents()
        ' The form stays disabled until L0 runs.
        Me.Enabled = False
        ' The drive check uses the stored drive, while the destination below is built from the
        ' drive list's current selection.
        Dim backdisk As New System.IO.DriveInfo(CompSetup0.BackDrive0)
        If Not backdisk.IsReady Then
            MsgBox("Drive " & CompSetup0.BackDrive0 & " is not Ready!" & vbCr & "Please check Drive", MsgBoxStyle.Critical, "Back Up Stopped")
            Exit Sub
        End If
        Dim NewBackupTo, OldBackupFrom As String
        Dim filfolder As String = ""
        Dim tempFiles As String = ""
        OldBackupFrom = backFrom
        ' The destination root is a fixed folder on the chosen drive. Each company gets its own
        ' folder under it, named after the last folder of its source path.
        NewBackupTo = Mid(DriveListBox1.Drive, 1, 2).TrimEnd("/"c) & "\VelravanBack\"
        Call getbwfolder(filfolder, OldBackupFrom)
        ' Folders that do not exist yet make the deletes and moves below fail, and those errors
        ' are ignored.
        On Error Resume Next
        Dim folderInfo As New System.IO.DirectoryInfo(OldBackupFrom)
        ' A missing source stops the run before any existing copy is rotated or deleted.
        If Not folderInfo.Exists Then
            MsgBox("The network is not ready " & OldBackupFrom & vbCr & "Please check ", MsgBoxStyle.Critical, "Back Up Stopped")
            Exit Sub
        End If
        folderInfo = Nothing
        ' Rotation runs from the oldest copy to the newest, so each move lands on a folder that
        ' has just been removed. With a count of 3 and a company folder named "Acme", Acme2 is
        ' deleted, Acme1 becomes Acme2, and Acme becomes Acme1. Acme3 is then left as it was.
        If CompSetup0.backcopys0 = "4" Then
            System.IO.Directory.Delete(NewBackupTo & filfolder & "3\", True)
            If System.IO.Directory.Exists(NewBackupTo & filfolder & "2\") Then System.IO.Directory.Move(NewBackupTo & filfolder & "2\", NewBackupTo & filfolder & "3\")
        End If
        ProgressBar1.Value = 20
        Me.Refresh()
        Application.DoEvents()
        If Val(CompSetup0.backcopys0) > 2 Then
            System.IO.Directory.Delete(NewBackupTo & filfolder & "2\", True)
            If System.IO.Directory.Exists(NewBackupTo & filfolder & "1\") Then System.IO.Directory.Move(NewBackupTo & filfolder & "1\", NewBackupTo & filfolder & "2\")
        End If
        ProgressBar1.Value = 30
        Me.Refresh()
        Application.DoEvents()
        If Val(CompSetup0.backcopys0) > 1 Then
            System.IO.Directory.Delete(NewBackupTo & filfolder & "1\", True)
            If System.IO.Directory.Exists(NewBackupTo & filfolder & "\") Then System.IO.Directory.Move(NewBackupTo & filfolder & "\", NewBackupTo & filfolder & "1\")
        End If
        ' After the moves the current folder is usually gone already. With a count of 1 nothing is
        ' moved, so the only copy is deleted here before being rebuilt.
        If Val(CompSetup0.backcopys0) > 0 Then System.IO.Directory.Delete(NewBackupTo & filfolder, True)
        topath = NewBackupTo & filfolder & "\"
        System.IO.Directory.CreateDirectory(topath)
        ProgressBar1.Value = 40 : Me.Refresh()
        Application.DoEvents()
        ' FileListBox1 takes several wildcards separated by semicolons. This list matches every
        ' .bw1 file, while the manual backup limits .bw1 files to a few prefixes.
        tempFiles = "*.dat;"
        tempFiles = tempFiles & "cred*.led;"
        tempFiles = tempFiles & "?inv*.iv4;"
        tempFiles = tempFiles & "?ord*.iv4;"
        tempFiles = tempFiles & "*.led;"
        tempFiles = tempFiles & "*.dy4;"
        tempFiles = tempFiles & "*.pos;*.arc;"
        tempFiles = tempFiles & "*.bw1;"
        tempFiles = tempFiles & "*.pb?;*.bld;"
        tempFiles = tempFiles & "*.fil;"
        tempFiles = tempFiles & "*.bdf;*.bmp;*.gif;*.jpg;"
        tempFiles = tempFiles & "*.txt"
        On Error GoTo L1
        FileListBox1.Path = OldBackupFrom : FileListBox1.Pattern = tempFiles
        FileListBox1.Refresh()
        ' Each item is selected so that FileListBox1.Text returns its name.
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            My.Computer.FileSystem.CopyFile(OldBackupFrom & Trim(FileListBox1.Text), topath & Trim(FileListBox1.Text), True)
            ' Equals 40 + 50 × (I + 1) / count. For example, with 10 files the fifth copy sets 65
            ' and the last sets 90. An empty list skips the loop.
            ProgressBar1.Value = 40 + (50 / (FileListBox1.Items.Count / (I + 1)))
            ProgressBar1.Refresh() : Application.DoEvents()
        Next I
        ' Leaves an empty file whose name comes from the current date, which records when the copy
        ' was taken.
        System.IO.File.Create(topath & Format(Now, "0 d-M-yy.ddd")).Close() : ProgressBar1.Value = 90 : ProgressBar1.Refresh() : Application.DoEvents()
        On Error Resume Next
        ' Errors are ignored for the whole subfolders, so a company without a docman or Pictures
        ' folder is simply skipped.
        If CompSetup0.BackDocman0 = "1" Then My.Computer.FileSystem.CopyDirectory(OldBackupFrom & "docman\", topath & "docman\", True)
        ProgressBar1.Value = 98 : Me.Refresh() : Application.DoEvents()
        On Error Resume Next
        If CompSetup0.BackPictures0 = "1" Then My.Computer.FileSystem.CopyDirectory(OldBackupFrom & "Pictures\", topath & "Pictures\", True)
        ProgressBar1.Value = 100 : Me.Refresh() : Application.DoEvents()
' Normal completion falls through to here, as does Cancel in the copy-error prompt.
L0:
        Me.Enabled = True
        ProgressBar1.Visible = False : Exit Sub
L1:
        ' Cancel abandons the remaining files and goes to L0. OK resumes at the statement after
        ' the failed copy, so only that one file is skipped.
        If MsgBox(" Error in copy File " & vbCr & OldBackupFrom & Trim(FileListBox1.Text) & "  to  " & topath & Trim(FileListBox1.Text) & vbCr & Err.Description, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then GoTo L0 Else Resume Next
    End Sub
    Private Sub backupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backupBut.Click
        ' Backs up only the current company at NetPath, using the content ticks, and then restarts
        ' the application.
        backFrom = NetPath : Call backupsub()
        Me.Close()
        Application.Restart()
    End Sub
    ''' <summary>
    ''' Manual backup of backFrom. It rotates copies exactly as autoBackup does, but its file
    ''' pattern follows the content ticks. Its caller must set backFrom first.
    ''' </summary>
    Public Sub backupsub()
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        Me.Refresh()
        Application.DoEvents()
        Me.Enabled = False
        Dim backdisk As New System.IO.DriveInfo(CompSetup0.BackDrive0)
        If Not backdisk.IsReady Then
            MsgBox("Drive " & CompSetup0.BackDrive0 & " is not Ready!" & vbCr & "Please check Drive", MsgBoxStyle.Critical, "Back Up Stopped") : Exit Sub
        End If
        Dim NewBackupTo, OldBackupFrom As String
        Dim filfolder As String = ""
        Dim tempFiles As String = ""
        OldBackupFrom = backFrom
        NewBackupTo = Mid(DriveListBox1.Drive, 1, 2).TrimEnd("/"c) & "\VelravanBack\"
        Call getbwfolder(filfolder, OldBackupFrom)
        On Error Resume Next
        Dim folderInfo As New System.IO.DirectoryInfo(OldBackupFrom)
        If Not folderInfo.Exists Then
            MsgBox("The network is not ready " & OldBackupFrom & vbCr & "Please check ", MsgBoxStyle.Critical, "Back Up Stopped") : Exit Sub
        End If
        folderInfo = Nothing
        If CompSetup0.backcopys0 = "4" Then
            System.IO.Directory.Delete(NewBackupTo & filfolder & "3\", True)
            If System.IO.Directory.Exists(NewBackupTo & filfolder & "2\") Then System.IO.Directory.Move(NewBackupTo & filfolder & "2\", NewBackupTo & filfolder & "3\")
        End If
        ProgressBar1.Value = 20
        Me.Refresh()
        Application.DoEvents()
        If Val(CompSetup0.backcopys0) > 2 Then
            System.IO.Directory.Delete(NewBackupTo & filfolder & "2\", True)
            If System.IO.Directory.Exists(NewBackupTo & filfolder & "1\") Then System.IO.Directory.Move(NewBackupTo & filfolder & "1\", NewBackupTo & filfolder & "2\")
        End If
        ProgressBar1.Value = 30
        Me.Refresh()
        Application.DoEvents()
        If Val(CompSetup0.backcopys0) > 1 Then
            System.IO.Directory.Delete(NewBackupTo & filfolder & "1\", True)
            If System.IO.Directory.Exists(NewBackupTo & filfolder & "\") Then System.IO.Directory.Move(NewBackupTo & filfolder & "\", NewBackupTo & filfolder & "1\")
        End If
        If Val(CompSetup0.backcopys0) > 0 Then System.IO.Directory.Delete(NewBackupTo & filfolder, True)
        topath = NewBackupTo & filfolder & "\"
        System.IO.Directory.CreateDirectory(topath)
        ProgressBar1.Value = 40 : Me.Refresh()
        Application.DoEvents()
        ' *.dat and *.txt are always copied, whatever is ticked.
        tempFiles = "*.dat;"
        If credCk.Checked Then tempFiles = tempFiles & "cred*.led;"
        If InvCk.Checked Then tempFiles = tempFiles & "?inv*.iv4;"
        If OrdCk.Checked Then tempFiles = tempFiles & "?ord*.iv4;"
        If LedCk.Checked Then tempFiles = tempFiles & "*.led;"
        If diaryCk.Checked Then tempFiles = tempFiles & "*.dy4;"
        If PosCk.Checked Then tempFiles = tempFiles & "*.pos;*.arc;"
        If suppCk.Checked Then tempFiles = tempFiles & "s*.bw1;l*.bw1;"
        If custCk.Checked Then tempFiles = tempFiles & "a*.bw1;"
        If StkCk.Checked Then tempFiles = tempFiles & "*.pb?;*.bld;"
        If setupCk.Checked Then tempFiles = tempFiles & "*.fil;"
        If PictCk.Checked Then tempFiles = tempFiles & "*.bmp;*.gif;*.jpg;"
        If docCk.Checked Then tempFiles = tempFiles & "*.bdf;"
        tempFiles = tempFiles & "*.txt"
        On Error Resume Next
        ' Errors are ignored, so a source with no matching file continues normally.
        Kill(OldBackupFrom & ".pb?")
        On Error GoTo L1
        FileListBox1.Path = OldBackupFrom : FileListBox1.Pattern = tempFiles
        FileListBox1.Refresh()
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            My.Computer.FileSystem.CopyFile(OldBackupFrom & Trim(FileListBox1.Text), topath & Trim(FileListBox1.Text), True)
            ProgressBar1.Value = 40 + (50 / (FileListBox1.Items.Count / (I + 1)))
            ProgressBar1.Refresh() : Application.DoEvents()
        Next I
        System.IO.File.Create(topath & Format(Now, "0 d-M-yy.ddd")).Close()
        On Error Resume Next
        ' Takes two characters from position 3 of dateyear0 and subtracts 3. For example, "2024"
        ' gives 24 − 3 = 21, and the pattern becomes "??-21-???" followed by the computer value
        ' and ".arc".
        Dim newdate As Integer = Val(Mid(dateyear0, 3, 2)) - 3
        ' This runs after the copy, and only when P.O.S. files are ticked, so the archives removed
        ' here are already in this backup. If no file matches, the error is ignored.
        If PosCk.Checked Then Kill(OldBackupFrom & "??-" & Format(newdate, "00") & "-???" & computer & ".arc")
        ' Progress jumps straight from the copy loop to 90.
        newdate = 0
        ProgressBar1.Value = 90 : ProgressBar1.Refresh() : Application.DoEvents()
        On Error Resume Next
        If CompSetup0.BackDocman0 = "1" Then My.Computer.FileSystem.CopyDirectory(OldBackupFrom & "docman\", topath & "docman\", True)
        ProgressBar1.Value = 98 : Me.Refresh() : Application.DoEvents()
        On Error Resume Next
        If CompSetup0.BackPictures0 = "1" Then My.Computer.FileSystem.CopyDirectory(OldBackupFrom & "Pictures\", topath & "Pictures\", True)
        ProgressBar1.Value = 100 : Me.Refresh() : Application.DoEvents()
L0:
        Me.Enabled = True
        ProgressBar1.Visible = False : Exit Sub
L1:
        If MsgBox(" Error in copy File " & vbCr & OldBackupFrom & Trim(FileListBox1.Text) & "  to  " & topath & Trim(FileListBox1.Text) & vbCr & Err.Description, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then GoTo L0 Else Resume Next
    End Sub
    ''' <summary>
    ''' No is the default button, so pressing Enter on the warning cancels the restore.
    ''' </summary>
    Private Sub restoreBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles restoreBut.Click
        If MsgBox("** DANGER ** YOU ARE ABOUT TO RESTORE DATA" + Chr(13) + "ARE YOU SURE AS THIS WILL OVERWRITE DATA", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2, "Overwrite Data") = vbNo Then Exit Sub
        If Not Val(pinSetup0.pinBackup0) = 0 Then
            PasswordForm.PinLabel.Text = "Velravan Cynefen Backup Pin"
            password = 2 : PasswordForm.ShowDialog()
            Me.BringToFront()
            If password = 0 Then Exit Sub
        End If
        Dim filfolder As String = ""
        Dim NewRestoreTo, tempFiles, OldRestoreFrom As String
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        Me.Refresh()
        Application.DoEvents()
        Me.Enabled = False
        ' Unlike the backup routines, a drive that is not ready here re-enables the form and hides
        ' the bar before returning.
        Dim backdisk As New System.IO.DriveInfo(CompSetup0.BackDrive0)
        If Not backdisk.IsReady Then
            MsgBox("Drive " & CompSetup0.BackDrive0 & " is not Ready!" & vbCr & "Please check Drive", MsgBoxStyle.Critical, "Back Up Stopped")
            Me.Enabled = True : ProgressBar1.Visible = False
            Exit Sub
        End If
        'copy all files from the backup folder to the current company
        NewRestoreTo = Mid(DriveListBox1.Drive, 1, 2).TrimEnd("/"c) & "\VelravanBack\"
        ' Restore always writes into the current company at NetPath. The source is that company's
        ' folder under VelravanBack on the chosen drive.
        OldRestoreFrom = NetPath
        ' Only the newest copy (the folder without a digit suffix) is restored. Older rotated
        ' copies are never read here.
        Call getbwfolder(filfolder, OldRestoreFrom)
        On Error Resume Next
        topath = NewRestoreTo & filfolder & "\"

        ProgressBar1.Value = 40
        Me.Refresh()
        Application.DoEvents()
        ' The same tick-driven pattern as backupsub, except that images are left out here and
        ' copied in their own pass below.
        tempFiles = "*.dat;"
        If credCk.Checked Then tempFiles = tempFiles & "cred*.led;"
        If InvCk.Checked Then tempFiles = tempFiles & "?inv*.iv4;"
        If OrdCk.Checked Then tempFiles = tempFiles & "?ord*.iv4;"
        If LedCk.Checked Then tempFiles = tempFiles & "*.led;"
        If diaryCk.Checked Then tempFiles = tempFiles & "*.dy4;"
        If PosCk.Checked Then tempFiles = tempFiles & "*.pos;*.arc;"
        If suppCk.Checked Then tempFiles = tempFiles & "s*.bw1;l*.bw1;"
        If custCk.Checked Then tempFiles = tempFiles & "a*.bw1;"
        If StkCk.Checked Then tempFiles = tempFiles & "*.pb?;*.bld;"
        If setupCk.Checked Then tempFiles = tempFiles & "*.fil;"
        If docCk.Checked Then tempFiles = tempFiles & "*.bdf;"
        tempFiles = tempFiles & "*.txt"

        'no images in files
        On Error GoTo L1
        FileListBox1.Path = topath : FileListBox1.Pattern = tempFiles
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            ' NETPATH.FIL in the company folder is never overwritten from the backup. The jump
            ' still updates progress for the skipped file.
            If UCase(Trim(FileListBox1.Text)) = "NETPATH.FIL" Then GoTo L5
            My.Computer.FileSystem.CopyFile(topath & Trim(FileListBox1.Text), OldRestoreFrom & Trim(FileListBox1.Text), True)
' Text files and data files fill 40 to 80, and the image pass fills 80 to 90.
L5:         ProgressBar1.Value = 40 + (40 / (FileListBox1.Items.Count / (I + 1)))
            ProgressBar1.Refresh()
        Next I
        ' From here, copy errors are ignored without a prompt, so a failed image copy is silently
        ' skipped.
        On Error Resume Next
        If PictCk.Checked Then
            tempFiles = "*.bmp;*.gif;*.jpg"
            FileListBox1.Path = topath : FileListBox1.Pattern = tempFiles
            FileListBox1.Refresh()
            For I = 0 To FileListBox1.Items.Count - 1
                FileListBox1.SetSelected(I, True)
                If UCase(Trim(FileListBox1.Text)) = "NETPATH.FIL" Then GoTo L7
                My.Computer.FileSystem.CopyFile(topath & Trim(FileListBox1.Text), OldRestoreFrom & Trim(FileListBox1.Text), True)
L7:             ProgressBar1.Value = 80 + (10 / (FileListBox1.Items.Count / (I + 1)))
                ProgressBar1.Refresh()
            Next I
        End If
        ProgressBar1.Value = 90 : ProgressBar1.Refresh() : Application.DoEvents()
        On Error Resume Next
        ' The subfolders are copied back with overwrite on, but files that exist only in the live
        ' folder are not removed.
        If CompSetup0.BackDocman0 = "1" Then My.Computer.FileSystem.CopyDirectory(topath & "docman\", OldRestoreFrom & "docman\", True)
        ProgressBar1.Value = 98 : Me.Refresh() : Application.DoEvents()
        On Error Resume Next
        If CompSetup0.BackPictures0 = "1" Then My.Computer.FileSystem.CopyDirectory(topath & "Pictures\", OldRestoreFrom & "Pictures\", True)
        ProgressBar1.Value = 100 : Me.Refresh() : Application.DoEvents()

        ' The restart follows every restore, so the application reloads the restored data.
        Me.Close() : Application.Restart()
        Exit Sub
' Cancel in the copy prompt still closes and restarts, which leaves any files already copied in
' place.
L0:     Me.Enabled = True
        ProgressBar1.Visible = False
        Me.Close() : Application.Restart() : Exit Sub
L1:
        If MsgBox(" Error in copy File " & vbCr & topath & Trim(FileListBox1.Text) & "  to  " & OldRestoreFrom & Trim(FileListBox1.Text) & vbCr & Err.Description, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then GoTo L0 Else Resume Next
    End Sub
    Private Sub AcctBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctBut.Click
        Me.Refresh() : Application.DoEvents()
        Call saveNoPath("Util.fil", 0, 1, 2, utln)
        ' Uses the auto-backup company ticks, so unticked or unnamed slots are skipped.
        MsgBox("Only Companies Ticked in the Auto Backup panel will copied.", MsgBoxStyle.Information, "NOTE")
        If CoCk1.Checked And Not Trim(Utilfile0.Bname10) = "" Then
            backFrom = Trim(Utilfile0.Bpath10)
            actcopyBackup()
        End If
        If CoCk2.Checked And Not Trim(Utilfile0.Bname20) = "" Then
            backFrom = Trim(Utilfile0.Bpath20)
            actcopyBackup()
        End If
        If CoCk3.Checked And Not Trim(Utilfile0.Bname30) = "" Then
            backFrom = Trim(Utilfile0.Bpath30)
            actcopyBackup()
        End If
        If CoCk4.Checked And Not Trim(Utilfile0.Bname40) = "" Then
            backFrom = Trim(Utilfile0.Bpath40)
            actcopyBackup()
        End If
        If CoCk5.Checked And Not Trim(Utilfile0.Bname50) = "" Then
            backFrom = Trim(Utilfile0.Bpath50)
            actcopyBackup()
        End If
        ' The application restarts once after all companies are copied.
        backFrom = "" : Me.Close() : Application.Restart()
    End Sub
    ''' <summary>
    ''' Copies one company's data, plus program files and help files from the current directory,
    ''' into a separate folder on the chosen drive. Its caller must set backFrom first.
    ''' </summary>
    Public Sub actcopyBackup()
        Dim NewBackupTo, ProgramOldBackupFrom, exePath As String
        Dim filfolder As String = ""
        Dim tempFiles As String = ""
        ProgramOldBackupFrom = backFrom
        NewBackupTo = ""
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        Me.Refresh()
        Application.DoEvents()
        Me.Enabled = False

        Dim backdisk As New System.IO.DriveInfo(CompSetup0.BackDrive0)
        If Not backdisk.IsReady Then
            MsgBox("Drive " & CompSetup0.BackDrive0 & " is not Ready!" & vbCr & "Please check Drive", MsgBoxStyle.Critical, "Back Up Stopped") : Exit Sub
        End If
        ' The accountant's copy goes to its own folder, apart from the rotating VelravanBack
        ' copies, so the backups are never touched.
        NewBackupTo = Mid(DriveListBox1.Drive, 1, 2).TrimEnd("/"c) & "\Velravan_Cynefen\"
        Call getbwfolder(filfolder, ProgramOldBackupFrom)
        On Error Resume Next
        ' Directory.Delete without the recursive flag fails on a folder that still has files, and
        ' that error is ignored. Files from an earlier copy therefore stay, and same-named files
        ' are overwritten.
        System.IO.Directory.Delete(NewBackupTo & filfolder & "\") : topath = NewBackupTo & filfolder & "\"
        System.IO.Directory.CreateDirectory(topath)
        ProgressBar1.Value = 20
        Me.Refresh()
        Application.DoEvents()
        ' A fixed pattern that ignores the content ticks and matches only .pbf and l*.bw1 among
        ' those extensions.
        tempFiles = "*.dat;?inv*.iv4;*.led;*.pbf;*.fil;*.bmp;l*.bw1;*.gif;*.jpg"
        On Error GoTo L1
        FileListBox1.Path = ProgramOldBackupFrom : FileListBox1.Pattern = tempFiles
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            If UCase(Trim(FileListBox1.Text)) = "NETPATH.FIL" Then GoTo L7
            My.Computer.FileSystem.CopyFile(ProgramOldBackupFrom & Trim(FileListBox1.Text), topath & Trim(FileListBox1.Text), True)
' Equals 18 + 60 × (I + 1) / count, which ends at 78 before the bar is set to 80.
L7:         ProgressBar1.Value = 18 + (60 / (FileListBox1.Items.Count / (I + 1)))
            ProgressBar1.Refresh()
            Application.DoEvents()
        Next I
        ProgressBar1.Value = 80
        ProgressBar1.Refresh()
        Application.DoEvents()
        tempFiles = "0*.exe;dotnetfx.exe;rare*.dll"
        ' Program files come from the process's current directory, so the result depends on where
        ' the application was started.
        exePath = CurDir() & "\"
        FileListBox1.Path = exePath : FileListBox1.Pattern = tempFiles
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            My.Computer.FileSystem.CopyFile(exePath & Trim(FileListBox1.Text), topath & Trim(FileListBox1.Text), True)
            ProgressBar1.Value = 80 + (10 / (FileListBox1.Items.Count / (I + 1)))
            ProgressBar1.Refresh() : Application.DoEvents()
        Next I
        ProgressBar1.Value = 90
        ProgressBar1.Refresh()
        Application.DoEvents()
        ' Errors are ignored here, so a missing help folder leaves the copy without help files.
        On Error Resume Next
        System.IO.Directory.CreateDirectory(topath & "help\")
        FileListBox1.Path = exePath & "help\" : FileListBox1.Pattern = "led*.*"
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            FileCopy(exePath & "help\" & Trim(FileListBox1.Text), topath & "help\" & Trim(FileListBox1.Text))
        Next I

        ProgressBar1.Value = 100
        Me.Refresh()
        Application.DoEvents()
L0:
        Me.Enabled = True
        ProgressBar1.Visible = False : Exit Sub
L1:
        If MsgBox(" Error in copy File " & vbCr & ProgramOldBackupFrom & Trim(FileListBox1.Text) & "  to  " & topath & Trim(FileListBox1.Text) & vbCr & Err.Description, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then GoTo L0 Else Resume Next
    End Sub
    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub AcctBut_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctBut.MouseEnter, restoreBut.MouseEnter, backupBut.MouseEnter, AllCk.MouseEnter, autobkCk.MouseEnter, DateTimePicker1.MouseEnter, optPanel.MouseEnter, DriveListBox1.MouseEnter, copysBox.MouseEnter, Tminbut.MouseEnter, tmaxbut.MouseEnter, helpBut.MouseEnter, texitbut.MouseEnter, allbackBut.MouseEnter, docmanCk.MouseEnter, PictureCk.MouseEnter
        ' Every listed control shows its own Tag text as help. The late-bound sender.tag needs
        ' Option Strict Off.
        helpbox.Text = sender.tag
    End Sub
    Private Sub allbackBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles allbackBut.Click
        ' Cleared so that the refresh below cannot let the Paint handler start the unattended run
        ' as well.
        backstart = 0
        Me.Refresh()
        Application.DoEvents()
        Call loadNoPath("Util.fil", 0, 1, 2, utln)
        MsgBox("Only Companies Ticked in the Auto Backup panel will Backup.", MsgBoxStyle.Information, "NOTE")
        If CoCk1.Checked And Not Trim(Utilfile0.Bname10) = "" Then
            backFrom = Trim(Utilfile0.Bpath10)
            ' Uses backupsub, so these copies follow the content ticks and rotate copies like a
            ' manual backup.
            backupsub()
        End If
        If CoCk2.Checked And Not Trim(Utilfile0.Bname20) = "" Then
            backFrom = Trim(Utilfile0.Bpath20)
            backupsub()
        End If
        If CoCk3.Checked And Not Trim(Utilfile0.Bname30) = "" Then
            backFrom = Trim(Utilfile0.Bpath30)
            backupsub()
        End If
        If CoCk4.Checked And Not Trim(Utilfile0.Bname40) = "" Then
            backFrom = Trim(Utilfile0.Bpath40)
            backupsub()
        End If
        If CoCk5.Checked And Not Trim(Utilfile0.Bname50) = "" Then
            backFrom = Trim(Utilfile0.Bpath50)
            backupsub()
        End If
        backFrom = "" : Me.Close() : Application.Restart()
    End Sub
    ''' <summary>
    ''' Shared by all five company boxes. sender is used late-bound, so one handler serves every
    ''' box.
    ''' </summary>
    Private Sub CoCk1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoCk1.Click, CoCk2.Click, CoCk3.Click, CoCk4.Click, CoCk5.Click
        If Not Val(pinSetup0.pinBackup0) = 0 Then
            PasswordForm.PinLabel.Text = "Velravan Cynefen Backup Pin"
            password = 2 : PasswordForm.ShowDialog()
            Me.BringToFront()
            ' The Click has already toggled the box, so a refused pin toggles it back.
            If password = 0 Then sender.Checked = Not sender.Checked : Exit Sub
        End If
        Call savesetup()
    End Sub
    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        Call loadhelp("mainback.htm")
    End Sub
    Private Sub BackForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape hides the form through the exit handler, and F1 opens the help page. Both keys
        ' are suppressed so that no control receives them.
        If e.KeyData = Keys.Escape Then texitbut_Click(0, e) : e.SuppressKeyPress = True
        If e.KeyData = Keys.F1 Then
            Call helpBut_Click(0, e)
            e.SuppressKeyPress = True
        Else
        End If
    End Sub
End Class

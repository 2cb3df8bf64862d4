''' <summary>
''' Shows a toolbar at the top of the screen that launches other programs and forms, collapses to a
''' thin strip when idle and expands again when the pointer enters it. One timer drives the
''' collapse. Becoming visible or activated starts it at 5000 ms, leaving the background starts it
''' at 800 ms, and entering any control stops it and restores the 56-pixel height. The tick shrinks
''' the form to 3 pixels. Dragging PathLabel slides the bar sideways, and leaving PathLabel saves
''' the new left position to the setup file.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Mouse X where a PathLabel press began; MouseMove only drags while this is above zero, and
    ''' release or leave resets it to 0.
    ''' </summary>
    Dim Xpos As Integer
    Private Sub Form2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Hiding the form also raises this event, so returning here keeps a hidden toolbar from
        ' rearming the timer.
        If Me.Visible = False Then
            Exit Sub
        End If
        Me.Top = 0
        ' Val turns the saved position string back into a number; a non-numeric string gives 0,
        ' the screen's left edge.
        Me.Left = Val(CompSetup0.leftToolbar0)
        TopMost = True
        Me.Text = CurDir() & "\" & "BW Tool Menu"
        PathLabel.Text = BCaseF(bizName)
        ' Below 7 means the collapsed 3-pixel state; in a single-line If both statements after
        ' Then run only when the condition holds.
        If Me.Height < 7 Then Me.Height = 56 : BackPanel.Visible = True
        Timer1.Interval = 5000
        Timer1.Enabled = True
    End Sub

    Private Sub Form2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, BackPanel.MouseEnter, Panel3.MouseEnter, PathLabel.MouseEnter, RightEnd.MouseEnter, LeftEnd.MouseEnter, GhostBut.MouseEnter, DiaryBut.MouseEnter, PhoneBut.MouseEnter, DocBut.MouseEnter, CreditBut.MouseEnter, SaleBut.MouseEnter, LedgerBut.MouseEnter, UnlockBut.MouseEnter, CalcBut.MouseEnter, BackupBut.MouseEnter, DesignBut.MouseEnter, OrderBut.MouseEnter, StockBut.MouseEnter, InvoiceBut.MouseEnter, XBut.MouseEnter, HelpBut.MouseEnter, MaxBut.MouseEnter
        ' Moving from BackPanel onto a button fires BackPanel's MouseLeave first, arming the 800
        ' ms timer; this handler then cancels it, so the bar stays open over child controls.
        Timer1.Enabled = False
        If Me.Height < 7 Then Me.Height = 56 : BackPanel.Visible = True
    End Sub

    Private Sub Form2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave, BackPanel.MouseLeave, Panel3.MouseLeave, RightEnd.MouseLeave, LeftEnd.MouseLeave
        helpbox.Text = ""
        ' A short delay, so the bar collapses soon after the pointer really leaves rather than
        ' just crossing onto a button.
        Timer1.Interval = 800
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The 3-pixel strip still receives MouseEnter, which reopens the bar; the timer keeps
        ' running, but later ticks only reapply the same values.
        Me.Height = 3
        BackPanel.Visible = False
    End Sub

    Private Sub MaxBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxBut.Click
        Form1.Show()
        Me.Hide()

    End Sub

    Private Sub GhostBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GhostBut.Click
        ' Toggles between half and full opacity.
        If Opacity > 0.5 Then
            Opacity = 0.5
        Else : Opacity = 1.0
        End If
    End Sub

    Private Sub XBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XBut.Click
        End
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HelpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBut.Click
        loadhelp("menu.htm")
    End Sub

    Private Sub PathLabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PathLabel.MouseDown
        Xpos = e.X

    End Sub

    Private Sub PathLabel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PathLabel.MouseUp
        Xpos = 0

    End Sub

    Private Sub PathLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PathLabel.MouseLeave
        Xpos = 0
        helpbox.Text = ""
        ' Stored as a string so VisibleChanged can read it back through Val, then written to a
        ' per-computer setup file.
        CompSetup0.leftToolbar0 = Me.Left.ToString
        saveone("MuSetup" & computer & ".fil", 0, 1, 7, compsetupln)


    End Sub

    Private Sub PathLabel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PathLabel.MouseMove
        If Xpos > 0 Then
            ' Example: with a press at X=50, a pointer at X=46 gives 46+3<50, so the form moves 4
            ' pixels left; movement within 3 pixels of the press point is ignored. The left check
            ' stops the form at the screen edge.
            If e.X + 3 < Xpos And Me.Left > 0 Then
                Me.Left = Me.Left - 4

            End If
            ' The right-edge check keeps the form inside the primary screen's working width.
            If e.X - 3 > Xpos And Me.Left + Me.Width < Screen.PrimaryScreen.WorkingArea.Size.Width Then
                Me.Left = Me.Left + 4
            End If
        End If

    End Sub


    Private Sub DiaryBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiaryBut.Click
        loadprogram("diary.exe", 0, 0)
    End Sub

    Private Sub PhoneBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneBut.Click
        loadprogram("phone.exe", 0, 0)
    End Sub

    Private Sub InvoiceBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceBut.Click
        loadprogram("invoice.exe", 0, 0)
    End Sub

    Private Sub StockBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockBut.Click
        loadprogram("stock.exe", 0, 0)
    End Sub

    Private Sub OrderBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderBut.Click
        loadprogram("order.exe", 0, 0)
    End Sub

    Private Sub LedgerBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerBut.Click
        loadprogram("ledger.exe", 0, 0)
    End Sub

    Private Sub SaleBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleBut.Click
        loadprogram("point.exe", 0, 0)
    End Sub

    Private Sub CreditBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditBut.Click
        loadprogram("creditors.exe", 0, 0)
    End Sub

    Private Sub ExportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        loadprogram("export.exe", 0, 0)
    End Sub

    Private Sub DesignBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignBut.Click
        loadheadfile = 0
        loadprogram("designer.exe", 0, 0)
    End Sub

    Private Sub BackupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupBut.Click
        BackForm.Show()

    End Sub

    Private Sub CalcBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcBut.Click
        loadprogram("calc.exe", 1, 0)

    End Sub

    Private Sub UnlockBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnlockBut.Click
        ' ShowDialog blocks until the unlock form closes; bringing the toolbar to the front
        ' afterwards keeps it on top of other windows.
        unlockForm.ShowDialog()
        Me.BringToFront()
    End Sub

    Private Sub DocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocBut.Click
        Form3.Show()

    End Sub

    Private Sub DiaryBut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiaryBut.MouseLeave, PhoneBut.MouseLeave, CreditBut.MouseLeave, SaleBut.MouseLeave, LedgerBut.MouseLeave, CalcBut.MouseLeave, BackupBut.MouseLeave, DesignBut.MouseLeave, OrderBut.MouseLeave, StockBut.MouseLeave, InvoiceBut.MouseLeave, DocBut.MouseLeave, UnlockBut.MouseLeave, GhostBut.MouseLeave, HelpBut.MouseLeave, XBut.MouseLeave, MaxBut.MouseLeave
        helpbox.Text = ""
    End Sub

    Private Sub DiaryBut_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiaryBut.MouseHover, PhoneBut.MouseHover, CreditBut.MouseHover, SaleBut.MouseHover, LedgerBut.MouseHover, CalcBut.MouseHover, BackupBut.MouseHover, DesignBut.MouseHover, OrderBut.MouseHover, StockBut.MouseHover, InvoiceBut.MouseHover, DocBut.MouseHover, UnlockBut.MouseHover, PathLabel.MouseHover, GhostBut.MouseHover, HelpBut.MouseHover, XBut.MouseHover, MaxBut.MouseHover
        ' sender is an Object, so tag is resolved late-bound at runtime; each listed control's Tag
        ' holds its help text.
        helpbox.Text = sender.tag
    End Sub

    Private Sub Form2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        helpbox.Text = ""
        Timer1.Interval = 5000
        Timer1.Enabled = True
        ' Threshold 4 here and 7 elsewhere both catch the 3-pixel collapsed height.
        If Me.Height < 4 Then Me.Height = 56 : BackPanel.Visible = True
    End Sub

    Private Sub Panel2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.Click, Panel2.MouseEnter
        Me.Activate()
        Me.Select()
        ' Calls the enter handler directly with Nothing; that handler ignores its arguments, so
        ' this stops the timer and expands the bar.
        Form2_MouseEnter(Nothing, Nothing)
    End Sub
End Class

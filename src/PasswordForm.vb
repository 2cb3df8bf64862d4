''' <summary>
''' Prompts for one of several stored PINs before another action proceeds. On becoming visible, the
''' form picks the PIN named by the shared password selector (1 to 13) and closes at once if that
''' PIN is unset or the unlock box is checked. OK compares the typed text with that PIN: a match
''' closes the form and leaves password unchanged, while a mismatch or Exit sets it to 0. Enter,
''' Escape and the arrow keys map onto these buttons and focus moves.
''' </summary>
Public Class PasswordForm

    ''' <summary>
    ''' Holds the trimmed PIN chosen when the form is shown, where "0" means no PIN is set.
    ''' </summary>
    Dim pin As String


    Private Sub PasswordForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If unlockck.Checked Then
            Me.Close()
        End If

        ' The file name appends computer, so computer 2 gives PinSetup2.fil.
        loadone("PinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)

        PasswordBox.Focus()
        ' Val of a blank or letter-led PIN is 0, so it becomes "0" and the form closes; "0012"
        ' gives 12 and stays "0012".
        Select Case password
            Case 1
                pin = Trim(pinSetup0.pinMaster0)
                If Val(pin) = 0 Then pin = "0"

            Case 2
                pin = Trim(pinSetup0.pinBackup0)
                If Val(pin) = 0 Then
                    pin = "0"
                Else
                    ' The unlock box is shown only for a set backup PIN.
                    unlockck.Visible = True
                End If
            Case 3
                pin = Trim(pinSetup0.pinUNins0)
                If Val(pin) = 0 Then pin = "0"

            Case 4
                pin = Trim(pinSetup0.pinPhone0)
                If Val(pin) = 0 Then pin = "0"

            Case 5
                pin = Trim(pinSetup0.pinDiary0)
                If Val(pin) = 0 Then pin = "0"

            Case 6
                pin = Trim(pinSetup0.pinPrice0)
                If Val(pin) = 0 Then pin = "0"

            Case 7
                pin = Trim(pinSetup0.pinOrder0)
                If Val(pin) = 0 Then pin = "0"
            Case 8
                pin = Trim(pinSetup0.pinCredit0)
                If Val(pin) = 0 Then pin = "0"

            Case 9
                pin = Trim(pinSetup0.pinPoint0)
                If Val(pin) = 0 Then pin = "0"

            Case 10
                pin = Trim(pinSetup0.pinLedger0)
                If Val(pin) = 0 Then pin = "0"

            Case 11
                pin = Trim(pinSetup0.pinInvoice0)
                If Val(pin) = 0 Then pin = "0"

            Case 12
                pin = Trim(pinSetup0.pinChange0)
                If Val(pin) = 0 Then pin = "0"
            Case 13
                pin = Trim(pinSetup0.pinRemote0)
                If Val(pin) = 0 Then pin = "0"


            Case Else
                password = 0
                Me.Close()
        End Select
        If pin = "0" Then Me.Close()

        PasswordBox.Text = ""

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        PasswordBox.Focus()
        ' Only the typed text is trimmed, so "1234 " matches "1234" but "01234" does not.
        If Trim(PasswordBox.Text) = pin Then

            Me.Close()
        Else
            password = 0
            Me.Close()
            unlockck.Checked = False
        End If
    End Sub

    Private Sub Exit_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_Button.Click
        PasswordBox.Focus()
        password = 0
        unlockck.Checked = False
        Me.Close()
    End Sub
    Private Sub PasswordBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
          Handles PasswordBox.KeyDown

        If (e.KeyCode = Keys.Enter) Then
            OK_Button_Click(OK_Button, Nothing)
        End If
        If (e.KeyCode = Keys.Escape) Then
            Exit_Button_Click(Exit_Button, Nothing)
        End If

        ' KeyData matches only arrows without modifiers, and suppressing the key press keeps the
        ' arrow out of the text box.
        If e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub unlockck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlockck.CheckedChanged
        PasswordBox.Focus()
    End Sub
End Class

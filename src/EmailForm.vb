' Lets the user compose an email and either send it through an SMTP server or open it as a
' prepared Outlook message. A caller fills the public fields and shows the form. Becoming visible
' copies those fields into the controls and builds a new HTML preview browser, and hiding the form
' disposes that browser. The Send button writes the control values back to the fields and closes
' with OK. The add, remove and drop handlers copy the list box into Attachments after each change,
' and the shared send functions report the failures they catch as EmailModError values.
Option Explicit On
Imports C1.Win.C1Spell
Imports System.Net.Mail
Public Class EmailForm
   ''' <summary>
   ''' Created again each time the form is shown and disposed when it is hidden, so it is Nothing
   ''' while the form is not visible.
   ''' </summary>
   Private HTMLRendererObj As System.Windows.Forms.WebBrowser = Nothing
   ''' <summary>
   ''' Host through HTMLMessage are inputs, copied into the controls when the form becomes visible.
   ''' Host, From, To, Subject and Message are also outputs, rewritten from the controls by the Send
   ''' button.
   ''' </summary>
   Public Host As String
   Public From As String
   Public [To] As String
   Public Subject As String
   Public Message As String
   Public HTMLMessage As String
   ''' <summary>
   ''' Kept equal to the attachment list box: every handler that changes the list copies the whole
   ''' list back into this array.
   ''' </summary>
   Public Attachments() As String
   Private Sub EmailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
   End Sub

   ''' <summary>
   ''' None means success. InitializationFailed is returned only when the Outlook automation object
   ''' cannot be created. Every other caught failure is reported as OtherError.
   ''' </summary>
   Public Enum EmailModError
      None
      InitializationFailed
      OtherError
   End Enum

   Private Sub EmailForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
      Me.Text = CurDir() & "\" & "MILELOR Main Menu"
      ' Hiding releases the browser so each showing starts from a fresh control holding the
      ' current HTMLMessage.
      If Me.Visible = False Then
         If HTMLRendererObj Is Nothing = False Then
            Me.Controls.Remove(HTMLRendererObj)
            HTMLRendererObj.Dispose()
            HTMLRendererObj = Nothing
         End If
      Else
         Me.Height = 615
         Me.Width = 731
         Me.SetTopLevel(True)

         FromTxt.Text = From
         ToTxt.Text = [To]
         HostnameTxt.Text = Host
         SubjectTxt.Text = Subject
         MessageTxt.Text = Message
         ' A new browser is built on every show instead of reusing one, because the hidden branch
         ' above disposed the previous one.
         HTMLRendererObj = New WebBrowser
         With HTMLRendererObj
            .AllowNavigation = False
            .AllowWebBrowserDrop = False
            .Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom _
                        Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
            .IsWebBrowserContextMenuEnabled = False
            .Location = New System.Drawing.Point(10, 230)
            .Name = "HTMLRendererObj"
            .ScriptErrorsSuppressed = True
            .Size = New System.Drawing.Size(700, 300)
            .TabIndex = 19
            .WebBrowserShortcutsEnabled = False
            .DocumentText = HTMLMessage
         End With
         Me.Controls.Add(HTMLRendererObj)

         Attachlst.Items.Clear()
         If Attachments Is Nothing = False Then
            Attachlst.Items.AddRange(Attachments)
         End If
         ' Trim returns an empty string for Nothing, so a missing HTMLMessage also counts as
         ' empty. With no HTML, the text box is stretched to the bottom of the browser area. If
         ' MessageTxt.Top were 140, the height would be 230 - 140 + 300 = 390, covering the
         ' preview.
         If Trim(HTMLMessage) = "" Then
            MessageTxt.Height = HTMLRendererObj.Top - MessageTxt.Top + HTMLRendererObj.Height
         Else
            MessageTxt.Height = 81
         End If
         Me.BringToFront()
         Me.Refresh()
         ' Both settings are needed for SMTP sending, so the user is prompted and focus goes to
         ' the host box, ready for the Save button.
         If Trim(HostnameTxt.Text) = "" Or Trim(FromTxt.Text) = "" Then
            MsgBox("Please enter your SMTP address and or your Email address Then click [save] ", MsgBoxStyle.Exclamation, "Email Settup")
            HostnameTxt.Select()
         End If
      End If
   End Sub

   ''' <summary>
   ''' Creating the automation object is the only step here that is guarded. If it fails,
   ''' InitializationFailed is returned before any message work starts.
   ''' </summary>
   Public Shared Function SendOutlookEmail(ByVal HTMLMessage As String, ByVal SendTo As String, ByVal Subject As String, ByVal ParamArray FileAttachments() As String) As EmailModError
      Dim Failed As Boolean = False
      Dim objOutlook As Object = Nothing
      Try
         objOutlook = CreateObject("Outlook.Application")
      Catch objException As Exception
         Failed = True
      End Try
      If Failed Then
         Return EmailModError.InitializationFailed
      Else
         Return DoSendOutlookEmail(objOutlook, HTMLMessage, SendTo, Subject, FileAttachments)
      End If
   End Function

   ''' <summary>
   ''' Logs on to the MAPI namespace with no profile name or password, then builds a mail item with
   ''' the recipient, subject and attachments. The item is saved and displayed rather than sent, so
   ''' the user sends it from the window that opens. Any exception after logon becomes OtherError.
   ''' </summary>
   Private Shared Function DoSendOutlookEmail(ByVal oApp As Object, ByVal HTMLMessage As String, ByVal SendTo As String, ByVal Subject As String, ByVal ParamArray FileAttachments() As String) As EmailModError
      Dim nspace As Outlook._NameSpace
      Dim newMessage As Outlook._MailItem
      Dim Attac As Outlook.Attachments
      Dim sentFdr As Outlook.MAPIFolder
      Dim inbox As Outlook.MAPIFolder
      Dim Failed As Boolean = False
      Dim I As Integer
      With oApp
         nspace = DirectCast(.GetNamespace("MAPI"), Outlook._NameSpace)
      End With
      Try
         nspace.Logon(Nothing, Nothing, True, True)
      Catch objException As Exception
         Failed = True
      End Try
      If Failed Then
         Return EmailModError.OtherError
      Else
         sentFdr = nspace.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderOutbox)
         inbox = nspace.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderSentMail)
         With oApp
            newMessage = DirectCast(.CreateItem(Outlook.OlItemType.olMailItem), Outlook._MailItem)
         End With
         Attac = newMessage.Attachments

         Try
            Rub = " Send [To] Email Address "
            newMessage.To = SendTo
            newMessage.Subject = Subject
            If FileAttachments Is Nothing = False Then
               ' Each path is handed to the Outlook attachment collection in array order. A bad
               ' path throws and is reported as OtherError.
               For I = 0 To FileAttachments.Length - 1
                  Attac.Add(FileAttachments(I))
               Next
            End If
            newMessage.Close(Outlook.OlInspectorClose.olSave)
            newMessage.HTMLBody = HTMLMessage
            newMessage.Save()
            newMessage.SaveSentMessageFolder = inbox
            newMessage.Display()
            nspace.Logoff()
         Catch Ex As Exception
            Failed = True
         End Try
         If Failed Then
            Return EmailModError.OtherError
         Else
            Attac = Nothing
            newMessage = Nothing
            sentFdr = Nothing
            nspace = Nothing
            oApp = Nothing
            Return EmailModError.None
         End If
      End If
   End Function

   ''' <summary>
   ''' Builds a MailMessage whose only body is an HTML alternate view. A file named exactly
   ''' lheadpic.jpg becomes an inline linked resource, and every other path becomes a normal
   ''' attachment. Any exception, from an invalid address to a refused connection, returns
   ''' OtherError.
   ''' </summary>
   Public Shared Function SendSMTPEmail(ByVal HostSMTP As String, ByVal HTMLMessage As String, ByVal SendFrom As String, ByVal SendTo As String, ByVal Subject As String, ByVal ParamArray SMTPAttachments() As String) As EmailModError
      Dim Failed As Boolean = False
      Dim mailClient As SmtpClient = New SmtpClient
      Dim I As Integer
      Dim htmlView As AlternateView
      Dim pic1 As LinkedResource
      Dim FileInfo As System.IO.FileInfo
      Try
         Rub = " SMTP Address (EG.. mail.bigpond.com.au )"
         mailClient.Host = HostSMTP
         ' Credentials are set only when a user name is stored, and then only over an encrypted
         ' connection; a blank name sends without them.
         If Trim(pinSetup0.smtpUser0) <> "" Then
            mailClient.Credentials = New System.Net.NetworkCredential(Trim(pinSetup0.smtpUser0), Trim(pinSetup0.smtpPassword0))
            mailClient.EnableSsl = True
         End If
         Dim Msg As MailMessage = New MailMessage
         Rub = " [From] Email Address (Your email address)"
         ' The text assigned to Rub names the field being processed just before the step that can
         ' throw on a malformed address.
         Msg.From = New MailAddress(SendFrom)
         Rub = " Send [To] Email Address "
         Msg.To.Add(New MailAddress(SendTo))
         Msg.Subject = Subject
         Msg.IsBodyHtml = True

         htmlView = AlternateView.CreateAlternateViewFromString(HTMLMessage, Nothing, System.Net.Mime.MediaTypeNames.Text.Html)
         Dim OtherAttachments As New List(Of String)
         If SMTPAttachments Is Nothing = False Then

            For I = 0 To SMTPAttachments.Length - 1
               'PIC CIP FOR ATTACH

               FileInfo = New System.IO.FileInfo(SMTPAttachments(I))
               'INSIDE PIC ID THE PIC FILE NAME WITH CIP
               'THEN SRC= "CID:PICID" in the image or body section of htnk  
               If FileInfo.Name <> "lheadpic.jpg" Then
                  OtherAttachments.Add(SMTPAttachments(I))
               Else
                  pic1 = New LinkedResource(SMTPAttachments(I))
                  pic1.ContentId = FileInfo.Name
                  pic1.ContentType.Name = FileInfo.Name
                  htmlView.LinkedResources.Add(pic1)

               End If
            Next
         End If
         ' Normal attachments are added only after the loop, so the inline picture is never also
         ' attached as a file.
         For Each Att As String In OtherAttachments
            Msg.Attachments.Add(New Attachment(Att))
         Next
         Msg.AlternateViews.Add(htmlView)
         Failed = False
         mailClient.Send(Msg)
      Catch Ex As Exception
         Failed = True
      End Try
      If Failed Then
         Return EmailModError.OtherError
      Else
         mailClient = Nothing
         Return EmailModError.None
      End If
   End Function

   Private Sub SendMessageBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendMessageBut.Click
      ' Check the document for spelling mistakes.
      SubjectTxt.Text = C1Spell1.CheckString(SubjectTxt.Text, C1.Win.C1Spell.BadWordDialogEnum.C1BadWordPanel)
      If C1Spell1.CancelSpelling Then
      Else
         MessageTxt.Text = C1Spell1.CheckString(MessageTxt.Text, C1.Win.C1Spell.BadWordDialogEnum.C1BadWordPanel)
      End If
      Host = HostnameTxt.Text
      Message = MessageTxt.Text
      From = FromTxt.Text
      [To] = ToTxt.Text
      Subject = SubjectTxt.Text
      ' Setting DialogResult closes a modal form, so the caller reads the updated fields after
      ' ShowDialog returns.
      Me.DialogResult = System.Windows.Forms.DialogResult.OK
   End Sub

   Private Sub AttachBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttachBut.Click
      ' The file dialog can change the current directory, and outlookbut_Click falls back to
      ' CurDir() for the header picture path, so the directory is restored afterwards.
      Dim CurD As String = CurDir()
      If OpenFileDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
         Attachlst.Items.AddRange(OpenFileDlg.FileNames)
         ' Multiple selected files are added at once. The array is then resized to the new list
         ' count and refilled from the list, keeping both in the same order.
         ReDim Preserve Attachments(Attachlst.Items.Count - 1)
         Attachlst.Items.CopyTo(Attachments, 0)
      End If
      ChDir(CurD)
   End Sub

   Private Sub Cancelbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancelbut.Click
      Me.DialogResult = Windows.Forms.DialogResult.Cancel
   End Sub

   Private Sub SaveSettingsbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettingsbut.Click
      ' The settings record is reloaded before the two fields are changed, then saved with the
      ' same file name and arguments, so other fields in the record keep their stored values. The
      ' host and address are stored with one trailing space.
      loadone("PinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
      pinSetup0.EmailSMTP0 = Trim(HostnameTxt.Text) & " "
      pinSetup0.EmailAdd0 = Trim(FromTxt.Text) & " "
      saveone("PinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)

      UserNameBox.Text = Trim(pinSetup0.smtpUser0)
      PassWordBox.Text = Trim(pinSetup0.smtpPassword0)
      ' After saving the host and address, the credentials panel opens with the stored user name
      ' and password, trimmed of their padding.
      savePanel.Visible = True
      UserNameBox.Select()
   End Sub

   Private Sub outlookbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles outlookbut.Click
      Dim arr() As String
      Dim HEADFILE As String
      Dim HEADPIC As String
      Dim HEADPATH As String
      Dim htmlText As String
      ' The header defaults to lheadpic.jpg at 650 by 165 and falls back to white.jpg at 360 by 10
      ' when that file is not found under NetPath.
      HEAD0(0).textdata0 = "lheadpic.jpg"
      HEAD0(0).width0 = "650"
      HEAD0(0).height0 = "165"
      If IO.File.Exists(NetPath & Trim(HEAD0(0).textdata0)) = True Then
      Else
         HEAD0(0).textdata0 = "white.jpg"
         HEAD0(0).width0 = "360"
         HEAD0(0).height0 = "10"
      End If

      HEADPIC = Trim(HEAD0(0).textdata0)
      If NetPath = "" Then
         HEADPATH = CurDir() & "\"
      Else
         HEADPATH = NetPath
      End If
      htmlText = ""


      Rub = Trim(MessageTxt.Text)
      ' Converts the plain message to HTML one character at a time. Only carriage returns become
      ' breaks, so "Hi" CR LF "There" becomes "Hi <BR> " LF "There", and line feeds pass through
      ' unchanged.
      For I = 1 To Len(Rub)
         If Mid(Rub, I, 1) = vbCr Then
            htmlText = htmlText + " <BR> "
         Else
            htmlText = htmlText + Mid(Rub, I, 1)
         End If
      Next I

      ' An empty HTMLMessage becomes a lone closing tag, so the "<html>" prefix added in the send
      ' call is still closed.
      If Trim(HTMLMessage) = "" Then
         HTMLMessage = " </html>"
      End If
      HEADFILE = HTMLMessage
      ' Every occurrence of the header folder is replaced with "cid:". For example, a src of
      ' HEADPATH followed by lheadpic.jpg becomes cid:lheadpic.jpg.
      HEADFILE = HEADFILE.Replace(HEADPATH, "cid:")

      ' The header picture path always goes last. With two existing attachments, arr is sized to
      ' three slots: slots 0 and 1 copy the attachments and slot 2 holds the picture.
      If Attachments Is Nothing = True Then
         ReDim arr(0)
         arr(0) = HEADPATH & HEADPIC
      Else
         I = Attachments.Length
         ReDim arr(I)
         For J = 0 To I - 1
            arr(J) = Attachments(J)
         Next
         arr(I) = HEADPATH & HEADPIC
      End If
      SendOutlookEmail("<html>" & Trim(htmlText) & "<BR>" & HEADFILE, ToTxt.Text, SubjectTxt.Text, arr)
      ' The form is closed with Cancel whatever result the Outlook send returns, so the caller
      ' does not treat this as an OK send.
      Cancelbut_Click(sender, e)

   End Sub

   Private Sub delbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delbut.Click
      Dim idx As Integer
      idx = Attachlst.SelectedIndex
      ' SelectedIndex is -1 when nothing is selected, so the delete does nothing in that case.
      If idx > -1 Then
         Attachlst.Items.RemoveAt(idx)
         ReDim Preserve Attachments(Attachlst.Items.Count - 1)
         Attachlst.Items.CopyTo(Attachments, 0)
      End If
   End Sub

   Private Sub HTMLRendererObj_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
      ' Applies the same text box height rule used when the form is shown.
      If Trim(HTMLMessage) = "" Then
         MessageTxt.Height = HTMLRendererObj.Top - MessageTxt.Top + HTMLRendererObj.Height
      Else
         MessageTxt.Height = 81
      End If
   End Sub

   Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
      Cancelbut_Click(sender, e)
   End Sub

   Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
      ' Toggles between a tall and a standard height. With a working area 1040 high, the tall
      ' height is 1000 and its Top is (1040 - 1000) / 2 - 5 = 15. The standard height of 605 gives
      ' Top = CInt(435 / 2) = 218. A height of exactly 630 or 631 matches neither branch and is
      ' left alone.
      If Me.Height < 630 Then
         Me.Height = Screen.PrimaryScreen.WorkingArea.Size.Height - 40
         Me.Width = 735
         Me.Top = CInt((Screen.PrimaryScreen.WorkingArea.Size.Height - Me.Height) / 2) - 5
      ElseIf Me.Height > 631 Then
         Me.Height = 605
         Me.Width = 735
         Me.Top = CInt((Screen.PrimaryScreen.WorkingArea.Size.Height - Me.Height) / 2)
      Else
      End If
   End Sub
   Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
      loadhelp("email.htm")

   End Sub
   Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
      Me.WindowState = FormWindowState.Minimized
   End Sub
   Private Sub HostnameTxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveSettingsbut.Enter, AttachBut.Enter, _
   SendMessageBut.Enter, outlookbut.Enter, Attachlst.Enter, delbut.Enter, Cancelbut.Enter, _
   texitbut.Enter, helpBut.Enter, Tminbut.Enter, tmaxbut.Enter, HostnameTxt.Enter, FromTxt.Enter, _
   ToTxt.Enter
      ' Shows the focused control's Tag as help text. The Tag is read through late binding on
      ' sender, and CStr turns an empty Tag into an empty string.
      helpbox.Text = CStr(sender.tag)
   End Sub
   Private Sub HostnameTxt_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettingsbut.MouseEnter, AttachBut.MouseEnter, _
   SendMessageBut.MouseEnter, outlookbut.MouseEnter, Attachlst.MouseEnter, delbut.MouseEnter, Cancelbut.MouseEnter, _
   texitbut.MouseEnter, helpBut.MouseEnter, Tminbut.MouseEnter, tmaxbut.MouseEnter, HostnameTxt.MouseEnter, FromTxt.MouseEnter, _
   ToTxt.MouseEnter, SubjectTxt.MouseEnter, MessageTxt.MouseEnter, PassWordBox.MouseEnter, UserNameBox.MouseEnter, credOkBut.MouseEnter
      helpbox.Text = CStr(sender.tag)
   End Sub
   ''' <summary>
   ''' Re-applies the message height rule on every repaint, so the layout holds after resizing.
   ''' </summary>
   Private Sub EmailForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
      If Trim(HTMLMessage) = "" Then
         MessageTxt.Height = HTMLRendererObj.Top - MessageTxt.Top + HTMLRendererObj.Height
      Else
         MessageTxt.Height = 81
      End If
   End Sub

   Private Sub Attachlst_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Attachlst.DragDrop
      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
         ' Dropped files are appended exactly as chosen files are, and Attachments is rebuilt from
         ' the list.
         Dim files As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
         Attachlst.Items.AddRange(files)
         ReDim Preserve Attachments(Attachlst.Items.Count - 1)
         Attachlst.Items.CopyTo(Attachments, 0)
      End If
   End Sub
   Private Sub Attachlst_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Attachlst.DragEnter
      If e.Data.GetDataPresent(DataFormats.FileDrop) Then
         e.Effect = DragDropEffects.Copy
      Else
         e.Effect = DragDropEffects.None
      End If
   End Sub
   Private Sub HostnameTxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SubjectTxt.KeyDown, ToTxt.KeyDown, FromTxt.KeyDown, HostnameTxt.KeyDown

      ' Enter and Down move forward and Up moves backward through tab stops, wrapping at the ends.
      ' Suppressing the key stops it from reaching the text box.
      If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
         SelectNextControl(CType(sender, Control), True, True, True, True)
         e.SuppressKeyPress = True
      End If
      If e.KeyData = Keys.Up Then
         SelectNextControl(CType(sender, Control), False, True, True, True)
         e.SuppressKeyPress = True
      End If
   End Sub

   Private Sub SubjectTxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubjectTxt.Enter
      ' Turns on as-you-type spell checking for the box that has just gained focus.
      C1Spell1.CheckTyping(SubjectTxt)
   End Sub

   Private Sub MessageTxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageTxt.Enter
      C1Spell1.CheckTyping(MessageTxt)
   End Sub

   Private Sub EmailForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
      If e.KeyData = Keys.Escape Then
         ' Escape and F1 reuse the exit and help handlers, passing 0 as the sender because neither
         ' handler reads it.
         texitbut_Click(0, e)
         e.SuppressKeyPress = True
      End If
      If e.KeyData = Keys.F1 Then
         helpBut_Click(0, e)
         e.SuppressKeyPress = True
      End If

   End Sub


   ''' <summary>
   ''' The user name is padded to 20 characters and the password to 10, so "abc" is stored as "abc"
   ''' followed by 17 spaces. SendSMTPEmail trims both before using them, and a blank name means no
   ''' credentials are sent.
   ''' </summary>
   Private Sub credOkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles credOkBut.Click
      loadone("PinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
      pinSetup0.smtpUser0 = Trim(UserNameBox.Text).PadRight(20)
      pinSetup0.smtpPassword0 = Trim(PassWordBox.Text).PadRight(10)
      saveone("PinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
      MessageTxt.Select()
      savePanel.Visible = False
   End Sub
End Class

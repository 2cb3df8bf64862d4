''' <summary>
''' Keeps a list of document files and web or email links in a shared random-access file of fixed
''' 175-character records, and shows the entries whose index field matches the current doctype in a
''' virtual ListView. Each time the form becomes visible, LOADdocFile reads the matching records
''' into the 1-based Docman0 array, and resetdoclist sorts that array and restores the selection by
''' file record number. Adding an entry takes two steps. adddocBut or a drag-drop picks a file and
''' builds its target name in the docman folder, then docOKsave copies the file and Savenewdoc
''' writes the link record. Links are added through OkNewWebBut. Deleting blanks a record's fields
''' so the slot can be reused later, and Timer2 previews picture files shortly after a selection
''' changes.
''' </summary>
Public Class docmanform
    ''' <summary>
    ''' Working directory captured before the open dialog so it can be restored afterwards and used
    ''' to build local docman paths.
    ''' </summary>
    Private currentdirectory As String
    ''' <summary>
    ''' Folder the next open dialog starts in; set to the last source folder after a pick and
    ''' cleared each time the form is shown.
    ''' </summary>
    Private myDocumentsPath As String = ""
    ''' <summary>
    ''' Full source path of the file chosen or dropped, kept until docOKsave copies it.
    ''' </summary>
    Private newfile As String
    ''' <summary>
    ''' Index value padded to 15 characters so it can be compared directly with the fixed
    ''' 15-character index field of each record; "0" means load every record.
    ''' </summary>
    Public findindex As String
    ''' <summary>
    ''' 1 after the mouse leaves the list, so re-entering it repaints the list; entering butPanel or
    ''' the picture clears it.
    ''' </summary>
    Private refreshOnEnter As Integer


    ''' <summary>
    ''' One record. The fixed lengths 10 + 15 + 100 + 50 add up to the 175-character record, and the
    ''' Mid offsets 1, 11, 26 and 126 in the readers follow this order.
    ''' </summary>
    Structure docman
        <VBFixedString(10)> Public recnum0 As String
        <VBFixedString(15)> Public index0 As String
        <VBFixedString(100)> Public docname0 As String
        <VBFixedString(50)> Public note0 As String

        ''' <summary>
        ''' Text used whenever a record is shown as a plain string: the index when Sortindex is 1,
        ''' otherwise the stored path or link.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Sortindex = 1 Then
                Return index0
            Else
                Return docname0
            End If
        End Function
    End Structure
    ''' <summary>
    ''' Entries used from index 1 up to DocArrayEndi; slot 0 is never filled. The array is sized 50
    ''' past the loaded count to leave room for new entries.
    ''' </summary>
    Public Docman0() As docman
    ''' <summary>
    ''' Scratch record filled by the add and delete handlers and then written by Savenewdoc or
    ''' saveone.
    ''' </summary>
    Public Docrec0 As docman
    ''' <summary>
    ''' Record length for both the random-mode FileOpen and the block reads; it must equal the sum
    ''' of the fixed field lengths.
    ''' </summary>
    Public DocLN As Integer = 175 '' length of record I have provided for +  for CR/LF
    ''' <summary>
    ''' DocArrayEndi is the count of loaded entries, DocFileEndi the record count of the file,
    ''' DocArrayNum the selected 1-based array slot, Doclistnum the matching 0-based list row,
    ''' DocRecNum the file record number, and docsort the column used for sorting.
    ''' </summary>
    Public DocArrayEndi, DocFileEndi, DocArrayNum, Doclistnum, DocRecNum, docsort As Integer
    '******************************************************************
    '         docmanform  Load sub
    '******************************************************************
    Private Sub docmanform_Load( _
   ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles MyBase.Load
        ' Title shows the current working directory.
        Me.Text = CurDir() & "\BW Main Menu"
        PictureBox1.Visible = False
        ' Column 2 is the document-name column; the leading "*" in its header marks the sort
        ' column, and DocList_ColumnClick strips that first character before moving it.
        docsort = 2
        If NetPath = "" Then DocList.Columns(docsort).Text = "*   Document Name  ( " & CurDir() & "\Docman\ )" _
        Else DocList.Columns(docsort).Text = "*   Document Name  ( " & NetPath & "Docman\ )"

    End Sub
    Private Sub docmanform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Hiding also raises this event; returning early keeps the file from being reloaded on
        ' hide.
        If Me.Visible = False Then Exit Sub '' <--- This fixes a E X trouble 

        ' Each time the form is shown, the list is rebuilt for the current doctype, so changes
        ' made elsewhere in the file appear.
        findindex = UCase(Trim(doctype)).PadRight(15)
        ' DocFileEndi receives the file's record count, while LOADdocFile sets DocArrayEndi to the
        ' number of matching entries.
        LOADdocFile("main.bdf", DocFileEndi, DocLN)
        resetdoclist()
        myDocumentsPath = ""
    End Sub
    Public Sub resetdoclist()
        '***********************************************************************
        'reset doclist with correct info and settings
        ' Docarayi has the record# from the file , Doclistnum has list registration number
        '***********************************************************************
        On Error Resume Next
        ' DocArrayNum is 1-based. Zero or past the end falls back to the first entry.
        If DocArrayNum = 0 Or DocArrayNum > DocArrayEndi Then DocArrayNum = 1
        DocList.BeginUpdate()
        ' Sorting moves entries, so the previously chosen entry is found again below by its file
        ' record number rather than by its old slot.
        If DocArrayEndi > 1 Then ArraySort(Docman0, docsort, 1, DocArrayEndi)
        For I = 1 To DocArrayEndi
            ' Example: if DocRecNum is 7 and the entry with recnum0 "7" lands in slot 3 after
            ' sorting, DocArrayNum becomes 3 and list row 2 is selected.
            If DocRecNum = Val(Docman0(I).recnum0) Then DocArrayNum = I : Exit For
        Next
        ' In virtual mode the list owns no items; it asks DocList_RetrieveVirtualItem for each
        ' visible row, and row n maps to Docman0(n + 1).
        DocList.VirtualListSize = DocArrayEndi
        Doclistnum = DocArrayNum - 1
        DocList.MultiSelect = False
        DocList.Items(Doclistnum).Focused = True
        DocList.Items(Doclistnum).Selected = True
        DocList.EnsureVisible(Doclistnum)

        DocList.Focus()
        My.Computer.Keyboard.SendKeys("{left}")
        DocList.EndUpdate()
        ' The help box shows the note of the selected entry.
        helpbox.Text = Trim(Docman0(DocArrayNum).note0)
    End Sub
    Private Sub DocList_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles DocList.RetrieveVirtualItem
        Dim DPTH As String
        ' The row index is 0-based while Docman0 is 1-based, hence the + 1 throughout.
        e.Item = New ListViewItem(Docman0(e.ItemIndex + 1).recnum0)
        ' Rows alternate between two light shades by position.
        If (e.ItemIndex + 1) Mod 2 = 0 Then e.Item.BackColor = Color.FromArgb(235, 235, 235) _
        Else e.Item.BackColor = Color.FromArgb(230, 230, 240)
        ' An index of "0" is shown as GENERAL.
        If Trim(Docman0(e.ItemIndex + 1).index0) = "0" Then
            e.Item.SubItems.Add("GENERAL_")
        Else
            e.Item.SubItems.Add(Trim(Docman0(e.ItemIndex + 1).index0) & "_")
        End If
        DPTH = Trim(Docman0(e.ItemIndex + 1).docname0)
        ' Keeps only the file name, then drops everything up to the first underscore, which
        ' removes the index prefix added when the file was copied. Example:
        ' "C:\app\docman\TAX_report.doc" becomes "TAX_report.doc" and then "report.doc".
        DPTH = DPTH.Substring(DPTH.LastIndexOf("\") + 1) '' strip off front directory names
        e.Item.SubItems.Add(DPTH.Substring(DPTH.IndexOf("_") + 1)) ''replace INDEX_ end item num with his
    End Sub
    Public Sub LOADdocFile(ByVal openname As String, ByRef endi As Integer, ByVal ln As Integer) '' INPUT
        ''***************************************************************************
        ''  loading template file in doc
        '' This load sub is used both from input of data and recall of data
        ''*******************************************************************************
        On Error GoTo L0
        ' This first open only measures the file; Format rounds bytes / length to a whole record
        ' count.
        FileOpen(2, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        endi = CInt(Format((LOF(2) / ln), "0"))

        ' With an empty file, a 51-slot array is allocated so new entries have room, and nothing
        ' is read.
        If endi = 0 Then
            FileClose(2)
            ReDim Docman0(50)
            Exit Sub
        End If
        FileClose(2)
        endi = 1
        ' The records are read with a stream and a 175-character buffer, which is one record per
        ' ReadBlock.
        Dim NFS As New System.IO.FileStream(NetPath & openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ln)
        ' Example: a 875-byte file gives 875 / 175 = 5 records.
        endi = CInt((Val(NFS.Length) / ln))

        ' The 50 extra slots let docOKsave and OkNewWebBut append entries to the array without
        ' reloading.
        ReDim Docman0(endi + 50)
        Dim strmrdr As New System.IO.StreamReader(NFS)
        Dim strbff(ln) As Char
        DocArrayEndi = 0
        For I = 1 To endi
            strmrdr.ReadBlock(strbff, 0, ln)
            ' Characters 11–25 hold the index. A record is kept when its index equals findindex,
            ' with case ignored, or when findindex is "0".
            If findindex = UCase(Mid(New String(strbff), 11, 15)) Or Trim(findindex) = "0" Then
                ' A blank index marks a deleted slot, so such records are never loaded even when
                ' all records are requested.
                If Trim(Mid(New String(strbff), 11, 15)) <> "" Then
                    DocArrayEndi += 1
                    ' recnum0 keeps the record's own stored number, which later selects and
                    ' rewrites the same file record.
                    Docman0(DocArrayEndi).recnum0 = Mid(New String(strbff), 1, 10)
                    Docman0(DocArrayEndi).index0 = Mid(New String(strbff), 11, 15)
                    Docman0(DocArrayEndi).docname0 = Mid(New String(strbff), 26, 100)
                    Docman0(DocArrayEndi).note0 = Mid(New String(strbff), 126, 50)
                End If
            End If

        Next
        strmrdr = Nothing
        NFS.Close()
        Exit Sub
L0:
        ' Error 70 (permission denied) is what the LockReadWrite open gives while another open
        ' holds the lock; the empty loop waits briefly and Resume retries the statement that
        ' failed.
        If Err.Number = 70 Then
            For i As Integer = 1 To 1000000
            Next
            Resume
        End If
        strmrdr = Nothing ' destroy the streamreader object
        If NFS IsNot Nothing Then
            NFS.Close()
        End If
        FileClose(2)
        ' On any other error the user sees the file name and the loop counter, and endi is set to
        ' 0.
        MsgBox(openname & Str(I) & " Record could not be loaded " & Err.Description)
        endi = 0
    End Sub
    ''' <summary>
    ''' Writes Docrec0 to the first free record, or appends it after the last one. rcnum returns the
    ''' record number used. endi returns the record count, or 0 on failure, and callers treat 0 as
    ''' failure.
    ''' </summary>
    Public Sub Savenewdoc(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer) '' save new record to end of file
        On Error GoTo L0
        Dim NFS As New System.IO.FileStream(NetPath & openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ln)
        endi = CInt(Val(NFS.Length) / ln)
        Dim strmrdr As New System.IO.StreamReader(NFS)
        Dim strbff(ln) As Char
        ' 0 means no free slot has been found yet.
        rcnum = 0 ''new client
        For I = 1 To endi
            strmrdr.ReadBlock(strbff, 0, ln)
            ' Example: in a 4-record file whose record 2 has a blank index, rcnum becomes 2 and
            ' endi stays 4.
            If Trim(Mid(New String(strbff), 11, 15)) = "" Then rcnum = I : Exit For ''Find the next dead set of records
        Next

        strmrdr = Nothing
        NFS.Close()
        FileOpen(1, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        '' Adjust rcnum for new record
        If rcnum = 0 Then
            ' With no free slot the record is appended: in a 4-record file rcnum and endi both
            ' become 5.
            rcnum = endi + 1
            endi += 1
            ' The file is capped at 20000 records; endi is returned as 0 so the caller undoes its
            ' count.
            If endi > 20000 Then MsgBox("Document File is FULL 20000 only") : FileClose(1) : endi = 0 : Exit Sub
        End If
        '' this is the end of new file stuff
        Docrec0.recnum0 = Format(rcnum, "0").PadRight(15)
        ' The caller has already increased DocArrayEndi, so the new entry fills that array slot
        ' without a reload.
        Docman0(DocArrayEndi) = Docrec0
        ' Random-mode FilePut places the record at position rcnum, which overwrites a reused slot
        ' in place.
        FilePut(1, Docrec0, rcnum)
        FileClose(1)
        Exit Sub
L0:
        ' As in LOADdocFile, a locked file (error 70) is retried after a short wait.
        If Err.Number = 70 Then
            For i As Integer = 1 To 1000000
            Next
            Resume
        End If
        On Error Resume Next
        FileClose(1)
        endi = 0
        MsgBox(openname & " Save New doc Record could not be saved " & Str(Err.Number) & " - " & Err.Description)
    End Sub
    Private Sub adddocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adddocBut.Click
        On Error Resume Next
        PictureBox1.Visible = False
        currentdirectory = CurDir() & "\"
        ' Makes sure the docman folder exists; the error raised when it already exists is ignored
        ' because of On Error Resume Next.
        MkDir(NetPath & "docman")
        If Trim(myDocumentsPath) = "" Then myDocumentsPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFileDialog1.InitialDirectory = myDocumentsPath & "\"
        OpenFileDialog1.FileName = ""
checkagn:
        OpenFileDialog1.Filter = "Documents (*.doc *.txt *.rtf *.xls *.pps *.one *.bmp *.jpg *.gif *.wmf *.tif *.pif)|*.doc;*.txt;*.rtf;*.xls;*.pps;*.one;*.bmp;*.gif;*.jpg;*.wmf;*.tif;*.pif|All files (*.*)|*.*"
        ' If the dialog is cancelled, FileName stays empty and the check below exits.
        OpenFileDialog1.ShowDialog()
        Me.BringToFront()
        newfile = OpenFileDialog1.FileName.Replace("/", "\")
        ' The dialog can change the working directory, so it is restored before paths are built
        ' from it.
        ChDir(currentdirectory)
        If newfile.Substring(newfile.LastIndexOf("\") + 1) = "" Then Exit Sub      ' file name is empty!
        ' A file picked from inside a docman folder already carries an index prefix; everything up
        ' to the first underscore is removed so the prefix is not doubled. Example:
        ' "TAX_report.doc" becomes "report.doc".
        If InStr(UCase(newfile), "\DOCMAN\") > 0 Then
            Rub = newfile.Substring(newfile.LastIndexOf("\") + 1)
            If InStr(Rub, "_") > 0 Then
                I = InStr(Rub, "_")
                Rub = Microsoft.VisualBasic.Right(Rub, Rub.Length - I)
            End If
        Else
            Rub = newfile.Substring(newfile.LastIndexOf("\") + 1)
        End If

        If newfile.Length <> 0 And OpenFileDialog1.CheckFileExists = True Then
            If NetPath = "" Then
                ' The copy's target name is docman\<index>_<name>, under NetPath when one is set,
                ' otherwise under the working directory.
                Rub = BCaseF(currentdirectory & "docman\" & Trim(findindex) & "_" & Rub)
            Else
                Rub = BCaseF(NetPath & "docman\" & Trim(findindex) & "_" & Rub)
            End If
            Dim FL As New System.IO.FileInfo(Trim(Rub))
            ' Yes keeps the old copy until docOKsave copies the new one over it. No reopens the
            ' dialog in the source folder.
            If FL.Exists Then
                J = MsgBox("This File - " & Rub & vbCr & "Is already in the 'Docman' Folder" & vbCr & vbCr & "DO YOU WISH TO OVER WRIGHT", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If J <> vbYes Then
                    MsgBox("A file with the same Name is already saved to this folder" & vbCr & Rub & vbCr & "Rename file in open dialog box first by Right clicking on the file name.", MsgBoxStyle.Critical)
                    ' The dialog reopens in the folder of the rejected file so the user can rename
                    ' it there and pick again.
                    OpenFileDialog1.InitialDirectory = Mid(newfile, 1, newfile.LastIndexOf("\")) & "\"
                    OpenFileDialog1.FileName = ""
                    GoTo checkagn
                End If
            End If
        Else
            Exit Sub    ' no file name matches
        End If
        ' The next dialog opens in this source folder.
        myDocumentsPath = Mid(newfile, 1, newfile.LastIndexOf("\")) & "\"
        ' The rest of the form is disabled while the note panel is open; docOKsave or
        ' ExitNewDocBut enables it again.
        topPanel.Enabled = False
        DocList.Enabled = False
        butPanel.Enabled = False
        newDocPanel.Visible = True
        fileLabel.Text = Rub
        NewNoteBox.Text = ""
        NewNoteBox.Focus()
    End Sub
    Private Sub docOKsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docOKsave.Click
        On Error Resume Next
        ' newfile and Rub were set by adddocBut or DocList_DragDrop, so this handler relies on one
        ' of them having run first.
        FileCopy(newfile, Trim(Rub))
        ' A failed copy saves no link. The panel stays open so the user can retry or exit.
        If Err.Number <> 0 Then MsgBox("File could not be copied" & vbCr & Err.Description, MsgBoxStyle.Critical) : Exit Sub
        ' Reserves the array slot that Savenewdoc fills; the increment is undone below if the save
        ' fails.
        DocArrayEndi += 1
        Docrec0.index0 = findindex
        Docrec0.docname0 = Rub
        Docrec0.note0 = NewNoteBox.Text
        ' Savenewdoc changes endi through ByRef, so a copy is passed and checked for 0 instead of
        ' passing DocFileEndi.
        H = DocFileEndi
        ' DocRecNum comes back as the new record's number, so resetdoclist selects the new entry
        ' after sorting.
        Savenewdoc("main.bdf", H, DocRecNum, DocLN)
        If H = 0 Then
            DocArrayEndi -= 1
            MsgBox("File link may not have been saved", MsgBoxStyle.Information)
            Exit Sub
        End If
        topPanel.Enabled = True
        DocList.Enabled = True
        butPanel.Enabled = True
        newDocPanel.Visible = False
        resetdoclist()
        ' Updates the note and starts the picture preview for the new selection.
        DocList_Click(sender, e)
    End Sub
    Private Sub ExitNewDocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNewDocBut.Click
        topPanel.Enabled = True
        DocList.Enabled = True
        butPanel.Enabled = True
        newDocPanel.Visible = False
    End Sub
    Private Sub DocList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocList.Click
        If DocList.SelectedIndices.Count > 0 Then
            ' FocusedItem.Index is the 0-based row; adding 1 gives the array slot.
            DocArrayNum = DocList.FocusedItem.Index + 1
            helpbox.Text = Trim(Docman0(DocArrayNum).note0)
        End If

        PictureBox1.Visible = False
        ' Turning the timer off and on again restarts its 300 ms countdown, so fast moves through
        ' the list load only one preview.
        Timer2.Enabled = False
        Timer2.Interval = 300
        Timer2.Enabled = True
    End Sub
    Private Sub ExitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBut.Click

        DocList.Focus()
        ' The form is hidden instead of closed, so showing it again raises VisibleChanged and
        ' reloads the list.
        Form3.Show()

        Me.Hide()
        Form3.Select()
    End Sub
    Private Sub ExitNewWebBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNewWebBut.Click
        topPanel.Enabled = True
        DocList.Enabled = True
        butPanel.Enabled = True
        NewWebPanel.Visible = False
    End Sub
    Private Sub OkNewWebBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkNewWebBut.Click
        On Error Resume Next
        ' The whole address is lowercased before it is checked and stored.
        Rub = LCase(Trim(WebAddbox.Text))
        If EmailOpt.Checked Then
            ' InStr is 1-based and returns 0 when there is no match, so "@" must be at position 2
            ' or later: "a@b" passes, while "@b" and "ab" fail.
            If InStr(Rub, "@") < 2 Or InStr(Rub, " ") > 0 Then
                MsgBox("Address is not valid please check for 'Spaces' in text or no '@'.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' A bare address gets the mailto: prefix, which ShowDocBut and DelDocBut use to
            ' recognise links.
            If Mid(Rub, 1, 7) <> "mailto:" Then Rub = "mailto:" & Rub
        Else
            If InStr(Rub, " ") > 0 Then
                MsgBox("Address is not valid please check for Spaces in text.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If Mid(Rub, 1, 7) <> "http://" And Mid(Rub, 1, 8) <> "https://" Then Rub = "http://" & Rub
        End If

        ' Same save sequence as docOKsave: reserve the slot, save, and undo the count if endi
        ' comes back as 0.
        DocArrayEndi += 1
        Docrec0.index0 = findindex
        Docrec0.docname0 = Rub
        Docrec0.note0 = WebNoteBox.Text
        H = DocFileEndi
        Savenewdoc("main.bdf", H, DocRecNum, DocLN)
        If H = 0 Then
            DocArrayEndi -= 1
            MsgBox("File link may not have been saved", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        topPanel.Enabled = True
        DocList.Enabled = True
        butPanel.Enabled = True
        NewWebPanel.Visible = False
        resetdoclist()

    End Sub
    Private Sub AddWebBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddWebBut.Click
        PictureBox1.Visible = False
        topPanel.Enabled = False
        DocList.Enabled = False
        butPanel.Enabled = False
        NewWebPanel.Visible = True
        WebNoteBox.Text = ""
        WebAddbox.Text = ""
        WebAddbox.Focus()
    End Sub
    Private Sub WebOpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebOpt.CheckedChanged
        AddressLabel.Text = "Input Web Address:"
    End Sub
    Private Sub EmailOpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailOpt.CheckedChanged
        AddressLabel.Text = "Input Email Address:"
    End Sub
    Private Sub DelDocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelDocBut.Click
        On Error Resume Next
        DocList.Focus()
        ' Errors are ignored in this handler, so a failed Kill or save does not stop the remaining
        ' steps.
        If DocList.Items.Count = 0 Then MsgBox("No Items In List ", MsgBoxStyle.Critical) : Exit Sub
        If DocList.SelectedIndices.Count <> 1 Then MsgBox("A Reccord was not selected.", MsgBoxStyle.Exclamation) : Exit Sub
        Doclistnum = DocList.FocusedItem.Index
        DocArrayNum = Doclistnum + 1
        ' The file record number is taken from the entry itself, because after sorting the list
        ' row does not match the record position.
        DocRecNum = CInt(Val(Docman0(DocArrayNum).recnum0))
        ' Links are recognised by their stored prefix and have no file to remove, so they only get
        ' an OK/Cancel prompt.
        If Mid(Docman0(DocArrayNum).docname0, 1, 7) = "mailto:" Or Mid(Docman0(DocArrayNum).docname0, 1, 7) = "http://" Or Mid(Docman0(DocArrayNum).docname0, 1, 8) = "https://" Then
            J = MsgBox("Do you wish to delete this Link?" & vbCr & Docman0(DocArrayNum).docname0 & vbCr & vbCr & "OK to delete the link.", MsgBoxStyle.OkCancel + MsgBoxStyle.Question)
        Else
            ' Yes removes the file and the link, No removes the link only.
            J = MsgBox("Do you wish to delete this Document?" & vbCr & Docman0(DocArrayNum).docname0 & vbCr & vbCr & "YES to delete Document and the link." & vbCr & vbCr & "NO to delete Link only.", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question)
        End If
        If J = vbCancel Then Exit Sub
        ' The stored path is used as it is, with backslashes turned into forward slashes.
        If J = vbYes Then Kill(Trim(Docman0(DocArrayNum).docname0).Replace("\", "/"))
        ' The record is blanked, not removed: a blank index makes LOADdocFile skip it and
        ' Savenewdoc reuse its slot.
        Docman0(DocArrayNum).index0 = Space(15)
        Docman0(DocArrayNum).docname0 = Space(100)
        Docman0(DocArrayNum).note0 = Space(50)
        Docrec0 = Docman0(DocArrayNum)
        saveone("main.bdf", DocFileEndi, DocRecNum, 16, DocLN)
        ' Reloads the whole list from the file so the blanked entry disappears.
        docmanform_VisibleChanged(sender, e)
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Also handles double-clicks on the list.
    ''' </summary>
    Private Sub ShowDocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowDocBut.Click, DocList.DoubleClick
        DocList.Focus()
        If DocList.Items.Count = 0 Then MsgBox("No Items In List ", MsgBoxStyle.Critical) : Exit Sub
        If DocList.SelectedIndices.Count <> 1 Then MsgBox("A Reccord was not selected ", MsgBoxStyle.Exclamation) : Exit Sub
        Doclistnum = DocList.FocusedItem.Index
        DocArrayNum = Doclistnum + 1
        DocRecNum = CInt(Val(Docman0(DocArrayNum).recnum0))
        Dim progit As Process ''<--- this will launch the app
        ''***************************************************************************
        Dim tempdir As String
        If Trim(NetPath) = "" Then tempdir = CurDir() & "\" Else tempdir = NetPath
        Dim I As Integer
        ' LastIndexOf is 0-based, so Mid starting at I + 2 begins just after the last backslash,
        ' and Len - (I + 1) is the rest of the text. Example: "C:\d\A_x.doc" has its last "\" at
        ' index 4, so Mid(.., 6, 7) gives "A_x.doc".
        I = Docman0(DocArrayNum).docname0.LastIndexOf("\")
        If LCase(Mid(Docman0(DocArrayNum).docname0, I + 2, 4)) = "http" Or LCase(Mid(Docman0(DocArrayNum).docname0, I + 2, 4)) = "mail" Then
            Rub = Mid(Docman0(DocArrayNum).docname0, I + 2, Len(Docman0(DocArrayNum).docname0) - (I + 1))
        Else
            Rub = tempdir & "docman\" & _
            Mid(Docman0(DocArrayNum).docname0, I + 2, Len(Docman0(DocArrayNum).docname0) - (I + 1))
        End If

        On Error GoTo L0
        progit = New Process
        ' The fixed-length field is padded with spaces, so the name is trimmed before the process
        ' starts.
        progit.StartInfo.FileName = Trim(Rub)
        progit.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        ' Starting a process from a document or URL name opens it with the program associated with
        ' that type.
        progit.Start()
        progit.Dispose()
        Exit Sub
L0:
        On Error Resume Next

        MsgBox("PROGRAM FILE COULD NOT LOAD " & Rub)
    End Sub
    Private Sub DocList_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles DocList.ColumnClick
        If DocArrayEndi > 1 Then
            DocList.Focus()
            ' Drops the first character, the "*" sort marker, from the old sort column's header
            ' before moving the marker to the clicked column.
            DocList.Columns(docsort).Text = Mid(DocList.Columns(docsort).Text, 2, Len(DocList.Columns(docsort).Text) - 1)
            docsort = e.Column
            DocList.Columns(docsort).Text = "*" & DocList.Columns(docsort).Text
            Doclistnum = DocList.FocusedItem.Index
            DocArrayNum = Doclistnum + 1
            ' The focused entry's record number is remembered so resetdoclist selects it again
            ' after the new sort.
            DocRecNum = CInt(Val(Docman0(DocArrayNum).recnum0))
            resetdoclist()
            DocList.Focus()
        End If
    End Sub
    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("doc.htm")
    End Sub
    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' The three branches cycle the size: a height of 474 grows to 719, 719 shrinks to 200 ×
        ' 200, and 200 grows back to 474. A height of exactly 400 or 700 matches no branch.
        If Me.Height > 400 And Me.Height < 700 Then Me.Top = Me.Top - 120 : Me.Height = 719 : Me.Width = 606 : Exit Sub
        If Me.Height > 700 Then Me.Height = 200 : Me.Width = 200 : Exit Sub
        If Me.Height < 400 Then Me.Top = Me.Top + 120 : Me.Height = 474 : Me.Width = 606 : Exit Sub

        ''  <<- is used instead of Else to prevent resizing form
        ''  when not wanted resizing.
    End Sub
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ExitBut_Click(sender, e)
    End Sub
    Private Sub DocList_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DocList.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim MyFiles() As String
            MyFiles = CType(e.Data.GetData(DataFormats.FileDrop), String())
            On Error Resume Next
            currentdirectory = CurDir() & "\"
            MkDir(NetPath & "docman")
            ' Only the first dropped file is used; the path handling matches adddocBut.
            newfile = Trim(MyFiles(0)).Replace("/", "\") '' Only allows one file at a time
            If newfile.Substring(newfile.LastIndexOf("\") + 1) = "" Then Exit Sub      ' file name is empty!
            If InStr(UCase(newfile), "\DOCMAN\") > 0 Then
                Rub = newfile.Substring(newfile.LastIndexOf("\") + 1)
                If InStr(Rub, "_") > 0 Then
                    I = InStr(Rub, "_")
                    Rub = Microsoft.VisualBasic.Right(Rub, Rub.Length - I)
                End If
            Else
                Rub = newfile.Substring(newfile.LastIndexOf("\") + 1)
            End If
            If newfile.Length <> 0 Then
                If NetPath = "" Then
                    Rub = BCaseF(currentdirectory & "docman\" & Trim(findindex) & "_" & Rub)
                Else
                    Rub = BCaseF(NetPath & "docman\" & Trim(findindex) & "_" & Rub)
                End If
                Dim FL As New System.IO.FileInfo(Trim(Rub))
                ' Unlike the dialog path, refusing the overwrite here simply ends the drop.
                If FL.Exists Then
                    J = MsgBox("This File - " & Rub & vbCr & "Is already in the 'Docman' Folder" & vbCr & vbCr & "DO YOU WISH TO OVER WRIGHT", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If J <> vbYes Then
                        MsgBox("A file with the same Name is already saved to this folder" & vbCr & Rub & vbCr & "Rename file first by Right clicking on the file name, Then drag in file.", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                End If
                topPanel.Enabled = False
                DocList.Enabled = False
                butPanel.Enabled = False
                newDocPanel.Visible = True
                fileLabel.Text = Rub
                NewNoteBox.Text = ""
                NewNoteBox.Focus()
            Else
                Exit Sub    ' no file name matches
            End If

        End If
    End Sub
    Private Sub DocList_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DocList.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Only file drops are accepted; other data shows the no-drop cursor.
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox1.Visible = False
    End Sub
    Private Sub DocList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocList.SelectedIndexChanged
        ' Keyboard selection changes run the same update as clicks.
        DocList_Click(sender, e)
    End Sub
    Private Sub WebAddbox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WebAddbox.KeyDown, WebNoteBox.KeyDown, NewNoteBox.KeyDown
        ' Enter moves to the next field like Tab; suppressing the key stops a newline or beep in
        ' the box.
        If e.KeyData = Keys.Enter Then SendKeys.Send("{tab}") : e.SuppressKeyPress = True

        If e.KeyData = Keys.Down Then SendKeys.Send("{tab}")
        ' Up moves back one field (Shift+Tab) and Down moves forward.
        If e.KeyData = Keys.Up Then SendKeys.Send("+{tab}")

    End Sub
    Private Sub DocList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocList.MouseLeave
        refreshOnEnter = 1
    End Sub
    Private Sub DocList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocList.MouseEnter
        ' Repaints the list only when the mouse returns after leaving it toward an area other than
        ' butPanel or the picture.
        If refreshOnEnter = 1 Then DocList.Refresh()
        ' The help box shows the Tag text of the control under the mouse.
        helpbox.Text = sender.tag
    End Sub
    Private Sub butPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles butPanel.MouseEnter
        refreshOnEnter = 0
    End Sub
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        helpbox.Text = sender.tag
        refreshOnEnter = 0
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        If DocList.SelectedIndices.Count > 0 Then
            DocArrayNum = DocList.FocusedItem.Index + 1
            Dim TS As String = UCase(Trim(Docman0(DocArrayNum).docname0))
            ' Takes the text after the last dot, or the whole name when there is no dot.
            TS = TS.Substring(TS.LastIndexOf(".") + 1)
            ' The leading comma makes a real match return at least 2, so a result of 0 or 1 means
            ' no preview. Example: "PHOTO.JPG" gives "JPG", found at position 6.
            If InStr(",GIF,JPG,JPEG,BMP,WMF,PNG,ICO", TS) > 1 Then
                '' Pictures can be displayed
                Dim tempdir As String
                If Trim(NetPath) = "" Then tempdir = CurDir() & "\" Else tempdir = NetPath
                Dim I As Integer
                I = Docman0(DocArrayNum).docname0.LastIndexOf("\")
                ' The picture path is built the same way as in ShowDocBut.
                Rub = tempdir & "docman\" & _
                           Mid(Docman0(DocArrayNum).docname0, I + 2, Len(Docman0(DocArrayNum).docname0) - (I + 1))
                PictureBox1.ImageLocation = Trim(Rub).Replace("\", "/")
                PictureBox1.Load()
                PictureBox1.Visible = True
            Else
                PictureBox1.Visible = False
            End If
        End If
        ' The timer runs once per selection change; DocList_Click starts it again.
        Timer2.Enabled = False
    End Sub
    Private Sub ExitBut_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Enter, texitbut.Enter, docOKsave.Enter, ExitNewDocBut.Enter, ExitBut.Enter, ExitNewWebBut.Enter, OkNewWebBut.Enter, WebNoteBox.Enter, WebAddbox.Enter, adddocBut.Enter, AddWebBut.Enter, DelDocBut.Enter, ShowDocBut.Enter, NewNoteBox.Enter, Tminbut.Enter, tmaxbut.Enter, EmailOpt.Enter, WebOpt.Enter
        ' Shows the Tag text of the focused control as help.
        helpbox.Text = sender.tag
    End Sub
    Private Sub ExitBut_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.MouseEnter, texitbut.MouseEnter, docOKsave.MouseEnter, ExitNewDocBut.MouseEnter, ExitBut.MouseEnter, ExitNewWebBut.MouseEnter, OkNewWebBut.MouseEnter, WebNoteBox.MouseEnter, WebAddbox.MouseEnter, adddocBut.MouseEnter, AddWebBut.MouseEnter, DelDocBut.MouseEnter, ShowDocBut.MouseEnter, NewNoteBox.MouseEnter, Tminbut.MouseEnter, tmaxbut.MouseEnter, EmailOpt.MouseEnter, WebOpt.MouseEnter
        helpbox.Text = sender.tag
    End Sub
    Private Sub newDocPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles newDocPanel.Paint

    End Sub
    Private Sub docmanform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            ' Escape is ignored while a note or link panel is open, so those panels close only
            ' through their own buttons.
            If newDocPanel.Visible Then e.SuppressKeyPress = True : Exit Sub
            If NewWebPanel.Visible Then e.SuppressKeyPress = True : Exit Sub
            texitbut_Click(0, e) : e.SuppressKeyPress = True : Exit Sub
        End If
        ' F1 opens the same help page as the help button.
        If e.KeyData = Keys.F1 Then helpBut_Click(0, e) : e.SuppressKeyPress = True : Exit Sub
    End Sub
End Class

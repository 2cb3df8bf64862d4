''' <summary>
''' Drives docmanform's letters list through its own handlers: WithLetter opens it from Form3, drops
''' letter.txt on it and saves it with a note, and the tests then add web links, drop a file that
''' vanishes before saving, and delete an entry. Each count is read after hiding and showing the
''' form again.
''' </summary>
Public Class DocmanTests
    ' Opens Letters from Form3 and drops a letter on the list, with its note.
    Private Shared Function WithLetter() As docmanform
        Started()
        Run(Global.mainmenu.My.MyProject.Forms.Form3, "LettersBut_Click")
        Dim docs = Global.mainmenu.My.MyProject.Forms.docmanform
        Assert.Equal("LETTERS", docs.listNameLabel.Text)
        Dim letter = Path.Combine(Root, "letter.txt")
        File.WriteAllText(letter, "Dear Sir")
        Dim data As New DataObject(DataFormats.FileDrop, {letter})
        Run(docs, "DocList_DragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        docs.NewNoteBox.Text = "to the bank"
        Run(docs, "docOKsave_Click")
        Return docs
    End Function

    <Fact>
    Sub DocumentsAndLinksAreAddedListedAndSorted()
        Dim docs = WithLetter()
        ' The dropped file is copied into the company's docman folder under a name led by the
        ' list's name.
        Assert.Equal("Dear Sir", File.ReadAllText(Path.Combine(Company, "docman", "LETTERS_letter.Txt")))
        Run(docs, "AddWebBut_Click")
        docs.WebAddbox.Text = "www.example.com"
        docs.WebNoteBox.Text = "supplier"
        Run(docs, "OkNewWebBut_Click")
        ' An address with a space in it; once its message box is answered, the list is expected to
        ' stay at two entries.
        docs.WebAddbox.Text = "www.example .com"
        Answer()
        Run(docs, "OkNewWebBut_Click")
        docs.Hide()
        docs.Show()
        Assert.Equal(2, docs.DocList.VirtualListSize)
        Assert.Equal({"..\Company1\docman\LETTERS_letter.Txt", "http://www.example.com"}, docs.Docman0.Skip(1).Take(2).Select(Function(r) Trim(r.docname0)))
        Assert.Equal("supplier", Trim(docs.Docman0(2).note0))
        Dim gone = Path.Combine(Root, "gone.txt")
        File.WriteAllText(gone, "Dear Madam")
        Run(docs, "DocList_DragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {gone}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        ' The file is gone before the save, so the save answers with a message box and no third
        ' entry may appear.
        File.Delete(gone)
        Answer()
        Run(docs, "docOKsave_Click")
        Run(docs, "ExitNewDocBut_Click")
        docs.Hide()
        docs.Show()
        Assert.Equal(2, docs.DocList.VirtualListSize)
    End Sub

    <Fact>
    Sub DeleteRemovesTheLinkAndItsFile()
        Dim docs = WithLetter()
        Answer()
        Run(docs, "DelDocBut_Click")
        Assert.Equal(0, docs.DocList.VirtualListSize)
        Assert.False(File.Exists(Path.Combine(Company, "docman", "LETTERS_letter.Txt")))
    End Sub
End Class

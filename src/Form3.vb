' Menu form for choosing a document category: each category button stores a filter value in the
' shared doctype variable, shows docmanform with a matching list label, then hides this menu. Exit
' or Escape closes the menu and returns to Form1.
Option Explicit On 

Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption starts with the process's current directory, so a working directory of
        ' C:\Work gives "C:\Work\BW Main Menu".
        Me.Text = CurDir() & "\BW Main Menu"
    End Sub

    Private Sub AllDocsBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllDocsBut.Click
        ' Unlike the other buttons, the stored value "0" differs from the label text "ALL".
        doctype = "0"
        docmanform.Show()
        docmanform.listNameLabel.Text = "ALL"
        Me.Hide()
    End Sub

    Private Sub LettersBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LettersBut.Click
        doctype = "LETTERS"
        docmanform.Show()
        docmanform.listNameLabel.Text = "LETTERS"
        Me.Hide()
    End Sub

    Private Sub TemplatesBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemplatesBut.Click
        doctype = "TEMPLATES"
        docmanform.Show()
        docmanform.listNameLabel.Text = "TEMPLATES"
        Me.Hide()
    End Sub

    Private Sub PicturesBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicturesBut.Click
        doctype = "PICTURES"
        docmanform.Show()
        docmanform.listNameLabel.Text = "PICTURES"
        Me.Hide()
    End Sub

    Private Sub WebSitesBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebSitesBut.Click
        doctype = "WEBSITES"
        docmanform.Show()
        docmanform.listNameLabel.Text = "WEBSITES"
        Me.Hide()
    End Sub

    Private Sub ExitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBut.Click
        ' A visible Form1 is only selected; otherwise it is shown and Form2 hidden.
        If Form1.Visible Then
            Form1.Select()
        Else
            Form1.Show()
            Form2.Hide()
        End If

        Me.Close()
    End Sub

    Private Sub Form3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyData includes modifiers, so Shift+Escape does not match and is ignored.
        If e.KeyData = Keys.Escape Then
            ExitBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub
End Class

Option Explicit On 

Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CurDir() & "\BW Main Menu"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' "0" is the code for all documents; doctype is set before docmanform is shown.
        doctype = "0"
        docmanform.Show()
        docmanform.listNameLabel.Text = "ALL"
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        doctype = "LETTERS"
        docmanform.Show()
        docmanform.listNameLabel.Text = "LETTERS"
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        doctype = "TEMPLATES"
        docmanform.Show()
        docmanform.listNameLabel.Text = "TEMPLATES"
        Me.Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        doctype = "PICTURES"
        docmanform.Show()
        docmanform.listNameLabel.Text = "PICTURES"
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        doctype = "WEBSITES"
        docmanform.Show()
        docmanform.listNameLabel.Text = "WEBSITES"
        Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' If Form1 is already open it only gets focus; otherwise it is shown and Form2 is hidden.
        If Form1.Visible Then
            Form1.Select()
        Else
            Form1.Show()
            Form2.Hide()
        End If

        Me.Close()
    End Sub

    Private Sub Form3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyData = Keys.Escape Then
            ' KeyPreview is set, so Escape reaches this form even when a button has focus; it runs
            ' the Exit button's handler, and suppressing the key stops it reaching that control.
            Button6_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub
End Class

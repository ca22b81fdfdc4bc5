' Closes the author window either from its close button or on any mouse press inside RichTextBox2.
Partial Public Class Form2

    Private Sub btn_autor_kraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_autor_kraj.Click
        Me.Close()
    End Sub

    Private Sub RichTextBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox2.MouseDown
        Me.Close()
    End Sub

End Class

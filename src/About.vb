Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label1.Text = autore 'mostro autore e versione
    End Sub
End Class

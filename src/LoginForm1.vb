Public Class LoginForm1

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click

        ' On a mismatch nothing happens, and the dialog stays open for another try.
        ' The account is the Utilizador and Senha settings in App.config.
        If (String.Equals(UsernameTextBox.Text, System.Configuration.ConfigurationManager.AppSettings("Utilizador")) And String.Equals(PasswordTextBox.Text, System.Configuration.ConfigurationManager.AppSettings("Senha"))) Then
            ' This dialog is not closed or hidden here.
            Form1.Show()
        End If

    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click

        Me.Close()

    End Sub

    Private Sub LogoPictureBox_Click(sender As Object, e As EventArgs) Handles LogoPictureBox.Click

    End Sub

    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

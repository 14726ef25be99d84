' Saves the text box contents to a file the user picks, and loads a chosen file's whole text back
' into the box; each handler stops when its dialog is cancelled.
Imports System.IO
Imports System.Math


Public Class form2

    Private Sub Guardar_Click(sender As Object, e As EventArgs) Handles Guardar.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' Overwrites any existing file at the chosen path.
        Dim SW As New StreamWriter(SaveFileDialog1.FileName)
        SW.Write(TextBox1.Text)
        SW.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim SR As New StreamReader(OpenFileDialog1.FileName)
        TextBox1.Clear()
        ' Reads the whole file into memory at once.
        TextBox1.Text = SR.ReadToEnd
        SR.Close()

    End Sub
End Class

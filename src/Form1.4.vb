Imports System.IO
Imports System.Net.NetworkInformation
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackgroundWorker1.RunWorkerAsync(5)
        MeuIP.Text = Array.Find(Net.Dns.GetHostAddresses(Net.Dns.GetHostName()), Function(ip) ip.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).ToString()
        datahora.Text = DateTime.Now.ToString()
    End Sub

    Private Sub BtnShell_Click(sender As Object, e As EventArgs)
        If psi Is Nothing Then psi = New System.Diagnostics.ProcessStartInfo("cmd.exe")
        If cmd IsNot Nothing Then cmd.Dispose()
        cmd = System.Diagnostics.Process.Start(psi)
    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button_Pinga_Richo_Aguda.Click
        ' This call waits for the reply or timeout, so the form stops responding until then.
        If My.Computer.Network.Ping(Endereco("172.20.1.36")) = True Then
            MessageBox.Show("Ping com Sucesso Ip=172.20.1.36", "Comando Ping", MessageBoxButtons.OK)
        Else
            MessageBox.Show("Ping Falhou", "Comando Ping", MessageBoxButtons.RetryCancel)
        End If
    End Sub

    Private Sub LinkLabel_erros_Primavera_Sytalio_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_erros_Primavera_Sytalio.LinkClicked
        System.Diagnostics.Process.Start("\\filesrv03.example\DEPARTAMENTOS\DAF\1.7 Controlo\FEF\PRIMAVERA\ERROS")
    End Sub


    Private Sub Button_erros_primavera_sytalio_Click(sender As Object, e As EventArgs) Handles Button_erros_primavera_sytalio.Click
        Dim directory As String = "\\filesrv03.example\DEPARTAMENTOS\DAF\1.7 Controlo\FEF\PRIMAVERA\ERROS"

        Dim dir As DirectoryInfo = New DirectoryInfo(directory)
        ' Iterate through files in directory
        ' Get an array of FileInfo objects.
        Dim fileinfo As FileInfo() = dir.GetFiles("*.*")
        Dim nome As FileInfo

        ' The list fills only while it is empty, so a second click adds nothing until Button1
        ' clears it. This keeps names from being listed twice.
        If ListBox_erros_Primavera.Items.Count = 0 Then
            For Each nome In fileinfo
                ' Only the text after the last dot is removed, so files differing only by
                ' extension show the same entry twice.
                ListBox_erros_Primavera.Items.Add(Path.GetFileNameWithoutExtension(nome.Name))


            Next
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ListBox_erros_Primavera.Items.Clear()

    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally lets the base class dispose even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

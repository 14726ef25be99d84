Imports System.IO
Imports System.Net.NetworkInformation
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starting the worker here begins the sweep loop, because every RunWorkerCompleted starts the
    ''' worker again. The status labels keep their designer text until the first sweep and its label
    ''' pass finish, which can take minutes. The worker is started before the IP lookup, so the
    ''' sweep is already running if that lookup throws.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackgroundWorker1.RunWorkerAsync(5)
        ' Array.Find takes the first IPv4 entry in the order the resolver returns this machine's
        ' addresses. If the machine has no IPv4 address, Find returns Nothing and ToString then
        ' throws NullReferenceException.
        MeuIP.Text = Array.Find(Net.Dns.GetHostAddresses(Net.Dns.GetHostName()), Function(ip) ip.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).ToString()
        ' The time is captured once here. After this, only a click on the label itself changes it
        ' (datahora_Click).
        datahora.Text = DateTime.Now.ToString()
    End Sub

    ''' <summary>
    ''' psi is built on the first click and reused for every later one. Each click starts a new
    ''' command window after disposing the previous Process object. That releases only this
    ''' program's handle to the earlier process, so earlier windows stay open and keep running.
    ''' </summary>
    Private Sub BtnShell_Click(sender As Object, e As EventArgs)
        If psi Is Nothing Then psi = New System.Diagnostics.ProcessStartInfo("cmd.exe")
        If cmd IsNot Nothing Then cmd.Dispose()
        cmd = System.Diagnostics.Process.Start(psi)
    End Sub

    ''' <summary>
    ''' Every on-demand check below goes through Pingar, which uses My.Computer.Network.Ping and not
    ''' the shared Ping object that DoWork sends with, so a click during a sweep does not compete
    ''' with that object's one-pending-request rule. A click is handled only while the UI thread is
    ''' free, which is while DoWork runs in the background and not during the probes in
    ''' RunWorkerCompleted.
    ''' </summary>
    Private Sub Button_Pinga_Richo_Aguda_Click(sender As Object, e As EventArgs) Handles Button_Pinga_Richo_Aguda.Click
        Pingar("172.20.1.36")
    End Sub

    ' Pings one host on demand and says the result in a message box.
    Private Sub Pingar(host As String)
        ' This call waits for the reply or timeout, so the form stops responding until then.
        If My.Computer.Network.Ping(Endereco(host)) = True Then
            ' The message shows the string that was passed in, not the value Endereco returned.
            ' When an appSettings entry keyed on that string sends the probe elsewhere, the text
            ' still shows the key.
            MessageBox.Show("Ping com Sucesso Ip=" & host, "Comando Ping", MessageBoxButtons.OK)
        Else
            ' Retry calls Pingar again with the same host, one nested call per retry. The loop
            ' ends only when the user picks Cancel or a probe succeeds.
            If MessageBox.Show("Ping Falhou", "Comando Ping", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then Pingar(host)
        End If
    End Sub

    Private Sub Ping_File_Share_Cloud_Click(sender As Object, e As EventArgs) Handles Ping_File_Share_Cloud.Click
        Pingar("172.22.64.180")
    End Sub

    Private Sub Ping_File_Share_Terra_Click(sender As Object, e As EventArgs) Handles Ping_File_Share_Terra.Click
        Pingar("10.0.0.13")
    End Sub

    Private Sub Ping_Active_Directory_04_Click(sender As Object, e As EventArgs) Handles Ping_Active_Directory_04.Click
        Pingar("10.0.0.40")
    End Sub

    Private Sub Ping_AD_Cloud_Click(sender As Object, e As EventArgs) Handles Ping_AD_Cloud.Click
        Pingar("172.22.64.178")
    End Sub

    Private Sub Ping_Terminal_Server_02_Click(sender As Object, e As EventArgs) Handles Ping_Terminal_Server_02.Click
        Pingar("10.0.0.2")
    End Sub

    Private Sub Ping_Renova_Click(sender As Object, e As EventArgs) Handles Ping_Renova.Click
        Pingar("10.0.0.51")
    End Sub

    Private Sub Ping_Printserver_Click(sender As Object, e As EventArgs) Handles Ping_Printserver.Click
        Pingar("172.22.64.183")
    End Sub

    Private Sub Ping_Captemp_Click(sender As Object, e As EventArgs) Handles Ping_Captemp.Click
        Pingar("10.0.0.171")
    End Sub

    Private Sub Ping_Careltemp_Click(sender As Object, e As EventArgs) Handles Ping_Careltemp.Click
        Pingar("10.0.0.141")
    End Sub

    Private Sub Ping_Oldterra_Click(sender As Object, e As EventArgs) Handles Ping_Oldterra.Click
        Pingar("10.0.0.205")
    End Sub

    Private Sub Ping_EDI_Click(sender As Object, e As EventArgs) Handles Ping_EDI.Click
        Pingar("10.0.0.221")
    End Sub

    Private Sub Ping_Empgest_Click(sender As Object, e As EventArgs) Handles Ping_Empgest.Click
        Pingar("10.0.0.168")
    End Sub

    Private Sub Ping_Idonic_Click(sender As Object, e As EventArgs) Handles Ping_Idonic.Click
        Pingar("10.0.0.58")
    End Sub

    Private Sub Ping_Kaspersky_Click(sender As Object, e As EventArgs) Handles Ping_Kaspersky.Click
        Pingar("10.0.0.129")
    End Sub

    Private Sub Ping_SQL_Primavera_Click(sender As Object, e As EventArgs) Handles Ping_SQL_Primavera.Click
        Pingar("10.0.0.197")
    End Sub

    Private Sub Ping_Primavera_Webcentral_Click(sender As Object, e As EventArgs) Handles Ping_Primavera_Webcentral.Click
        Pingar("10.0.0.194")
    End Sub

    Private Sub Ping_GestaoEnergia_Click(sender As Object, e As EventArgs) Handles Ping_GestaoEnergia.Click
        Pingar("10.0.0.143")
    End Sub

    Private Sub Ping_SpiceWorks_Click(sender As Object, e As EventArgs) Handles Ping_SpiceWorks.Click
        Pingar("10.0.0.200")
    End Sub

    Private Sub Ping_Watchguard_Click(sender As Object, e As EventArgs) Handles Ping_Watchguard.Click
        Pingar("10.0.0.10")
    End Sub

    Private Sub Ping_Isretail_Click(sender As Object, e As EventArgs) Handles Ping_Isretail.Click
        Pingar("192.168.10.1")
    End Sub

    Private Sub Ping_Internet_Click(sender As Object, e As EventArgs) Handles Ping_Internet.Click
        Pingar("8.8.8.8")
    End Sub

    ''' <summary>
    ''' One handler serves both the button and the status label named in the Handles clause, so
    ''' clicking either one rechecks the host that this status label's block probes.
    ''' </summary>
    Private Sub ButtonPingXeroxAPACFri_Click(sender As Object, e As EventArgs) Handles ButtonPingXeroxAPACFri.Click, LabelXeroxAPACFrigo.Click
        Pingar("192.168.11.135")
    End Sub

    ''' <summary>
    ''' Clicking a status label rechecks that label's host on demand. Each Label handler here passes
    ''' the same address string that the label's own block in RunWorkerCompleted probes. The same
    ''' appSettings key therefore applies to both, and the message box answer tests what the next
    ''' colour update tests.
    ''' </summary>
    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click
        Pingar("172.20.10.152")
    End Sub

    Private Sub Label33_Click(sender As Object, e As EventArgs) Handles Label33.Click
        Pingar("172.20.10.177")
    End Sub

    Private Sub Label35_Click(sender As Object, e As EventArgs) Handles Label35.Click
        Pingar("172.20.10.175")
    End Sub

    Private Sub Label36_Click(sender As Object, e As EventArgs) Handles Label36.Click
        Pingar("10.0.0.181")
    End Sub

    Private Sub Label37_Click(sender As Object, e As EventArgs) Handles Label37.Click
        Pingar("10.0.0.179")
    End Sub

    Private Sub Label38_Click(sender As Object, e As EventArgs) Handles Label38.Click
        Pingar("172.20.10.151")
    End Sub

    Private Sub Label39_Click(sender As Object, e As EventArgs) Handles Label39.Click
        Pingar("172.20.10.178")
    End Sub

    Private Sub Label40_Click(sender As Object, e As EventArgs) Handles Label40.Click
        Pingar("172.20.10.70")
    End Sub

    Private Sub Label41_Click(sender As Object, e As EventArgs) Handles Label41.Click
        Pingar("192.168.11.250")
    End Sub

    Private Sub Label42_Click(sender As Object, e As EventArgs) Handles Label42.Click
        Pingar("192.168.11.242")
    End Sub

    Private Sub Label43_Click(sender As Object, e As EventArgs) Handles Label43.Click
        Pingar("192.168.11.243")
    End Sub

    Private Sub Labelempest_Click(sender As Object, e As EventArgs) Handles Labelempest.Click
        Pingar("10.0.0.244")
    End Sub

    ''' <summary>
    ''' Sets the shown time to the moment of the click. Nothing else updates it after Form1_Load.
    ''' </summary>
    Private Sub datahora_Click(sender As Object, e As EventArgs) Handles datahora.Click
        datahora.Text = DateTime.Now.ToString()
    End Sub

    ''' <summary>
    ''' Show opens the second form without blocking, so this form and its sweep loop keep running
    ''' while it is open.
    ''' </summary>
    Private Sub Open_Txt_Files_Click(sender As Object, e As EventArgs) Handles Open_Txt_Files.Click
        form2.Show()
    End Sub

    Private Sub LinkLabel_erros_Primavera_Sytalio_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_erros_Primavera_Sytalio.LinkClicked
        ' Opening a folder path this way relies on Process.Start handing the path to the shell.
        ' Nothing here catches a failure to reach the share.
        System.Diagnostics.Process.Start("\\filesrv03.example\DEPARTAMENTOS\DAF\1.7 Controlo\FEF\PRIMAVERA\ERROS")
    End Sub


    ''' <summary>
    ''' Lists the same folder that the link above opens. Button1 empties this list, and it must be
    ''' clicked before a second listing can show anything.
    ''' </summary>
    Private Sub Button_erros_primavera_sytalio_Click(sender As Object, e As EventArgs) Handles Button_erros_primavera_sytalio.Click
        Consultar("\\filesrv03.example\DEPARTAMENTOS\DAF\1.7 Controlo\FEF\PRIMAVERA\ERROS", ListBox_erros_Primavera)
    End Sub

    ' Lists the names of the files waiting in an interface folder, without extension.
    Private Sub Consultar(directory As String, lista As ListBox)
        ' Creating the DirectoryInfo does not touch the share; GetFiles below does. Because
        ' GetFiles runs before the emptiness check, every click reads the folder. If the folder is
        ' missing or unreachable, it throws DirectoryNotFoundException or IOException even when
        ' nothing would be added.
        Dim dir As DirectoryInfo = New DirectoryInfo(directory)
        ' Iterate through files in directory
        ' Get an array of FileInfo objects.
        Dim fileinfo As FileInfo() = dir.GetFiles("*.*")
        Dim nome As FileInfo

        ' The list fills only while it is empty, so a second click adds nothing until its
        ' Clear button clears it. This keeps names from being listed twice.
        If lista.Items.Count = 0 Then
            ' GetFiles returns only files in the folder itself, not in subfolders, and "*.*" also
            ' matches names that have no extension. Names appear in the order the file system
            ' returns them, unsorted. An empty folder leaves the list empty, so the next click
            ' reads the folder again.
            For Each nome In fileinfo
                ' Only the text after the last dot is removed, so files differing only by
                ' extension show the same entry twice.
                lista.Items.Add(Path.GetFileNameWithoutExtension(nome.Name))


            Next
        End If


    End Sub

    ''' <summary>
    ''' Clearing the list lets Consultar fill it again, because Consultar adds names only to an
    ''' empty list.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ListBox_erros_Primavera.Items.Clear()

    End Sub

    ''' <summary>
    ''' Lists the folder that LinkLabel4 opens. Botão_consulta_clear empties the list so that a
    ''' later click can list it afresh.
    ''' </summary>
    Private Sub botao_consulta_pedidos_tms_Click(sender As Object, e As EventArgs) Handles botao_consulta_pedidos_tms.Click
        Consultar("\\filesrv03.example\TMS\PEDIDOS", Listbox_pedidos_tms)
    End Sub

    Private Sub Botão_consulta_clear_Click(sender As Object, e As EventArgs) Handles Botão_consulta_clear.Click
        Listbox_pedidos_tms.Items.Clear()
    End Sub

    ''' <summary>
    ''' Lists the folder that LinkLabel5 opens. Button3 clears this list.
    ''' </summary>
    Private Sub Botao_consulta_isretail_tms_Click(sender As Object, e As EventArgs) Handles Botao_consulta_isretail_tms.Click
        Consultar("\\filesrv03.example\TMS\ISRETAIL", ListBox_Isretail_tms)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ListBox_Isretail_tms.Items.Clear()
    End Sub

    ''' <summary>
    ''' Lists the folder that LinkLabel6 opens. Button4 clears this list.
    ''' </summary>
    Private Sub Botao_consulta_XML_Netxserver_Click(sender As Object, e As EventArgs) Handles Botao_consulta_XML_Netxserver.Click
        Consultar("\\filesrv03.example\NETXSERVER\XML", ListBox_XML_to_NetlXserver)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ListBox_XML_to_NetlXserver.Items.Clear()
    End Sub

    ''' <summary>
    ''' Lists the folder that LinkLabel7 opens. Button5 clears this list.
    ''' </summary>
    Private Sub Botao_consulta_Sigted_Click(sender As Object, e As EventArgs) Handles Botao_consulta_Sigted.Click
        Consultar("\\filesrv03.example\SIGTED\EXPORTACAO", ListBox_exportação_sigted)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ListBox_exportação_sigted.Items.Clear()
    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start relies on the shell opening it in the default
    ''' browser. Nothing checks whether the page loads.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://spiceworks.example/dashboard")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://spiceworks.example/portal")
    End Sub

    Private Sub Resolve_Spiceworks_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Resolve_Spiceworks.LinkClicked
        System.Diagnostics.Process.Start("http://spiceworks.example/tickets")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://printserver.example/contadores")
    End Sub

    Private Sub Papercut_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Papercut.LinkClicked
        System.Diagnostics.Process.Start("http://papercut.example/admin")
    End Sub

    Private Sub TMS_Consola_Admin_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles TMS_Consola_Admin.LinkClicked
        System.Diagnostics.Process.Start("http://tms.example/admin")
    End Sub

    Private Sub Nagios_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Nagios.LinkClicked
        System.Diagnostics.Process.Start("http://nagios.example/nagios")
    End Sub

    Private Sub LinkLabelSAPIGLO_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelSAPIGLO.LinkClicked
        System.Diagnostics.Process.Start("http://sap.example")
    End Sub

    Private Sub Asana_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Asana.LinkClicked
        System.Diagnostics.Process.Start("https://app.asana.com")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("\\filesrv03.example\TMS\PEDIDOS")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("\\filesrv03.example\TMS\ISRETAIL")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("\\filesrv03.example\NETXSERVER\XML")
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("\\filesrv03.example\SIGTED\EXPORTACAO")
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally lets the base class dispose even if components.Dispose throws.
        Try
            ' disposing is False when Dispose is called from a finalizer. Then only the base class
            ' runs, because other managed objects may already have been finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

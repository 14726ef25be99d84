' Pings a fixed list of 97 hosts one after another on a background worker and stores each reply in
' a form-level array, slot by slot in list order. Each host string first passes through Endereco,
' so an appSettings entry keyed by that host can send the ping to another address without changing
' the list. A slot keeps its previous reply until the worker reaches it again, so reading rp
' during a run can show a mix of old and new results.
Imports System.Net.NetworkInformation
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One Ping instance serves every send in DoWork, and those sends run strictly one after
    ''' another.
    ''' </summary>
    Dim Ping As New Ping
    ''' <summary>
    ''' Upper bound 96 gives 97 slots, indices 0 to 96, one for each send in DoWork. A slot is
    ''' Nothing until its first send completes, and index i holds the reply for the i-th host in the
    ''' list.
    ''' </summary>
    Dim rp(96) As PingReply
    ''' <summary>
    ''' The address setting: the appSettings value whose key is the host, else the host itself.
    ''' </summary>
    Friend Function Endereco(host As String) As String
        Return If(System.Configuration.ConfigurationManager.AppSettings(host), host)
    End Function
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread, so each blocking Send holds up only the worker, not the UI.
    ''' Sends use Ping's default timeout, so every unreachable host can delay the sweep by seconds.
    ''' If any send throws, the sub exits early, later slots keep their old values, and
    ''' BackgroundWorker passes the exception to RunWorkerCompleted.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Threading.Thread.Sleep(10)
        ' A reply whose Status is not Success is still stored. Only a failure that raises an
        ' exception leaves the slot unchanged.
        rp(0) = Ping.Send(Endereco("172.22.64.180"))
        
rp(1) = Ping.Send(Endereco("10.0.0.13"))

rp(2) = Ping.Send(Endereco("10.0.0.40"))

rp(3) = Ping.Send(Endereco("172.22.64.178"))

rp(4) = Ping.Send(Endereco("10.0.0.2"))

rp(5) = Ping.Send(Endereco("10.0.0.51"))

rp(6) = Ping.Send(Endereco("172.22.64.183"))

rp(7) = Ping.Send(Endereco("10.0.0.171"))

rp(8) = Ping.Send(Endereco("10.0.0.141"))

rp(9) = Ping.Send(Endereco("10.0.0.205"))

rp(10) = Ping.Send(Endereco("10.0.0.221"))

rp(11) = Ping.Send(Endereco("10.0.0.168"))

rp(12) = Ping.Send(Endereco("10.0.0.58"))

rp(13) = Ping.Send(Endereco("10.0.0.129"))

rp(14) = Ping.Send(Endereco("10.0.0.197"))

rp(15) = Ping.Send(Endereco("10.0.0.194"))

rp(16) = Ping.Send(Endereco("10.0.0.143"))

rp(17) = Ping.Send(Endereco("10.0.0.200"))

rp(18) = Ping.Send(Endereco("10.0.0.10"))

rp(19) = Ping.Send(Endereco("192.168.10.1"))

rp(20) = Ping.Send(Endereco("8.8.8.8"))

rp(21) = Ping.Send(Endereco("203.0.113.10"))

rp(22) = Ping.Send(Endereco("172.20.10.152"))

rp(23) = Ping.Send(Endereco("172.20.10.177"))

rp(24) = Ping.Send(Endereco("172.20.10.175"))

rp(25) = Ping.Send(Endereco("10.0.0.181"))

rp(26) = Ping.Send(Endereco("10.0.0.179"))

rp(27) = Ping.Send(Endereco("172.20.10.151"))

rp(28) = Ping.Send(Endereco("172.20.10.178"))

rp(29) = Ping.Send(Endereco("172.20.10.170"))

rp(30) = Ping.Send(Endereco("172.20.1.23"))

rp(31) = Ping.Send(Endereco("10.0.0.179"))

rp(32) = Ping.Send(Endereco("192.168.11.250"))

rp(33) = Ping.Send(Endereco("192.168.11.242"))

rp(34) = Ping.Send(Endereco("192.168.11.243"))

rp(35) = Ping.Send(Endereco("192.168.11.242"))

' Unlike the numeric entries, this is a host name, so Send must resolve it first. A failed lookup
' raises PingException instead of returning a reply.
rp(36) = Ping.Send(Endereco("tms.example"))

rp(37) = Ping.Send(Endereco("172.20.1.254"))

rp(38) = Ping.Send(Endereco("172.20.1.151"))

rp(39) = Ping.Send(Endereco("172.20.1.51"))

rp(40) = Ping.Send(Endereco("10.0.0.85"))

rp(41) = Ping.Send(Endereco("10.0.0.84"))

rp(42) = Ping.Send(Endereco("10.0.0.88"))

rp(43) = Ping.Send(Endereco("10.0.0.86"))

rp(44) = Ping.Send(Endereco("192.168.11.129"))

rp(45) = Ping.Send(Endereco("192.168.11.128"))

rp(46) = Ping.Send(Endereco("10.0.0.83"))

rp(47) = Ping.Send(Endereco("10.0.0.87"))

rp(48) = Ping.Send(Endereco("10.0.0.246"))

rp(49) = Ping.Send(Endereco("10.0.0.247"))

rp(50) = Ping.Send(Endereco("172.20.10.52"))

rp(51) = Ping.Send(Endereco("172.20.10.53"))

rp(52) = Ping.Send(Endereco("10.0.0.231"))

rp(53) = Ping.Send(Endereco("10.0.0.233"))

rp(54) = Ping.Send(Endereco("10.0.0.241"))

rp(55) = Ping.Send(Endereco("10.0.0.242"))

rp(56) = Ping.Send(Endereco("192.168.100.7"))

rp(57) = Ping.Send(Endereco("172.20.20.11"))

rp(58) = Ping.Send(Endereco("172.20.20.12"))

rp(59) = Ping.Send(Endereco("172.20.10.24"))

rp(60) = Ping.Send(Endereco("172.20.10.26"))

rp(61) = Ping.Send(Endereco("172.20.10.20"))

rp(62) = Ping.Send(Endereco("172.20.10.27"))

rp(63) = Ping.Send(Endereco("172.20.10.23"))

rp(64) = Ping.Send(Endereco("172.20.10.18"))

rp(65) = Ping.Send(Endereco("172.20.10.17"))

rp(66) = Ping.Send(Endereco("172.20.10.13"))

rp(67) = Ping.Send(Endereco("172.20.10.15"))

rp(68) = Ping.Send(Endereco("172.20.10.16"))

rp(69) = Ping.Send(Endereco("172.20.10.14"))

rp(70) = Ping.Send(Endereco("172.20.10.12"))

rp(71) = Ping.Send(Endereco("172.20.10.11"))

rp(72) = Ping.Send(Endereco("172.20.10.10"))

rp(73) = Ping.Send(Endereco("172.20.10.251"))

rp(74) = Ping.Send(Endereco("192.168.20.6"))

rp(75) = Ping.Send(Endereco("192.168.20.2"))

rp(76) = Ping.Send(Endereco("192.168.20.3"))

rp(77) = Ping.Send(Endereco("192.168.20.4"))

rp(78) = Ping.Send(Endereco("192.168.20.5"))

rp(79) = Ping.Send(Endereco("192.168.20.7"))

rp(80) = Ping.Send(Endereco("192.168.20.8"))

rp(81) = Ping.Send(Endereco("192.168.20.9"))

rp(82) = Ping.Send(Endereco("192.168.20.10"))

rp(83) = Ping.Send(Endereco("10.0.0.252"))

rp(84) = Ping.Send(Endereco("172.20.1.254"))

rp(85) = Ping.Send(Endereco("172.20.10.254"))

rp(86) = Ping.Send(Endereco("192.168.32.1"))

rp(87) = Ping.Send(Endereco("172.20.20.1"))

rp(88) = Ping.Send(Endereco("192.168.100.1"))

rp(89) = Ping.Send(Endereco("192.168.11.1"))

rp(90) = Ping.Send(Endereco("192.168.120.1"))

rp(91) = Ping.Send(Endereco("203.0.113.20"))

rp(92) = Ping.Send(Endereco("203.0.113.11"))

rp(93) = Ping.Send(Endereco("192.168.11.135"))

rp(94) = Ping.Send(Endereco("10.0.0.244"))

rp(95) = Ping.Send(Endereco("192.168.9.11"))

        ' After this write, every index of rp has been refreshed in this run.
        rp(96) = Ping.Send(Endereco("192.168.9.20"))
    End Sub
End Class

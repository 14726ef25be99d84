Imports System.IO

Imports System.Runtime.InteropServices
Imports System.Net.NetworkInformation
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the worker finishes a pass and redraws every status label. Each block below
    ''' does three things in a fixed order. It writes the round-trip time taken from rp, probes the
    ''' host again with My.Computer.Network.Ping, and then colours the label from that second probe.
    ''' The milliseconds shown and the colour come from two separate probes taken at different
    ''' moments, so they can disagree.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' rp is read by fixed index, and the label names do not follow that index: Label12 takes
        ' entry 0, Label1 entry 1 and Label13 entry 12. The pairing of label, entry and address
        ' exists only in these lines, so all three must be changed together when a host is added,
        ' removed or moved. The highest index read is 96, so rp needs at least 97 entries.
        ' A slot left Nothing by a failed pass makes its read throw, as a probe below can.
        Try
        ' The next DoWork starts only from the RunWorkerAsync call after the Try block, so no Send
        ' writes to rp while this handler reads it. The sweep has always finished before this
        ' event is raised. RoundtripTime is 0 for any reply whose status is not Success. A 12 ms
        ' reply reads "File Share (Cloud): 12 ms", and a timeout reads "File Share (Cloud): 0 ms".
        ' On later passes, a slot the sweep did not reach still holds the reply from an earlier
        ' pass.
        Label12.Text = "File Share (Cloud): " & rp(0).RoundtripTime & " ms"
        ' My.Computer.Network.Ping(String) returns only after a reply or after its 500 ms default
        ' timeout. The probes run one after another, so if all 97 time out the handler takes about
        ' 97 × 0.5 s ≈ 48 s before the next check starts. Each host added extends that worst case
        ' by half a second, and the thread raising this event is held for the whole time. Ping
        ' also throws InvalidOperationException when no network connection is available. An
        ' exception here skips the labels after it for this pass, and the worker is still restarted.
        If My.Computer.Network.Ping(Endereco("172.22.64.180")) Then
            ' Both branches set BackColor, so each pass fully replaces the previous colour. A host
            ' that comes back turns green on the next pass without any separate reset.
            Label12.BackColor = Color.Green
        Else
            ' The colour is only a yes/no result. Every status other than Success turns the label
            ' red, whether the probe timed out, found the host unreachable or got an ICMP error,
            ' and the reason is not kept.
            Label12.BackColor = Color.Red
            ' A beep is played for each failing host in turn, so several hosts down at once give
            ' several beeps in one pass. The beeps repeat on every later pass for as long as those
            ' hosts stay down.
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' This event is raised whether DoWork returned normally or threw, and e.Error is never
        ' read. After a sweep that stopped early, the text lines still run and show whatever their
        ' slots hold, while the probes set fresh colours.
        Label1.Text = "File Share (Terra) : " & rp(1).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.13")) Then
            Label1.BackColor = Color.Green
        Else
            Label1.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Endereco is applied separately to the literal in DoWork and to the literal here. An
        ' appSettings key redirects a probe only where that exact string is passed. To move a host
        ' to another address through configuration, the key has to match the literal used in both
        ' places.
        Label2.Text = "Active Directory : " & rp(2).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.40")) Then
            Label2.BackColor = Color.Green
        Else
            Label2.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label3.Text = "Active Directory Cloud : " & rp(3).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.22.64.178")) Then
            Label3.BackColor = Color.Green
        Else
            Label3.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Text is assigned before this block's probe runs, but the UI thread stays busy until the
        ' handler returns, so repainting generally waits. New texts and colours tend to appear
        ' together at the end of the pass rather than one label at a time.
        Label4.Text = "Terminal Server 02 : " & rp(4).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.2")) Then
            Label4.BackColor = Color.Green
        Else
            Label4.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label5.Text = "Renova : " & rp(5).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.51")) Then
            Label5.BackColor = Color.Green
        Else
            Label5.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label6.Text = "PrintServer : " & rp(6).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.22.64.183")) Then
            Label6.BackColor = Color.Green
        Else
            Label6.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label7.Text = "Captemp : " & rp(7).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.171")) Then
            Label7.BackColor = Color.Green
        Else
            Label7.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label8.Text = "Carel-Temperatura : " & rp(8).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.141")) Then
            Label8.BackColor = Color.Green
        Else
            Label8.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label9.Text = "Central Telefonica-Sytalio : " & rp(9).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.205")) Then
            Label9.BackColor = Color.Green
        Else
            Label9.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Ping.Send(String) in DoWork waits up to its default 5000 ms per host, ten times the 500
        ' ms used by the probes here. With 4 hosts down, DoWork spends up to about 4 × 5 s = 20 s
        ' and this handler about 4 × 0.5 s = 2 s on them in each cycle.
        Label10.Text = "EDI : " & rp(10).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.221")) Then
            Label10.BackColor = Color.Green
        Else
            Label10.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' When every host answers quickly, the cycle is short. At about 2 ms per reply, DoWork
        ' takes roughly 97 × 2 ms ≈ 0.2 s plus its 10 ms sleep, and this handler about the same.
        ' The UI thread is then busy in here for about half of each cycle, which makes the form
        ' slow to respond even with nothing down.
        Label11.Text = "EmpGest : " & rp(11).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.168")) Then
            Label11.BackColor = Color.Green
        Else
            Label11.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label13.Text = "Idonic : " & rp(12).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.58")) Then
            Label13.BackColor = Color.Green
        Else
            Label13.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' The beep is played once per failing block on every pass. With the short cycle worked out
        ' above, a host that stays down beeps several times a second for as long as it is down.
        Label14.Text = "Kaspersky : " & rp(13).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.129")) Then
            Label14.BackColor = Color.Green
        Else
            Label14.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label15.Text = "Primavera V8 + SQL : " & rp(14).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.197")) Then
            Label15.BackColor = Color.Green
        Else
            Label15.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label16.Text = "Primavera V8 Webcentral : " & rp(15).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.194")) Then
            Label16.BackColor = Color.Green
        Else
            Label16.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label17.Text = "Gestão Energia : " & rp(16).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.143")) Then
            Label17.BackColor = Color.Green
        Else
            Label17.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label18.Text = "Spiceworks : " & rp(17).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.200")) Then
            Label18.BackColor = Color.Green
        Else
            Label18.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' BackColor is overwritten with Green or Red on the first pass, so the designer colour of
        ' every label reached here is never seen again during the run.
        Label19.Text = "Watchguard : " & rp(18).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.10")) Then
            Label19.BackColor = Color.Green
        Else
            Label19.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label23.Text = "I.S.Retail : " & rp(19).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.10.1")) Then
            Label23.BackColor = Color.Green
        Else
            Label23.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label22.Text = "Internet: " & rp(20).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("8.8.8.8")) Then
            Label22.BackColor = Color.Green
        Else
            Label22.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label20.Text = "IP Publico: " & rp(21).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("203.0.113.50")) Then
            Label20.BackColor = Color.Green
        Else
            Label20.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Label24 also has a click handler that probes the same address through Pingar, so a user
        ' can recheck a red label at once. The same holds for Label33, for Label35 through
        ' Label43, and for Labelempest. Those clicks are processed only between label passes,
        ' while DoWork is running.
        Label24.Text = "PRN10- Escritorio: " & rp(22).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.152")) Then
            Label24.BackColor = Color.Green
        Else
            Label24.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label33.Text = "PRN11-Fact FTF: " & rp(23).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.177")) Then
            Label33.BackColor = Color.Green
        Else
            Label33.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label35.Text = "PRN12-Ctrl Trafeg: " & rp(24).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.175")) Then
            Label35.BackColor = Color.Green
        Else
            Label35.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label36.Text = "PRN13-Ctrl Factur S23: " & rp(25).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.181")) Then
            Label36.BackColor = Color.Green
        Else
            Label36.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label37.Text = "PRN14- Zalreno: " & rp(26).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.179")) Then
            Label37.BackColor = Color.Green
        Else
            Label37.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label38.Text = "PRN15-DAF: " & rp(27).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.151")) Then
            Label38.BackColor = Color.Green
        Else
            Label38.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label39.Text = "PRN16-STI: " & rp(28).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.178")) Then
            Label39.BackColor = Color.Green
        Else
            Label39.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label40.Text = "PRN17-APAC: " & rp(29).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.70")) Then
            Label40.BackColor = Color.Green
        Else
            Label40.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label46.Text = "PRN30- Aguda: " & rp(30).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.1.23")) Then
            Label46.BackColor = Color.Green
        Else
            Label46.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' As in every block, the colour here comes only from this line's probe, and the text comes
        ' only from the rp slot. Neither one reads the other's result.
        Label50.Text = "Manutenção: " & rp(31).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.179")) Then
            Label50.BackColor = Color.Green
        Else
            Label50.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label41.Text = "PRN20-Escritorio: " & rp(32).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.250")) Then
            Label41.BackColor = Color.Green
        Else
            Label41.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label42.Text = "PRN21- Faturação: " & rp(33).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.242")) Then
            Label42.BackColor = Color.Green
        Else
            Label42.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label43.Text = "PRN22-Logistica: " & rp(34).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.243")) Then
            Label43.BackColor = Color.Green
        Else
            Label43.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Button_Pinga_Richo_Aguda rechecks this label's host on demand by passing the same
        ' address string to Pingar.
        Label_Aguda_Rico_Reserva.Text = "Ricoh Aguda Reserva: " & rp(35).RoundtripTime & " ms"
        ' A failure of this host only turns the label red; unlike the other hosts, no sound is
        ' played.
        If My.Computer.Network.Ping(Endereco("172.20.1.36")) Then
            Label_Aguda_Rico_Reserva.BackColor = Color.Green
        Else
            Label_Aguda_Rico_Reserva.BackColor = Color.Red
        End If
        Label51.Text = " TMS : " & rp(36).RoundtripTime & " ms"
        ' This host is given by name rather than by address, so every probe also depends on name
        ' resolution working from this machine at that moment.
        If My.Computer.Network.Ping(Endereco("tms.generixpt.com")) Then
            Label51.BackColor = Color.Green
        Else
            Label51.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' From this block on, most texts have no space between the colon and the number, so a 4 ms
        ' reply shows as ":4 ms" right after the name. Each label's prefix is free text, and
        ' nothing keeps the formats uniform.
        Label52.Text = "AP-20 Cisco Aguda :" & rp(37).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.1.254")) Then
            Label52.BackColor = Color.Green
        Else
            Label52.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label53.Text = "AP-21 Cisco Aguda :" & rp(38).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.1.51")) Then
            Label53.BackColor = Color.Green
        Else
            Label53.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label54.Text = "Renova-Aguda:" & rp(39).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.1.251")) Then
            Label54.BackColor = Color.Green
        Else
            Label54.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Blocks that belong together on screen are still independent. When a whole group of hosts
        ' goes down, each block times out on its own, so a group of 8 adds about 8 × 0.5 s = 4 s
        ' to the pass.
        Label55.Text = "Renova-Cais Centro:" & rp(40).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.85")) Then
            Label55.BackColor = Color.Green
        Else
            Label55.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label56.Text = "Renova-Cais Norte:" & rp(41).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.84")) Then
            Label56.BackColor = Color.Green
        Else
            Label56.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label57.Text = "Renova-Cais sul:" & rp(42).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.88")) Then
            Label57.BackColor = Color.Green
        Else
            Label57.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label58.Text = "Renova- Escritório:" & rp(43).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.86")) Then
            Label58.BackColor = Color.Green
        Else
            Label58.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label59.Text = "Renova- FGM Escritório:" & rp(44).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.129")) Then
            Label59.BackColor = Color.Green
        Else
            Label59.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label60.Text = "Renova- FGM LOG:" & rp(45).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.128")) Then
            Label60.BackColor = Color.Green
        Else
            Label60.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label61.Text = "Renova- Fef Oficina:" & rp(46).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.83")) Then
            Label61.BackColor = Color.Green
        Else
            Label61.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label62.Text = "Renova- Fef Refeitorio:" & rp(47).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.87")) Then
            Label62.BackColor = Color.Green
        Else
            Label62.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label63.Text = "Portaria- IN:" & rp(48).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.246")) Then
            Label63.BackColor = Color.Green
        Else
            Label63.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label64.Text = "Portaria- OUT:" & rp(49).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.247")) Then
            Label64.BackColor = Color.Green
        Else
            Label64.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label65.Text = "Torniquete 2 IN:" & rp(50).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.52")) Then
            Label65.BackColor = Color.Green
        Else
            Label65.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label66.Text = "Torniquete 2 OUT:" & rp(51).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.53")) Then
            Label66.BackColor = Color.Green
        Else
            Label66.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label67.Text = "Torniquete 4 IN:" & rp(52).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.231")) Then
            Label67.BackColor = Color.Green
        Else
            Label67.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label68.Text = "Torniquete 4 OUT:" & rp(53).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.233")) Then
            Label68.BackColor = Color.Green
        Else
            Label68.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label69.Text = "Torniquete 5 IN:" & rp(54).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.241")) Then
            Label69.BackColor = Color.Green
        Else
            Label69.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label70.Text = "Torniquete 5 OUT:" & rp(55).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.242")) Then
            Label70.BackColor = Color.Green
        Else
            Label70.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Ping receives the string that Endereco returns. When that string is an address, no name
        ' resolution happens. Only a name, as in the block for Label51, depends on resolution
        ' working.
        Label71.Text = "Swtich-Alcatel Bridetix:" & rp(56).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.100.7")) Then
            Label71.BackColor = Color.Green
        Else
            Label71.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label72.Text = "AP-2 Cisco 1130 FGMT:" & rp(57).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.20.11")) Then
            Label72.BackColor = Color.Green
        Else
            Label72.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label73.Text = "AP-3 Cisco 1130 FGMT:" & rp(58).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.20.12")) Then
            Label73.BackColor = Color.Green
        Else
            Label73.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If

        Label75.Text = "AP-12 FEF:" & rp(59).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.24")) Then
            Label75.BackColor = Color.Green
        Else
            Label75.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label76.Text = "AP-14 FEF:" & rp(60).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.23")) Then
            Label76.BackColor = Color.Green
        Else
            Label76.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label77.Text = "AP-15 FEF:" & rp(61).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.20")) Then
            Label77.BackColor = Color.Green
        Else
            Label77.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label78.Text = "AP-16 FEF:" & rp(62).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.27")) Then
            Label78.BackColor = Color.Green
        Else
            Label78.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label79.Text = "AP-17 FEF:" & rp(63).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.23")) Then
            Label79.BackColor = Color.Green
        Else
            Label79.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label80.Text = "AP-1 FEF:" & rp(64).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.18")) Then
            Label80.BackColor = Color.Green
        Else
            Label80.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label81.Text = "AP-10 FEF:" & rp(65).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.17")) Then
            Label81.BackColor = Color.Green
        Else
            Label81.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label82.Text = "AP-11 FEF:" & rp(66).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.13")) Then
            Label82.BackColor = Color.Green
        Else
            Label82.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' This block and the next read rp(68) and rp(69) before AP2fef reads rp(67). The order of
        ' blocks sets only the order of probes and beeps. The rp index written in each text line
        ' is what ties a label to a sweep slot, so blocks can be reordered, but an index cannot be
        ' changed alone.
        Label84.Text = "AP-3 FEF:" & rp(68).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.16")) Then
            Label84.BackColor = Color.Green
        Else
            Label84.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label85.Text = "AP-4 FEF:" & rp(69).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.14")) Then
            Label85.BackColor = Color.Green
        Else
            Label85.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' Reads entry 67 out of sequence. As noted for the block above, its position in the
        ' handler does not affect which slot it shows.
        AP2fef.Text = "AP-2 FEF:" & rp(67).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.15")) Then
            AP2fef.BackColor = Color.Green
        Else
            AP2fef.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label86.Text = "AP-5 FEF:" & rp(70).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.12")) Then
            Label86.BackColor = Color.Green
        Else
            Label86.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label87.Text = "AP-6 FEF:" & rp(71).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.190")) Then
            Label87.BackColor = Color.Green
        Else
            Label87.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label88.Text = "AP-7 FEF:" & rp(72).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.10")) Then
            Label88.BackColor = Color.Green
        Else
            Label88.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label89.Text = "Cisco Air Controller  :" & rp(73).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.251")) Then
            Label89.BackColor = Color.Green
        Else
            Label89.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' The FGMT blocks from here to Label98 use rp(74) to rp(82) in index order. Adding a host
        ' among them means shifting every later index in both this handler and DoWork, and growing
        ' rp if the highest index passes 96.
        Label90.Text = "AP-1 FGMT :" & rp(74).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.6")) Then
            Label90.BackColor = Color.Green
        Else
            Label90.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label91.Text = "AP-2 FGMT  :" & rp(75).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.2")) Then
            Label91.BackColor = Color.Green
        Else
            Label91.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label92.Text = "AP-3 FGMT  :" & rp(76).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.3")) Then
            Label92.BackColor = Color.Green
        Else
            Label92.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label93.Text = "AP-4 FGMT  :" & rp(77).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.4")) Then
            Label93.BackColor = Color.Green
        Else
            Label93.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label94.Text = "AP-5 FGMT  :" & rp(78).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.5")) Then
            Label94.BackColor = Color.Green
        Else
            Label94.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label95.Text = "AP-6 FGMT  :" & rp(79).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.7")) Then
            Label95.BackColor = Color.Green
        Else
            Label95.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label96.Text = "AP-7 FGMT  :" & rp(80).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.8")) Then
            Label96.BackColor = Color.Green
        Else
            Label96.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label97.Text = "AP-8 FGMT  :" & rp(81).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.9")) Then
            Label97.BackColor = Color.Green
        Else
            Label97.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label98.Text = "AP-9 FGMT  :" & rp(82).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.10")) Then
            Label98.BackColor = Color.Green
        Else
            Label98.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' For the tunnel entries the address in the label text is fixed text. The colour depends
        ' only on the address passed to Ping on the next line, so the text and the probe address
        ' must be edited together.
        Label102.Text = "Tunel-10.0.0.1  :" & rp(83).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("10.0.0.10")) Then
            Label102.BackColor = Color.Green
        Else
            Label102.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' As in the tunnel block above, the address inside this label's text is fixed text and is
        ' never checked against the probe address. Editing one leaves the other unchanged.
        Label103.Text = "Tunel-172.20.1.254  :" & rp(84).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.1.254")) Then
            Label103.BackColor = Color.Green
        Else
            Label103.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label104.Text = "Tunel-172.20.10.254  :" & rp(85).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.10.254")) Then
            Label104.BackColor = Color.Green
        Else
            Label104.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label105.Text = "Tunel-FEF NODE1 -192.168.32.1 :" & rp(86).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.32.1")) Then
            Label105.BackColor = Color.Green
        Else
            Label105.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label106.Text = "Tunel-172.20.20.1 :" & rp(87).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("172.20.20.1")) Then
            Label106.BackColor = Color.Green
        Else
            Label106.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label107.Text = "Tunel-192.168.100.1 :" & rp(88).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.100.1")) Then
            Label107.BackColor = Color.Green
        Else
            Label107.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label108.Text = "Tunel-192.168.11.1 :" & rp(89).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.1")) Then
            Label108.BackColor = Color.Green
        Else
            Label108.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label109.Text = "Tunel-192.168.120.1 :" & rp(90).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.120.1")) Then
            Label109.BackColor = Color.Green
        Else
            Label109.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' The text and probe lines of each block name their host separately, with nothing shared
        ' between them. Changing a host means editing the literal here, the literal in DoWork and,
        ' where one exists, the literal in its click handler in Form1.Handlers.vb.
        Label_Email_Kerio.Text = "Email Kerio :" & rp(91).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("203.0.113.39")) Then
            Label_Email_Kerio.BackColor = Color.Green
        Else
            Label_Email_Kerio.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Label_Portal_Sytalio.Text = "Portal Cliente Sytalio :" & rp(92).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("203.0.113.61")) Then
            Label_Portal_Sytalio.BackColor = Color.Green
        Else
            Label_Portal_Sytalio.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If


        LabelXeroxAPACFrigo.Text = "PRN23 Xerox Apac :" & rp(93).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.11.135")) Then
            LabelXeroxAPACFrigo.BackColor = Color.Green
        Else
            LabelXeroxAPACFrigo.BackColor = Color.Red
            ' A failure of this printer plays the Question system sound instead of Beep, so it can
            ' be told apart by ear from the other alerts.
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Question)
        End If
        'servidor empgest (10.0.0.244)
        Labelempest.Text = "Empgest :" & rp(94).RoundtripTime & " ms"
        ' Labelempest's click handler pings the same address string, so its on-demand check tests
        ' the same host as this block.
        If My.Computer.Network.Ping(Endereco("10.0.0.244")) Then
            Labelempest.BackColor = Color.Green
        Else
            Labelempest.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' This and the next block run last, so an exception in any earlier block skips them. They
        ' keep their previous text and colour until a pass gets this far.
        York_Maquina_virtual.Text = "Maquina Virtual York:" & rp(95).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.9.11")) Then
            York_Maquina_virtual.BackColor = Color.Green
        Else
            York_Maquina_virtual.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        ' After this block, control leaves the Try normally and reaches the restart below, so the
        ' next sweep begins only after every probe and beep of this pass has been issued.
        York_Conversor.Text = "Conversor York:" & rp(96).RoundtripTime & " ms"
        If My.Computer.Network.Ping(Endereco("192.168.9.20")) Then
            York_Conversor.BackColor = Color.Green
        Else
            York_Conversor.BackColor = Color.Red
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        End If
        Catch ex As Exception
            ' The labels not reached keep their last text and colour until a pass reaches them.
        End Try

        ' Restarting the worker here turns the board into a continuous loop. There is no pause
        ' between passes other than the time the probes above take. The call must stay after the
        ' last label update. RunWorkerAsync throws InvalidOperationException while the worker is
        ' busy, and the worker is no longer busy inside RunWorkerCompleted, so a restart from here
        ' is always accepted. The 5 reaches the worker's DoWork handler as e.Argument.
        BackgroundWorker1.RunWorkerAsync(5)

    End Sub


End Class

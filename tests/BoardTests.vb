Imports System.IO
Imports System.Net.NetworkInformation
Imports System.Reflection
Imports System.Text.RegularExpressions

Public Class BoardTests

    <Fact>
    Sub LoginOpensTheBoardOnlyOnTheAccountInTheSettings()
        Dim login As New LoginForm1()
        login.Show()
        login.UsernameTextBox.Text = "admin"
        ' The tests' App.config sets the password to teste.
        login.PasswordTextBox.Text = "admin"
        Click(login.OK)
        ' Reads the My.Forms backing field rather than the default-instance property, because
        ' reading the property would create a board even when the login refused it.
        Dim board = ping_valtevia.My.MyProject.Forms.m_Form1
        ' The three alternatives cover a board that was never created, one already closed and one
        ' created but kept hidden.
        Assert.True(board Is Nothing OrElse board.IsDisposed OrElse Not board.Visible)
        Assert.True(login.Visible)

        ' Same user with the configured password, so only the password decides the outcome.
        login.PasswordTextBox.Text = "teste"
        Click(login.OK)
        board = ping_valtevia.My.MyProject.Forms.m_Form1
        Assert.True(board.Visible)
        Assert.True(login.Visible)
        CloseBoard(board)
        login.Close()
    End Sub

    <Fact>
    Sub CancelClosesLogin()
        Dim login As New LoginForm1()
        login.Show()
        Click(login.Cancel)
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Sub LoadShowsThisPcsAddressAndTheDate()
        Dim board As New Form1()
        board.Show()
        Assert.Matches("^\d{1,3}(\.\d{1,3}){3}$", board.MeuIP.Text)
        ' Only the date part is compared, so the time printed in the label does not matter.
        Assert.Equal(DateTime.Today, DateTime.Parse(board.datahora.Text).Date)
        CloseBoard(board)
    End Sub

    <Fact>
    Sub OnePassColoursEachLabelFromItsHost()
        Dim board As New Form1()
        board.Show()
        ' The pings run on the BackgroundWorker and its completion handler fills the labels on
        ' this thread, so the message loop is pumped for up to 120 seconds.
        Assert.True(WaitFor(Function() board.Label12.Text.StartsWith("File Share (Cloud): "), 120))
        ' For example, "File Share (Cloud): 14 ms" matches, while a timeout message would not.
        Assert.Matches("^File Share \(Cloud\): \d+ ms$", board.Label12.Text)
        Assert.Equal(Color.Green, board.Label12.BackColor)
        Assert.Equal(Color.Green, board.Labelempest.BackColor)
        ' The three hosts mapped to 127.0.0.2, which does not answer.
        Assert.Equal(Color.Red, board.Label1.BackColor)
        Assert.Equal(Color.Red, board.Label_Aguda_Rico_Reserva.BackColor)
        Assert.Equal(Color.Red, board.York_Conversor.BackColor)
        CloseBoard(board)
    End Sub

    <Fact>
    Sub EachLabelShowsTheReplyOfItsOwnHost()
        Dim board As New Form1()
        ' Replies whose round-trip time is their slot number.
        Dim rp(96) As PingReply
        For i = 0 To 96
            ' PingReply has no public constructor, so the instance is created without running one.
            rp(i) = Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(PingReply))
            ' The first non-public Long instance field of PingReply receives the slot number.
            GetType(PingReply).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(f) f.FieldType Is GetType(Long)).SetValue(rp(i), CLng(i))
        Next
        GetType(Form1).GetField("rp", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(board, rp)
        ' Calls the completion handler directly with no sender or arguments, so the labels are
        ' filled from the prepared replies without real pings.
        GetType(Form1).GetMethod("BackgroundWorker1_RunWorkerCompleted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(board, {Nothing, Nothing})
        ' The board is closed before the asserts so that no new pass overwrites the labels; the
        ' label texts can still be read after closing.
        CloseBoard(board)
        Assert.Equal("File Share (Cloud): 0 ms", board.Label12.Text)
        ' Slot 12 gives "Idonic : 12 ms". Each label keeps its own spacing around the colon, so
        ' the asserts compare exact text.
        Assert.Equal("Idonic : 12 ms", board.Label13.Text)
        Assert.Equal("AP-2 FEF:67 ms", board.AP2fef.Text)
        Assert.Equal("AP-4 FEF:69 ms", board.Label85.Text)
        Assert.Equal("Conversor York:96 ms", board.York_Conversor.Text)
    End Sub

    <Fact>
    Sub APassThatFailsStillStartsTheNext()
        Dim board As New Form1()
        ' No pass has filled rp yet, so the first read throws.
        GetType(Form1).GetMethod("BackgroundWorker1_RunWorkerCompleted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(board, {Nothing, Nothing})
        ' The handler starts the worker again even when reading the replies throws.
        Assert.True(board.BackgroundWorker1.IsBusy)
        CloseBoard(board)
    End Sub

    <Fact>
    Sub ShellStartsCmd()
        Dim board As New Form1()
        ' Looks the button up by name among the board's top-level controls; the board is never
        ' shown.
        Click(board.Controls("BtnShell"))
        Dim cmd As Process = GetType(Form1).GetField("cmd", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(board)
        ' Waits up to ten seconds for the shell to exit and then requires exit code 0.
        Assert.True(cmd.WaitForExit(10000))
        Assert.Equal(0, cmd.ExitCode)
        board.Close()
    End Sub

    <Fact>
    Sub EveryNamedHostHasAnAddressSetting()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        ' Climbs from the test output directory until it reaches a folder that contains stubs.
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim keys = XDocument.Load(Path.Combine(root, "stubs", "enderecos.config")).Root.Elements("add").Select(Function(a) a.@key).ToList()
        Dim code = String.Concat(Directory.GetFiles(Path.Combine(root, "src"), "*.vb", SearchOption.AllDirectories).Select(AddressOf File.ReadAllText))
        ' No ping takes a host that bypasses the setting.
        Assert.DoesNotMatch("(?:Send|Network\.Ping)\(""", code)
        ' Captures the literal inside Endereco("...") or Pingar("..."); a name held in a variable
        ' is not captured.
        Dim hosts = Regex.Matches(code, "(?:Endereco|Pingar)\(""([^""]+)""\)").Cast(Of Match).Select(Function(m) m.Groups(1).Value).ToList()
        Assert.NotEmpty(hosts)
        ' Except also removes duplicates, so a host used in several places is checked only once.
        Assert.Empty(hosts.Except(keys))
    End Sub

End Class

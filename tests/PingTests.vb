''' <summary>
''' Clicks controls on a freshly built Form1 and checks the resulting message or date text: two ping
''' successes naming an address, one ping failure, and a date. Each test creates its own form, acts
''' through the Click and MessageOf helpers, asserts, then closes it.
''' </summary>
Public Class PingTests

    <Fact>
    Sub PingButtonNamesTheAddressOfAHostThatAnswers()
        Dim board As New Form1()
        Assert.Equal("Ping com Sucesso Ip=172.22.64.180", MessageOf(Sub() Click(board.Ping_File_Share_Cloud)))
        board.Close()
    End Sub

    <Fact>
    Sub PingButtonSaysFailureForAHostThatDoesNotAnswer()
        Dim board As New Form1()
        Assert.Equal("Ping Falhou", MessageOf(Sub() Click(board.Ping_File_Share_Terra)))
        board.Close()
    End Sub

    <Fact>
    Sub PrinterLabelPingsItsOwnHost()
        Dim board As New Form1()
        Assert.Equal("Ping com Sucesso Ip=172.20.10.152", MessageOf(Sub() Click(board.Label24)))
        board.Close()
    End Sub

    <Fact>
    Sub DatahoraClickShowsTheDate()
        Dim board As New Form1()
        Click(board.datahora)
        ' Only the date part of the parsed text is compared with today, so any time in the text is
        ' ignored. The text must parse under the current culture, or DateTime.Parse throws.
        Assert.Equal(DateTime.Today, DateTime.Parse(board.datahora.Text).Date)
        board.Close()
    End Sub

End Class

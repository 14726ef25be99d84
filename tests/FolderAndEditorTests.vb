Imports System.IO

Public Class FolderAndEditorTests

    <Fact>
    Sub ConsultaListsTheFolderOnceAndClearEmptiesIt()
        Dim board As New Form1()
        Click(board.botao_consulta_pedidos_tms)
        ' Sorting makes the check independent of the order in which the folder is listed.
        Assert.Equal({"PED0481", "PED0482", "PED0483"}, board.Listbox_pedidos_tms.Items.Cast(Of String).OrderBy(Function(n) n))
        Click(board.botao_consulta_pedidos_tms)
        ' A second click must replace the list rather than append to it, which would give six
        ' items.
        Assert.Equal(3, board.Listbox_pedidos_tms.Items.Count)
        Click(board.Botão_consulta_clear)
        Assert.Empty(board.Listbox_pedidos_tms.Items)
        board.Close()
    End Sub

    <Fact>
    Sub EditScriptsShowsTheEditor()
        Dim board As New Form1()
        Click(board.Open_Txt_Files)
        ' Reads the backing field so that checking does not create a new editor.
        Assert.True(ping_valtevia.My.MyProject.Forms.m_form2.Visible)
        ping_valtevia.My.MyProject.Forms.m_form2.Close()
        board.Close()
    End Sub

    <Fact>
    Sub AbrirShowsAFileAndGuardarWritesOne()
        Dim editor As New form2()
        ' A GUID name keeps this file apart from any other file in the temp folder.
        Dim script = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        File.WriteAllText(script, "ping 10.0.0.13")
        ' The dialog answer is armed before the click because the dialog blocks until it is
        ' closed.
        AnswerDialog(editor.OpenFileDialog1, script, Sub() Click(editor.Button2))
        Assert.Equal("ping 10.0.0.13", editor.TextBox1.Text)

        Dim copy = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        editor.TextBox1.Text = "ipconfig"
        AnswerDialog(editor.SaveFileDialog1, copy, Sub() Click(editor.Guardar))
        Assert.Equal("ipconfig", File.ReadAllText(copy))
        editor.Close()
    End Sub

    <Fact>
    Sub CancelledDialogsTouchNoFile()
        Dim editor As New form2()
        ' Counting .txt files in the temp folder shows whether a cancelled save still wrote a
        ' file.
        Dim before = Directory.GetFiles(Path.GetTempPath(), "*.txt").Length
        editor.TextBox1.Text = "unchanged"
        AnswerDialog(editor.OpenFileDialog1, Nothing, Sub() Click(editor.Button2))
        Assert.Equal("unchanged", editor.TextBox1.Text)
        AnswerDialog(editor.SaveFileDialog1, Nothing, Sub() Click(editor.Guardar))
        Assert.Equal(before, Directory.GetFiles(Path.GetTempPath(), "*.txt").Length)
        editor.Close()
    End Sub

End Class

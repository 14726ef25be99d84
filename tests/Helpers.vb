Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the forms as a user would: clicks, modal boxes, and the message loop.
Module Helpers

    ' Raises a control's Click as a mouse click does, shown or not.
    Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Hands the next modal box to open to answer, from a timer of this thread's message loop.
    Sub WhenModalOpens(answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       t.Stop()
                                       answer(f)
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' The text of the message box that the action opens; the box is closed.
    Function MessageOf(action As Action) As String
        Dim text As String = Nothing
        WhenModalOpens(Sub(box)
                           text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                           box.Close()
                       End Sub)
        action()
        Return text
    End Function

    ' Answers the file dialog that the action opens with a file name, or cancels it on Nothing.
    Sub AnswerDialog(dialog As FileDialog, fileName As String, action As Action)
        WhenModalOpens(Sub(box)
                           Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                           If fileName Is Nothing Then
                               field("cancelButton").PerformClick()
                           Else
                               field("fileNameComboBox").Text = fileName
                               field("openSaveButton").PerformClick()
                           End If
                       End Sub)
        action()
    End Sub

    ' Runs the message loop until the condition holds, for at most the given seconds.
    Function WaitFor(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim limit = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return condition()
    End Function

    ' Unhooks the board's ping loop, so that it stops after the pass under way, and closes it.
    Sub CloseBoard(board As Form1)
        board.BackgroundWorker1 = Nothing
        board.Close()
    End Sub

End Module

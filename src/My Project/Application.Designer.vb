Namespace My

    Partial Friend Class MyApplication

        'The login dialog opens first; it shows the board on admin / admin.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ping_valtevia.LoginForm1
        End Sub

        'Sub Main passes this to Application.SetCompatibleTextRenderingDefault. Under Mono, labels
        'with a border or a BackColor show no text unless it is True.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property

    End Class

End Namespace

' Adds a private delegate type to the form for subs taking one string.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub InvokeWithString(text As String)
End Class

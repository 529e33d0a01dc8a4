' The dialog Form1's Start button shows: it asks for the stream URL (TextBox1); OK plays it.
Public Class Question

End Class

' The control of the playlist editor tab: a plain user control until its own code is written.
Public Class PlaylistEditor
    Inherits System.Windows.Forms.UserControl

End Class

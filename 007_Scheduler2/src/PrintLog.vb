' The control of the print log tab: a plain user control until its own code is written.
Public Class PrintLog
    Inherits System.Windows.Forms.UserControl

End Class

' The control of the events tab: a plain user control until its own code is written.
Public Class EventConfig
    Inherits System.Windows.Forms.UserControl

End Class

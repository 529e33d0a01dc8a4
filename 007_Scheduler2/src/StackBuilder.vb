' The control of the stack builder tab: a plain user control until its own code is written.
Public Class StackBuilder
    Inherits System.Windows.Forms.UserControl

End Class

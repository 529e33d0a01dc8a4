' The control of the clock assignment tab: a plain user control until its own code is written.
Public Class ClockAssignments
    Inherits System.Windows.Forms.UserControl

End Class

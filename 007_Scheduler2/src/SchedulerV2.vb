' The control of the auto scheduler tab: a plain user control until its own code is written.
Public Class SchedulerV2
    Inherits System.Windows.Forms.UserControl

End Class

' The control of the collections tab: a plain user control until its own code is written.
Public Class CollectionControl
    Inherits System.Windows.Forms.UserControl

End Class

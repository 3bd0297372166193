''' <summary>
''' A Windows Forms form that declares no members beyond those of Form.
''' </summary>
Public Class KebLO
    Inherits System.Windows.Forms.Form

End Class

Partial Class M3EXP
    Inherits System.Windows.Forms.Form

    Public WithEvents SetupFrame As System.Windows.Forms.GroupBox

End Class

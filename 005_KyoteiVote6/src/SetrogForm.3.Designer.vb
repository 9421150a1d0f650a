Partial Class SetrogForm
    Inherits System.Windows.Forms.Form

End Class

Partial Class GrTHyji
    Inherits System.Windows.Forms.Form

End Class

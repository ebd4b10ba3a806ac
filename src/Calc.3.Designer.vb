Partial Class Calc
    Inherits System.Windows.Forms.Form

End Class

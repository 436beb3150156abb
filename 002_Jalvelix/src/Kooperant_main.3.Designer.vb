Partial Class Kooperant_main
    Inherits System.Windows.Forms.Form

End Class

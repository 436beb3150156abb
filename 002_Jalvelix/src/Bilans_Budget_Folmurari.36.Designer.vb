Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

End Class

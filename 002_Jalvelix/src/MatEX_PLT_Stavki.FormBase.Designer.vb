Partial Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

End Class

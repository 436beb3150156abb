Partial Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

End Class

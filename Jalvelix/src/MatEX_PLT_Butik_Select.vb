''' <summary>
''' Article selection of the incoming calculation for BUTIK: as MatEX_PLT_Kon_Select, but a short
''' code (T_Art) names a model, so the sizes and colours offered are the articles of the models whose
''' code starts with it, and the articles of the same model as an article with that code.
''' </summary>
Public Class MatEX_PLT_Butik_Select
    Inherits MatEX_PLT_Kon_Select

    Protected Overrides Function Kthe_Query() As String
        Return " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Model, art.Art_Njesia, art.Art_Cmimi_Pakic_DDV " &
               " FROM art WHERE art.Art_Delete = 0 AND ( art.Art_Model LIKE CONCAT(@sifra, '%') " &
               "  OR art.Art_Model IN (SELECT a2.Art_Model FROM art a2 WHERE a2.Art_NrIntern LIKE CONCAT(@sifra, '%') AND a2.Art_Model <> '') ) " &
               " ORDER BY art.Art_Model, art.Art_NrIntern "
    End Function

End Class

Option Compare Text

''' <summary>
''' Set by Fillimi_Formes from Firma_EdbMK (True for a VAT-registered firm), as in MatEX_PLT_Browse.
''' </summary>
Partial Public Class Vlezni_Devizni_Kal_Browse
    Inherits System.Windows.Forms.Form

    Private DDVMK As Boolean

End Class

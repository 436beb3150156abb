Option Compare Text
Imports System.Drawing.Printing

''' <summary>
''' What the payment orders (PP_10, PP_30, PP_40, PP_50) share: the payer (F_Upis) and the payees
''' (D_Upis) kept in Nalozi.ini beside the program, the print offsets of Parametri_Nalozi, and the
''' printing of one order's fields onto the bank's form.
''' </summary>
Module Fin_Nalozi

    Friend Function Nalozi_Ini() As IniFile
        Dim Ini As New IniFile()
        If System.IO.File.Exists(Nalozi_Pateka()) Then Ini.Load(Nalozi_Pateka(), False)
        Return Ini
    End Function

    Friend Function Nalozi_Pateka() As String
        Return System.IO.Path.Combine(AppStartup, "Nalozi.ini")
    End Function

    ''' <summary>A value of Nalozi.ini, or def when it holds none.</summary>
    Friend Function Nalozi_Vrednost(ByVal sekcija As String, ByVal kluc As String, ByVal def As String) As String
        Dim v As String = Nalozi_Ini().GetKeyValue(sekcija, kluc)
        Return If(String.IsNullOrEmpty(v), def, v)
    End Function

    ''' <summary>The payees that D_Upis keeps: rows of name, account, bank.</summary>
    Friend Function Primaci() As DataTable
        Dim T As New DataTable
        T.Columns.Add("Примач", GetType(String))
        T.Columns.Add("Сметка", GetType(String))
        T.Columns.Add("Банка", GetType(String))
        Dim Ini As IniFile = Nalozi_Ini()
        Dim n As Integer = CInt(Val(Ini.GetKeyValue("Primaci", "Broj")))
        For i As Integer = 1 To n
            T.Rows.Add(Ini.GetKeyValue("Primaci", "Emri" & i), Ini.GetKeyValue("Primaci", "Smetka" & i), Ini.GetKeyValue("Primaci", "Banka" & i))
        Next
        Return T
    End Function

    ''' <summary>
    ''' Prints the order: each field at its place on the form (mm), moved by the offsets of
    ''' Parametri_Nalozi. Shows the preview, from which it goes to the printer.
    ''' </summary>
    Friend Sub Pecati_Nalog(ByVal naslov As String, ByVal polinja As List(Of KeyValuePair(Of PointF, String)))
        Dim dx As Single = CSng(Val(Nalozi_Vrednost("Pecatenje", "X", "0")))
        Dim dy As Single = CSng(Val(Nalozi_Vrednost("Pecatenje", "Y", "0")))
        Dim doc As New PrintDocument
        doc.DocumentName = naslov
        AddHandler doc.PrintPage, Sub(s As Object, e As PrintPageEventArgs)
                                      e.Graphics.PageUnit = GraphicsUnit.Millimeter
                                      Using f As New Font("Arial", 10)
                                          For Each p In polinja
                                              e.Graphics.DrawString(p.Value, f, Brushes.Black, p.Key.X + dx, p.Key.Y + dy)
                                          Next
                                      End Using
                                      e.HasMorePages = False
                                  End Sub
        Dim prev As New PrintPreviewDialog
        prev.Document = doc
        prev.ShowDialog()
    End Sub

End Module

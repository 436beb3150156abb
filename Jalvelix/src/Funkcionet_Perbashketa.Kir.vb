Option Compare Binary

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Latin to Macedonian Cyrillic, the other way of Char_Convert_Kir_To_Lat: the Cyrillic ("_Kir")
    ''' copies of names and addresses that invoices and payment orders store. Letter pairs (LJ, NJ,
    ''' DŽ, DZ, GJ, KJ) go before single letters; case is kept, and what is already Cyrillic, digits
    ''' and signs stay as they are. Nothing in, nothing out.
    ''' </summary>
    Friend Function ixmelix_char_convert(ByVal original As String) As String
        If original Is Nothing Then Return Nothing
        Dim parovi As String(,) = {{"DŽ", "Џ"}, {"Dž", "Џ"}, {"dž", "џ"}, {"LJ", "Љ"}, {"Lj", "Љ"}, {"lj", "љ"},
                                   {"NJ", "Њ"}, {"Nj", "Њ"}, {"nj", "њ"}, {"DZ", "Ѕ"}, {"Dz", "Ѕ"}, {"dz", "ѕ"},
                                   {"GJ", "Ѓ"}, {"Gj", "Ѓ"}, {"gj", "ѓ"}, {"KJ", "Ќ"}, {"Kj", "Ќ"}, {"kj", "ќ"}}
        Dim bukvi As String = "ABVGDEZIJKLMNOPRSTUFHCČŠŽĆĐ"
        Dim kirilica As String = "АБВГДЕЗИЈКЛМНОПРСТУФХЦЧШЖЌЃ"
        Dim s As String = original
        For i As Integer = 0 To parovi.GetLength(0) - 1
            s = s.Replace(parovi(i, 0), parovi(i, 1))
        Next
        Dim rez As New System.Text.StringBuilder(s.Length)
        For Each c As Char In s
            Dim k As Integer = bukvi.IndexOf(Char.ToUpperInvariant(c))
            If k < 0 Then
                rez.Append(c)
            ElseIf Char.IsLower(c) Then
                rez.Append(Char.ToLowerInvariant(kirilica(k)))
            Else
                rez.Append(kirilica(k))
            End If
        Next
        Return rez.ToString()
    End Function

End Module

' Saves the article entered on this card form. The fields are checked first, a few coded entries
' become numeric flags, and a resized PNG of the chosen picture is written if there is one. The
' article is then inserted or updated depending on Lloj_Forme. In KON and KONX program types, an
' insert builds 13-character IDs from the kon_ fields plus a size, one ID for each size of a range
' when no size is given, and skips IDs that already exist. Other program types refuse an internal
' code that is already in the catalog. After saving, AABrowse and AABarkodBrowse take the code and
' barcode and the form closes. Option Compare Text makes every string comparison below
' case-insensitive.
Option Compare Text

Imports Infragistics.Win.UltraWinEditors

Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Code, MZ and colour parts are joined in this order with a size to build kon_barkod_ID.
    ''' </summary>
    Private kon_Sifra As String
    Private kon_barkod_ID As String
    Private kon_MZ As String
    Private kon_boja As String

#Region "Selektimi dhe kontrolli i te dhenave "

    ''' <summary>
    ''' Nothing is written unless kontrollo() passes. A failed check keeps the form open, with focus
    ''' returned to the name field.
    ''' </summary>
    Private Sub BTN_PRODOLZI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PRODOLZI.Click

        Dim Modeli, Pak As String
        Dim K1, K2 As Integer
        Dim K3 As Byte
        Dim Smetka As String

        'kontrollojme nese gjitha te dhenat jane te mbushura
        If kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni Fushat e Mbushura ... ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Bilgileri kontrol edin ... ", MsgBoxStyle.Critical, "Dikkat !!!")
            Else
                MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            txt_naziv.Select()
            Exit Sub
        End If
        ' Smetka carries the saved picture path into every insert or update call, and stays empty
        ' when no picture is saved.
        Smetka = ""

        '===================================================
        'Kodet %%%%
        '===================================================
        If txt_MakProiz.Value = "D" Then
            ' "D" gives 1 and "N" gives 0. Any other value leaves K1 at its default of 0.
            K1 = 1
        ElseIf txt_MakProiz.Value = "N" Then
            K1 = 0
        End If
        If txt_MatUsl.Value = "M" Then
            ' M, U, K, K2, K3 and K4 map to 0 through 5. An unmatched value leaves K2 at 0, the
            ' same as M. Because of text comparison, "k2" also matches.
            K2 = 0
        ElseIf txt_MatUsl.Value = "U" Then
            K2 = 1
        ElseIf txt_MatUsl.Value = "K" Then
            K2 = 2
        ElseIf txt_MatUsl.Value = "K2" Then
            K2 = 3
        ElseIf txt_MatUsl.Value = "K3" Then
            K2 = 4
        ElseIf txt_MatUsl.Value = "K4" Then
            K2 = 5
        End If


        If txt_Sop_Proizvod.Value = "D" Then
            ' Only "D" sets K3 to 1; every other value gives 0.
            K3 = 1
        Else
            K3 = 0
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If Pic_Box.Image IsNot Nothing Then
            ' If resizing or saving throws, the error is swallowed and Smetka stays empty, so the
            ' article is still saved, only without a picture path.
            Try
                'Save Picture
                Modeli = Krijo_FID()
                Pak = lbl_PicSelect.Text
                ' The file goes under AppStartup\images with a name from Krijo_FID(), so each save
                ' gets its own file.
                Modeli = AppStartup & "\images\" & Modeli & ".png"
                ' The resized copy is 180 by 140, and Using disposes it once it has been written
                ' to disk.
                Using image As System.Drawing.Image = ResizeImage(Pic_Box.Image, 180, 140)

                image.Save(Modeli, System.Drawing.Imaging.ImageFormat.Png)
                End Using
                Smetka = Modeli
            Catch ex As Exception

            End Try
        Else
            Smetka = ""
        End If

        '==========================================Insert NEW================================================
        Select Case Lloj_Forme
            Case "Insert"

                'New Modelli
                '===========================================================================
                'Insert new ID 
                If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                    Dim gridnextkode As String = ""
                    ' An empty size field means one article is created for every size of the group
                    ' chosen by t_kon_MZ. A filled size creates a single article.
                    If t_Kon_Golemina.Text = "" Or t_Kon_Golemina.Value = Nothing Then

                        ' Only groups "1", "2" and "3" have size ranges. Any other group value
                        ' creates no article.
                        Select Case t_kon_MZ.Value
                            Case "1"  'Veshje   39 - 46
                                ' Sizes 39 to 46 give eight candidate IDs. Each one is checked and
                                ' inserted on its own, so an existing size does not stop the
                                ' others.
                                For index = 39 To 46
                                    ' For example, code "123", MZ "1", colour "05" and size 39
                                    ' give "12310539". PadLeft fills this to "0000012310539",
                                    ' while a string already 13 or more characters long is left
                                    ' unchanged.
                                    kon_barkod_ID = kon_Sifra + kon_MZ + kon_boja + index.ToString
                                    kon_barkod_ID = kon_barkod_ID.PadLeft(13, "0")

                                    ' When the ID exists, a message appears only for "mk" or "sq".
                                    ' In every language that size is skipped.
                                    If Art_ID_Egziston(kon_barkod_ID) = True Then
                                        If _gjuha() = "mk" Then
                                            MsgBox("Артикал со оваа Големина :  " & index & "  веќе постои. За Овој артикал нее направен нов артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        ElseIf _gjuha() = "sq" Then
                                            MsgBox("Artikull me këtë Madhësi: " & index & "   egziston në Katalog, Për këtë artikul nuk është krijuar shifër e re", MsgBoxStyle.Critical, "KUJDES !!!")
                                        End If
                                    Else
                                        ' A new account code is fetched for each inserted size, so
                                        ' each created article gets its own.
                                        gridnextkode = Next_Konto()
                                        incizo_ART_Kon(K1, K2, K3, Smetka, kon_barkod_ID, gridnextkode)
                                    End If
                                Next
                            ' Sizes 35 to 41 give seven candidate IDs, handled the same way as
                            ' group "1".
                            Case "2" 'Batica  35 - 41
                                For index = 35 To 41
                                    kon_barkod_ID = kon_Sifra + kon_MZ + kon_boja + index.ToString
                                    kon_barkod_ID = kon_barkod_ID.PadLeft(13, "0")

                                    If Art_ID_Egziston(kon_barkod_ID) = True Then
                                        If _gjuha() = "mk" Then
                                            MsgBox("Артикал со оваа Големина :  " & index & "  веќе постои. За Овој артикал нее направен нов артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        ElseIf _gjuha() = "sq" Then
                                            MsgBox("Artikull me këtë Madhësi: " & index & "   egziston në Katalog, Për këtë artikul nuk është krijuar shifër e re", MsgBoxStyle.Critical, "KUJDES !!!")
                                        End If
                                    Else
                                        gridnextkode = Next_Konto()
                                        incizo_ART_Kon(K1, K2, K3, Smetka, kon_barkod_ID, gridnextkode)
                                    End If
                                Next

                            Case "3"  'Meshkuj  39 - 46
                                For index = 39 To 46
                                    kon_barkod_ID = kon_Sifra + kon_MZ + kon_boja + index.ToString
                                    kon_barkod_ID = kon_barkod_ID.PadLeft(13, "0")

                                    If Art_ID_Egziston(kon_barkod_ID) = True Then
                                        If _gjuha() = "mk" Then
                                            MsgBox("Артикал со оваа Големина :  " & index & "  веќе постои. За Овој артикал нее направен нов артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        ElseIf _gjuha() = "sq" Then
                                            MsgBox("Artikull me këtë Madhësi: " & index & "   egziston në Katalog, Për këtë artikul nuk është krijuar shifër e re", MsgBoxStyle.Critical, "KUJDES !!!")
                                        End If
                                    Else
                                        gridnextkode = Next_Konto()
                                        incizo_ART_Kon(K1, K2, K3, Smetka, kon_barkod_ID, gridnextkode)
                                    End If
                                Next

                        End Select

                    Else

                        ' The typed size text is appended directly, so the same padding to 13
                        ' characters applies.
                        kon_barkod_ID = kon_Sifra + kon_MZ + kon_boja + t_Kon_Golemina.Text
                        kon_barkod_ID = kon_barkod_ID.PadLeft(13, "0")

                        If Art_ID_Egziston(kon_barkod_ID) = True Then
                            If _gjuha() = "mk" Then
                                MsgBox("Артикал со оваа веќе постои. За Овој артикал нее направен нов артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            ElseIf _gjuha() = "sq" Then
                                MsgBox("Artikull egziston në Katalog, Për këtë artikul nuk është krijuar shifër e re", MsgBoxStyle.Critical, "KUJDES !!!")
                            End If
                        Else
                            gridnextkode = Next_Konto()
                            incizo_ART_Kon(K1, K2, K3, Smetka, kon_barkod_ID, gridnextkode)

                        End If
                    End If

                    ' An empty txt_Sifra clears both browse values. Otherwise the typed code and
                    ' barcode are passed back.
                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                        If txt_Sifra.Text = Nothing Or txt_Sifra.Text = "" Then
                            AABrowse = ""
                            AABarkodBrowse = ""
                        Else
                            AABrowse = txt_Sifra.Text
                            AABarkodBrowse = txt_Bkode.Text
                        End If
                    Else
                        AABrowse = t_kon_Sifra.Text
                        AABarkodBrowse = txt_Bkode.Text
                    End If

                Else

                    'Kontollo nese ka shifer te njejte MESHE 
                    If Not Art_ID_nrintern_Egziston(txt_Sifra.Text) Then
                        'Incizo ART_ID
                        If Not incizo_ART(K1, K2, K3, Smetka, txt_Bkode.Text) Then Exit Sub
                        ' The browse values are set only after incizo_ART reports success. A
                        ' failed insert exits with the form still open.
                        AABrowse = txt_Sifra.Text
                        AABarkodBrowse = txt_Bkode.Text
                    Else
                        If _gjuha() = "mk" Then
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        ElseIf _gjuha() = "sq" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical, "KUJDES !!!")
                        ElseIf _gjuha() = "tr" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical, "KUJDES !!!")
                        Else
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        End If
                        Exit Sub
                    End If
                End If
                ' In KON and KONX the form closes even when every size already existed and nothing
                ' was inserted.
                Me.Close()

                '=============================================================================================

                'Update artikal
            Case "Update"

                If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                    ' The first argument joins the code with the MZ value. The flags are passed in
                    ' the order K3, K1, K2, which differs from the insert calls.
                    Update_ART_Kon(t_kon_Sifra.Text & t_kon_MZ.Value, K3, K1, K2, Smetka)
                End If

                ' Update deletes the old row for Art_ID and then inserts it again. The item is
                ' absent between the two calls, so after a failed insert the card stays open to be
                ' saved again.
                delete_art_ID(Art_ID)
                If Not incizo_ART(K1, K2, K3, Smetka, txt_Bkode.Text) Then Exit Sub
                ' Both branches set the same two values from txt_Sifra and txt_Bkode. They are
                ' reached only after the re-insert succeeds.
                If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                    AABarkodBrowse = Me.txt_Bkode.Text
                    AABrowse = Me.txt_Sifra.Text
                Else
                    AABrowse = txt_Sifra.Text
                    AABarkodBrowse = Me.txt_Bkode.Text
                End If

                Me.Close()
        End Select
    End Sub
#End Region

End Class

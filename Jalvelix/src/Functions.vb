' Helper routines for a symmetric string cipher, the working folder path and this machine's
' network hardware address. AES_Encrypt and AES_Decrypt derive the same key from one built-in
' string in the same way, so only text produced by AES_Encrypt can be read back by AES_Decrypt.
' Both functions stop the whole application on any exception instead of returning.
Option Compare Text

Module Functions

    ''' <summary>
    ''' Wtyrja e passwordeve ne AES Enkript
    ''' </summary>
    ''' <param name="input">Password per tu Enkriptu sipas AES</param>
    ''' <returns>Passwordi i Enkriptuar</returns>
    Friend Function AES_Encrypt(ByVal input As String) As String
        Dim SEC_KEY As String = "CHANGE_ME_SECRET_KEY"
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim encrypted As String = ""
        Try
            ' The 32-byte key is built from the 16-byte MD5 digest: digest bytes 0–14 go to key
            ' bytes 0–14, the second copy overwrites key byte 15 and fills key bytes 15–30 with
            ' digest bytes 0–15, and key byte 31 stays zero.
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.Encoding.ASCII.GetBytes(SEC_KEY))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
            ' ASCII encoding turns any non-ASCII character into '?', so such characters do not
            ' survive a round trip.
            Dim Buffer As Byte() = System.Text.Encoding.ASCII.GetBytes(input)
            encrypted = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return encrypted
        Catch ex As Exception
            End
        End Try
    End Function


    ''' <summary>
    ''' Dekriptimi i passwordeve te Enkriptuara ne AES
    ''' </summary>
    ''' <param name="input">Passwordi ne AES per Dekriptu</param>
    ''' <returns>Passefordin e Dekriptuar</returns>
    Friend Function AES_Decrypt(ByVal input As String) As String
        Dim SEC_KEY As String = "CHANGE_ME_SECRET_KEY"
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim decrypted As String = ""
        Try
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.Encoding.ASCII.GetBytes(SEC_KEY))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
            ' Input must be Base64 produced by AES_Encrypt; other input throws and ends the
            ' application through the Catch.
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            decrypted = System.Text.Encoding.ASCII.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return decrypted
        Catch ex As Exception
            End
        End Try
    End Function

    ''' <summary>
    ''' Kthimi i Path Punues qe eshte ne Server apo PC
    ''' </summary>
    Friend Function WorkingPath() As String
        ' Uses the process's current directory, which can differ from the executable's folder, and
        ' appends a backslash so callers can join a file name directly.
        Return System.IO.Directory.GetCurrentDirectory() & "\"
    End Function


    ''' <summary>
    ''' Kthimi i Adreses MAC Adress te Kompjuterit
    ''' </summary>
    Friend Function GetMACAddress() As String
        Dim mc As New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances()
        Dim MACAddress As String = String.Empty
        Try
            For Each mo As System.Management.ManagementObject In moc
                ' Only the first IP-enabled adapter is kept, but the loop still visits every
                ' adapter so that each one is disposed.
                If (MACAddress = String.Empty) Then
                    If CBool(mo("IPEnabled")) Then MACAddress = mo("MacAddress").ToString()
                End If
                mo.Dispose()
            Next
        Catch
        End Try
        ' Returns an empty string if no adapter qualifies or the query fails before one is found.
        MACAddress = MACAddress.Replace(":", "")
        Return MACAddress
    End Function

End Module

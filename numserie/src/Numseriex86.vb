' Reads hardware and licensing identification strings from WMI through System.Management and
' returns them as the plain data classes CarteMere, Processeur, bios, Memoire and disquedur. Each
' public query method builds a ManagementObjectSearcher with a WQL select and stores it, with its
' result collection, in the shared fields requeteWMI and collectionResultatWMI. It then copies
' named properties from each returned ManagementObject into a fresh result object. Because every
' call overwrites those two fields, calls on one instance share and replace that state. When a
' query returns no instance, most methods fill placeholder strings such as "Inconnu" or "0", and
' exceptions inside the query blocks are shown with MsgBox instead of being rethrown.
Imports System.Management
''' <summary>
''' classe qui regroupe les fonctions de récupération des numéros de série des éléments matériels d'un pc
''' </summary>
''' <remarks></remarks>
Public Class Numseriex86
    Implements IDisposable

    ''' <summary>
    ''' Each query method reassigns the searcher and its results here, so nothing from one call is
    ''' kept for the next.
    ''' </summary>
    Private requeteWMI As ManagementObjectSearcher
    Private collectionResultatWMI As ManagementObjectCollection
    Private m_guid As New Guid

    ''' <summary>
    ''' Returns one CarteMere built from Win32_BaseBoard. If several instances come back, each pass
    ''' of the loop overwrites the same object, so the last instance wins. With no instance, every
    ''' property gets a placeholder. On exception, the object is returned with whatever had been
    ''' assigned before the failure.
    ''' </summary>
    Public Function ObtenirinfoCarteMere() As CarteMere
        'Utilisation d'un objet ManagementObject
        Dim objetWMI As New ManagementObject
        Dim InfoCarteMere As New CarteMere
        Try
            ' Déclaration de l’objet ManagementObjectSearcher
            requeteWMI = New ManagementObjectSearcher("select * from Win32_BaseBoard")

            ' Récupération de la collection d’objets WMI
            collectionResultatWMI = requeteWMI.Get()

            If Not (collectionResultatWMI.Count = 0) Then

                ' On effectue un parcours de la collectionResultatWMI
                For Each objetWMI In collectionResultatWMI
                    If Not IsDBNull(objetWMI) Then
                        ' Affichage de la propriété Name
                        InfoCarteMere.Nom = objetWMI("Name").ToString
                        ' Affichage de la propriété Product
                        If Not IsDBNull(objetWMI("Product")) Then
                            InfoCarteMere.Modele = objetWMI("Product").ToString
                        End If
                        ' Affichage de la propriété Manufacturer
                        InfoCarteMere.Fabriquant = objetWMI("Manufacturer").ToString
                        InfoCarteMere.Numerodeserie = objetWMI("SerialNumber").ToString
                    End If
                Next
            Else
                ' These markers are used only when the baseboard query returns no instance. Their
                ' spellings differ from field to field, so a caller testing for them must compare
                ' against each exact string.
                InfoCarteMere.Nom = "Inconnu"
                InfoCarteMere.Modele = "Iconnue"
                InfoCarteMere.Fabriquant = "Iconnu"
                InfoCarteMere.Numerodeserie = "Inconnu"
            End If
        Catch generatedExceptionName As Exception
            ' The message is followed by the full text of the inner exception, if there is one.
            ' Execution then falls through to the cleanup and the return.
            MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
        End Try
        ' Releases the searcher and its collection once the properties have been copied. The
        ' fields are simply reassigned by the next query method.
        requeteWMI.Dispose()
        collectionResultatWMI.Dispose()
        objetWMI.Dispose()
        collectionResultatWMI = Nothing
        objetWMI = Nothing
        objetWMI = Nothing
        Return InfoCarteMere
    End Function


    ''' <summary>
    ''' Returns one Processeur built from Win32_Processor. On a machine reporting several
    ''' processors, the loop overwrites the same object, so the last one's values are returned. An
    ''' empty result and an exception both set all four properties to "0", so ProcesseurID = "0"
    ''' signals that nothing was read.
    ''' </summary>
    Public Function ObtenirinfoProcesseur() As Processeur
        Dim info As New Processeur
        Dim objetWMI As New ManagementObject
        Dim infoprocesseur As New Processeur
        Try
            ' Déclaration de l’objet ManagementObjectSearcher
            requeteWMI = New ManagementObjectSearcher("select * from Win32_Processor")

            ' Récupération de la collection d’objets WMI
            collectionResultatWMI = requeteWMI.Get()
            If Not (collectionResultatWMI.Count = 0) Then
                ' On effectue un parcours de la collectionResultatWMI
                For Each objetWMI In collectionResultatWMI
                    ' Affichage de la propriété Name
                    infoprocesseur.ProcesseurID = objetWMI("ProcessorId").ToString()
                    ' These three values are assigned without ToString and rely on VB's implicit
                    ' Object-to-String conversion, so a Nothing value just leaves the property
                    ' Nothing. A Nothing ProcessorId instead throws at ToString and ends in the
                    ' Catch.
                    infoprocesseur.UniqueID = objetWMI("UniqueId")
                    infoprocesseur.Description = objetWMI("Caption")
                    infoprocesseur.Nom = objetWMI("Name")
                Next
            Else
                infoprocesseur.ProcesseurID = "0"
                infoprocesseur.UniqueID = "0"
                infoprocesseur.Description = "0"
                infoprocesseur.Nom = "0"
            End If
        Catch generatedExceptionName As Exception
            MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
            ' Resetting every property here overwrites any values the loop had copied before the
            ' exception.
            infoprocesseur.ProcesseurID = "0"
            infoprocesseur.UniqueID = "0"
            infoprocesseur.Description = "0"
            infoprocesseur.Nom = "0"
        End Try
        requeteWMI.Dispose()
        collectionResultatWMI.Dispose()
        objetWMI.Dispose()
        collectionResultatWMI = Nothing
        objetWMI = Nothing
        objetWMI = Nothing
        Return infoprocesseur
    End Function


    ''' <summary>
    ''' Returns one bios built from Win32_BIOS, following the same last-instance-wins loop as the
    ''' baseboard query. Unlike the two methods above, it does not dispose the searcher or
    ''' collection. They stay referenced by the shared fields until the next query replaces them.
    ''' </summary>
    Public Function ObtenirinfoBios() As bios
        'Utilisation d'un objet ManagementObject
        Dim objetWMI As New ManagementObject
        Dim InfoBios As New bios
        Try
            ' Déclaration de l’objet ManagementObjectSearcher
            requeteWMI = New ManagementObjectSearcher("select * from Win32_BIOS")

            ' Récupération de la collection d’objets WMI
            collectionResultatWMI = requeteWMI.Get()

            If Not (collectionResultatWMI.Count = 0) Then

                ' On effectue un parcours de la collectionResultatWMI
                For Each objetWMI In collectionResultatWMI
                    ' Affichage de la propriété Name
                    InfoBios.Nom = objetWMI("Name").ToString
                    ' Affichage de la propriété Version
                    InfoBios.version = objetWMI("Version").ToString
                    ' Affichage de la propriété Manufacturer
                    InfoBios.Fabriquant = objetWMI("Manufacturer").ToString
                    InfoBios.Numerodeserie = objetWMI("SerialNumber").ToString
                Next
            Else
                ' Placeholders apply only when Win32_BIOS returns no instance.
                InfoBios.Nom = "Iconnu"
                InfoBios.version = "Iconnue"
                InfoBios.Fabriquant = "Iconnu"
                InfoBios.Numerodeserie = "Iconnu"
            End If

        Catch ex As Exception

            ' No placeholders are set on failure, so properties not yet assigned when the
            ' exception occurred are returned as Nothing.
            MsgBox(ex.Message & If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()))

        End Try
        Return InfoBios
    End Function


    ''' <summary>
    ''' Returns one Memoire for each Win32_PhysicalMemory instance, in the order WMI yields them;
    ''' two instances give a two-entry list. An empty result adds a single entry whose four
    ''' properties are all "Inconnu". An exception also appends such an entry, placed after any
    ''' modules already added.
    ''' </summary>
    Public Function ObtenirInfoMemoireRam() As List(Of Memoire)

        Dim info As New List(Of Memoire)
        Dim infomemoire As Memoire
        Dim objetWMI As New ManagementObject

        Try
            ' Déclaration de l’objet ManagementObjectSearcher
            requeteWMI = New ManagementObjectSearcher("select * from Win32_PhysicalMemory")

            ' Récupération de la collection d’objets WMI
            collectionResultatWMI = requeteWMI.Get()

            If Not (collectionResultatWMI.Count = 0) Then
                ' On effectue un parcours de la collectionResultatWMI
                For Each objetWMI In collectionResultatWMI
                    ' Affichage de la propriété Name
                    infomemoire = New Memoire
                    infomemoire.Description = objetWMI("Name")

                    ' Under late binding, Object <> Nothing treats Nothing like an empty string,
                    ' so both a Nothing Model and "" take the "Indeterminé" branch. And, unlike
                    ' AndAlso, evaluates both sides.
                    If (Not IsDBNull(objetWMI("Model"))) And (objetWMI("Model") <> Nothing) Then
                        infomemoire.modele = objetWMI("Model").ToString()
                    Else
                        infomemoire.modele = "Indeterminé"
                    End If

                    ' Manufacturer has no guard. A Nothing value throws at ToString, and the Catch
                    ' then appends an "Inconnu" entry.
                    infomemoire.Fabriquant = objetWMI("Manufacturer").ToString
                    ' These tests run on the ToString result, so the <> Nothing comparison
                    ' decides: an empty serial becomes "indeterminé" (lower case, unlike the Model
                    ' placeholder).
                    If Not IsDBNull(objetWMI("SerialNumber").ToString()) And (objetWMI("SerialNumber").ToString() <> Nothing) Then
                        infomemoire.Numerodeserie = objetWMI("SerialNumber").ToString()
                    Else
                        infomemoire.Numerodeserie = "indeterminé"
                    End If

                    info.Add(infomemoire)
                    ' Memoire.Dispose has no body, so the object just added to the list stays
                    ' fully readable.
                    infomemoire.Dispose()
                Next
            Else
                infomemoire = New Memoire
                infomemoire.Description = "Inconnu"
                infomemoire.modele = "Inconnu"
                infomemoire.Fabriquant = "Inconnu"
                infomemoire.Numerodeserie = "Inconnu"
                info.Add(infomemoire)
                infomemoire.Dispose()
            End If
        Catch generatedExceptionName As Exception
            MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
            infomemoire = New Memoire
            infomemoire.Description = "Inconnu"
            infomemoire.modele = "Inconnu"
            infomemoire.Fabriquant = "Inconnu"
            infomemoire.Numerodeserie = "Inconnu"
            info.Add(infomemoire)
            infomemoire.Dispose()
        End Try
        Return info
    End Function

    ''' <summary>
    ''' Returns one disquedur for each Win32_DiskDrive instance whose SerialNumber is neither
    ''' Nothing nor empty. Drives without a serial are skipped, so the list can be empty even when
    ''' drives are reported. Win32_PhysicalMedia filtered on MediaType '29' is queried only when
    ''' Win32_DiskDrive returns no instance at all. If that query is empty too, a single "Inconnu"
    ''' entry is added.
    ''' </summary>
    Public Function Obtenirinfodisquedurs() As List(Of disquedur)
        Dim info As New List(Of disquedur)
        Dim objetWMI As New ManagementObject
        ' This first instance is only filled and added in the final branch, where both queries
        ' came back empty.
        Dim infodisquedur As New disquedur
        Try

            ' Déclaration de l’objet ManagementObjectSearcher
            requeteWMI = New ManagementObjectSearcher("select * from Win32_DiskDrive")

            ' Récupération de la collection d’objets WMI
            collectionResultatWMI = requeteWMI.Get()

            If Not (collectionResultatWMI.Count = 0) Then
                ' On effectue un parcours de la collectionResultatWMI
                For Each objetWMI In collectionResultatWMI
                    ' Affichage de la propriété Name
                    If (Not IsDBNull(objetWMI("SerialNumber"))) And (objetWMI("SerialNumber") <> Nothing) Then
                        infodisquedur = New disquedur
                        infodisquedur.Description = objetWMI("Name")
                        infodisquedur.modele = objetWMI("Model").ToString()
                        infodisquedur.Fabriquant = objetWMI("Manufacturer").ToString
                        ' Trim drops leading and trailing spaces, so "  WD-123  " is stored as
                        ' "WD-123".
                        infodisquedur.Numerodeserie = Trim(objetWMI("SerialNumber").ToString())

                        info.Add(infodisquedur)
                        infodisquedur.Dispose()
                    End If

                Next
            Else
                ' Fallback query; it replaces both shared fields and copies the same four
                ' properties under the same serial filter.
                requeteWMI = New ManagementObjectSearcher("select * from Win32_PhysicalMedia where MediaType='29'")
                ' Récupération de la collection d’objets WMI
                collectionResultatWMI = requeteWMI.Get()
                If Not (collectionResultatWMI.Count = 0) Then
                    For Each objetWMI In collectionResultatWMI
                        ' Affichage de la propriété Name
                        If (Not IsDBNull(objetWMI("SerialNumber"))) And (objetWMI("SerialNumber") <> Nothing) Then
                            infodisquedur = New disquedur
                            infodisquedur.Description = objetWMI("Name")
                            infodisquedur.modele = objetWMI("Model").ToString()
                            infodisquedur.Fabriquant = objetWMI("Manufacturer").ToString
                            infodisquedur.Numerodeserie = Trim(objetWMI("SerialNumber").ToString())
                            info.Add(infodisquedur)
                            infodisquedur.Dispose()
                        End If

                    Next
                Else
                    infodisquedur.Description = "Inconnue"
                    infodisquedur.modele = "Inconnu"
                    infodisquedur.Fabriquant = "Inconnu"
                    infodisquedur.Numerodeserie = "Inconnu"
                    info.Add(infodisquedur)
                    infodisquedur.Dispose()
                End If
            End If

        Catch generatedExceptionName As Exception
            ' No placeholder is added on failure, so the caller receives only the drives collected
            ' before the exception, possibly none.
            MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
        End Try
        Return info
    End Function

    ''' <summary>
    ''' Returns a new random GUID in its 36-character hyphenated form. It is not derived from
    ''' hardware, so it differs on every call and across runs.
    ''' </summary>
    Public Function ObtenirunIDUnique() As String
        Return System.Guid.NewGuid.ToString()
    End Function

    ''' <summary>
    ''' Collects the OfflineInstallationId of each SoftwareLicensingProduct instance. An empty query
    ''' result adds "0", and an exception appends "0" after any IDs already gathered.
    ''' </summary>
    Public Function ObtenirNumerodeSerieLocaleUniqueTableau() As List(Of String)
        Dim info As New List(Of String)
        Dim objetWMI As New ManagementObject

        Try
            ' Déclaration de l’objet ManagementObjectSearcher
            requeteWMI = New ManagementObjectSearcher("select * from SoftwareLicensingProduct")


            ' Récupération de la collection d’objets WMI
            collectionResultatWMI = requeteWMI.Get()
            If Not (collectionResultatWMI.Count = 0) Then
                ' On effectue un parcours de la collectionResultatWMI
                For Each objetWMI In collectionResultatWMI
                    ' Len of a late-bound Nothing is 0, so products without an ID are skipped;
                    ' one-character values are skipped as well.
                    If Len(objetWMI("OfflineInstallationId")) > 1 Then
                        ' The Object value is converted implicitly to String for the List(Of
                        ' String).
                        info.Add(objetWMI("OfflineInstallationId"))
                    End If
                Next
            Else
                info.Add("0")
            End If
        Catch generatedExceptionName As Exception
            MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
            info.Add("0")
        End Try
        Return info
    End Function

    Public Function ObtenirNumerodeSerieLocaleUniquechaine() As String


        Dim objetWMI As New ManagementObject
        Dim tabparamWMI As New Object
        Dim inf2 As OperatingSystem
        Dim statutrequete As Integer
        ' Récupération de la plateforme 
        inf2 = Environment.OSVersion
        If inf2.ToString.Contains("XP") Then
            statutrequete = 1
        End If
        statutrequete = 0

        Dim info As String = ""
        If statutrequete = 1 Then
            Try
                ' Déclaration de l’objet ManagementObjectSearcher
                requeteWMI = New ManagementObjectSearcher("select * from SoftwareLicensingProduct")


                ' Récupération de la collection d’objets WMI
                collectionResultatWMI = requeteWMI.Get()
                If Not (collectionResultatWMI.Count = 0) Then
                    ' On effectue un parcours de la collectionResultatWMI
                    For Each objetWMI In collectionResultatWMI
                        If Len(objetWMI("OfflineInstallationId")) > 1 Then
                            ' Each ID is followed by ";", so two IDs A and B produce "A;B;".
                            info = info & objetWMI("OfflineInstallationId") & ";"
                        End If
                    Next
                Else
                    ' Assigning the Integer 0 to a String converts it to "0", which the failure
                    ' paths below also return.
                    info = 0
                End If
            Catch generatedExceptionName As Exception
                MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
                info = 0
            End Try

        Else
            Try
                ' Déclaration de l’objet ManagementObjectSearcher

                requeteWMI = New ManagementObjectSearcher("select * from Win32_WindowsProductActivation")


                ' Récupération de la collection d’objets WMI
                collectionResultatWMI = requeteWMI.Get()
                If Not (collectionResultatWMI.Count = 0) Then
                    info = objetWMI.InvokeMethod("GetInstallationID", tabparamWMI)
                    If Len(objetWMI("OfflineInstallationId")) > 1 Then
                        info = info & objetWMI("OfflineInstallationId") & ";"
                    Else
                        info = 0
                    End If

                End If
            Catch generatedExceptionName As Exception
                MsgBox(generatedExceptionName.Message & If(generatedExceptionName.InnerException Is Nothing, "", generatedExceptionName.InnerException.ToString()))
                info = 0
            End Try
        End If
        Return info
    End Function

    ''' <summary>
    ''' Dispose has no body. The WMI objects are released only inside ObtenirinfoCarteMere and
    ''' ObtenirinfoProcesseur, not here.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose

    End Sub
End Class

' Example of the numserie library: calls each public method of Numseriex86 and prints what comes back.
Imports numserie

Module Program

    Sub Main()
        ' The Using block disposes the reader at End Using, after every query below has run, so
        ' all of these calls are made on one Numseriex86 instance.
        Using lecteur As New Numseriex86
            Dim carte As CarteMere = lecteur.ObtenirinfoCarteMere()
            Console.WriteLine("Board:     name={0} model={1} manufacturer={2} serial={3}", carte.Nom, carte.Modele, carte.Fabriquant, carte.Numerodeserie)

            Dim cpu As Processeur = lecteur.ObtenirinfoProcesseur()
            Console.WriteLine("CPU:       id={0} uniqueid={1} caption={2} name={3}", cpu.ProcesseurID, cpu.UniqueID, cpu.Description, cpu.Nom)

            Dim b As bios = lecteur.ObtenirinfoBios()
            Console.WriteLine("BIOS:      name={0} version={1} manufacturer={2} serial={3}", b.Nom, b.version, b.Fabriquant, b.Numerodeserie)

            ' One line is printed for each item the call returns, so when it returns no items
            ' nothing is printed for memory.
            For Each ram As Memoire In lecteur.ObtenirInfoMemoireRam()
                Console.WriteLine("Memory:    description={0} model={1} manufacturer={2} serial={3}", ram.Description, ram.modele, ram.Fabriquant, ram.Numerodeserie)
            Next

            ' The list is kept in a variable because it is read twice, once for its Count and once
            ' by the loop.
            Dim disques As List(Of disquedur) = lecteur.Obtenirinfodisquedurs()
            Console.WriteLine("Disks:     {0} with a serial number", disques.Count)
            For Each disque As disquedur In disques
                Console.WriteLine("Disk:      description={0} model={1} manufacturer={2} serial={3}", disque.Description, disque.modele, disque.Fabriquant, disque.Numerodeserie)
            Next

            Console.WriteLine("Unique ID: {0}", lecteur.ObtenirunIDUnique())
            ' String.Join puts ", " between the items, so an empty collection prints nothing after
            ' the label.
            Console.WriteLine("Licence IDs (list):   {0}", String.Join(", ", lecteur.ObtenirNumerodeSerieLocaleUniqueTableau()))
            Console.WriteLine("Licence IDs (string): {0}", lecteur.ObtenirNumerodeSerieLocaleUniquechaine())
        End Using
    End Sub

End Module

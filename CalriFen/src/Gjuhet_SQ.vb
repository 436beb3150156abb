' Holds the Albanian caption texts as module-level String fields, one per label, covering
' bookkeeping (debit, credit, balance, accounts), invoicing and VAT, stock movement, the cash desk
' and payroll. Every field is Friend and writable rather than Const, so the module is shared
' state: reassigning a field changes the text that every later reader in the assembly sees. The
' values are assigned once, when the module is first accessed, and only _SQ_Den takes its value
' from application settings rather than from a literal. Option Compare Text makes string
' comparisons written in this file case-insensitive; it has no effect on how other files compare
' these values.
Option Compare Text

''' <summary>
''' Module members are implicitly Shared, so each field exists once per application domain and can
''' be used anywhere in the assembly without qualifying it by the module name.
''' </summary>
Friend Module Gjuhet_SQ
    'MODULES FIELDLINES
    Friend _SQ_Rbr As String = "Nr."
    Friend _SQ_DataLine As String = "Data:"
    Friend _SQ_Razlika2Line As String = "Dallimi"
    Friend _SQ_PodgotvilLine As String = "Përpiloi,"
    Friend _SQ_Podgotvil2Line As String = "Përpiloi"
    ''' <summary>
    ''' _SQ_Opis2Line and _SQ_OpisLine hold identical text but are separate fields, so either can be
    ''' changed without affecting the other; the same holds for the other identical Line/2Line pairs
    ''' below.
    ''' </summary>
    Friend _SQ_Opis2Line As String = "Përshkrimi"
    Friend _SQ_OpisLine As String = "Përshkrimi"
    Friend _SQ_KontoLine As String = "Konto"
    Friend _SQ_Konto2Line As String = "Konto"
    Friend _SQ_NazivNaKonto2Line As String = "Emri i kontos"
    Friend _SQ_NazivNaKontoLine As String = "Emri i kontos"
    ''' <summary>
    ''' The trailing space is part of the value and is the only difference from _SQ_Vkupno2Line;
    ''' appending a figure directly gives a gap, e.g. "Gjithsejt " &amp; "120" yields "Gjithsejt
    ''' 120".
    ''' </summary>
    Friend _SQ_VkupnoLine As String = "Gjithsejt "
    Friend _SQ_Vkupno2Line As String = "Gjithsejt"
    Friend _SQ_NalogZaKnizenjeLine As String = "Fleturdhëresë:"
    Friend _SQ_NalogZaKnizenje2Line As String = "Fleturdhëresë"
    Friend _SQ_VrstaNaNalogLine As String = "Lloj"
    Friend _SQ_VrstaNaNalog2Line As String = "Lloj"
    Friend _SQ_DatumNaNalogLine As String = "Data e feltëurdhë."
    Friend _SQ_DatumNaNalog2Line As String = "Data e feltëurdhë."
    Friend _SQ_BrNalogLine As String = "Nr."
    Friend _SQ_BrNaNalog2Line As String = "Nr."
    ''' <summary>
    ''' Labels ending in a colon carry it inside the value, so code that adds its own separator
    ''' after them will show two.
    ''' </summary>
    Friend _SQ_Strana As String = "Faqe:"
    Friend _SQ_DatumDO As String = "Data deri:"
    Friend _SQ_DatumOD As String = "Data prej"
    Friend _SQ_Deponent As String = "Deponues:"
    Friend _SQ_Ziro As String = "Xh.llog.:"
    Friend _SQ_EDB As String = "NVT :"
    Friend _SQ_Finansiska_Kartica As String = "KARTELA FINANCIARE"
    Friend _SQ_Org_EdLine As String = "Njësia Org."
    Friend _SQ_Org_Ed2Line As String = "Nj.Org"
    Friend _SQ_TipDokLine As String = "Lloj"
    Friend _SQ_TipDok2Line As String = "Lloj"
    Friend _SQ_KlientLine As String = "Klienti"
    Friend _SQ_Klient2Line As String = "Klienti"
    Friend _SQ_ImeLine As String = "EMRI"
    Friend _SQ_Ime2Line As String = "EMRI"
    Friend _SQ_ZaklucenList As String = "LISTA PËRMBYLLËSE"
    Friend _SQ_AnalitikaLine As String = "Analitika"
    Friend _SQ_Analitika2Line As String = "Analitika"
    Friend _SQ_SintetikaLine As String = "Sintetik"
    Friend _SQ_Sintetika2Line As String = "Sintetik"
    Friend _SQ_Grupa2Line As String = "Grupa"
    Friend _SQ_GrupaLine As String = "Grupa"
    Friend _SQ_Klasa2Line As String = "Klasa"
    Friend _SQ_KlasaLine As String = "Klasa"
    ''' <summary>
    ''' The eight fields from here give a Debi and a Kredi caption for each of the opening, current,
    ''' total and balance amounts, in that order.
    ''' </summary>
    Friend _SQ_PocetnoDolzi As String = "Fillim Debi"
    Friend _SQ_PocetnoPobaruva As String = "Fillim Kredi"
    Friend _SQ_TekovnoDolzi As String = "Momnet. Debi"
    Friend _SQ_TekovnoPobaruva As String = "Moment. Kredi"
    Friend _SQ_VkupnoDolzi As String = "Gjith. Debi"
    Friend _SQ_VkupnoPobaruva As String = "Gjith. Kredi"
    Friend _SQ_SaldoDolzi As String = "Saldo Debi"
    Friend _SQ_SaldoPobaruva As String = "Saldo Kredi"
    Friend _SQ_DolziLine As String = "Debi"
    Friend _SQ_Dolzi2Line As String = "Debi"
    Friend _SQ_PobaruvaLine As String = "Kredi"
    Friend _SQ_Pobaruva2Line As String = "Kredi"
    Friend _SQ_SaldoLine As String = "Saldo"
    Friend _SQ_Saldo2Line As String = "Saldo"
    Friend _SQ_KarticaNaKonta As String = "Kartela e Kontove"
    Friend _SQ_GlavnaKniga As String = "Libri Kryesor"
    Friend _SQ_ListaNaKonta As String = "Lista e kontove"
    Friend _SQ_PoMesec As String = "sipas muajit"
    Friend _SQ_CenaBezDDV As String = "Çmimi pa TVSH"
    Friend _SQ_CenaSoDDV As String = "Çmimi me TVSH"
    Friend _SQ_DDVPosto As String = "TVSH%"
    Friend _SQ_DDV2Line As String = "TVSH"
    Friend _SQ_DDVLine As String = "TVSH"
    Friend _SQ_Dospeva As String = "Mbrinë :"
    ''' <summary>
    ''' Each VAT rate is written into the text itself; these fields read no rate value, so a
    ''' different rate needs its own label.
    ''' </summary>
    Friend _SQ_DDV18Posto As String = "TVSH 18%:"
    Friend _SQ_DDV5Posto As String = "TVSH 5%:"
    Friend _SQ_DDV8Posto As String = "TVSH 8%:"
    Friend _SQ_DDV10Posto As String = "TVSH 10%:"
    ''' <summary>
    ''' Unlike every other field, this value is copied from My.Settings.Prg_Valuta when the module
    ''' initialises; a later change to that setting is not reflected here unless the field is
    ''' reassigned.
    ''' </summary>
    Friend _SQ_Den As String = My.Settings.Prg_Valuta
    Friend _SQ_RabatLine As String = "Rabat :"
    Friend _SQ_Rabat2Line As String = "Rabat"
    Friend _SQ_Edmera2Line As String = "Nj.mat"
    'END MODULES FIELSLINES
    Friend _SQ_VkupnoVlez As String = "Gjith. Hyrje"
    Friend _SQ_VkupnoIzlez As String = "Gjith. Dalje"
    Friend _SQ_VkupnoZaliha As String = "Gjith. Mbetje"
    Friend _SQ_NazivDokument As String = "Emri Dok."
    ''' <summary>
    ''' vbNewLine inserts a line break (CR+LF), so the caption is shown over two lines; its length
    ''' includes those two characters.
    ''' </summary>
    Friend _SQ_NazivDokument2Line As String = "Emri" & vbNewLine & "Dokumentit"
    Friend _SQ_GodinaLine As String = "Viti :"
    Friend _SQ_Imenuvanje As String = "Emërtimi"
    Friend _SQ_IntBr As String = "Nr.int.:"
    Friend _SQ_IznosSoDDV2Line As String = "Vlera me TVSH"
    Friend _SQ_Kolicina As String = "Sasia"
    Friend _SQ_Mesec As String = "Muaji :"
    Friend _SQ_Osnovica As String = "Baza"
    Friend _SQ_Primil As String = "Pranoi"
    Friend _SQ_Podgotvil As String = "Përpiloi"
    Friend _SQ_RabatPosto2Line As String = "Rabat %"
    Friend _SQ_Rok As String = "Afati:"
    Friend _SQ_Shifra As String = "Shifra"
    Friend _SQ_ZaNaplata As String = "Për pagesë:"
    Friend _SQ_Kupuvac As String = "Blerësi:"
    Friend _SQ_dobavuvac As String = "Furnitor:"
    Friend _SQ_dobavuvac2L As String = "Furn."
    Friend _SQ_Kupuvac2L As String = "Blerësi"
    Friend _SQ_komercialist As String = "Komercialist:"
    Friend _SQ_komercialist2L As String = "Komerci."
    Friend _SQ_dobavuvac_Ime As String = "Shitësi:"
    Friend _SQ_Dena As String = "Ditë"
    Friend _SQ_ZaostanatDolg As String = "Borxhi :"
    Friend _SQ_Predal As String = "Dorëzoi,"
    Friend _SQ_Uplatil As String = "Pagoi,"
    Friend _SQ_IzveshtajzaProdadeniArtikli As String = "Raport për artikujt e shitur"
    Friend _SQ_KatalogNaArtikli As String = "Katallogu i artikujve"
    Friend _SQ_IzlezniFakturi As String = "Faturat dalëse"
    Friend _SQ_Fakturа2Line As String = "Fatura :"
    Friend _SQ_Fakturа As String = "Fatura :"
    Friend _SQ_ProdVred As String = "Vlera Shit."
    Friend _SQ_ProdVredbezDDV As String = "Shit. pa TVSH"
    Friend _SQ_Usluga As String = "Shërbime"
    ''' <summary>
    ''' The trailing space after "Vendi" is kept in the value, as it is for _SQ_Valuta, _SQ_Kurs,
    ''' _SQ_DenarskiIznos2l, _SQ_IznosLine and _SQ_Potpis.
    ''' </summary>
    Friend _SQ_Mesto As String = "Vendi "
    Friend _SQ_DevIznos As String = "Vlera dev."
    Friend _SQ_DevIznosl2 As String = "Vlera dev."
    Friend _SQ_IzdadenoOd As String = "Lëshuar nga:"
    Friend _SQ_Fakturiral As String = "Faturoi"
    Friend _SQ_Ispratnica As String = "Fletdërgesë nr."
    Friend _SQ_Poracka As String = "Porosi nr."
    Friend _SQ_FakturaFiskalna As String = "Fature/Fiskale :"
    Friend _SQ_Valuta As String = "Valuta "
    Friend _SQ_Kurs As String = "Kursi "
    Friend _SQ_Kurs2l As String = "Kursi"
    Friend _SQ_DenarskiIznos2l As String = "Vlera "
    ''' <summary>
    ''' This caption is split across two lines with vbNewLine, like _SQ_NazivDokument2Line.
    ''' </summary>
    Friend _SQ_kolicinaPaket As String = "Sasia" & vbNewLine & "Paket"
    Friend _SQ_KasaPrimi As String = "Arka Pranon"
    Friend _SQ_KasaIsplati As String = "Arka Dorëzon"
    Friend _SQ_Kasier As String = "Arkëtar"
    Friend _SQ_IznosLine As String = "Shuma "
    Friend _SQ_Iznos2Line As String = "Shuma"
    Friend _SQ_Potpis As String = "Nënshkrimi "
    Friend _SQ_Potpis2Line As String = "Nënshkrimi"
    ''' <summary>
    ''' Both pro-invoice fields hold the same two-line text ending in a colon and a space, so a
    ''' number appended directly appears on the second line after "Ofertë : ".
    ''' </summary>
    Friend _SQ_ProFakturaLine As String = "Pro-Faturë" & vbNewLine & "Ofertë : "
    Friend _SQ_ProFaktura2Line As String = "Pro-Faturë" & vbNewLine & "Ofertë : "
    Friend _SQ_Kolicina_Popis As String = "Sasia me Regj."
    Friend _SQ_Kolicina_Momentalno As String = "Sasia momentale"
    Friend _SQ_Kolicina_Razlika As String = "Dallimi"
    Friend _SQ_Iznos_Razlika As String = "Vlera dallimi"
    Friend _SQ_KontrolenPopis As String = "Regjistrim Kontrollues"
    Friend _SQ_Obrazlozenie As String = "Përshkrimi :"
    ''' <summary>
    ''' The captions from here on are for payroll: gross and net pay, hours, tax, contributions and
    ''' deductions.
    ''' </summary>
    Friend _SQ_DetalnaPresmetkaTitulli As String = "Perllogaritja e Rroges per puntorin"
    Friend _SQ_BrutoPlata As String = "Rroga Bruto :"
    Friend _SQ_Casa As String = "Ore :"
    Friend _SQ_DanocnoOsloboduvanje As String = "Lirim tatimi :"
    Friend _SQ_Koeficient As String = "Koeficient:"
    Friend _SQ_Koef As String = "Koef.:"
    Friend _SQ_DatumVrabot As String = "D. Punsim.:"
    Friend _SQ_DrugiOdbitoci As String = "Zbritje tjera:"
    Friend _SQ_EMBG As String = "NPiQ :"
    Friend _SQ_KlasenRakovoditel As String = "Kujdestar Klase:"
    Friend _SQ_KombinParalelka As String = "Paralele e komb.:"
    Friend _SQ_MinatTrud As String = "Puna e kaluar:"
    Friend _SQ_Neto As String = "Neto :"
    Friend _SQ_NetoZaIsplata As String = "Neto pages :"
    ''' <summary>
    ''' _SQ_Osiguruvanje and _SQ_Osiguruvawe hold the same text "Sigurimi :" in two independent
    ''' fields.
    ''' </summary>
    Friend _SQ_Osiguruvanje As String = "Sigurimi :"
    Friend _SQ_OsnovnaBrutoPlata As String = "Rroga Bruto bazë"
    Friend _SQ_PersonalenDanok As String = "Tatimi Personal :"
    Friend _SQ_PrekuvremenaRabota As String = "Punë jasht orarit:"
    Friend _SQ_Prezime As String = "Mbiemri :"
    Friend _SQ_PridDopolnitelnoZO As String = "Sigurimi SHSH:"
    Friend _SQ_PridonesiPIO As String = "Sigurimi FPI:"
    Friend _SQ_PridonesiVRB As String = "Sigurimi pun.:"
    Friend _SQ_PridonesiZO As String = "Sigurimi Shën.:"
    Friend _SQ_RabCasovi As String = "Orë pune:"
    Friend _SQ_RabCasoviBol As String = "Orë pune P.M."
    Friend _SQ_RabDena As String = "Ditë Pune"
    Friend _SQ_Sindikat As String = "Sindikat:"
    Friend _SQ_Osiguruvawe As String = "Sigurimi :"
    Friend _SQ_Sponzorstva As String = "Sponzorime :"
    Friend _SQ_SudskaZabrana As String = "Ndalesa Gjygji:"
    Friend _SQ_Uslovi As String = "Kushte"
    Friend _SQ_VidBoleduvanje As String = "Lloj. P.M."
    Friend _SQ_VkupnoOdbitoci As String = "Gjithsej ndalesa:"
    Friend _SQ_VkupnoPridonesi As String = "Gjithsej tatime :"
    Friend _SQ_VredBod As String = "Vlera e pikës:"
    Friend _SQ_God As String = "Viti"
    Friend _SQ_Mes As String = "Muaji"
    Friend _SQ_Brdok As String = "Nr. dok:"
    Friend _SQ_PLanCena As String = "Çmini Plan."
    Friend _SQ_PLanCena2Line As String = "Çmimi Plan."
    ''' <summary>
    ''' The planned-amount pair holds identical text, as do _SQ_Normativ and _SQ_Normativ2Line.
    ''' </summary>
    Friend _SQ_PLanIznos As String = "Shuma Plan."
    Friend _SQ_PLanIznos2Line As String = "Shuma Plan."
    Friend _SQ_Normativ As String = "NORMATIV"
    Friend _SQ_Normativ2Line As String = "NORMATIV"
    Friend _SQ_Zaliha_Na_Artikli As String = "Stoku i Artikujve"
    ''' <summary>
    ''' These short forms, Hyrje, Dalje and Mbetje, match the longer totals at _SQ_VkupnoVlez,
    ''' _SQ_VkupnoIzlez and _SQ_VkupnoZaliha, without the "Gjith." prefix.
    ''' </summary>
    Friend _SQ_Vlez2L As String = "Hyrje"
    Friend _SQ_Izlez2L As String = "Dalje"
    Friend _SQ_Zaliha2L As String = "Mbetje"
    Friend _SQ_PriemniListi As String = "Dokumentat Hyrëse"
    Friend _SQ_IspratniciListi As String = "Fletëdërgesa"
    Friend _SQ_OpremaInventar2L As String = "Mater."
    Friend _SQ_Troshoci2L As String = "Harxhime"
    Friend _SQ_BrFak2L As String = "Nr.Fat."
    Friend _SQ_BrIsp2L As String = "Nr.Isp."
    ''' <summary>
    ''' The purchase captions (Fur.) and the sale captions (shit.) below each come in three parts,
    ''' without VAT, VAT and total, with _SQ_Marza2L between the two groups.
    ''' </summary>
    Friend _SQ_NabBezDDV2L As String = "Fur.paTVSH"
    Friend _SQ_NabDDV2L As String = "Fur.TVSH"
    Friend _SQ_NabVkup2L As String = "Fur.Gjith."
    Friend _SQ_Marza2L As String = "Marzha"
    Friend _SQ_ProdBezDDV2L As String = "shit.paTVSH"
    Friend _SQ_ProdDDV2L As String = "shit.TVSH"
    Friend _SQ_ProdVkup2L As String = "shit.Gjith."
    Friend _SQ_Cena2L As String = "Çmimi"
    Friend _SQ_Iznos2L As String = "Shuma"
    ''' <summary>
    ''' The leading space is part of the value, so appending it directly after a number gives, e.g.,
    ''' "5" &amp; the field = "5 % е mbeturina".
    ''' </summary>
    Friend _SQ_Procent_Kalo2L As String = " % е mbeturina"
    Friend _SQ_Merena_Koliccina2L As String = "Sasia e matur"
    Friend _SQ_plateno As String = "Paguar :"
    Friend _SQ_Model As String = "Model"
    Friend _SQ_Model2L As String = "Model"
    Friend _SQ_Artikli_Poracka As String = "Artikujt Porosi"
    ''' <summary>
    ''' These two purchase-side captions give the price and the value in separate fields, parallel
    ''' to the short purchase labels above.
    ''' </summary>
    Friend _SQ_Nab_Cena As String = "Çmimi Furn."
    Friend _SQ_Nab_Iznos As String = "Vlera Furn."

End Module
